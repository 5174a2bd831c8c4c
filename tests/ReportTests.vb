' Tests of the report screens and the printed slips, through the forms, the report files and the printer.
Public Class ReportTests
    <Fact>
    Public Sub SettlementReportScreensShowTheirParametersAndRows()
        Dim f = Ui.Open("FrmLY_JSCX")
        Ui.Ctl(Of DateTimePicker)(f, "dtpBegin").Value = #11/1/2026#
        Ui.Ctl(Of DateTimePicker)(f, "dtpEnd").Value = #12/31/2026#
        Ui.Click(f, "btnFind")
        Ui.OnDialog = AddressOf Ui.PressPrint
        For Each b In {"btnPrint", "btnBFD", "btnPrintXQ"}
            Ui.Click(f, b)
        Next
        Assert.True(Ui.Printed(3))                                       ' each screen printed from its viewer
        ' On landscape paper of the reports' size; the summaries' columns past the page's width on further pages.
        Dim pages = Ui.PrintedPages()
        Assert.All(pages.SelectMany(Function(p) p), Sub(p) Assert.Equal("841 x 595", p))
        Assert.Equal({True, False, True}, pages.Select(Function(p) p.Length > 1))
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
    Public Sub TheEmployeeSlipScreenPrints()
        Dim f = Ui.Open("FrmLY_CYJS", "26000105", "1")
        Ui.OnDialog = AddressOf Ui.PressPrint
        Ui.Click(f, "btnPrint_zg")
        Assert.IsType(Of FrmPrintJSD_LYZG)(Ui.Dialogs.Single())
        Assert.True(Ui.Printed())
        Assert.Equal({"595 x 841"}, Ui.PrintedPages().Single())
        Ui.Close(f)
    End Sub
End Class
