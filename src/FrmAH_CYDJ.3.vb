Imports LySiDll
Imports NhInterface.Normerel

Partial Public Class FrmAH_CYDJ
    Inherits System.Windows.Forms.Form


    Private Sub btnDel_Click(sender As System.Object, e As System.EventArgs) Handles btnDel.Click
        Try
            ' An empty inpatient number does nothing and shows no message.
            If txtZYH.Text = "" Then

            Else
                ' Each service action is refused unless the scheme name and the patient name match
                ' exactly. A leading or trailing space counts as a difference.
                If txtNHXM.Text <> txtName.Text Then
                    MessageBox.Show("病人姓名与农合姓名不一致。", strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    Exit Sub
                End If
                Dim ResultCancelCYDJ As cancelLeaveInpatientRegisterResult
                ' Every argument travels Base64-encoded, including the unused trailing slots,
                ' which are sent as encoded empty strings. The registration number is trimmed
                ' before encoding.
                ResultCancelCYDJ = Nh.cancelLeaveInpatientRegister(ToBase64String(strUSER_CODE), ToBase64String(strUSER_PASS), ToBase64String(strYYBM), ToBase64String(txtNHDJH.Text.Trim), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""))
                Dim strTemp As String

                ' The service reports status in sign: "0" is failure, "1" is success and "9" is
                ' that no matching record was found. Other values are shown as returned.
                Select Case FromBase64String(ResultCancelCYDJ.sign)

                    Case "0"
                        strTemp = "操作失败。"
                    Case "1"
                        strTemp = "操作成功。"
                    Case "9"
                        strTemp = "未找到对应住院登记信息。"
                    Case Else
                        strTemp = ResultCancelCYDJ.sign.ToString
                End Select
                MessageBox.Show("取消出院登记返回：" & strTemp, strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)

            End If
        Catch ex As Exception
            MsgBox(FromBase64String(ex.Message))
        End Try
    End Sub

    Private Sub btnRead_Click(sender As System.Object, e As System.EventArgs) Handles btnRead.Click
        Try
            If txtYLZH.Text = "" Then
                MessageBox.Show("请先输入病人医疗证号.", strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                txtYLZH.Focus()
                Exit Sub
            End If
            Dim ResultMember() As Normerel.Member
            ResultMember = Nh.getPersonInfo(ToBase64String(txtYLZH.Text.Trim), ToBase64String(strUser))
            ' The rows are cleared before refilling, so a lookup that returns no members leaves an
            ' empty grid rather than the previous family.
            dtMember.Clear()
            Dim dr As DataRow
            Dim Member As Normerel.Member

            ' Every member returned for the medical certificate number is listed, one row each.
            For i As Integer = 0 To UBound(ResultMember)

                Member = ResultMember(i)
                dr = dtMember.NewRow
                ' dtMember must already have these column names; a missing name throws and stops
                ' the fill at that member.
                dr("成员编码") = FromBase64String(Member.memberNO)
                dr("姓名") = FromBase64String(Member.name)
                dr("辖区编码") = FromBase64String(Member.countryTeamCode)
                dr("家庭编码") = FromBase64String(Member.familySysno)
                dr("性别") = FromBase64String(Member.sexId)
                dr("身份证") = FromBase64String(Member.idcardNo)
                dr("年龄") = FromBase64String(Member.age)
                dr("医疗证号") = FromBase64String(Member.bookNo)
                dr("医疗卡号") = FromBase64String(Member.cardNo)
                dr("家庭住址") = FromBase64String(Member.familyAddress)
                dr("电话号码") = FromBase64String(Member.tel)
                dr("身份属性") = FromBase64String(Member.ideName)
                dtMember.Rows.Add(dr)
            Next
            dgvMember.DataSource = dtMember
            dgvMember.Visible = True
            dgvMember.Focus()

        Catch ex As Exception
            MsgBox(FromBase64String(ex.Message))
        End Try
    End Sub


    ''' <summary>
    ''' Each click runs the final reimbursement calculation and, only if it returns "1", pays it out
    ''' at once. A failed calculation never reaches the payout.
    ''' </summary>
    Private Sub btnZYBC_Click(sender As System.Object, e As System.EventArgs) Handles btnZYBC.Click
        Try

            If txtNHXM.Text <> txtName.Text Then
                MessageBox.Show("病人姓名与农合姓名不一致。", strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
            Result_ZYBC = Nh.creareInpatientRedeem(ToBase64String(strUSER_CODE), ToBase64String(strUSER_PASS), ToBase64String(strYYBM), ToBase64String(txtNHDJH.Text.Trim), ToBase64String(cboBCLX.SelectedValue.ToString), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""))
            Dim strTemp As String

            Select Case FromBase64String(Result_ZYBC.sign)
                Case "0"
                    strTemp = "操作失败。"
                Case "1"
                    strTemp = "操作成功。"
                    Dim Result_ZYDF As inpatientRedeemResult

                    ' The payout takes the first two characters of the combo's display text as the
                    ' reimbursement type, while the calculation above takes SelectedValue. Each
                    ' item's text must start with that two-character code for both calls to agree.
                    Result_ZYDF = Nh.inpatientPay(ToBase64String(strUSER_CODE), ToBase64String(strUSER_PASS), ToBase64String(strYYBM), ToBase64String(txtNHDJH.Text.Trim), ToBase64String(Microsoft.VisualBasic.Left(cboBCLX.Text, 2)), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""))
                    strTemp = FromBase64String(Result_ZYDF.sign).ToString.Trim
                    Select Case strTemp
                        Case "0"
                            strResult = "操作失败"
                        Case "1"
                            strResult = "操作成功"
                            MessageBox.Show("住院补偿兑付成功，点确定后打印结算单。" & vbCrLf & "补偿单号：" & FromBase64String(Result_ZYBC.redeemno), strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
                            ' Printing is called with Nothing arguments once the payout succeeds.
                            ' Result_ZYBC still holds this calculation, so its redeem number stays
                            ' available. Exit Sub then skips the summary message below.
                            btnPrint_Click(Nothing, Nothing)
                            Exit Sub
                        Case "9"
                            strResult = "未找到对应住院补偿信息"
                        Case Else
                            strResult = Result_ZYDF.sign
                    End Select
                    MessageBox.Show("住院兑付状态为：" & strResult, strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    ' A payout that is not "1" shows only the payout status and leaves here. The
                    ' calculation's redeem number is not shown in that case.
                    Exit Sub
                Case "9"
                    strTemp = "未找到对应住院登记信息。"
                Case Else
                    strTemp = Result_ZYBC.sign.ToString
            End Select
            MessageBox.Show("住院补偿核算返回：" & strTemp & "补偿单号：" & FromBase64String(Result_ZYBC.redeemno), strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MsgBox("查询失败:" & vbCrLf & FromBase64String(ex.Message))
        End Try
    End Sub


    Private Sub btnZYDF_Click(sender As System.Object, e As System.EventArgs) Handles btnZYDF.Click
        Try
            If txtNHXM.Text <> txtName.Text Then
                MessageBox.Show("病人姓名与农合姓名不一致。", strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
            Dim Result_ZYDF As inpatientRedeemResult

            ' This pays out alone, without a new calculation. The reimbursement type again comes
            ' from the first two characters of the combo text.
            Result_ZYDF = Nh.inpatientPay(ToBase64String(strUSER_CODE), ToBase64String(strUSER_PASS), ToBase64String(strYYBM), ToBase64String(txtNHDJH.Text.Trim), ToBase64String(Microsoft.VisualBasic.Left(cboBCLX.Text, 2)), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""))
            strResult = FromBase64String(Result_ZYDF.sign).ToString.Trim
            Select Case strResult
                Case "0"
                    strResult = "操作失败"
                Case "1"
                    strResult = "操作成功"
                    MessageBox.Show("住院兑付状态为：" & strResult & vbCrLf & "补偿单号：" & FromBase64String(Result_ZYDF.redeemno), strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                Case "9"
                    strResult = "未找到对应住院补偿信息"
                Case Else
                    strResult = Result_ZYDF.sign
            End Select
            MessageBox.Show("住院兑付状态为：" & strResult, strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MsgBox("出院登记失败:" & vbCrLf & FromBase64String(ex.Message))
        End Try
    End Sub

    Private Sub btnQXDF_Click(sender As System.Object, e As System.EventArgs) Handles btnQXDF.Click
        Try
            If txtNHXM.Text <> txtName.Text Then
                MessageBox.Show("病人姓名与农合姓名不一致。", strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
            Dim Result_QXDF As cancelInpatientPayResult

            ' Cancelling the payout needs only the registration number; there is no reimbursement
            ' type.
            Result_QXDF = Nh.cancelInpatientPay(ToBase64String(strUSER_CODE), ToBase64String(strUSER_PASS), ToBase64String(strYYBM), ToBase64String(txtNHDJH.Text.Trim), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""))
            strResult = FromBase64String(Result_QXDF.sign).ToString.Trim
            Select Case strResult
                Case "0"
                    strResult = "操作失败"
                Case "1"
                    strResult = "操作成功"
                Case "9"
                    strResult = "未找到对应住院补偿信息"
                Case Else
                    strResult = Result_QXDF.sign
            End Select
            MessageBox.Show("住院取消兑付状态为：" & strResult, strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MsgBox("取消兑付失败:" & vbCrLf & FromBase64String(ex.Message))
        End Try
    End Sub


    Private Sub btnBCSS_Click(sender As System.Object, e As System.EventArgs) Handles btnBCSS.Click
        Try
            If txtNHXM.Text <> txtName.Text Then
                MessageBox.Show("病人姓名与农合姓名不一致。", strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
            ' This is a trial calculation only. On success it fills the amount boxes and returns
            ' without a message. Any other status goes to the message below and leaves the boxes
            ' unchanged.
            Dim Result_SS As inpatientCalculateResult = Nh.inpatientCalculate(ToBase64String(strUSER_CODE), ToBase64String(strUSER_PASS), ToBase64String(strYYBM), ToBase64String(txtNHDJH.Text.Trim), ToBase64String(cboBCLX.SelectedValue.ToString), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""))
            Dim strTemp As String
            Select Case FromBase64String(Result_SS.sign)
                Case "0"
                    strTemp = "操作失败。"
                Case "1"
                    strTemp = "操作成功。"
                    txtZFY.Text = FromBase64String(Result_SS.totalCosts)
                    txtTCFY.Text = FromBase64String(Result_SS.enableMoney)
                    txtBCJE.Text = FromBase64String(Result_SS.calculateMoney)
                    txtGRZF.Text = FromBase64String(Result_SS.personalPayMoney)
                    txtMZJZ.Text = FromBase64String(Result_SS.civilRedeemMoney)
                    ' The two reserved result fields carry the amounts shown in txtDBBX and
                    ' txtCZZJ.
                    txtDBBX.Text = FromBase64String(Result_SS.obligateOne)
                    txtCZZJ.Text = FromBase64String(Result_SS.obligateTwo)
                    Exit Sub
                Case "9"
                    strTemp = "未找到对应住院补偿信息。"
                Case Else
                    strTemp = FromBase64String(Result_SS.sign)
            End Select
            MessageBox.Show("住院补偿试算返回：" & strTemp, strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MsgBox("查询失败:" & vbCrLf & FromBase64String(ex.Message))
        End Try
    End Sub

    Private Sub btnFDXX_Click(sender As System.Object, e As System.EventArgs) Handles btnFDXX.Click
        Try
            If txtNHXM.Text <> txtName.Text Then
                MessageBox.Show("病人姓名与农合姓名不一致。", strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
            ' The tier list is requested with the registration number alone, with no user code,
            ' password or hospital code.
            Dim Result_FD As inpatientGradeResult() = Nh.getInpatientGradeList(ToBase64String(txtNHDJH.Text.Trim))
            strResult = ""
            ' Each tier adds four lines: start, end, ratio and amount paid. With two tiers the
            ' message holds eight lines, and an empty list shows the heading alone.
            For i As Integer = 0 To UBound(Result_FD)
                strResult = strResult & "分段起始值：" & FromBase64String(Result_FD(i).startMoney) & vbCrLf & "分段截止值：" & FromBase64String(Result_FD(i).endMoney) & vbCrLf & "本段补偿比例：" & FromBase64String(Result_FD(i).ratio) & vbCrLf & "本段实际补偿：" & FromBase64String(Result_FD(i).redeemMoney) & vbCrLf
            Next
            MessageBox.Show("住院补偿分段信息获取成功：" & vbCrLf & strResult, strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MsgBox("查询失败:" & vbCrLf & FromBase64String(ex.Message))
        End Try
    End Sub
End Class
