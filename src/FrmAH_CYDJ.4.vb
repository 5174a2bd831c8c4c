Imports System.Windows.Forms
Imports System.Collections.Generic

Imports NhInterface.Normerel

Partial Public Class FrmAH_CYDJ
    Inherits System.Windows.Forms.Form

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Try

            ' The names must match exactly, with no trimming or case folding, before any service
            ' call or printing happens. A mismatch stops here and prints nothing.
            If txtNHXM.Text <> txtName.Text Then
                MessageBox.Show("病人姓名与农合姓名不一致。", strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If

            ' Every argument to the insurer's service is sent Base64-encoded, and most string
            ' fields that come back are Base64-encoded as well.
            Dim Result_ZYSJ As InpatientBasicResult = Nh.getInpatientInfo(ToBase64String(strYYBM), ToBase64String(strUSER_CODE), ToBase64String(txtNHDJH.Text.Trim()))

            ' The keys are the report's parameter names. Dictionary.Add throws on a duplicate key,
            ' so each key may be added only once. A field that comes back empty leaves its key out
            ' entirely instead of adding a blank.
            Dim myTable As Dictionary(Of String, String) = New Dictionary(Of String, String)

            myTable.Add("bcjg", strDW)
            ' Result_ZYBC must already hold a redeem result, because its fields are read here
            ' without a new call. Each field is read with ToString, so a field that is Nothing
            ' throws instead of being skipped.
            If Result_ZYBC.name.ToString <> "" Then
                myTable.Add("xm", FromBase64String(Result_ZYBC.name))
            End If

            myTable.Add("xb", txtSex.Text)
            myTable.Add("age", txtAge.Text)
            If Result_ZYBC.joinPropName.ToString <> "" Then
                myTable.Add("grsx", FromBase64String(Result_ZYBC.joinPropName))
            End If
            If Result_ZYSJ.phonecode.ToString <> "" Then
                myTable.Add("lxdh", FromBase64String(Result_ZYSJ.phonecode))
            End If
            myTable.Add("jyjg", strDW)
            myTable.Add("fph", "")
            myTable.Add("zyh", txtZYH.Text)
            If Result_ZYSJ.masterName.ToString <> "" Then
                myTable.Add("hzxm", FromBase64String(Result_ZYSJ.masterName))
            End If
            If Result_ZYSJ.address.ToString <> "" Then
                myTable.Add("jtzz", FromBase64String(Result_ZYSJ.address))
            End If
            If Result_ZYSJ.bookNo.ToString <> "" Then
                myTable.Add("ylzh", FromBase64String(Result_ZYSJ.bookNo))
            End If
            myTable.Add("ryrq", GetDateTime(dtpRYRQ.Value))

            ' Only "0" prints 否. Any other decoded value prints 是.
            If Result_ZYSJ.isSpecial.ToString <> "" Then
                If FromBase64String(Result_ZYSJ.isSpecial) = "0" Then
                    myTable.Add("bzbc", "否")
                Else
                    myTable.Add("bzbc", "是")
                End If
            End If
            If Result_ZYSJ.RedeemTypeName.ToString <> "" Then
                myTable.Add("bclx", FromBase64String(Result_ZYSJ.RedeemTypeName))
            End If

            myTable.Add("cyrq", GetDateTime(dtpCYRQ.Value))

            If Result_ZYBC.fundPayMoney.ToString.Trim <> "" Then
                myTable.Add("bzjj", FromBase64String(Result_ZYBC.fundPayMoney))
            End If

            If Result_ZYSJ.anlagernMoney.ToString.Trim <> "" Then
                ' These Result_ZYSJ amounts are added as returned, without Base64 decoding. The
                ' Result_ZYBC amounts are decoded.
                myTable.Add("tbtg", Result_ZYSJ.anlagernMoney)
            End If

            If Result_ZYSJ.startMoney.ToString.Trim <> "" Then
                myTable.Add("qfx", Result_ZYSJ.startMoney)
            End If

            If Result_ZYBC.hospAssumeMoney.ToString.Trim <> "" Then
                myTable.Add("yycd", FromBase64String(Result_ZYBC.hospAssumeMoney))
            End If

            If Result_ZYSJ.isPaul.ToString.Trim <> "" Then
                If FromBase64String(Result_ZYSJ.isPaul) = "0" Then
                    myTable.Add("sfbd", "否")
                Else
                    myTable.Add("sfbd", "是")
                End If
            End If

            If Result_ZYSJ.totalCosts.ToString.Trim <> "" Then
                myTable.Add("zfy", Result_ZYSJ.totalCosts)
            End If

            If Result_ZYBC.personalPayMoney.ToString.Trim <> "" Then
                myTable.Add("grzf", FromBase64String(Result_ZYBC.personalPayMoney))
            End If

            If Result_ZYSJ.currYearRedeemCount.ToString.Trim <> "" Then
                myTable.Add("zycs", Result_ZYSJ.currYearRedeemCount)
            End If

            If Result_ZYSJ.enableMoney.ToString.Trim <> "" Then
                myTable.Add("kbfy", Result_ZYSJ.enableMoney)
            End If

            If Result_ZYBC.materialMoney.ToString.Trim <> "" Then
                myTable.Add("clzf", FromBase64String(Result_ZYBC.materialMoney))
            End If

            If Result_ZYSJ.currFamilyEnableMoney.ToString.Trim <> "" Then
                myTable.Add("yyfy", Result_ZYSJ.currFamilyEnableMoney)
            End If

            If Result_ZYSJ.enableMoney.ToString.Trim <> "" Then
                ' The guard checks only enableMoney. For example, totalCosts 5000 and enableMoney
                ' 3800 give 1200 for the non-reimbursable amount.
                myTable.Add("bkb", Result_ZYSJ.totalCosts - Result_ZYSJ.enableMoney)
            End If

            If Result_ZYBC.civilRedeemMoney.ToString.Trim <> "" Then
                myTable.Add("mzjz", FromBase64String(Result_ZYBC.civilRedeemMoney))
            End If

            If Result_ZYSJ.currFamilyReddemMoney.ToString.Trim <> "" Then
                myTable.Add("bcje", Result_ZYSJ.currFamilyReddemMoney)
            End If

            myTable.Add("cyzd", txtJBBM.Text)
            myTable.Add("zlfs", "")

            If Result_ZYSJ.redeemMoney.ToString.Trim <> "" Then
                myTable.Add("sjbc", Result_ZYSJ.redeemMoney)
            End If

            ' This is added without an empty check, so the words field is filled even when sjbc
            ' was left out.
            myTable.Add("dx", FrmLY_CYJS.conversion.ConvertToCapsString(Result_ZYSJ.redeemMoney.ToString))
            myTable.Add("czy", strDW)

            myTable.Add("jsrq", GetDateTime(Now))

            csPrint.PrintFP(Application.StartupPath & "\Reports\RptAHJSD.rdlc", myTable, 29.7, 21, 0, 0, 0, tsbJD, "", Nothing, "", Nothing, "", Nothing, "", Nothing)

        Catch ex As Exception
            ' This handler also catches printing and decoding errors, not only query errors. The
            ' exception message is passed through FromBase64String before it is shown.
            MsgBox("查询失败:" & vbCrLf & FromBase64String(ex.Message) & vbCrLf & If(ex.InnerException Is Nothing, "", ex.InnerException.ToString))
        End Try

    End Sub

    Private Sub GetMember(ByVal i As Integer)
        txtMemberNo.Text = dgvMember("成员编码", i).Value.ToString
        txtNHXM.Text = dgvMember("姓名", i).Value.ToString
        txtTeamCode.Text = dgvMember("辖区编码", i).Value.ToString
        txtFamilySysno.Text = dgvMember("家庭编码", i).Value.ToString
        ' Only "1" maps to 男. Any other value, including an empty cell, shows 女.
        If dgvMember("性别", i).Value.ToString = "1" Then
            txtSex.Text = "男"
        Else
            txtSex.Text = "女"
        End If
        txtIdCardNo.Text = dgvMember("身份证", i).Value.ToString
        txtAge.Text = dgvMember("年龄", i).Value.ToString
        txtCardNo.Text = dgvMember("医疗卡号", i).Value.ToString
        txtFamilyAddress.Text = dgvMember("家庭住址", i).Value.ToString
        txtTel.Text = dgvMember("电话号码", i).Value.ToString
        txtIdeName.Text = dgvMember("身份属性", i).Value.ToString

        ' The member grid works as a drop-down picker. It is hidden once a row is taken, and focus
        ' moves to the diagnosis code so that Enter there starts the lookup.
        dgvMember.Visible = False
        txtJBBM.Focus()
    End Sub
    Private Sub dgvMember_CellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgvMember.CellDoubleClick
        Try
            GetMember(dgvMember.CurrentCell.RowIndex)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub dgvMember_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles dgvMember.KeyPress
        Try
            GetMember(dgvMember.CurrentCell.RowIndex - 1)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub dgvMember_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles dgvMember.LostFocus
        dgvMember.Visible = False
    End Sub

    Private Sub txtJBBM_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtJBBM.KeyPress
        ' Enter on an empty box does nothing.
        If e.KeyChar = Chr(13) And txtJBBM.Text <> "" Then
            btnJB_Click(Nothing, Nothing)
        End If
    End Sub

    Private Sub txtYLZH_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtYLZH.KeyPress
        If e.KeyChar = Chr(13) And txtYLZH.Text.Trim <> "" Then
            btnRead_Click(Nothing, Nothing)
        End If
    End Sub

    Private Sub btnBCLB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBCLB.Click
        Try
            Dim jz As redeemTypeDownLoadResult
            Dim jzs() As redeemTypeDownLoadResult
            ' The category list is requested for the current calendar year. An empty array gives
            ' UBound -1, so the loop adds no rows.
            jzs = Nh.redeemTypeDownLoad(ToBase64String(strYYBM), ToBase64String(strUSER_CODE), ToBase64String(Format(Now, "yyyy")), "", "", "", "", "")
            For i = 0 To UBound(jzs)
                jz = jzs(i)

                Dim drNew As DataRow = dtBCLB.NewRow
                drNew("编码") = FromBase64String(jz.code)
                drNew("名称") = FromBase64String(jz.name)
                dtBCLB.Rows.Add(drNew)
            Next
            cboBCLX.DataSource = dtBCLB
            cboBCLX.ValueMember = "编码"
            cboBCLX.DisplayMember = "名称"
            ' This preselects the second entry. With fewer than two entries, setting it throws,
            ' and the catch shows the message.
            cboBCLX.SelectedIndex = 1
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub FrmAH_CYDJ_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            ' The order matters here: the admission number and count are filled before the query
            ' runs, and the categories load after it. Focus ends on the medical card box so that
            ' Enter there reads the card.
            txtZYH.Text = strZYH
            txtRYCS.Text = strRYCS
            btnCX_Click(Nothing, Nothing)
            btnBCLB_Click(Nothing, Nothing)
            txtYLZH.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub btnZLFS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZLFS.Click
        Try
            ' The table is cleared first so that repeated lookups replace the list instead of
            ' appending to it.
            dtZLFS.Clear()

            Dim LB As treatmentModeResult
            Dim LBS As treatmentModeResult()
            ' The argument order differs from the other calls: user code and password come before
            ' the hospital code.
            LBS = Nh.treatmentModeUpdate(ToBase64String(strUSER_CODE), ToBase64String(strUSER_PASS), ToBase64String(strYYBM), ToBase64String(Format(Now, "yyyy")), "", "", "", "", "")
            For i = 0 To UBound(LBS)
                LB = LBS(i)
                Dim drNew As DataRow = dtZLFS.NewRow
                drNew("编码") = FromBase64String(LB.code)
                drNew("名称") = FromBase64String(LB.name)
                drNew("农合疾病") = FromBase64String(LB.isDiseaseAppointed)
                drNew("说明") = FromBase64String(LB.remark)
                dtZLFS.Rows.Add(drNew)
            Next
            If dtZLFS.Rows.Count > 0 Then
                dgvZLFS.DataSource = dtZLFS
                dgvZLFS.Visible = True
                dgvZLFS.Focus()
            Else
                dgvZLFS.Visible = False
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub GetZLFS(ByVal i As Integer)
        ' Only the code is copied into the text box. The name and remark columns are for display
        ' only.
        txtZLFS.Text = dgvZLFS("编码", i).Value.ToString
        dgvZLFS.Visible = False
    End Sub

    Private Sub dgvZLFS_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvZLFS.CellDoubleClick
        Try
            If dgvZLFS.RowCount > 1 Then
                Dim currentRow As Integer = dgvZLFS.CurrentCell.RowIndex
                GetZLFS(currentRow)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub dgvZLFS_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dgvZLFS.KeyPress
        Try
            If dgvZLFS.RowCount > 1 Then
                Dim currentRow As Integer = dgvZLFS.CurrentCell.RowIndex
                GetZLFS(currentRow)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub dgvZLFS_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvZLFS.LostFocus
        dgvZLFS.Visible = False

    End Sub
    Private Sub txtZLFS_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtZLFS.KeyPress
        ' Enter reloads the full treatment mode list from the service each time.
        If e.KeyChar = Chr(13) Then
            btnZLFS_Click(Nothing, Nothing)
        End If
    End Sub
End Class
