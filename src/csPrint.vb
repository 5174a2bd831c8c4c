' Prints a local report file without a viewer. PrintFP loads the report, attaches up to four data
' sources and all parameters, and copies page size and margins into shared fields. Export then
' renders every page as EMF into a stream kept in m_streams. Print sends those pages to the
' default printer, and PrintPage draws one metafile per page. The shared fields carry state from
' call to call, so Export must come before Print, with m_currentPageIndex set to 0 in between.
Imports System.Drawing.Printing
Imports System.Drawing.Printing.PrinterSettings
Imports System.Drawing.Imaging
Imports Microsoft.Reporting.WinForms
Imports System.Configuration.ConfigurationManager
Imports System.IO
Imports System.Text

Public Class csPrint

    ''' <summary>
    ''' Index of the next page to draw; PrintPage advances it.
    ''' </summary>
    Public Shared m_currentPageIndex As Integer
    ''' <summary>
    ''' One stream per rendered page, in page order, added by CreateStream while Render runs.
    ''' </summary>
    Public Shared m_streams As IList(Of Stream)

    ''' <summary>
    ''' Values are in centimetres; Export writes them into the device info and Print derives the
    ''' paper size from width and height.
    ''' </summary>
    Public Shared dbHeight As Double
    Public Shared dbWidth As Double
    Public Shared dbTop As Double
    Public Shared dbLeft As Double
    Public Shared dbBottom As Double

    '两张单据格式一样，不一样不要用这个函数,如果需要加参数
    Public Shared Sub PrintFP(ByVal strPath As String, ByVal dictionary As Dictionary(Of String, String), ByVal db_Height As Double, ByVal db_Width As Double, ByVal db_Top As Double, ByVal db_Left As Double, ByVal db_Bottom As Double, ByVal tsbJD As Object, Optional ByVal strSource1 As String = "", Optional ByVal dtPrint1 As DataTable = Nothing, Optional ByVal strSource2 As String = "", Optional ByVal dtPrint2 As DataTable = Nothing, Optional ByVal strSource3 As String = "", Optional ByVal dtPrint3 As DataTable = Nothing, Optional ByVal strSource4 As String = "", Optional ByVal dtPrint4 As DataTable = Nothing)

        tsbJD.Value = 10
        Dim localReportDemo As New LocalReport()
        localReportDemo.EnableExternalImages = True
        localReportDemo.ReportPath = strPath
        tsbJD.Value = 15
        ' A data source is added only when its name is non-empty.
        If strSource1 = "" Then
        Else
            localReportDemo.DataSources.Add(New ReportDataSource(strSource1, dtPrint1))
        End If
        tsbJD.Value = 20
        If strSource2 = "" Then
        Else
            localReportDemo.DataSources.Add(New ReportDataSource(strSource2, dtPrint2))
        End If
        tsbJD.Value = 30
        If strSource3 = "" Then
        Else
            localReportDemo.DataSources.Add(New ReportDataSource(strSource3, dtPrint3))
        End If
        tsbJD.Value = 40
        If strSource4 = "" Then
        Else
            localReportDemo.DataSources.Add(New ReportDataSource(strSource4, dtPrint4))
        End If
        tsbJD.Value = 50
        ' Each key must name a parameter defined in the report.
        For Each individual As KeyValuePair(Of String, String) In dictionary
            Dim panrmeter As New ReportParameter(individual.Key, individual.Value)
            localReportDemo.SetParameters(New ReportParameter() {panrmeter})
        Next
        tsbJD.Value = 70
        dbHeight = db_Height
        dbWidth = db_Width
        dbTop = db_Top
        dbLeft = db_Left
        dbBottom = db_Bottom
        Export(localReportDemo)
        m_currentPageIndex = 0
        tsbJD.Value = 80
        Print()
        tsbJD.Value = 0

    End Sub

    ''' <summary>
    ''' Called by Render once per page. FileMode.Create overwrites an existing file of the same
    ''' name, two folders above the current directory.
    ''' </summary>
    Public Shared Function CreateStream(ByVal name As String, ByVal fileNameExtension As String, ByVal encoding As Encoding, ByVal mimeType As String, ByVal willSeek As Boolean) As Stream
        Dim stream As Stream = New FileStream("..\..\" + name + "." + fileNameExtension, FileMode.Create, FileAccess.ReadWrite, FileShare.ReadWrite)
        m_streams.Add(stream)
        Return stream
    End Function

    Public Shared Sub Export(ByVal report As LocalReport)
        ' The right margin is fixed at 0. For example, dbWidth 21 yields
        ' <PageWidth>21cm</PageWidth>.
        Dim deviceInfo As String = "<DeviceInfo>  <OutputFormat>EMF</OutputFormat>  <PageWidth>" + dbWidth.ToString + "cm</PageWidth>  <PageHeight>" + dbHeight.ToString + "cm</PageHeight>  <MarginTop>" + dbTop.ToString + "cm</MarginTop>  <MarginLeft>" + dbLeft.ToString + "cm</MarginLeft>  <MarginRight>0cm</MarginRight>  <MarginBottom>" + dbBottom.ToString + "cm</MarginBottom></DeviceInfo>"
        Dim warnings As Warning() = Nothing
        ' Releases the streams left over from the previous export before the list is replaced.
        If m_streams IsNot Nothing Then
            For Each oldStream As Stream In m_streams
                oldStream.Dispose()
            Next
        End If
        m_streams = New List(Of Stream)()
        report.Render("Image", deviceInfo, AddressOf CreateStream, warnings)
        ' Rewinds each stream so Metafile reads the page from its start.
        For Each stream As Stream In m_streams
            stream.Position = 0
        Next
    End Sub

    ''' <summary>
    ''' Scales each page image to the full page bounds. With 3 streams, the third call sets the
    ''' index to 3, and 3 &lt; 3 ends the job.
    ''' </summary>
    Public Shared Sub PrintPage(ByVal sender As Object, ByVal ev As PrintPageEventArgs)
        Using pageImage As New Metafile(m_streams(m_currentPageIndex))
            ev.Graphics.DrawImage(pageImage, ev.PageBounds)
        End Using
        m_currentPageIndex += 1
        ev.HasMorePages = (m_currentPageIndex < m_streams.Count)
    End Sub

    Public Shared Sub Print()
        ' A new PrinterSettings names the default printer.
        Dim _Psettings As New System.Drawing.Printing.PrinterSettings
        Dim printerName As String = _Psettings.PrinterName
        If m_streams Is Nothing OrElse m_streams.Count = 0 Then
            Return
        End If

        Dim printDoc As New PrintDocument()
        Dim ps As New PaperSize
        ' PaperSize takes integers, so for example 21 becomes 827.4 and is stored as 827.
        ps.Width = dbWidth * 39.4
        ps.Height = dbHeight * 39.4

        printDoc.DefaultPageSettings.PaperSize = ps
        printDoc.DefaultPageSettings.Margins.Top = 0
        printDoc.DefaultPageSettings.Margins.Left = 0
        printDoc.PrinterSettings.PrinterName = printerName
        printDoc.DocumentName = Database.strDialog + "打印文档"
        ' Returning here only writes to the console, and the page streams stay open until the next
        ' Export.
        If Not printDoc.PrinterSettings.IsValid Then
            Dim msg As String = String.Format("Can't find printer ""{0}"".", printerName)
            Console.WriteLine(msg)
            Return
        End If
        AddHandler printDoc.PrintPage, AddressOf PrintPage
        printDoc.Print()
        ' After disposal the list still holds these streams until Export replaces it.
        For Each pageStream As Stream In m_streams
            pageStream.Dispose()
        Next
    End Sub


End Class
