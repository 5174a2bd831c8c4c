Imports NhInterface.LySb
Imports System.Data.SqlClient
Partial Public Class FrmLY_JSCX
    Inherits System.Windows.Forms.Form

    '上报审批信息
    Private Sub btnSPSB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSPSB.Click
        ' Sign_Ly runs only while Database.blnQD is False, so calling this before each request
        ' does not sign in again.
        btnSign_Click(Nothing, Nothing)
        If txtGRBH_dy.Text = "" Then
            MessageBox.Show("个人编号不能为空。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtGRBH_dy.Focus()
            Exit Sub
        End If
        If txtJBMC.Text = "" Then
            MessageBox.Show("疾病编码不能为空。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtJBMC.Focus()
            Exit Sub
        End If
        ' strOut is reused by every call, so it is cleared before each one. This keeps the message
        ' limited to this reply.
        strOut.Clear()
        ' The first two characters of the approval category are joined straight onto strJBBM with
        ' no "|" between them. Field positions are fixed, so empty fields keep their "|"
        ' separators.
        strRC = txtGRBH_dy.Text & "|" & Microsoft.VisualBasic.Left(cboSPLB.Text, 2) & strJBBM & "|" & txtJBMC.Text & "|||" & Format(Now, "yyyyMMddHHmmss") & "|" & Format(dtpBegin_sb.Value, "yyyyMMddHHmmss") & "|" & _
                Format(dtpEnd_sb.Value, "yyyyMMddHHmmss") & "|" & Database.strUser & "||" & txtYYBH.Text & "|" & txtYYMC.Text & "|" & txtYBDJ.Text & "|" & txtSBLY.Text & "|" & txtJZH.Text & "||||"
        '生产入参
        GetIn_Ly("3110", strRC)
        Try
            ' Only this call is guarded. A failure here stops before any result is shown.
            iReturn = LySiDll.BUSINESS_HANDLE(strIn, strOut)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        If iReturn = 0 Then
            MessageBox.Show("医院审批信息上报成功。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            MsgBox(iReturn & "返回:" + strOut.ToString.Trim)
        End If
    End Sub
    '回车查询
    Private Sub txtJBMC_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtJBMC.KeyPress
        ' Enter runs the disease lookup only when the box is not empty.
        If e.KeyChar = Chr(13) And txtJBMC.Text <> "" Then Call btnJB_Click(Nothing, Nothing)
    End Sub
    '签到
    Private Sub btnSign_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSign.Click
        If Database.blnQD = False Then
            Call Sign_Ly()
        End If
    End Sub
    '关闭扣款信息
    Private Sub btnClose_kk_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClose_kk.Click
        Me.Close()
    End Sub
    '查询扣款信息
    Private Sub btnFind_kk_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnFind_kk.Click
        btnSign_Click(Nothing, Nothing)
        strOut.Clear()
        ' The query month is sent as yyyyMM followed by a closing "|".
        strRC = Format(dtpRQ_kk.Value, "yyyyMM").ToString & "|"
        GetIn_Ly("8120", strRC)
        iReturn = LySiDll.BUSINESS_HANDLE(strIn, strOut)
        ' The reply fields come from the third "^"-separated part. If the reply has fewer than
        ' three parts, indexing throws, and this handler has no Try.
        strTemp = Split(strOut.ToString(), "^")
        If iReturn = 0 Then
            strSCCS = Split(strTemp(2), "|")
            ' dtTemp is one table shared by the three lookups, and each lookup uses different
            ' column names. Columns and rows are both cleared before it is rebuilt.
            dtTemp.Columns.Clear()
            dtTemp.Clear()
            dtTemp.Columns.Add("项目")
            dtTemp.Columns.Add("结果")
            dr = dtTemp.NewRow()
            dr.Item("项目") = "审核扣款类型"
            dr.Item("结果") = strSCCS(0)
            dtTemp.Rows.Add(dr)
            dr = dtTemp.NewRow()
            dr.Item("项目") = "审核日期"
            dr.Item("结果") = strSCCS(1)
            dtTemp.Rows.Add(dr)
            dr = dtTemp.NewRow()
            dr.Item("项目") = "审核扣款总额"
            ' Double.Parse throws on a non-numeric amount, and nothing here catches it.
            dr.Item("结果") = Format(Double.Parse(strSCCS(2)), Database.strDec)
            dtTemp.Rows.Add(dr)
            dr = dtTemp.NewRow()
            dr.Item("项目") = "审核扣款原因"
            dr.Item("结果") = strSCCS(3)
            dtTemp.Rows.Add(dr)
            dr = dtTemp.NewRow()
            dr.Item("项目") = "定点编号"
            dr.Item("结果") = strSCCS(4)
            dtTemp.Rows.Add(dr)
            dgvKK.DataSource = dtTemp
        Else
            MsgBox(iReturn & "查询失败！返回:" + strOut.ToString.Trim)
        End If
    End Sub
    '扣款明细
    Private Sub btnKKMX_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnKKMX.Click
        btnSign_Click(Nothing, Nothing)
        If txtLSH_js.Text = "" Then
            MessageBox.Show("就诊流水号不能为空。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtLSH_js.Focus()
            Exit Sub
        End If
        If txtDJH_js.Text = "" Then
            MessageBox.Show("单据号不能为空。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtDJH_js.Focus()
            Exit Sub
        End If
        strOut.Clear()
        strRC = txtLSH_js.Text & "|" & txtDJH_js.Text & "|"

        GetIn_Ly("8121", strRC)
        iReturn = LySiDll.BUSINESS_HANDLE(strIn, strOut)

        strTemp = Split(strOut.ToString(), "^")
        If iReturn = 0 Then
            strSCCS = Split(strTemp(2), "|")
            dtTemp.Columns.Clear()
            dtTemp.Clear()
            dtTemp.Columns.Add("项目")
            dtTemp.Columns.Add("结果")
            dr = dtTemp.NewRow()
            dr.Item("项目") = "处方号"
            dr.Item("结果") = strSCCS(0)
            dtTemp.Rows.Add(dr)
            dr = dtTemp.NewRow()
            dr.Item("项目") = "医院收费项目内码"
            dr.Item("结果") = strSCCS(1)
            dtTemp.Rows.Add(dr)
            dr = dtTemp.NewRow()
            dr.Item("项目") = "审核日期"
            dr.Item("结果") = strSCCS(2)
            dtTemp.Rows.Add(dr)
            dr = dtTemp.NewRow()
            dr.Item("项目") = "扣款类型"
            dr.Item("结果") = strSCCS(3)
            dtTemp.Rows.Add(dr)
            dr = dtTemp.NewRow()
            dr.Item("项目") = "审核扣款金额"
            dr.Item("结果") = strSCCS(4)
            dtTemp.Rows.Add(dr)
            dr = dtTemp.NewRow()
            dr.Item("项目") = "审核扣款原因"
            dr.Item("结果") = strSCCS(5)
            dtTemp.Rows.Add(dr)
            dgvJS.DataSource = dtTemp
        Else
            MsgBox(iReturn & "查询失败！返回:" + strOut.ToString.Trim)
        End If
    End Sub
    '关闭未通过信息
    Private Sub btnClose_wtg_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClose_wtg.Click
        Me.Close()
    End Sub
    '查询未通过信息
    Private Sub btnFind_wtg_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnFind_wtg.Click
        btnSign_Click(Nothing, Nothing)
        strOut.Clear()
        strRC = ""
        GetIn_Ly("8130", strRC)
        iReturn = LySiDll.BUSINESS_HANDLE(strIn, strOut)
        strTemp = Split(strOut.ToString(), "^")
        If iReturn = 0 Then
            ' In this reply, records are separated by "$" and fields by "|". Each record becomes
            ' six rows, so three records give 18 rows.
            strSCCS = Split(strTemp(2), "$")
            dtTemp.Columns.Clear()
            dtTemp.Clear()
            dtTemp.Columns.Add("项目")
            dtTemp.Columns.Add("内容")
            Dim strMX() As String
            For i = 0 To UBound(strSCCS)
                strMX = Split(strSCCS(i), "|")
                dr = dtTemp.NewRow()
                dr.Item("项目") = "定点医疗机构编码"
                dr.Item("内容") = strMX(0)
                dtTemp.Rows.Add(dr)
                dr = dtTemp.NewRow()
                dr.Item("项目") = "项目编码"
                dr.Item("内容") = strMX(1)
                dtTemp.Rows.Add(dr)
                dr = dtTemp.NewRow()
                dr.Item("项目") = "社保三大目录名称"
                dr.Item("内容") = strMX(2)
                dtTemp.Rows.Add(dr)
                dr = dtTemp.NewRow()
                dr.Item("项目") = "医院收费项目内码"
                dr.Item("内容") = strMX(3)
                dtTemp.Rows.Add(dr)
                dr = dtTemp.NewRow()
                dr.Item("项目") = "医院收费项目名称"
                dr.Item("内容") = strMX(4)
                dtTemp.Rows.Add(dr)
                dr = dtTemp.NewRow()
                dr.Item("项目") = "收费项目种类"
                dr.Item("内容") = strMX(5)
                dtTemp.Rows.Add(dr)
            Next
            dgvWTG.DataSource = dtTemp
        Else
            MsgBox(iReturn & "查询失败！返回:" + strOut.ToString.Trim)
        End If
    End Sub
    '打印汇总单
    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPrint.Click
        Try

            ' The print form reads these shared fields, so they must be set before it opens. dv
            ' holds whatever the last query loaded.
            dtPrint = dv.Table      '设置全局数据集等于当前数据集
            strName = cboQH.Text     '设置双击传递名
            ' The period is sent as the start and end dates in yyyy-MM-dd, joined by 至.
            strID = Format(dtpBegin.Value, "yyyy-MM-dd") & "至" & Format(dtpEnd.Value, "yyyy-MM-dd")  '设置双击传递ID
            Dim frm As New FrmPrintJSHZD
            frm.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    '打印费用表
    Private Sub btnBFD_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBFD.Click
        Try
            strID = Format(dtpBegin.Value, "yyyy-MM-dd") & "至" & Format(dtpEnd.Value, "yyyy-MM-dd")  '设置双击传递ID
            ' The date range is passed through FrmPrintJSBFD's shared fields, so it is set before
            ' the form is created.
            FrmPrintJSBFD.dtBegin = dtpBegin.Value
            FrmPrintJSBFD.dtEnd = dtpEnd.Value
            strSK = cboRYLB.Text
            Dim f As New FrmPrintJSBFD
            f.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    '打印医保结算分配表(早晚期)
    Private Sub btnPrintXQ_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPrintXQ.Click
        Try
            Dim rylx As String = cboRYLB.Text
            Dim strSQL As String
            ' With 全部 there is no rylb filter, and with 职工 only rylb '61' is excluded. Any other
            ' choice uses the first two characters of the selection as the rylb code. Only rows
            ' with zt='0' are included.
            If rylx = "全部" Then
                strSQL = strCol & " WHERE rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND zt='0'"
            ElseIf rylx = "职工" Then
                strSQL = strCol & " WHERE rylb <> '61' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND zt='0'"
            Else
                strSQL = strCol & " WHERE rylb='" & Replace(Microsoft.VisualBasic.Left(Me.cboRYLB.Text, 2), "'", "''") & "' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND zt='0'"
            End If
            ' This replaces dv, so a later summary print uses this result.
            dv = db.RunSelectSQL(strSQL)
            dtPrint = dv.Table      '设置全局数据集等于当前数据集
            strName = cboQH.Text     '设置双击传递名
            strID = Format(dtpBegin.Value, "yyyy-MM-dd") & "至" & Format(dtpEnd.Value, "yyyy-MM-dd")  '设置双击传递ID
            Dim frm As New FrmPrintLYXQHZ
            frm.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    '删除疗养
    Private Sub tsmDel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmDel.Click
        Try
            If dgvInfo.RowCount > 0 Then
                Dim dva As DataView
                If MessageBox.Show("您确认要删除此条结算信息吗?", Database.strDialog, MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                    dva = New DataView
                    ' The permission check runs after the user confirms. Without a 门诊权限表 row
                    ' granting 结算信息删除 to the current user ID, the method exits and nothing is
                    ' logged or changed.
                    dva = db.RunSelectSQL("SELECT * FROM 门诊权限表 WHERE 编码='" & Replace(Database.strUserID, "'", "''") & "' AND 权限名称='结算信息删除'")
                    If dva.Table.Rows.Count = 0 Then
                        MessageBox.Show("抱歉，您没有删除的权限。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Exit Sub
                    End If
                    ' The row index is read once and used both for the id and for removing the row
                    ' from the table.
                    Dim num As Integer = dgvInfo.CurrentCell.RowIndex
                    ' The log row is written before the status update. The two statements run
                    ' separately, so a log entry can exist even when the update that follows
                    ' fails.
                    db.RunDelOrInsSQL("INSERT INTO sys_czrz(rq,nr,czy,mk,bz) VALUES ('" & Now.ToString & "','删除结算信息:" & Replace(dgvInfo.Item("流水号", num).Value.ToString, "'", "''") & "','" & Replace(Database.strUser, "'", "''") & "','门诊收费','')") '记录操作日志
                    ' Deletion is a status change: zt becomes '撤消' and the row stays in
                    ' yb_ly_jsxx2016. The allocation query keeps only zt='0', so the settlement
                    ' drops out of that report.
                    db.RunDelOrInsSQL("UPDATE [yb_ly_jsxx2016] SET [zt]='撤消' WHERE id='" & Replace(dgvInfo.Item("id", num).Value.ToString, "'", "''") & "'")
                    ' The grid row index is also used as the index into dv.Table, so the two must
                    ' list rows in the same order.
                    dv.Table.Rows.RemoveAt(num)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
