' Tests of the report screens and the printed slips, through the forms, the report files and the printer.
Public Class ReportTests
    <Fact>
    Public Sub SettlementReportScreensShowTheirParametersAndRows()
        Dim f = Ui.Open("FrmLY_JSCX")
        Ui.Ctl(Of DateTimePicker)(f, "dtpBegin").Value = #11/1/2026#
        Ui.Ctl(Of DateTimePicker)(f, "dtpEnd").Value = #12/31/2026#
        Ui.Click(f, "btnFind")
        For Each b In {"btnPrint", "btnBFD", "btnPrintXQ"}
            Ui.Click(f, b)
        Next
        Assert.Equal({"FrmPrintJSHZD", "FrmPrintJSBFD", "FrmPrintLYXQHZ"}, Ui.Dialogs.Select(Function(d) d.Name))
        For Each d In Ui.Dialogs
            Dim s = Ui.Report(d)
            Assert.Contains("示例县人民医院", s.Item1)
            ' The fund report sums the settlements into its parameters; the others list them as rows.
            Assert.True(If(TypeOf d Is FrmPrintJSBFD, System.Text.RegularExpressions.Regex.IsMatch(s.Item1, "(zy|mz)1: [1-9]"), s.Item2 > 0), s.Item1)
        Next
        Ui.Close(f)
    End Sub

    <Fact>
    Public Sub AMissingReportShowsItsErrorInTheFormsMessageBox()
        Dim f = Ui.Open("FrmMZBX", "2026121400000003")
        Dim report = IO.Path.Combine(Application.StartupPath, "Reports", "RptFXJSD.rdlc")
        IO.File.Move(report, report & ".away")
        Try
            Ui.Click(f, "btnPrint")
        Finally
            IO.File.Move(report & ".away", report)
        End Try
        Assert.Contains("RptFXJSD.rdlc", Ui.Messages.Single())
        Ui.Close(f)
    End Sub
End Class
