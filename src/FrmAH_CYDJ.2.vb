Partial Public Class FrmAH_CYDJ
    Inherits System.Windows.Forms.Form

    Private Sub FrmAH_CYDJ_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            cboLYZT.SelectedIndex = 2
            ' The discharge call sends only the first character of cboCYZT's text, so every item
            ' must begin with its one-character code.
            cboCYZT.SelectedIndex = 0
            cboDJLX.SelectedIndex = 3
            cboBCLX.SelectedIndex = 0
            ' Columns are added here, and Load runs once per form instance, so they are never
            ' added twice.
            dtBCLB.Columns.Add("编码")
            dtBCLB.Columns.Add("名称")
            dtMember.Columns.Add("成员编码")
            dtMember.Columns.Add("姓名")
            dtMember.Columns.Add("辖区编码")
            dtMember.Columns.Add("家庭编码")
            dtMember.Columns.Add("性别")
            dtMember.Columns.Add("身份证")
            dtMember.Columns.Add("年龄")
            dtMember.Columns.Add("出生日期")
            dtMember.Columns.Add("医疗证号")
            dtMember.Columns.Add("医疗卡号")
            dtMember.Columns.Add("家庭住址")
            dtMember.Columns.Add("电话号码")
            dtMember.Columns.Add("身份属性")
            dtZLFS.Columns.Add("编码")
            dtZLFS.Columns.Add("名称")
            dtZLFS.Columns.Add("农合疾病")
            dtZLFS.Columns.Add("说明")
            Me.dgvMember.AlternatingRowsDefaultCellStyle.BackColor = Color.AliceBlue
            Me.dgvJB.AlternatingRowsDefaultCellStyle.BackColor = Color.AliceBlue
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub txtZYH_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtZYH.KeyPress
        Try
            If e.KeyChar = Chr(13) And txtZYH.Text <> "" Then
                btnCX_Click(Nothing, Nothing)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnCX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCX.Click
        Try
            If txtZYH.Text <> "" Then
                If txtZYH.Text.Trim.Length <> 8 Then
                    ' Numbers that are not 8 characters are padded into an 8-digit number that
                    ' starts with the current year's last two digits. For example, "123" in a year
                    ' ending in 24 becomes "24000123". Non-numeric text makes Double.Parse throw,
                    ' which the handler below reports.
                    txtZYH.Text = Format(Double.Parse(txtZYH.Text), Strings.Right(Now.Year, 2) & "000000")
                End If
                ' Single quotes are doubled so the typed values stay inside the SQL string
                ' literals. The lookup needs both the admission number and the admission count.
                dv = db.RunSelectSQL("SELECT * FROM 住院病人信息表 WHERE 住院号='" & Replace(txtZYH.Text.Trim, "'", "''") & "' AND 入院次数='" & Replace(txtRYCS.Text, "'", "''") & "'")
                If dv.Count > 0 Then
                    dtpRYRQ.Value = dv(0)("入院日期")
                    txtName.Text = dv(0)("姓名").ToString
                    txtSex.Text = dv(0)("性别")
                    txtAge.Text = dv(0)("age").ToString
                    txtJBBM.Text = dv(0)("jbbm").ToString
                    txtRYZD.Text = dv(0)("jbmc").ToString
                    txtTel.Text = dv(0)("tel").ToString
                    dtpCSRQ.Value = dv(0)("出生日期")
                    txtNHDJH.Text = dv(0)("jzbh").ToString
                    ' strJBBM holds the diagnosis code sent to the insurer, while txtJBBM shows
                    ' text for the user. After a pick, txtJBBM shows the name, not the code.
                    strJBBM = dv(0)("jbbm").ToString
                    ' For a patient who has already left, the stored discharge date and bed are
                    ' shown. Otherwise the date defaults to now and the current bed is used.
                    If dv(0)("已出院").ToString = "1" Then
                        dtpCYRQ.Value = dv(0)("出院日期")
                    Else
                        dtpCYRQ.Value = Now()
                    End If
                    Dim dv1 As New DataView
                    dv1 = db.RunSelectSQL("SELECT 外部编码 FROM 科室医生表 WHERE 类别='1' AND 编码='" & Replace(dv(0)("科室").ToString, "'", "''") & "'")
                    If dv1.Count > 0 Then txtKS.Text = dv1(0)("外部编码").ToString
                    dv1 = db.RunSelectSQL("select 名称 from 科室医生表 where 类别=2 and 编码='" & Replace(dv(0)("zzys").ToString, "'", "''") & "'")
                    If dv1.Count > 0 Then txtYSXM.Text = dv1(0)("名称").ToString
                    If dv(0)("已出院").ToString = "1" Then
                        txtCWH.Text = dv(0)("ycw").ToString
                    Else
                        txtCWH.Text = dv(0)("床位号").ToString
                    End If
                    txtYLZH.Text = dv(0)("ylzh").ToString
                    txtJBBM.Focus()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnJB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnJB.Click
        Try
            ' The typed text is matched anywhere in the pinyin input code. The grid opens only
            ' when at least one diagnosis matches.
            dv = db.RunSelectSQL("SELECT [icdAllno] AS 编码,[icdName] AS 名称 FROM [nh_ah_jbxx] WHERE [nputcodePy] LIKE '%" & Replace(txtJBBM.Text, "'", "''") & "%'")
            If dv.Count > 0 Then
                dgvJB.DataSource = dv.Table
                dgvJB.Visible = True
                dgvJB.Focus()
            Else
                dgvJB.Visible = False
                ' With no match, the diagnosis code is cleared, so a discharge sent now carries an
                ' empty code.
                strJBBM = ""
                txtJBBM.Focus()
            End If
        Catch ex As Exception
            MsgBox(FromBase64String(ex.Message))
        End Try
    End Sub

    Private Sub GetJB(ByVal i As Integer)
        strJBBM = dgvJB("编码", i).Value.ToString
        txtJBBM.Text = dgvJB("名称", i).Value.ToString
        dgvJB.Visible = False
        txtYLZH.Focus()
    End Sub

    Private Sub dgvJB_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvJB.CellDoubleClick
        Try
            ' The grid needs more than one row before a double-click picks anything.
            If dgvJB.RowCount > 1 Then
                Dim i As Integer = dgvJB.CurrentCell.RowIndex
                GetJB(i)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub dgvJB_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dgvJB.KeyPress
        Try
            If dgvJB.RowCount > 1 Then
                ' Any key press picks the row above the current cell, not only Enter.
                Dim i As Integer = dgvJB.CurrentCell.RowIndex - 1
                GetJB(i)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub dgvJB_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvJB.LostFocus
        ' The list hides as soon as it loses focus, so a pick must be made while it has focus.
        dgvJB.Visible = False
    End Sub

    Private Sub btnCYDJ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCYDJ.Click
        Try
            ' Nothing is sent unless the hospital name and the insurer's member name match
            ' exactly, case and spaces included.
            If txtNHXM.Text <> txtName.Text Then
                MessageBox.Show("病人姓名与农合姓名不一致。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
            Dim nhresult As Normerel.leaveInpatientRegisterResult
            ' Every argument is Base64-encoded, including the fixed "0" and the trailing empty
            ' strings. The argument order follows the service's signature, so it must not change.
            nhresult = Nh.leaveInpatientRegister(ToBase64String(Database.strUSER_CODE), _
                                                 ToBase64String(Database.strUSER_PASS), _
                                                 ToBase64String(Database.strYYBM), _
                                                 ToBase64String(txtNHDJH.Text.Trim), _
                                                 ToBase64String(CStr(GetDateTime(dtpCYRQ.Value))), _
                                                 ToBase64String(txtKS.Text), _
                                                 ToBase64String(Strings.Left(cboCYZT.Text, 1)), _
                                                 ToBase64String(strJBBM), _
                                                 ToBase64String(txtZLFS.Text), _
                                                 ToBase64String("0"), _
                                                 ToBase64String(""), _
                                                 ToBase64String(""), _
                                                 ToBase64String(""), _
                                                 ToBase64String(""), _
                                                 ToBase64String(""), _
                                                 ToBase64String(""), _
                                                 ToBase64String(""))
            ' The reply's sign is Base64-decoded first. "1" means success, "0" means failure, and
            ' "9" means no matching admission record.
            Dim Result As String = FromBase64String(nhresult.sign)
            Select Case Result
                Case "0"
                    strResult = "操作失败"
                Case "1"
                    strResult = "操作成功"
                    MessageBox.Show("出院登记状态为：" & strResult & vbCrLf & "住院总费用：" & FromBase64String(nhresult.totalCosts), Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                    ' On success, the result was already shown with the total cost, so this
                    ' returns before the generic message below.
                    Exit Sub
                Case "9"
                    strResult = "未找到对应住院登记信息"
                Case Else
                    strResult = nhresult.sign
            End Select
            MessageBox.Show("出院登记状态为：" & strResult, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        Catch ex As Exception
            MsgBox("出院登记失败:" & vbCrLf & FromBase64String(ex.Message))
        End Try
    End Sub

    Private Sub btnBCCX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBCCX.Click
        Try
            ' Cancelling needs an admission number and the same name check as discharge. Only the
            ' registration number identifies the settlement.
            If txtZYH.Text <> "" Then
                If txtNHXM.Text <> txtName.Text Then
                    MessageBox.Show("病人姓名与农合姓名不一致。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    Exit Sub
                End If
                Dim nhresult As Normerel.cancelInpatientRedeemResult
                nhresult = Nh.cancelInpatientRedeem(ToBase64String(Database.strUSER_CODE), _
                                         ToBase64String(Database.strUSER_PASS), _
                                         ToBase64String(Database.strYYBM), _
                                         ToBase64String(txtNHDJH.Text.Trim), _
                                         ToBase64String(""), _
                                         ToBase64String(""), _
                                         ToBase64String(""), _
                                         ToBase64String(""), _
                                         ToBase64String(""))

                Dim result As String
                ' s is declared As Object, so the comparisons below are resolved at run time as
                ' string comparisons with the decoded sign.
                Dim s As Object = FromBase64String(nhresult.sign)
                If s = "0" Then
                    result = "操作失败。"
                ElseIf s = "1" Then
                    result = "操作成功。"
                Else
                    result = FromBase64String(nhresult.sign)
                End If
                MessageBox.Show("住院补偿核算撤销返回：" & result, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End If
        Catch ex As Exception
            MsgBox(FromBase64String(ex.Message))
        End Try
    End Sub
End Class
