' Stand-in for Microsoft.Reporting.WinForms.LocalReport and its companions (ReportParameter, ReportDataSource,
' Warning, CreateStreamCallback, DisplayMode) of the report renderer: loads an .rdlc (RDL XML) file or embedded
' resource, reads its ReportParameters and DataSets, refuses parameters it does not declare, and renders pages
' showing the parameters and data rows as text (see EmfPage.vb).
Namespace Microsoft.Reporting.WinForms

    Public Delegate Function CreateStreamCallback(name As String, extension As String, encoding As System.Text.Encoding, mimeType As String, willSeek As Boolean) As Stream

    Public Enum DisplayMode
        Normal
        PrintLayout
    End Enum

    Public Class Warning
        Public Property Code As String
        Public Property Message As String
    End Class

    Public Class ReportParameter
        Public Property Name As String
        Public ReadOnly Property Values As New Specialized.StringCollection
        Public Sub New()
        End Sub
        Public Sub New(name As String, value As String)
            Me.Name = name
            Values.Add(value)
        End Sub
    End Class

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object
        Public Sub New()
        End Sub
        Public Sub New(name As String, value As Object)
            Me.Name = name
            Me.Value = value
        End Sub

        ' The rows as a table: a DataTable, DataView or BindingSource over one (or nothing: no rows).
        Friend Function Table() As DataTable
            Dim v = Value
            If TypeOf v Is BindingSource Then v = CType(v, BindingSource).DataSource
            If TypeOf v Is DataView Then Return CType(v, DataView).ToTable()
            If TypeOf v Is DataTable Then Return v
            If v Is Nothing Then Return New DataTable
            Throw New NotSupportedException("Data source '" & Name & "' has a value of type " & v.GetType().FullName & ", which this renderer does not read.")
        End Function
    End Class

    Public Class LocalReport
        Implements IDisposable

        Private m_path As String, m_resource As String, m_def As XElement
        Private ReadOnly m_values As New Dictionary(Of String, String)
        Public ReadOnly Property DataSources As New Collection(Of ReportDataSource)
        Public Property EnableExternalImages As Boolean
        Public Property DisplayName As String

        Public Property ReportPath As String
            Get
                Return m_path
            End Get
            Set(value As String)
                m_path = value : m_resource = Nothing : m_def = Nothing : m_values.Clear()
            End Set
        End Property

        Public Property ReportEmbeddedResource As String
            Get
                Return m_resource
            End Get
            Set(value As String)
                m_resource = value : m_path = Nothing : m_def = Nothing : m_values.Clear()
            End Set
        End Property

        ' The report definition, read on first use. A missing file or resource fails here.
        Private Function Definition() As XElement
            If m_def IsNot Nothing Then Return m_def
            If Not String.IsNullOrEmpty(m_path) Then
                Dim p = m_path
                If Path.DirectorySeparatorChar <> "\"c Then p = p.Replace("\"c, Path.DirectorySeparatorChar)
                If Not File.Exists(p) Then Throw New FileNotFoundException("The report definition file '" & m_path & "' was not found.", m_path)
                m_def = XElement.Load(p)
            ElseIf Not String.IsNullOrEmpty(m_resource) Then
                For Each a In AppDomain.CurrentDomain.GetAssemblies()
                    If a.IsDynamic Then Continue For
                    Using s = a.GetManifestResourceStream(m_resource)
                        If s IsNot Nothing Then m_def = XElement.Load(s) : Exit For
                    End Using
                Next
                If m_def Is Nothing Then Throw New FileNotFoundException("The embedded report definition '" & m_resource & "' was not found in any loaded assembly.")
            Else
                Throw New InvalidOperationException("The report definition has not been specified: set ReportPath or ReportEmbeddedResource.")
            End If
            Return m_def
        End Function

        Private Function Elements(name As String) As IEnumerable(Of XElement)
            Return Definition().Descendants().Where(Function(e) e.Name.LocalName = name)
        End Function

        Private Shared Function Child(e As XElement, name As String) As String
            Dim c = e.Elements().FirstOrDefault(Function(x) x.Name.LocalName = name)
            Return If(c Is Nothing, Nothing, c.Value)
        End Function

        Public Sub SetParameters(parameter As ReportParameter)
            SetParameters({parameter})
        End Sub

        Public Sub SetParameters(parameters As IEnumerable(Of ReportParameter))
            Dim declared = Elements("ReportParameter").Select(Function(e) e.Attribute("Name").Value).ToList()
            For Each p In parameters
                If Not declared.Contains(p.Name) Then Throw New ArgumentException("The report '" & If(m_path, m_resource) & "' declares no parameter named '" & p.Name & "'.")
            Next
            For Each p In parameters
                m_values(p.Name) = If(p.Values.Count = 0, Nothing, p.Values(0))
            Next
        End Sub

        ' Name/value pairs of every declared parameter: the value set, else the report's default
        ' (a literal, ="" or =Nothing). A parameter with neither fails, as the report cannot run.
        Friend Function ParameterValues() As List(Of KeyValuePair(Of String, String))
            Dim list As New List(Of KeyValuePair(Of String, String))
            For Each e In Elements("ReportParameter")
                Dim name = e.Attribute("Name").Value, v As String = Nothing
                If Not m_values.TryGetValue(name, v) Then
                    Dim d = e.Descendants().FirstOrDefault(Function(x) x.Name.LocalName = "Value" AndAlso x.Parent.Parent.Name.LocalName = "DefaultValue")
                    If d Is Nothing Then Throw New InvalidOperationException("The report parameter '" & name & "' has no value and no default.")
                    v = If(d.Value = "=Nothing", Nothing, If(d.Value.StartsWith("="), d.Value.Substring(1).Trim(""""c), d.Value))
                End If
                list.Add(New KeyValuePair(Of String, String)(name, v))
            Next
            Return list
        End Function

        ' Each declared data set with its declared fields and the rows of the data source of that name.
        Friend Function DataSets() As List(Of Tuple(Of String, String(), DataTable))
            Dim list As New List(Of Tuple(Of String, String(), DataTable))
            For Each e In Elements("DataSet")
                Dim name = e.Attribute("Name").Value
                Dim src = DataSources.FirstOrDefault(Function(d) d.Name = name)
                If src Is Nothing Then Throw New InvalidOperationException("No data source was supplied for the report's data set '" & name & "'.")
                Dim fields = e.Descendants().Where(Function(x) x.Name.LocalName = "Field").Select(Function(f) If(Child(f, "DataField"), f.Attribute("Name").Value)).ToArray()
                list.Add(Tuple.Create(name, fields, src.Table()))
            Next
            Return list
        End Function

        ' The text the report shows: a title, "name: value" per parameter, then per data set its name,
        ' a header of field names and one line of cells per row.
        Friend Function Content() As ReportContent
            Dim c As New ReportContent With {.Title = If(DisplayName, Path.GetFileNameWithoutExtension(If(m_path, m_resource).Replace("\"c, "/"c)))}
            For Each p In ParameterValues()
                c.Parameters.Add(p.Key & ": " & p.Value)
            Next
            For Each ds In DataSets()
                Dim rows As New List(Of String()) From {ds.Item2}
                For Each r As DataRow In ds.Item3.Rows
                    rows.Add(ds.Item2.Select(Function(f) If(ds.Item3.Columns.Contains(f), r(f).ToString(), "")).ToArray())
                Next
                c.Tables.Add(Tuple.Create(ds.Item1, rows))
            Next
            Return c
        End Function

        ' Only the "Image" format (EMF pages) is rendered. deviceInfo gives PageWidth, PageHeight and
        ' margins such as "21cm" or "8.5in"; the report's own page size is used where it gives none.
        Public Sub Render(format As String, deviceInfo As String, createStream As CreateStreamCallback, ByRef warnings As Warning())
            If format <> "Image" Then Throw New NotSupportedException("Rendering format '" & format & "' is not supported.")
            Dim info = If(String.IsNullOrEmpty(deviceInfo), <DeviceInfo/>, XElement.Parse(deviceInfo))
            Dim size = Function(n As String, def As String) If(Child(info, n) Is Nothing, PageSize(n, def), EmfPage.Tenths(Child(info, n)))
            Dim pages = EmfPage.Layout(Content(), size("PageWidth", "8.5in"), size("PageHeight", "11in"),
                                       size("MarginLeft", "0"), size("MarginTop", "0"), size("MarginRight", "0"), size("MarginBottom", "0"))
            For i = 0 To pages.Count - 1
                Dim s = createStream(If(DisplayName, "Report") & "_" & i, "EMF", Nothing, "image/emf", True)
                pages(i).Write(s)
                s.Flush()
            Next
            warnings = New Warning() {}
        End Sub

        ' A page dimension (PageWidth, PageHeight, a margin) of the report itself, in tenths of a millimetre.
        Friend Function PageSize(name As String, def As String) As Integer
            Return EmfPage.Tenths(If(Elements(name).Select(Function(x) x.Value).FirstOrDefault(), def))
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            m_def = Nothing
        End Sub
    End Class

    Friend Class ReportContent
        Public Title As String
        Public ReadOnly Parameters As New List(Of String)
        Public ReadOnly Tables As New List(Of Tuple(Of String, List(Of String())))
    End Class

End Namespace
