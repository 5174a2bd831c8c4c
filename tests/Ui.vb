' Test harness: opens forms as the program's start does, clicks their buttons, and answers the
' message boxes and dialogs they show, keeping their texts.

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module Ui
    Public Messages As New List(Of String)
    Public Answers As New Queue(Of DialogResult)
    Public Dialogs As New List(Of Form)
    ''' <summary>What is done in each dialog the form opens before it is closed, such as pressing Print.</summary>
    Public OnDialog As Action(Of Form)
    Private Pdfs As Integer
    Private Const Flags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public

    Public Function Open(ParamArray args As String()) As Form
        Messages.Clear() : Dialogs.Clear() : Answers.Clear() : OnDialog = Nothing
        Pdfs = PdfFiles().Length
        Dim f As Form = Nothing
        Answering(Sub()
                      f = NhInterface.My.MyApplication.Start(args)
                      f.Show()
                  End Sub)
        Return f
    End Function

    Public Function Ctl(Of T)(f As Form, name As String) As T
        Dim p = f.GetType().GetProperty(name, Flags)
        Return CType(If(p IsNot Nothing, p.GetValue(f), f.GetType().GetField(name, Flags).GetValue(f)), Object)
    End Function

    Public Sub Click(f As Form, name As String)
        Dim c = Ctl(Of Object)(f, name)
        Answering(Sub() c.GetType().GetMethod("OnClick", Flags).Invoke(c, {EventArgs.Empty}))
    End Sub

    Public Sub Key(f As Form, name As String, ch As Char)
        Dim c As Control = Ctl(Of Control)(f, name)
        Answering(Sub() GetType(Control).GetMethod("OnKeyPress", Flags).Invoke(c, {New KeyPressEventArgs(ch)}))
    End Sub

    ''' <summary>Raises a grid's event ("CellDoubleClick", "CellClick", "DoubleClick") on a row.</summary>
    Public Sub Grid(f As Form, name As String, ev As String, row As Integer)
        Dim g = Ctl(Of DataGridView)(f, name)
        Answering(Sub()
                      g.CurrentCell = g.Rows(row).Cells(0)
                      Dim e As EventArgs = If(ev.StartsWith("Cell"), New DataGridViewCellEventArgs(0, row), EventArgs.Empty)
                      GetType(DataGridView).GetMethod("On" & ev, Flags).Invoke(g, {e})
                  End Sub)
    End Sub

    ''' <summary>Looks up each 医疗证号 in turn with the button and checks the number of members the grid lists.</summary>
    Public Sub Families(f As Form, button As String, grid As String, ParamArray families As (String, Integer)())
        For Each family In families
            Ctl(Of TextBox)(f, "txtYLZH").Text = family.Item1
            Click(f, button)
            Assert.Equal(family.Item2, Ctl(Of DataGridView)(f, grid).Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
        Next
    End Sub

    Public Sub Close(f As Form)
        Answering(Sub() f.Close())
    End Sub

    ''' <summary>Waits for the print jobs that the form sent since it opened to end as PDFs (cups-pdf).</summary>
    Public Function Printed(Optional jobs As Integer = 1) As Boolean
        For i = 1 To 120
            ' cups-pdf writes each file as it goes: a job has ended when its file closes with %%EOF.
            Dim texts = NewPdfs()
            If texts.Count >= jobs AndAlso texts.All(Function(t) t.TrimEnd().EndsWith("%%EOF")) Then Return True
            Threading.Thread.Sleep(250)
        Next
        Return False
    End Function

    ''' <summary>The page sizes ("841 x 595", in points) of each PDF printed since the form opened, in the order printed.</summary>
    Public Function PrintedPages() As List(Of String())
        Return NewPdfs().Select(
            Function(t) System.Text.RegularExpressions.Regex.Matches(t, "/MediaBox\s*\[0 0 (\d+) (\d+)\]").
                Cast(Of System.Text.RegularExpressions.Match).Select(Function(m) m.Groups(1).Value & " x " & m.Groups(2).Value).ToArray()).ToList()
    End Function

    ''' <summary>The texts of the PDFs printed since the form opened, in the order printed.</summary>
    Private Function NewPdfs() As List(Of String)
        Return PdfFiles().OrderBy(Function(p) IO.File.GetLastWriteTime(p)).Skip(Pdfs).Select(
            Function(p) IO.File.ReadAllText(p, System.Text.Encoding.GetEncoding("ISO-8859-1"))).ToList()
    End Function

    Private Function PdfFiles() As String()
        Dim dir = IO.Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
        Return If(IO.Directory.Exists(dir), IO.Directory.GetFiles(dir, "*.pdf"), {})
    End Function

    ''' <summary>The parameters and the number of rows that a report screen's viewer shows.</summary>
    Public Function Report(screen As Form) As Tuple(Of String, Integer)
        Dim viewer = screen.Controls.OfType(Of Microsoft.Reporting.WinForms.ReportViewer)().Single()
        Return Tuple.Create(viewer.Controls.OfType(Of TextBox)().Single().Text, viewer.Controls.OfType(Of DataGridView)().Single().RowCount)
    End Function

    ''' <summary>Presses the Print button of a report screen's viewer.</summary>
    Public Sub PressPrint(screen As Form)
        screen.Controls.OfType(Of Microsoft.Reporting.WinForms.ReportViewer)().Single().Controls.OfType(Of Button)().Single().PerformClick()
    End Sub

    Public Function Sql(text As String) As DataView
        Return New NhInterface.Database().RunSelectSQL(text)
    End Function

    ''' <summary>The first value of a query's first row, as text.</summary>
    Public Function Scalar(text As String) As String
        Return Sql(text)(0)(0).ToString()
    End Function

    Public Function Text(f As Form, name As String) As String
        Return Ctl(Of Control)(f, name).Text
    End Function

    ''' <summary>Runs the action while a timer answers every modal form that it opens.</summary>
    Private Sub Answering(action As Action)
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub() AnswerDialogs()
        t.Start()
        Try
            action()
            Application.DoEvents()
        Catch ex As TargetInvocationException
            Throw ex.InnerException
        Finally
            t.Stop()
        End Try
    End Sub

    Private Sub AnswerDialogs()
        For Each d As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not d.Modal OrElse Not d.Visible Then Continue For
            If d.GetType().Name = "MessageBoxForm" Then
                Messages.Add(CStr(d.GetType().GetField("msgbox_text", Flags).GetValue(d)))
                Dim buttons = CType(d.GetType().GetField("msgbox_buttons", Flags).GetValue(d), MessageBoxButtons)
                d.DialogResult = If(Answers.Count > 0, Answers.Dequeue(),
                                    If(buttons = MessageBoxButtons.YesNo OrElse buttons = MessageBoxButtons.YesNoCancel, DialogResult.Yes, DialogResult.OK))
            Else
                Dialogs.Add(d)
                Try
                    If OnDialog IsNot Nothing Then OnDialog(d)
                Catch ex As Exception
                    Messages.Add(ex.Message)
                End Try
                d.Close()
            End If
        Next
    End Sub
End Module
