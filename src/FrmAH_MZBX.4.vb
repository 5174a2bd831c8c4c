Imports LySiDll.BLL

Partial Public Class FrmAH_MZBX
    Inherits System.Windows.Forms.Form

    Private Sub btnMXCX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMXCX.Click
        Dim strError, strSIGN As String

        Try
            ' The prompt shows the number in txtLSH, but the cancel call is keyed on txtClinicNo,
            ' so both must describe the same visit.
            If txtLSH.Text <> "" Then
                If MessageBox.Show("您确认要撤消【" & txtLSH.Text & " " & txtNHXM.Text & "】已上传的费用吗?", Database.strDialog, MessageBoxButtons.YesNo, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                    strSIGN = txtLSH.Text
                    ' The inner Try turns a service failure into strError, so the user sees
                    ' exactly one success or failure message.
                    Try
                        Nh.cliCancelFee(ToBase64String(txtClinicNo.Text))
                        strError = ""
                    Catch ex As Exception
                        strError = ex.Message
                    End Try

                    If strError = "" Then
                        MessageBox.Show("明细撤消成功。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Else
                        MsgBox("明细撤消失败:" & strError)
                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox(FromBase64String(ex.Message))
        End Try
    End Sub

    Private Sub btnRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead.Click
        Dim r As DataRow
        Dim objMember As NhInterface.Normerel.Member
        Dim objMembers() As NhInterface.Normerel.Member
        Try
            If txtYLZH.Text = "" Then
                MessageBox.Show("请先输入病人医疗证号.", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)
                txtYLZH.Focus()
                Exit Sub
            End If

            objMembers = Nh.getPersonInfo(ToBase64String(txtYLZH.Text.Trim), ToBase64String(Database.strUser))

            ' Cleared first so repeated lookups replace the grid rather than adding to it.
            dtMember.Clear()
            ' An empty array gives UBound -1 and no rows. A Nothing reply makes UBound throw,
            ' which the outer Catch reports.
            For i As Integer = 0 To UBound(objMembers)
                objMember = objMembers(i)
                r = dtMember.NewRow
                ' Column names must match dtMember exactly; an unknown name throws and stops the
                ' fill partway.
                r("成员编码") = FromBase64String(objMember.memberNO)
                r("姓名") = FromBase64String(objMember.name)
                r("辖区编码") = FromBase64String(objMember.countryTeamCode)
                r("家庭编码") = FromBase64String(objMember.familySysno)
                r("性别") = FromBase64String(objMember.sexId)
                r("身份证") = FromBase64String(objMember.idcardNo)
                r("年龄") = FromBase64String(objMember.age)
                r("医疗证号") = FromBase64String(objMember.bookNo)
                r("医疗卡号") = FromBase64String(objMember.cardNo)
                r("家庭住址") = FromBase64String(objMember.familyAddress)
                r("电话号码") = FromBase64String(objMember.tel)
                r("身份属性") = FromBase64String(objMember.ideName)
                dtMember.Rows.Add(r)
            Next

            dgvMember.DataSource = dtMember
            dgvMember.Visible = True
            dgvMember.Focus()

        Catch ex As Exception
            MsgBox(FromBase64String(ex.Message))
        End Try
        Exit Sub

    End Sub

    ''' <summary>
    ''' Shared methods cannot use the instance Nh field, so this method builds its own client.
    ''' </summary>
    Public Shared Sub GetHospitalInfo()
        Dim Nh As NhInterface.Normerel.InpatientRedeemWebServiceImpPortClient
        Dim objhospitalResults As NhInterface.Normerel.hospitalResult()
        Dim objhospitalResult As NhInterface.Normerel.hospitalResult

        '取得定点医院等级
        If Database.strYYDJ = "" Then
            Nh = New NhInterface.Normerel.InpatientRedeemWebServiceImpPortClient
            objhospitalResults = Nh.getHospitalInfo(ToBase64String(Database.StrDW))
            ' Only the first hospital returned is used, so the reply must hold at least one entry.
            objhospitalResult = objhospitalResults(0)
            Database.strYYDJ = FromBase64String(objhospitalResult.hospLevel)

            MsgBox(Database.strYYBM + vbCrLf + Database.strYYDJ & FromBase64String(objhospitalResult.hospName))
        End If
    End Sub

    Private Sub btnHospInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHospInfo.Click
        GetHospitalInfo()
    End Sub

    '账户余额
    Private Sub btnZHYE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZHYE.Click
        Dim strZHYE As String

        Try
            If txtMemberNo.Text = "" Then
                MessageBox.Show("请先查询成员编码。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)
                ' Focus goes to the card-number box because txtMemberNo is filled from that
                ' lookup.
                txtYLZH.Focus()
                Exit Sub
            End If

            strZHYE = Nh.cliSeek(ToBase64String(txtMemberNo.Text.Trim)).ToString.Trim
            txtZHYE.Text = FromBase64String(strZHYE)

        Catch ex As Exception
            MsgBox(FromBase64String(ex.Message))
        End Try
        Exit Sub
    End Sub

    '查询审核状态
    Private Sub btnSHZT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSHZT.Click
        Dim strSIGN, strSHZT As String

        Try
            If strSettlementNo <> "" Then
                strSIGN = Nh.cliAuditingSeek(ToBase64String(strSettlementNo)).ToString.Trim

                ' The reply is decoded before matching. Any other code is shown as the raw reply,
                ' still encoded.
                Select Case FromBase64String(strSIGN)
                    Case "01"
                        strSHZT = "已核算"
                    Case "02"
                        strSHZT = "已初审"
                    Case "03"
                        strSHZT = "已复审"
                    Case "04"
                        strSHZT = "已兑付"
                    Case "05"
                        strSHZT = "已申报"
                    Case "06"
                        strSHZT = "已审核"
                    Case "07"
                        strSHZT = "已结算"
                    Case "09"
                        strSHZT = "已作废"
                    Case Else
                        strSHZT = strSIGN
                End Select

                MessageBox.Show("门诊审核状态为：" & strSHZT, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show("门诊补偿单号为空。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Stop)
            End If
        Catch ex As Exception
            MsgBox("查询失败:" & FromBase64String(ex.Message))
        End Try
        Exit Sub
    End Sub

    '门诊兑付
    Private Sub btnMZDF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMZDF.Click
        Dim strSIGN, strDirectRdmc As String
        Dim objParam As Normerel.ClinicRedeemResult

        Try
            ' The deduction amount is checked before any service call, so bad input never reaches
            ' the payment step.
            If txtJCJE.Text.Trim = "" Then
                MessageBox.Show("减除金额不能为空。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
                txtJCJE.Focus()
                Exit Sub
            End If

            If Not IsNumeric(txtJCJE.Text.Trim) Then
                MessageBox.Show("减除金额必须为数字格式。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
                txtJCJE.Focus()
                Exit Sub
            End If

            '判断是否符合直接兑付条件
            If txtLSH.Text <> "" And dgvInfo.RowCount > 0 Then
                If strSettlementNo <> "" Then
                    strSIGN = Nh.isCashRedeem(ToBase64String(strSettlementNo)).ToString.Trim

                    ' "0" means direct payment is allowed and pays at once; "1" only reports that
                    ' it is not allowed.
                    Select Case FromBase64String(strSIGN)
                        Case "0"
                            strDirectRdmc = "可以直接兑付"

                            ' SelectedValue must be set, or ToString throws before the call and
                            ' the outer Catch reports it. The trailing empty strings are still
                            ' Base64-encoded like every other argument.
                            objParam = Nh.clinicPay(ToBase64String(Database.strUSER_CODE), ToBase64String(Database.strUSER_PASS), ToBase64String(Database.strYYBM),
                                   ToBase64String(txtClinicNo.Text), ToBase64String(cboBCLX.SelectedValue.ToString), ToBase64String(txtJCJE.Text), ToBase64String(""), ToBase64String(""), ToBase64String(""),
                                   ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""))

                            ' Reply codes: 0 failure, 1 success, 9 no matching outpatient
                            ' reimbursement. Any other value is shown still encoded.
                            Select Case FromBase64String(objParam.sign)
                                Case "0"
                                    strSIGN = "操作失败。"
                                Case "1"
                                    strSIGN = "操作成功。"
                                Case "9"
                                    strSIGN = "未找到对应门诊补偿信息。"
                                Case Else
                                    strSIGN = objParam.sign.ToString
                            End Select
                            MessageBox.Show("门诊兑付返回：" & strSIGN, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
                            ' Leaves early so the direct-payment status box is not shown after a
                            ' payment.
                            Exit Sub
                        Case "1"
                            strDirectRdmc = "不可直接兑付"
                        Case Else
                            strDirectRdmc = strSIGN
                    End Select
                    MessageBox.Show("直接兑付状态为：" & strDirectRdmc, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    MessageBox.Show("门诊补偿单号为空。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Stop)
                End If
            End If
        Catch ex As Exception
            MsgBox(FromBase64String(ex.Message))
        End Try
        Exit Sub
    End Sub

    '门诊取消兑付
    Private Sub btnMZCH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQXDF.Click
        Dim strSIGN As String
        Dim strDirectRdmc As String
        Dim objParam As Normerel.CancelClinicPayResult

        Try
            ' Cancelling payment asks for no confirmation; the same grid and serial-number guard
            ' as payment is the only check.
            If txtLSH.Text <> "" And dgvInfo.RowCount > 0 Then
                strSIGN = txtLSH.Text

                objParam = Nh.cancelClinicPay(ToBase64String(Database.strUSER_CODE), ToBase64String(Database.strUSER_PASS), ToBase64String(Database.strYYBM),
                                                ToBase64String(txtClinicNo.Text), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""),
                                                ToBase64String(""))

                ' Uses the same reply codes as clinicPay.
                Select Case FromBase64String(objParam.sign)
                    Case "0"
                        strDirectRdmc = "操作失败。"
                    Case "1"
                        strDirectRdmc = "操作成功。"
                    Case "9"
                        strDirectRdmc = "未找到对应门诊补偿信息。"
                    Case Else
                        strDirectRdmc = objParam.sign.ToString
                End Select
                MessageBox.Show("门诊取消兑付返回：" & strDirectRdmc, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            MsgBox(FromBase64String(ex.Message))
        End Try
        Exit Sub
    End Sub

    '门诊登记查询
    Private Sub btnDJCX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDJCX.Click
        Dim objParam As Normerel.ClinicRegisterSeekResult

        Try
            If txtLSH.Text <> "" And dgvInfo.RowCount > 0 Then
                objParam = New Normerel.ClinicRegisterSeekResult
                ' Unlike the other calls, the last five arguments here are plain empty strings,
                ' not Base64-encoded ones.
                objParam = Nh.clinicRegisterSeek(ToBase64String(Database.strUSER_CODE), ToBase64String(Database.strUSER_PASS), ToBase64String(Database.strYYBM),
                                                ToBase64String(txtMemberNo.Text.Trim), ToBase64String(Database.strCenterNo), ToBase64String(txtClinicNo.Text), "", "", "",
                                                "", "")
                ' Only the visit number, date and obligateOne are written to txtOut. The message
                ' box labels obligateOne as the poverty flag.
                txtOut.Text = FromBase64String(objParam.clinicNo) & vbCrLf
                txtOut.Text += FromBase64String(objParam.clinicDate) & vbCrLf
                txtOut.Text += FromBase64String(objParam.obligateOne) & vbCrLf
                MessageBox.Show("门诊登记信息如下：" & vbCrLf & "门诊登记号：" & FromBase64String(objParam.clinicNo) & vbCrLf & "家庭编号：" _
                        & FromBase64String(objParam.familySysNo) & vbCrLf & "就诊日期：" _
                        & FromBase64String(objParam.clinicDate) & vbCrLf & "贫困人口：" & FromBase64String(objParam.obligateOne),
                                Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            MsgBox(FromBase64String(ex.Message))
        End Try
        Exit Sub
    End Sub

    Private Sub btnDJXG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDJXG.Click
        Dim objParam As Normerel.ClinicRegisterResult

        Try
            If txtLSH.Text <> "" And dgvInfo.RowCount > 0 Then
                ' Compares against the first grid row only, so dgvInfo must have a "姓名" column and
                ' hold this patient's prescription.
                If txtNHXM.Text <> dgvInfo("姓名", 0).Value.ToString Then
                    MessageBox.Show("农合姓名与处方姓名不一致。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)
                    Exit Sub
                End If

                ' Here the clinic number comes before the hospital code, the reverse of the other
                ' calls. Left(..., 1) sends only the first character of each combo text, so items
                ' must begin with their one-character code.
                objParam = Nh.clinicUpdate(ToBase64String(Database.strUSER_CODE), ToBase64String(Database.strUSER_PASS), ToBase64String(txtClinicNo.Text), ToBase64String(Database.strYYBM),
                                           ToBase64String(Database.strCenterNo), ToBase64String(txtLSH.Text.Trim), ToBase64String(txtFamilySysno.Text), ToBase64String(txtMemberNo.Text.Trim), ToBase64String(""),
                                           ToBase64String(""), ToBase64String(strJBBM), ToBase64String(""), ToBase64String(txtKS.Text), ToBase64String(""), ToBase64String(GetDateTime(dtpDate.Value)), ToBase64String(txtYSXM.Text), ToBase64String(Microsoft.VisualBasic.Left(cboJZLX.Text, 1)), ToBase64String(Microsoft.VisualBasic.Left(cboLYZT.Text, 1)), ToBase64String(Database.strUser), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""))

                ' The returned number replaces txtClinicNo, so later cancel, payment and lookup
                ' calls use the amended registration.
                txtClinicNo.Text = FromBase64String(objParam.clinicNo).ToString.Trim
                MsgBox("门诊登记修改成功，门诊登记号：" & txtClinicNo.Text)
            End If
        Catch ex As Exception
            MsgBox(FromBase64String(ex.Message))
        End Try
    End Sub

End Class
