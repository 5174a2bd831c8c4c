Imports NhInterface.Normerel

Partial Public Class FrmAH_MZBX
    Inherits System.Windows.Forms.Form

    Private Sub btnQXDJ_Click(sender As Object, e As EventArgs) Handles btnQXDJ.Click
        Try
            ' Does nothing, with no message, unless a serial number is entered and dgvInfo has
            ' rows.
            If txtLSH.Text <> "" And dgvInfo.RowCount > 0 Then
                Dim res As CancelClinicRegister
                ' Every argument is Base64-encoded, including the unused trailing ones sent as
                ' encoded empty strings.
                res = Nh.cancelClinicRegister(ToBase64String(strUSER_CODE), ToBase64String(strUSER_PASS), ToBase64String(strYYBM) _
                                              , ToBase64String(txtClinicNo.Text), ToBase64String(""), ToBase64String("") _
                                              , ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""))
                Dim msg As String
                ' The reply code is Base64; it is decoded and trimmed before matching.
                Select Case FromBase64String(res.sign).ToString.Trim
                    Case "0"
                        msg = "操作失败。"
                    Case "1"
                        msg = "操作成功。"
                    Case "9"
                        msg = "未找到对应门诊登记信息。"
                    Case Else
                        ' An unknown code is shown still encoded.
                        msg = res.sign.ToString
                End Select
                MessageBox.Show("取消门诊登记返回：" & msg, strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            MsgBox(FromBase64String(ex.Message))
        End Try
    End Sub
    Private Sub btnMZFL_Click(sender As Object, e As EventArgs) Handles btnMZFL.Click
        Try
            If txtLSH.Text <> "" And dgvInfo.RowCount > 0 Then
                Dim res As ClinicBasicResult
                res = Nh.getClinicInfo(ToBase64String(strYYBM), ToBase64String(strUSER_CODE), ToBase64String(txtClinicNo.Text))

                txtZFY.Text = res.totalCosts
                ' "f" gives two decimals, so 12.5 shows as "12.50".
                txtTCFY.Text = Format(res.enableMoney, "f")
                txtBCJE.Text = Format(res.redeemMoney, "f")
                MessageBox.Show("门诊登记及补偿信息返回：" & vbCrLf & _
                                "成员姓名：" & FromBase64String(res.name) & vbCrLf & _
                                "总费用：" & res.totalCosts & vbCrLf & _
                                "补偿金额：" & txtBCJE.Text, strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            MsgBox(FromBase64String(ex.Message))
        End Try
    End Sub

    Private Sub btnBCLB_Click(sender As Object, e As EventArgs) Handles btnBCLB.Click
        Dim dr As DataRow
        Dim it As redeemTypeDownLoadResult
        Try
            ' Asks for the current year's categories, e.g. "2024". The trailing arguments are
            ' plain empty strings, not Base64-encoded.
            Dim res As redeemTypeDownLoadResult() = Nh.redeemTypeDownLoad(ToBase64String(strYYBM), ToBase64String(strUSER_CODE), ToBase64String(Format(Now, "yyyy")), "", "", "", "", "")
            ' An empty reply gives UBound of -1, so no rows are added and setting SelectedIndex to
            ' 0 below throws into the Catch.
            For i As Integer = 0 To UBound(res)
                it = res(i)
                ' dtBCLB must already have 编码 and 名称 columns. Rows are appended, so each click
                ' adds the downloaded list again.
                dr = dtBCLB.NewRow
                dr("编码") = FromBase64String(it.code)
                dr("名称") = FromBase64String(it.name)
                dtBCLB.Rows.Add(dr)
            Next
            cboBCLX.DataSource = dtBCLB
            cboBCLX.ValueMember = "编码"
            cboBCLX.DisplayMember = "名称"
            cboBCLX.SelectedIndex = 0
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtYLZH_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtYLZH.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            btnRead_Click(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Fills the patient boxes from row i of dgvMember, then hides the list and moves focus to
    ''' txtJBMC. Every named column must exist and hold a non-null value, or Value.ToString throws;
    ''' callers catch and show that error.
    ''' </summary>
    Private Sub GetMember(ByVal i As Integer)
        txtMemberNo.Text = dgvMember.Item("成员编码", i).Value.ToString
        txtNHXM.Text = dgvMember.Item("姓名", i).Value.ToString
        txtTeamCode.Text = dgvMember.Item("辖区编码", i).Value.ToString
        txtFamilySysno.Text = dgvMember.Item("家庭编码", i).Value.ToString
        txtXB.Text = dgvMember.Item("性别", i).Value.ToString
        txtIdCardNo.Text = dgvMember.Item("身份证", i).Value.ToString
        txtAge.Text = dgvMember.Item("年龄", i).Value.ToString
        txtCardNo.Text = dgvMember.Item("医疗卡号", i).Value.ToString
        txtFamilyAddress.Text = dgvMember.Item("家庭住址", i).Value.ToString
        txtTel.Text = dgvMember.Item("电话号码", i).Value.ToString
        txtIdeName.Text = dgvMember.Item("身份属性", i).Value.ToString

        dgvMember.Visible = False
        txtJBMC.Focus()
    End Sub
    Private Sub dgvMember_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvMember.CellDoubleClick
        Try
            GetMember(dgvMember.CurrentCell.RowIndex)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub dgvMember_KeyPress(sender As Object, e As KeyPressEventArgs) Handles dgvMember.KeyPress
        Try
            ' Uses the row above the current cell. When the current cell is on row 0 this passes
            ' -1, so Item throws and the Catch shows the message.
            GetMember(dgvMember.CurrentCell.RowIndex - 1)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The list hides whenever it loses focus.
    ''' </summary>
    Private Sub dgvMember_LostFocus(sender As Object, e As EventArgs) Handles dgvMember.LostFocus
        dgvMember.Visible = False
    End Sub
End Class
