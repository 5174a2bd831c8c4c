' Fills a ReportViewer's local report with the rows of FrmLY_JSCX.dtPrint under the dataset name
' ds_jshz and four text parameters taken from shared members of Database and FrmLY_JSCX, then
' shows it in print layout; those shared values must be set before this form loads.
Imports Microsoft.Reporting.WinForms
Imports System.Data.SqlClient
Imports System.ComponentModel

Public Class FrmPrintJSHZD

    Private Sub FrmPrintJSHZD_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        '移除LocalReport数据集
        ReportViewer1.LocalReport.DataSources.Clear()

        '向LocalReport添加主表数据
        Dim report_DS_MAIN As New ReportDataSource("ds_jshz", FrmLY_JSCX.dtPrint)
        ReportViewer1.LocalReport.DataSources.Add(report_DS_MAIN)

        '向LocalReport添加参数
        Dim jbdw As New ReportParameter("jbdw", Database.StrDW)
        ' Each parameter is passed in its own SetParameters call, and every name must match a
        ' parameter declared in the report definition.
        ReportViewer1.LocalReport.SetParameters(New ReportParameter() {jbdw})

        Dim tjxq As New ReportParameter("tjxq", FrmLY_JSCX.strName)
        ReportViewer1.LocalReport.SetParameters(New ReportParameter() {tjxq})

        Dim qzrq As New ReportParameter("qzrq", FrmLY_JSCX.strID)
        ReportViewer1.LocalReport.SetParameters(New ReportParameter() {qzrq})

        Dim jbr As New ReportParameter("jbr", Database.strUser)
        ReportViewer1.LocalReport.SetParameters(New ReportParameter() {jbr})

        '刷新报表
        ReportViewer1.RefreshReport()
        ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
    End Sub

    Private Sub FrmPrintSKTJ_21_closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Releases the local report when the form closes.
        ReportViewer1.LocalReport.Dispose()
    End Sub
End Class
