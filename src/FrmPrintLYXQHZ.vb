''' <summary>
''' Region summary of the Linyi settlements: FrmLY_JSCX.btnPrintXQ hands over its query result in
''' FrmLY_JSCX.dtPrint, the region in strName and the period in strID, and RptLYXQHZ.rdlc totals the
''' rows per county.
''' </summary>
Public Class FrmPrintLYXQHZ

    Private Sub FrmPrintLYXQHZ_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        ReportViewer1.LocalReport.DataSources.Clear()
        ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("ds_xqhz", FrmLY_JSCX.dtPrint))

        ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {
            New Microsoft.Reporting.WinForms.ReportParameter("jbdw", Database.StrDW),
            New Microsoft.Reporting.WinForms.ReportParameter("tjxq", FrmLY_JSCX.strName),
            New Microsoft.Reporting.WinForms.ReportParameter("qzrq", FrmLY_JSCX.strID),
            New Microsoft.Reporting.WinForms.ReportParameter("jbr", Database.strUser)})

        ReportViewer1.RefreshReport()
        ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
    End Sub

    Private Sub FrmPrintLYXQHZ_closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ReportViewer1.LocalReport.Dispose()
    End Sub
End Class
