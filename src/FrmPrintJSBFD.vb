' Builds a settlement summary report. On load it sets the header parameters, then queries
' yb_ly_jsxx2016 for rows with zt='0' dated between the shared dtBegin and dtEnd, filtered by
' person category according to FrmLY_JSCX.strSK. The rows are grouped in memory with
' DataTable.Compute into counts and sums per medical category, and each result is sent to
' ReportViewer1 as a string parameter. Callers must set dtBegin, dtEnd and the FrmLY_JSCX fields
' before the form loads, because the Load handler is the only place they are read.
Imports Microsoft.Reporting.WinForms
Public Class FrmPrintJSBFD
    Dim db As New Database
    ''' <summary>
    ''' Holds the view returned by the chosen query. Its Table is what every Compute aggregation
    ''' below runs against.
    ''' </summary>
    Dim dv As New DataView
    ''' <summary>
    ''' Start of the date window used by all three query branches. It is shared, so the value
    ''' persists across form instances until it is reassigned.
    ''' </summary>
    Public Shared dtBegin As DateTime
    Public Shared dtEnd As DateTime
    Private Sub FrmPrintJSBFD_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The header parameters are set before the query, so they appear whether or not any rows
        ' come back.
        Dim p1 As New ReportParameter("dw", Database.StrDW)
        Me.ReportViewer1.LocalReport.SetParameters(p1)
        Dim p2 As New ReportParameter("yybm", Database.strYYBM)
        Me.ReportViewer1.LocalReport.SetParameters(p2)
        Dim p6 As New ReportParameter("qzrq", FrmLY_JSCX.strID)
        Me.ReportViewer1.LocalReport.SetParameters(p6)
        Dim p10 As New ReportParameter("czy", Database.strUser)
        Me.ReportViewer1.LocalReport.SetParameters(p10)

        Dim sql As String
        ' The CASE turns the yllb code into a Chinese category name, and the Compute filters below
        ' match on those names. Changing a label here means changing its filter too. Codes that
        ' are not listed come back as NULL and fall into no category group. 实际报销额 is c10 + c11 +
        ' c12, so 120.5, 30 and 0 give 150.5.
        sql = "SELECT lb AS 参保类别,rylb AS 人员类别,lsh AS 流水号," _
        & "rq AS 日期,xm AS 姓名,sfzh AS 身份证号," _
        & "CASE yllb WHEN '11' THEN '普通门诊' WHEN '12' THEN '急诊抢救' " _
        & "WHEN '13' THEN '门诊慢性病' WHEN '14' THEN '药店购药' " _
        & "WHEN '16' THEN '转省内门诊大病' WHEN '17' THEN '转省外门诊大病' " _
        & "WHEN '18' THEN '特殊疾病门诊' WHEN '21' THEN '普通住院' " _
        & "WHEN '23' THEN '转省平台住院' WHEN '26' THEN '转省内住院' " _
        & "WHEN '27' THEN '转省外就医' WHEN '28' THEN '单病种住院' WHEN '29' THEN '无责任人意外伤害'" _
        & " WHEN '52' THEN '生育住院' WHEN '99' THEN '所有类别' " _
        & "END AS 医疗类别,jbmc AS 疾病诊断,zyts AS 住院天数," _
        & "CONVERT(DECIMAL(18,4),c8) AS 总医疗费用,CONVERT(DECIMAL(18,4),c24) AS 政策范围内费用," _
         & "CONVERT(DECIMAL(18,4),c14) AS 个人自付,c15 AS 个人自费," _
        & "CONVERT(DECIMAL(18,4),c10) AS 基本医保报销额,CONVERT(DECIMAL(18,4),c26 ) AS 大病补偿额," _
        & "CONVERT(DECIMAL(18,4),c10 ) + CONVERT(DECIMAL(18,4),c11 ) + CONVERT(DECIMAL(18,4),c12 ) AS 实际报销额," _
        & "CONVERT(DECIMAL(18,4),c9) AS 个人帐户支出金额,CONVERT(DECIMAL(18,4),c14) AS 个人现金支付金额," _
        & "CONVERT(DECIMAL(18,4),c12) AS 公务员补助支出金额,zt AS 状态,lb AS 报销类型," _
        & "ssqh AS 行政区划代码,czy AS 操作员 " _
        & "FROM [yb_ly_jsxx2016] "

        ' There are three mutually exclusive rylb filters. "全部" applies none. A strSK whose first
        ' two characters are "61" keeps only rylb '61'. Anything else keeps every rylb except
        ' '61'. Each branch also requires zt='0' and an inclusive BETWEEN on rq.
        If FrmLY_JSCX.strSK = "全部" Then
            dv = db.RunSelectSQL(sql & " WHERE zt='0' AND rq BETWEEN '" & dtBegin.ToString & "' AND '" & dtEnd.ToString & "'")
        ElseIf Microsoft.VisualBasic.Left(FrmLY_JSCX.strSK, 2) = "61" Then
            dv = db.RunSelectSQL(sql & " WHERE rylb='" & Microsoft.VisualBasic.Left(FrmLY_JSCX.strSK, 2) & "' AND zt='0' AND rq BETWEEN '" & dtBegin.ToString & "' AND '" & dtEnd.ToString & "'")
        Else
            dv = db.RunSelectSQL(sql & " WHERE rylb <> '61' AND zt='0' AND rq BETWEEN '" & dtBegin.ToString & "' AND '" & dtEnd.ToString & "'")
        End If

        ' When the query returns no rows, none of the category or total parameters below are set.
        If dv.Count > 0 Then
            Dim dtSKTJ As New DataTable
            dtSKTJ = dv.Table
            ' Compute returns DBNull for SUM when no row matches the filter, so this test chooses
            ' between real figures and four "0" strings. For example, three 普通住院 rows with totals
            ' 100, 200 and 50.5 give zy1 "3" and a zy2 of 350.5.
            If dtSKTJ.Compute("SUM(总医疗费用)", "医疗类别='普通住院'") IsNot DBNull.Value Then
                ' COUNT(姓名) counts only rows with a non-null name. A row without 姓名 still adds to
                ' the sums but not to the count.
                Dim p11 As New ReportParameter("zy1", dtSKTJ.Compute("COUNT(姓名)", "医疗类别='普通住院'").ToString)
                Me.ReportViewer1.LocalReport.SetParameters(p11)
                Dim p13 As New ReportParameter("zy2", dtSKTJ.Compute("SUM(总医疗费用)", "医疗类别='普通住院'").ToString)
                Me.ReportViewer1.LocalReport.SetParameters(p13)
                Dim p15 As New ReportParameter("zy3", dtSKTJ.Compute("SUM(政策范围内费用)", "医疗类别='普通住院'").ToString)
                Me.ReportViewer1.LocalReport.SetParameters(p15)
                Dim p17 As New ReportParameter("zy4", dtSKTJ.Compute("SUM(实际报销额)", "医疗类别='普通住院'").ToString)
                Me.ReportViewer1.LocalReport.SetParameters(p17)
            Else
                Dim p11 As New ReportParameter("zy1", "0")
                Me.ReportViewer1.LocalReport.SetParameters(p11)
                Dim p13 As New ReportParameter("zy2", "0")
                Me.ReportViewer1.LocalReport.SetParameters(p13)
                Dim p15 As New ReportParameter("zy3", "0")
                Me.ReportViewer1.LocalReport.SetParameters(p15)
                Dim p17 As New ReportParameter("zy4", "0")
                Me.ReportViewer1.LocalReport.SetParameters(p17)
            End If
            ' Same pattern as the block above, using the 普通门诊 rows and the mz1 to mz4 parameters.
            If dtSKTJ.Compute("SUM(总医疗费用)", "医疗类别='普通门诊'") IsNot DBNull.Value Then
                Dim p12 As New ReportParameter("mz1", dtSKTJ.Compute("COUNT(姓名)", "医疗类别='普通门诊'").ToString)
                Me.ReportViewer1.LocalReport.SetParameters(p12)
                Dim p14 As New ReportParameter("mz2", dtSKTJ.Compute("SUM(总医疗费用)", "医疗类别='普通门诊'").ToString)
                Me.ReportViewer1.LocalReport.SetParameters(p14)
                Dim p16 As New ReportParameter("mz3", dtSKTJ.Compute("SUM(政策范围内费用)", "医疗类别='普通门诊'").ToString)
                Me.ReportViewer1.LocalReport.SetParameters(p16)
                Dim p18 As New ReportParameter("mz4", dtSKTJ.Compute("SUM(实际报销额)", "医疗类别='普通门诊'").ToString)
                Me.ReportViewer1.LocalReport.SetParameters(p18)
            Else
                Dim p12 As New ReportParameter("mz1", "0")
                Me.ReportViewer1.LocalReport.SetParameters(p12)
                Dim p14 As New ReportParameter("mz2", "0")
                Me.ReportViewer1.LocalReport.SetParameters(p14)
                Dim p16 As New ReportParameter("mz3", "0")
                Me.ReportViewer1.LocalReport.SetParameters(p16)
                Dim p18 As New ReportParameter("mz4", "0")
                Me.ReportViewer1.LocalReport.SetParameters(p18)
            End If

            '以下为慢病、特病、大病
            If dtSKTJ.Compute("SUM(总医疗费用)", "医疗类别='门诊慢性病'") IsNot DBNull.Value Then
                Dim p73 As New ReportParameter("mb1", dtSKTJ.Compute("COUNT(姓名)", "医疗类别='门诊慢性病'").ToString)
                Me.ReportViewer1.LocalReport.SetParameters(p73)
                Dim p75 As New ReportParameter("mb2", dtSKTJ.Compute("SUM(总医疗费用)", "医疗类别='门诊慢性病'").ToString)
                Me.ReportViewer1.LocalReport.SetParameters(p75)
                Dim p77 As New ReportParameter("mb3", dtSKTJ.Compute("SUM(政策范围内费用)", "医疗类别='门诊慢性病'").ToString)
                Me.ReportViewer1.LocalReport.SetParameters(p77)
                Dim p79 As New ReportParameter("mb4", dtSKTJ.Compute("SUM(实际报销额)", "医疗类别='门诊慢性病'").ToString)
                Me.ReportViewer1.LocalReport.SetParameters(p79)
            Else
                Dim p73 As New ReportParameter("mb1", "0")
                Me.ReportViewer1.LocalReport.SetParameters(p73)
                Dim p75 As New ReportParameter("mb2", "0")
                Me.ReportViewer1.LocalReport.SetParameters(p75)
                Dim p77 As New ReportParameter("mb3", "0")
                Me.ReportViewer1.LocalReport.SetParameters(p77)
                Dim p79 As New ReportParameter("mb4", "0")
                Me.ReportViewer1.LocalReport.SetParameters(p79)
            End If
            If dtSKTJ.Compute("SUM(总医疗费用)", "医疗类别='特殊疾病门诊'") IsNot DBNull.Value Then
                Dim p81 As New ReportParameter("tb1", dtSKTJ.Compute("COUNT(姓名)", "医疗类别='特殊疾病门诊'").ToString)
                Me.ReportViewer1.LocalReport.SetParameters(p81)
                Dim p83 As New ReportParameter("tb2", dtSKTJ.Compute("SUM(总医疗费用)", "医疗类别='特殊疾病门诊'").ToString)
                Me.ReportViewer1.LocalReport.SetParameters(p83)
                Dim p85 As New ReportParameter("tb3", dtSKTJ.Compute("SUM(政策范围内费用)", "医疗类别='特殊疾病门诊'").ToString)
                Me.ReportViewer1.LocalReport.SetParameters(p85)
                Dim p87 As New ReportParameter("tb4", dtSKTJ.Compute("SUM(实际报销额)", "医疗类别='特殊疾病门诊'").ToString)
                Me.ReportViewer1.LocalReport.SetParameters(p87)
            Else
                Dim p81 As New ReportParameter("tb1", "0")
                Me.ReportViewer1.LocalReport.SetParameters(p81)
                Dim p83 As New ReportParameter("tb2", "0")
                Me.ReportViewer1.LocalReport.SetParameters(p83)
                Dim p85 As New ReportParameter("tb3", "0")
                Me.ReportViewer1.LocalReport.SetParameters(p85)
                Dim p87 As New ReportParameter("tb4", "0")
                Me.ReportViewer1.LocalReport.SetParameters(p87)
            End If
            ' This group is selected by 大病补偿额>0 rather than by 医疗类别, unlike the blocks above. A
            ' row can therefore also be counted in one of the category groups.
            If dtSKTJ.Compute("SUM(总医疗费用)", "大病补偿额>0") IsNot DBNull.Value Then
                Dim p86 As New ReportParameter("db1", dtSKTJ.Compute("COUNT(姓名)", "大病补偿额>0").ToString)
                Me.ReportViewer1.LocalReport.SetParameters(p86)
                Dim p87 As New ReportParameter("db2", dtSKTJ.Compute("SUM(总医疗费用)", "大病补偿额>0").ToString)
                Me.ReportViewer1.LocalReport.SetParameters(p87)
                Dim p88 As New ReportParameter("db3", dtSKTJ.Compute("SUM(政策范围内费用)", "大病补偿额>0").ToString)
                Me.ReportViewer1.LocalReport.SetParameters(p88)
                Dim p89 As New ReportParameter("db4", dtSKTJ.Compute("SUM(实际报销额)", "大病补偿额>0").ToString)
                Me.ReportViewer1.LocalReport.SetParameters(p89)
            Else
                Dim p86 As New ReportParameter("db1", "0")
                Me.ReportViewer1.LocalReport.SetParameters(p86)
                Dim p87 As New ReportParameter("db2", "0")
                Me.ReportViewer1.LocalReport.SetParameters(p87)
                Dim p88 As New ReportParameter("db3", "0")
                Me.ReportViewer1.LocalReport.SetParameters(p88)
                Dim p89 As New ReportParameter("db4", "0")
                Me.ReportViewer1.LocalReport.SetParameters(p89)
            End If
            ' An empty filter aggregates the whole result table. hj is therefore the total 实际报销额
            ' across all rows, including categories that have no group of their own above.
            If dtSKTJ.Compute("SUM(总医疗费用)", "") IsNot DBNull.Value Then
                Dim p26 As New ReportParameter("hj", dtSKTJ.Compute("SUM(实际报销额)", "").ToString)
                Me.ReportViewer1.LocalReport.SetParameters(p26)
                ' The same grand total goes through FrmLY_CYJS.conversion.ConvertToCapsString to
                ' fill dx. The else branch sets only hj and leaves dx unset.
                Dim p23 As New ReportParameter("dx", FrmLY_CYJS.conversion.ConvertToCapsString(dtSKTJ.Compute("SUM(实际报销额)", "")).ToString)
                Me.ReportViewer1.LocalReport.SetParameters(p23)
            Else
                Dim p26 As New ReportParameter("hj", "0")
                Me.ReportViewer1.LocalReport.SetParameters(p26)
            End If

        End If
        ' The refresh comes after every parameter is set, so the report renders with the final
        ' values.
        Me.ReportViewer1.RefreshReport()
        Me.ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
    End Sub

    Private Sub FrmPrintSKTJ_21_closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' The local report is disposed when the form closes.
        Me.ReportViewer1.LocalReport.Dispose()
    End Sub
End Class
