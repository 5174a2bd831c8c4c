Partial Public Class FrmAH_MZBX
    Inherits System.Windows.Forms.Form

    Private Sub btnRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRegister.Click
        Try
            If txtLSH.Text <> "" And dgvInfo.RowCount > 0 Then
                Dim rt As Normerel.ClinicRegisterResult
                ' Every argument goes out Base64-encoded and in a fixed position, so blank slots
                ' stay as encoded empty strings. Only the first character of each combo box's text
                ' is sent, so the item text must start with its code.
                rt = Nh.clinicRegister(ToBase64String(Database.strUSER_CODE), ToBase64String(Database.strUSER_PASS), ToBase64String(Database.strYYBM), ToBase64String(Database.strCenterNo), ToBase64String(txtLSH.Text.Trim), ToBase64String(txtFamilySysno.Text), ToBase64String(txtMemberNo.Text.Trim), ToBase64String(""), ToBase64String(""), ToBase64String(strJBBM), ToBase64String(""), ToBase64String(txtKS.Text), ToBase64String(""), ToBase64String(GetDateTime(Me.dtpDate.Value)), ToBase64String(txtYSXM.Text), ToBase64String(Microsoft.VisualBasic.Left(cboJZLX.Text, 1)), ToBase64String(Microsoft.VisualBasic.Left(cboLYZT.Text, 1)), ToBase64String(Database.strUser), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""))
                ' The clinic number returned here is the key that the detail upload, trial,
                ' settlement, payout and cancel calls all send.
                txtClinicNo.Text = FromBase64String(rt.clinicNo).ToString.Trim
                ' The clinic number is saved against the visit's serial number. Quotes are doubled
                ' so the values stay inside the SQL literals.
                db.RunDelOrInsSQL("UPDATE 门诊收费记录表 SET jzbh='" + Replace(txtClinicNo.Text, "'", "''") + "' WHERE 流水号='" + Replace(txtLSH.Text, "'", "''") + "'")
            End If
        Catch ex As Exception
            ' Service errors are shown after decoding their message from Base64.
            MsgBox(FromBase64String(ex.Message))
        End Try
    End Sub
    Private Sub btnMX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMX.Click
        Try
            If txtLSH.Text <> "" And dgvInfo.RowCount > 0 Then
                Dim rt As String
                Dim strTemp As String
                Dim result As String
                strTemp = "以下项目未上报成功：" & vbCrLf
                result = txtLSH.Text
                ' Each row has its own Try, so one rejected item is recorded and the loop goes on
                ' to the next row.
                For i As Integer = 0 To dgvInfo.RowCount - 1
                    Try
                        ' The "F" format sends fixed-point text with two decimals, so 3.5 becomes
                        ' "3.50". The amount column fills two consecutive slots.
                        rt = Nh.cliDetailInput(ToBase64String("1"), ToBase64String(txtClinicNo.Text), ToBase64String(dgvInfo.Item("id", i).Value.ToString), ToBase64String(""), ToBase64String(dgvInfo.Item("农合代码", i).Value.ToString), ToBase64String(dgvInfo.Item("项目类别", i).Value.ToString), ToBase64String(dgvInfo.Item("名称", i).Value.ToString), ToBase64String(dgvInfo.Item("规格", i).Value.ToString), ToBase64String(dgvInfo.Item("单位", i).Value.ToString), ToBase64String(dgvInfo.Item("剂型", i).Value.ToString), ToBase64String(Format(dgvInfo.Item("单价", i).Value, "F").ToString), ToBase64String(Format(dgvInfo.Item("数量", i).Value, "F").ToString), ToBase64String(Format(dgvInfo.Item("金额", i).Value, "F").ToString), ToBase64String(Format(dgvInfo.Item("金额", i).Value, "F").ToString), ToBase64String(GetDateTime(dgvInfo.Item("日期", i).Value).ToString), ToBase64String(""), ToBase64String(""), ToBase64String(dgvInfo.Item("编码", i).Value.ToString)).ToString.Trim
                        result = FromBase64String(rt)
                        ' The service's reply for the item is stored on that item's own row,
                        ' matched by id.
                        db.RunDelOrInsSQL("UPDATE 门诊收费记录表 SET sex='" + Replace(result, "'", "''") + "' WHERE ID='" + Replace(dgvInfo.Item("id", i).Value.ToString, "'", "''") + "'")
                    Catch ex As Exception
                        strTemp += dgvInfo.Item("编码", i).Value.ToString & " " & dgvInfo.Item("名称", i).Value.ToString & vbCr & vbLf & FromBase64String(ex.Message) & vbCr & vbLf
                    End Try
                Next
                ' If nothing was added after the header, every row was accepted.
                If strTemp = "以下项目未上报成功：" & vbCrLf Then
                    strTemp = "明细上报成功。"
                End If
                txtOut.Text = strTemp
            End If
        Catch ex As Exception
            MsgBox(FromBase64String(ex.Message))
        End Try
    End Sub
    Private Sub Clear()
        dt.Clear()
        dtMX.Clear()
        dtTEMP.Clear()
        ' The serial number starts with a six-character year-month prefix.
        txtLSH.Text = Format(Now, "yyyyMM")
        txtNHXM.Text = ""
        txtFPH.Text = ""
        txtKS.Text = ""
        txtYSXM.Text = ""
        txtZHYE.Text = 0
        txtJE.Text = 0
        txtZFY.Text = 0
        txtTCFY.Text = 0
        txtBCJE.Text = 0
        txtJTYE.Text = 0
        txtMZJZ.Text = 0
        txtDBBX.Text = 0
        cboDJLX.SelectedIndex = 0
        txtMemberNo.Text = ""
        txtXB.Text = ""
        txtClinicNo.Text = ""
        txtLSH.Focus()
        ' The caret is placed after the prefix so the user types only the rest of the serial
        ' number.
        txtLSH.SelectionStart = 6
    End Sub
    Private Sub btnJS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnJS.Click
        Try
            If txtLSH.Text <> "" And dgvInfo.RowCount > 0 Then
                ' Only the first prescription row's name is compared with the insured person's
                ' name.
                If txtNHXM.Text <> dgvInfo.Item("姓名", 0).Value.ToString Then
                    MessageBox.Show("病人姓名与处方姓名不一致。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    Exit Sub
                End If
                Dim rt As New Normerel.CreareClinicRedeemResult
                Dim msg As String
                rt = Nh.createClinicCalculate(ToBase64String(Database.strUSER_CODE), ToBase64String(Database.strUSER_PASS), ToBase64String(Database.strYYBM), ToBase64String(txtClinicNo.Text), ToBase64String(cboBCLX.SelectedValue.ToString), "", "", "", "", "", "")
                ' A sign of "1" means success, "0" failure and "9" no matching registration. Any
                ' other value is shown as the message.
                Select Case FromBase64String(rt.sign)
                    Case "0"
                        msg = "操作失败。"
                    Case "1"
                        msg = "操作成功。"
                        strSettlementNo = FromBase64String(rt.clinicRedeemNo)
                        txtOut.Text = strSettlementNo
                        ' The settlement number is saved on the visit so it is linked to the
                        ' billing record.
                        db.RunDelOrInsSQL("UPDATE 门诊收费记录表 SET ybjsh='" + Replace(strSettlementNo, "'", "''") + "' WHERE 流水号='" + Replace(txtLSH.Text, "'", "''") + "'")
                        MessageBox.Show("门诊补偿核算成功。" & vbCrLf & "门诊补偿单号：" & strSettlementNo, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
                        txtZFY.Text = FromBase64String(rt.totalCosts)
                        txtTCFY.Text = FromBase64String(rt.enableMoney)
                        txtBCJE.Text = FromBase64String(rt.checkMoney)
                        txtJTYE.Text = rt.familyAccountMoney
                        txtGRZF.Text = FromBase64String(rt.personalPayMoney)
                        txtMZJZ.Text = FromBase64String(rt.civilRedeemMoney)
                        txtDBBX.Text = FromBase64String(rt.obligateOne)
                        txtCZZJ.Text = FromBase64String(rt.obligateTwo)
                        ' With no settlement number there is nothing to check for direct payout.
                        If strSettlementNo <> "" Then
                            Dim yh As String
                            Dim ostr As String
                            yh = Nh.isCashRedeem(ToBase64String(strSettlementNo)).ToString.Trim
                            ' "0" means the settlement can be paid out directly and "1" means it
                            ' cannot. Only "0" leads to the payout call.
                            Select Case FromBase64String(yh)
                                Case "0"
                                    ostr = "可以直接兑付"
                                    Dim rtZYJF As Normerel.ClinicPayResult
                                    Dim zyjf As String
                                    rtZYJF = Nh.clinicPay(ToBase64String(Database.strUSER_CODE), ToBase64String(Database.strUSER_PASS), ToBase64String(Database.strYYBM), ToBase64String(txtClinicNo.Text), ToBase64String(cboBCLX.SelectedValue.ToString), ToBase64String(txtJCJE.Text), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""))
                                    zyjf = FromBase64String(rtZYJF.sign)
                                    Select Case zyjf
                                        Case "0"
                                            msg = "操作失败。"
                                        Case "1"
                                            msg = "操作成功。"
                                            ' A successful payout returns without a message box.
                                            Exit Sub
                                        Case "9"
                                            msg = "未找到对应门诊补偿信息。"
                                        Case Else
                                            msg = rt.sign.ToString
                                    End Select
                                    MessageBox.Show("门诊兑付返回：" & msg, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
                                    Exit Sub
                                Case "1"
                                    ostr = "不可直接兑付"
                                Case Else
                                    ostr = yh
                            End Select
                            MessageBox.Show("直接兑付状态为：" & ostr, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Else
                            MessageBox.Show("门诊补偿单号为空。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
                        End If
                        Exit Sub
                    Case "9"
                        msg = "未找到对应门诊登记信息。"
                    Case Else
                        msg = FromBase64String(rt.sign)
                End Select
                MessageBox.Show("门诊补偿核算返回：" & msg, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            MsgBox(FromBase64String(ex.Message))
        End Try
    End Sub
    Private Sub btnJSCX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnJSCX.Click
        Try
            If txtLSH.Text <> "" And dgvInfo.RowCount > 0 Then
                Dim rt As Normerel.CancelClinicRedeemResult
                Dim msg As String
                ' Cancellation is keyed by the clinic number alone, so txtClinicNo must still hold
                ' the registered visit.
                rt = Nh.cancelClinicRedeem(ToBase64String(Database.strUSER_CODE), ToBase64String(Database.strUSER_PASS), ToBase64String(Database.strYYBM), ToBase64String(txtClinicNo.Text), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""))
                Select Case FromBase64String(rt.sign)
                    Case "0"
                        msg = "操作失败。"
                    Case "1"
                        msg = "操作成功。"
                    Case Else
                        msg = rt.sign.ToString
                End Select
                MessageBox.Show("门诊补偿核算撤销返回：" & msg, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            MsgBox(FromBase64String(ex.Message))
        End Try
    End Sub
    Private Sub btnJB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnJB.Click
        Try
            ' The typed text is matched anywhere in the pinyin input code. Quotes are doubled, but
            ' % and _ still act as LIKE wildcards.
            dv = db.RunSelectSQL("SELECT [icdAllno] AS 编码,[icdName] AS 名称 FROM [nh_ah_jbxx] WHERE [nputcodePy] LIKE '%" & Replace(txtJBMC.Text, "'", "''") & "%'")
            If dv.Count > 0 Then
                dgvJB.DataSource = dv.Table
                dgvJB.Visible = True
                dgvJB.Focus()
            Else
                dgvJB.Visible = False
                ' With no match, the stored diagnosis code is cleared so a code from an earlier
                ' search is not sent at registration.
                strJBBM = ""
                txtJBMC.Focus()
            End If
        Catch ex As Exception
            MsgBox(FromBase64String(ex.Message))
        End Try
    End Sub
    ''' <summary>
    ''' strJBBM set here is the diagnosis code that registration sends.
    ''' </summary>
    Private Sub GetJB(ByVal i As Integer)
        strJBBM = dgvJB.Item("编码", i).Value.ToString
        txtJBMC.Text = dgvJB.Item("名称", i).Value.ToString
        dgvJB.Visible = False
        txtYLZH.Focus()
    End Sub
    Private Sub dgvJB_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvJB.CellDoubleClick
        Try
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
                ' Any key, not only Enter, picks the row above the current cell. On the first row
                ' the index is -1, and the resulting error is caught and shown.
                Dim i As Integer = dgvJB.CurrentCell.RowIndex - 1
                GetJB(i)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub dgvJB_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvJB.LostFocus
        dgvJB.Visible = False
    End Sub
    Private Sub txtZD_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtJBMC.KeyPress
        ' Enter in the diagnosis box runs the lookup.
        If Asc(e.KeyChar) = Keys.Enter Then
            btnJB_Click(Nothing, Nothing)
        End If
    End Sub
    Private Sub btnYJS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnYJS.Click
        Try
            If txtLSH.Text <> "" And dgvInfo.RowCount > 0 Then
                If txtNHXM.Text <> dgvInfo.Item("姓名", 0).Value.ToString Then
                    MessageBox.Show("农合姓名与处方姓名不一致。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    Exit Sub
                End If
                ' Only the typed name is checked. The code sent to registration comes from
                ' strJBBM, which is set by picking a row in the lookup grid.
                If txtJBMC.Text = "" Then
                    MessageBox.Show("请先输入疾病名称。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    txtJBMC.Focus()
                    Exit Sub
                End If
                '门诊补偿登记
                btnRegister_Click(Nothing, Nothing)
                '门诊托管明细信息录入
                btnMX_Click(Nothing, Nothing)
                '门诊补偿试算
                Dim rt As Normerel.ClinicCalculateResult
                rt = Nh.clinicCalculate(ToBase64String(Database.strUSER_CODE), ToBase64String(Database.strUSER_PASS), ToBase64String(Database.strYYBM), ToBase64String(txtClinicNo.Text), ToBase64String(cboBCLX.SelectedValue.ToString), "", "", "", "", "", "")
                Dim msg As String
                ' The trial uses the same sign codes as settlement, and on "1" the amounts fill
                ' the form without a message box.
                Select Case FromBase64String(rt.sign)
                    Case "0"
                        msg = "操作失败。"
                    Case "1"
                        msg = "操作成功。"
                        txtZFY.Text = FromBase64String(rt.totalCosts)
                        txtTCFY.Text = FromBase64String(rt.enableMoney)
                        ' The trial reports calculateMoney, while final settlement reports
                        ' checkMoney in the same box.
                        txtBCJE.Text = FromBase64String(rt.calculateMoney)
                        txtJTYE.Text = rt.familyAccountMoney
                        txtGRZF.Text = FromBase64String(rt.personalPayMoney)
                        txtMZJZ.Text = FromBase64String(rt.civilRedeemMoney)
                        txtDBBX.Text = FromBase64String(rt.obligateOne)
                        txtCZZJ.Text = FromBase64String(rt.obligateTwo)
                        Exit Sub
                    Case "9"
                        msg = "未找到对应门诊补偿信息。"
                    Case Else
                        msg = FromBase64String(rt.sign)
                End Select
                MessageBox.Show("门诊补偿试算返回：" & msg, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            MsgBox(FromBase64String(ex.Message))
        End Try
    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
