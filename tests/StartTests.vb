Public Class StartTests
    <Fact>
    Public Sub EveryFormOpensThroughTheStart()
        For Each name In {"FrmAH_CYDJ", "FrmAH_FYMX", "FrmAH_MZBX", "FrmAH_YPPP", "FrmCYJS", "FrmGS_CYBC", "FrmGS_MZBC", "FrmGS_RJZ",
                          "FrmGS_RYDJ", "FrmGS_XMDZ", "FrmLY_CFSB", "FrmLY_CYJS", "FrmLY_JSCX", "FrmLY_MZBX", "FrmLY_ZYDJ", "FrmMXSC",
                          "FrmMZBX", "FrmPrintJSBFD", "FrmPrintJSD_LYZG", "FrmPrintJSHZD", "FrmPrintLYXQHZ", "FrmRYDJ", "FrmTest", "FrmXMDZ"}
            Dim f = Ui.Open(name)
            Assert.True(f.Visible, name)
            Assert.NotEmpty(f.Controls.Cast(Of Control)())
            Ui.Close(f)
        Next
    End Sub
End Class
