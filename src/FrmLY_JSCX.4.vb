Partial Public Class FrmLY_JSCX
    Inherits System.Windows.Forms.Form

    '数据库

    '对帐
    Private Sub btnDC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDC.Click
        dgvCopy(dgvInfo)
    End Sub

    Private Sub btnXXDZ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnXXDZ.Click
        ' The sign handler runs before every request, called directly with Nothing for sender and
        ' e.
        btnSign_Click(Nothing, Nothing)
        ' The period number is checked only after signing, so an empty entry still triggers a sign
        ' call.
        If txtYWZQH.Text = "" Then
            MessageBox.Show("业务周期号不能为空。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtYWZQH.Focus()
        Else
            ' Only rows of this period with zt='0' are summed, and single quotes are doubled so
            ' the period number stays inside the SQL literal.
            dv = db.RunSelectSQL("SELECT c1 FROM [yb_jsxx_fx2016] WHERE bz='" & Replace(txtYWZQH.Text, "'", "''") & "' AND zt='0'")
            ' With no matching local row the service is never called, so nothing is reconciled.
            If dv.Count > 0 Then
                strOut.Clear()
                ' The "F" named format gives two decimals, so a sum of 1234.5 is sent as
                ' "1234.50|||||||||", the amount followed by nine empty fields.
                strRC = Format(dv.Table.Compute("SUM(c1)", ""), "F").ToString & "|||||||||"
                GetIn_Ly("1120", strRC)
                iReturn = LySb.LySiDll.BUSINESS_HANDLE(strIn, strOut)
                ' The reply is split on "^", and the third part holds the data fields separated by
                ' "|"; strTemp(2) needs at least two "^" in the reply.
                strTemp = Split(strOut.ToString, "^")
                If iReturn = 0 Then
                    ' Field 0 is the result text and is shown as is; fields 1 to 8 must each parse
                    ' as a number or Double.Parse throws.
                    strSCCS = Split(strTemp(2), "|")
                    ' dtTemp is one shared table bound to dgvDZ, dgvHZ, dgvJS and dgvTZ, so
                    ' rebuilding it here also changes what any grid still bound to it shows.
                    dtTemp.Columns.Clear()
                    dtTemp.Clear()
                    dtTemp.Columns.Add("项目")
                    dtTemp.Columns.Add("金额")

                    dr = dtTemp.NewRow
                    dr("项目") = "对帐结果"
                    dr("金额") = strSCCS(0)
                    dtTemp.Rows.Add(dr)

                    dr = dtTemp.NewRow
                    dr("项目") = "医疗费总额"
                    ' Database.strDec sets the display format of every amount on this form.
                    dr("金额") = Format(Double.Parse(strSCCS(1)), Database.strDec)
                    dtTemp.Rows.Add(dr)

                    dr = dtTemp.NewRow
                    dr("项目") = "帐户支付合计"
                    dr("金额") = Format(Double.Parse(strSCCS(2)), Database.strDec)
                    dtTemp.Rows.Add(dr)

                    dr = dtTemp.NewRow
                    dr("项目") = "现金支付合计"
                    dr("金额") = Format(Double.Parse(strSCCS(3)), Database.strDec)
                    dtTemp.Rows.Add(dr)

                    dr = dtTemp.NewRow
                    dr("项目") = "统筹基金支付"
                    dr("金额") = Format(Double.Parse(strSCCS(4)), Database.strDec)
                    dtTemp.Rows.Add(dr)

                    dr = dtTemp.NewRow
                    dr("项目") = "大额支付合计"
                    dr("金额") = Format(Double.Parse(strSCCS(5)), Database.strDec)
                    dtTemp.Rows.Add(dr)

                    dr = dtTemp.NewRow
                    dr("项目") = "公务员补助合计"
                    dr("金额") = Format(Double.Parse(strSCCS(6)), Database.strDec)
                    dtTemp.Rows.Add(dr)

                    dr = dtTemp.NewRow
                    dr("项目") = "低保人员报销合计"
                    dr("金额") = Format(Double.Parse(strSCCS(7)), Database.strDec)
                    dtTemp.Rows.Add(dr)

                    dr = dtTemp.NewRow
                    dr("项目") = "医院优惠金额合计"
                    dr("金额") = Format(Double.Parse(strSCCS(8)), Database.strDec)
                    dtTemp.Rows.Add(dr)

                    dgvDZ.DataSource = dtTemp
                Else
                    ' The return code is printed in front of the raw reply so the failure code can
                    ' be read.
                    MsgBox(iReturn & "查询失败！返回:" & strOut.ToString.Trim, MsgBoxStyle.OkOnly)
                End If
            Else
                MessageBox.Show("未找到相关记录。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End If

    End Sub

    '汇总
    Private Sub btnQT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQT.Click
        ' This button only signs out and shows nothing.
        LySb.SignOut_Ly()
    End Sub

    Private Sub btnHZCX_hz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHZCX_hz.Click
        btnSign_Click(Nothing, Nothing)

        strOut.Clear()
        ' Both ends are sent as 14 digits, year through second, each followed by "|".
        strRC = Format(dtpBegin_hz.Value, "yyyyMMddHHmmss").ToString & "|" & _
                Format(dtpEnd_hz.Value, "yyyyMMddHHmmss").ToString & "|"
        GetIn_Ly("1110", strRC)
        iReturn = LySb.LySiDll.BUSINESS_HANDLE(strIn, strOut)
        strTemp = Split(strOut.ToString, "^")
        If iReturn = 0 Then
            ' This reply has no result flag, so field 0 is already the medical fee total, and
            ' fields 0 to 12 must all be present and numeric.
            strSCCS = Split(strTemp(2), "|")

            dtTemp.Columns.Clear()
            dtTemp.Clear()
            dtTemp.Columns.Add("项目")
            dtTemp.Columns.Add("金额")

            dr = dtTemp.NewRow
            dr("项目") = "医疗费总额"
            dr("金额") = Format(Double.Parse(strSCCS(0)), Database.strDec)
            dtTemp.Rows.Add(dr)

            dr = dtTemp.NewRow
            dr("项目") = "帐户支付合计"
            dr("金额") = Format(Double.Parse(strSCCS(1)), Database.strDec)
            dtTemp.Rows.Add(dr)

            dr = dtTemp.NewRow
            dr("项目") = "现金支付合计"
            dr("金额") = Format(Double.Parse(strSCCS(2)), Database.strDec)
            dtTemp.Rows.Add(dr)

            dr = dtTemp.NewRow
            dr("项目") = "统筹基金支付合计"
            dr("金额") = Format(Double.Parse(strSCCS(3)), Database.strDec)
            dtTemp.Rows.Add(dr)

            dr = dtTemp.NewRow
            dr("项目") = "救助金支付合计"
            dr("金额") = Format(Double.Parse(strSCCS(4)), Database.strDec)
            dtTemp.Rows.Add(dr)

            dr = dtTemp.NewRow
            dr("项目") = "居民大病基金支付合计"
            dr("金额") = Format(Double.Parse(strSCCS(5)), Database.strDec)
            dtTemp.Rows.Add(dr)

            dr = dtTemp.NewRow
            dr("项目") = "公务员补助合计"
            dr("金额") = Format(Double.Parse(strSCCS(6)), Database.strDec)
            dtTemp.Rows.Add(dr)

            dr = dtTemp.NewRow
            dr("项目") = "企业补充基金支付合计"
            dr("金额") = Format(Double.Parse(strSCCS(7)), Database.strDec)
            dtTemp.Rows.Add(dr)

            dr = dtTemp.NewRow
            dr("项目") = "财政支出合计"
            dr("金额") = Format(Double.Parse(strSCCS(8)), Database.strDec)
            dtTemp.Rows.Add(dr)

            dr = dtTemp.NewRow
            dr("项目") = "意外伤害支付合计"
            dr("金额") = Format(Double.Parse(strSCCS(9)), Database.strDec)
            dtTemp.Rows.Add(dr)

            dr = dtTemp.NewRow
            dr("项目") = "离休统筹支付合计"
            dr("金额") = Format(Double.Parse(strSCCS(10)), Database.strDec)
            dtTemp.Rows.Add(dr)

            dr = dtTemp.NewRow
            dr("项目") = "门诊统筹支付合计"
            dr("金额") = Format(Double.Parse(strSCCS(11)), Database.strDec)
            dtTemp.Rows.Add(dr)

            dr = dtTemp.NewRow
            dr("项目") = "住院统筹支付合计"
            dr("金额") = Format(Double.Parse(strSCCS(12)), Database.strDec)
            dtTemp.Rows.Add(dr)

            dgvHZ.DataSource = dtTemp
        Else
            MsgBox(iReturn & "查询失败！返回:" & strOut.ToString.Trim, MsgBoxStyle.OkOnly)
        End If

    End Sub

    '医疗费查询
    Private Sub btnYLFCX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnYLFCX.Click
        btnSign_Click(Nothing, Nothing)
        strOut.Clear()
        ' This reads the same date pickers as the summary tab, clears dgvHZ and shows only the raw
        ' reply text.
        strRC = Format(dtpBegin_hz.Value, "yyyyMMddHHmmss").ToString & "|" & _
                Format(dtpEnd_hz.Value, "yyyyMMddHHmmss").ToString & "|"
        GetIn_Ly("1100", strRC)
        iReturn = LySb.LySiDll.BUSINESS_HANDLE(strIn, strOut)

        If iReturn = 0 Then
            dgvHZ.DataSource = Nothing
            MsgBox(iReturn & "返回:" & strOut.ToString.Trim, MsgBoxStyle.OkOnly)
        Else
            MsgBox(iReturn & "查询失败！返回:" & strOut.ToString.Trim, MsgBoxStyle.OkOnly)
        End If
    End Sub

    '明细
    Private Sub btnCX_mx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCX_mx.Click
        btnSign_Click(Nothing, Nothing)
        strOut.Clear()
        ' The flow number goes as is, so an empty box sends a lone "|".
        strRC = txtLSH_mx.Text & "|"
        GetIn_Ly("1200", strRC)
        iReturn = LySb.LySiDll.BUSINESS_HANDLE(strIn, strOut)
        If iReturn = 0 Then
            MsgBox(iReturn & "返回:" & strOut.ToString.Trim, MsgBoxStyle.OkOnly)
        Else
            MsgBox(iReturn & "查询失败！返回:" & strOut.ToString.Trim, MsgBoxStyle.OkOnly)
        End If
    End Sub

    Private Sub btnCX_dy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCX_dy.Click
        btnSign_Click(Nothing, Nothing)
        If txtGRBH_dy.Text = "" Then
            MessageBox.Show("个人编号不能为空。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            strOut.Clear()
            ' The request is the personal number, an empty field and today's date as yyyyMMdd.
            strRC = txtGRBH_dy.Text & "||" & Format(Now, "yyyyMMdd") & "|"
            GetIn_Ly("1500", strRC)
            iReturn = LySb.LySiDll.BUSINESS_HANDLE(strIn, strOut)
            strTemp = Split(strOut.ToString, "^")
            If iReturn = 0 Then
                ' A successful but blank reply counts as not locked, and it is checked before
                ' strTemp(2) is read.
                If strOut.ToString.Trim = "" Then
                    MessageBox.Show("状态：没有封锁")
                Else
                    ' Only the first character of the data part is checked, against 0 to 3; any
                    ' other value shows no message at all.
                    Select Case Microsoft.VisualBasic.Left(strTemp(2), 1)
                        Case "0"
                            MessageBox.Show("状态：没有封锁" & vbCrLf & strTemp(2))
                        Case "1"
                            MessageBox.Show("状态：全封锁" & vbCrLf & strTemp(2))
                        Case "2"
                            MessageBox.Show("状态：部分封锁" & vbCrLf & strTemp(2))
                        Case "3"
                            MessageBox.Show("状态：卡封锁" & vbCrLf & strTemp(2))
                    End Select
                End If
            Else
                MsgBox(iReturn & "返回:" & strOut.ToString.Trim, MsgBoxStyle.OkOnly)
            End If
        End If
    End Sub

    '审批单读取
    Private Sub btnSP_dy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSP_dy.Click
        btnSign_Click(Nothing, Nothing)
        If txtGRBH_dy.Text = "" Then
            MessageBox.Show("个人编号不能为空。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            strOut.Clear()
            ' The category sent is the first two characters of cboSPLB's text, followed by the
            ' hospital code from Database.strYYBM, an empty field and today's date.
            strRC = txtGRBH_dy.Text & "|" & Microsoft.VisualBasic.Left(cboSPLB.Text, 2) & "|" & Database.strYYBM & "||" & Format(Now, "yyyyMMdd") & "|"
            GetIn_Ly("1600", strRC)
            ' Only this call is guarded; an exception shows its message and ends the handler
            ' before the reply is parsed.
            Try
                iReturn = LySb.LySiDll.BUSINESS_HANDLE(strIn, strOut)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly)
                Exit Sub
            End Try
            strTemp = Split(strOut.ToString, "^")
            If iReturn = 0 Then
                strSCCS = Split(strTemp(2), "|")
                ' Fields are read out of order and 2, 6, 9 and 10 are skipped; the reply needs at
                ' least 13 fields.
                MessageBox.Show("医疗待遇审批信息：" & vbCrLf & _
                                "审批标志：" & strSCCS(0) & vbCrLf & _
                                "审批类别：" & strSCCS(3) & vbCrLf & _
                                "审批编号：" & strSCCS(1) & vbCrLf & _
                                "就诊医院编号：" & strSCCS(4) & vbCrLf & _
                                "就诊医院名称：" & strSCCS(5) & vbCrLf & _
                                "病种编码：" & strSCCS(7) & vbCrLf & _
                                "病种名称：" & strSCCS(8) & vbCrLf & _
                                "开始时间：" & strSCCS(11) & vbCrLf & _
                                "终止时间：" & strSCCS(12) & vbCrLf, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MsgBox(iReturn & "查询失败！返回:" & strOut.ToString.Trim, MsgBoxStyle.OkOnly)
            End If

        End If
    End Sub

    '通知消息查询
    Private Sub btnCX_tz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCX_tz.Click
        btnSign_Click(Nothing, Nothing)
        strOut.Clear()
        ' The date is sent with its time part, year through second.
        strRC = Format(dtpRQ_tz.Value, "yyyyMMddHHmmss").ToString & "|"
        GetIn_Ly("8106", strRC)
        iReturn = LySb.LySiDll.BUSINESS_HANDLE(strIn, strOut)
        strTemp = Split(strOut.ToString, "^")

        If iReturn = 0 Then
            ' Notices are separated by "$", and each notice splits into six "|" fields.
            strSCCS = Split(strTemp(2), "$")

            dtTemp.Columns.Clear()
            dtTemp.Clear()
            dtTemp.Columns.Add("通知编号")
            dtTemp.Columns.Add("通知主题")
            dtTemp.Columns.Add("详细内容")
            dtTemp.Columns.Add("发布机构")
            dtTemp.Columns.Add("开始日期")
            dtTemp.Columns.Add("终止日期")
            Dim strTemp2() As String
            ' Each notice becomes six rows in the table, one per field.
            For i As Integer = 0 To UBound(strSCCS)
                strTemp2 = Split(strSCCS(i), "|")
                dr = dtTemp.NewRow
                dr("项目") = "通知编号"
                dr("内容") = strTemp2(0)
                dtTemp.Rows.Add(dr)

                dr = dtTemp.NewRow
                dr("项目") = "通知主题"
                dr("内容") = strTemp2(1)
                dtTemp.Rows.Add(dr)

                dr = dtTemp.NewRow
                dr("项目") = "详细内容"
                dr("内容") = strTemp2(2)
                dtTemp.Rows.Add(dr)

                dr = dtTemp.NewRow
                dr("项目") = "发布机构"
                dr("内容") = strTemp2(3)
                dtTemp.Rows.Add(dr)

                dr = dtTemp.NewRow
                dr("项目") = "开始日期"
                dr("内容") = strTemp2(4)
                dtTemp.Rows.Add(dr)

                dr = dtTemp.NewRow
                dr("项目") = "终止日期"
                dr("内容") = strTemp2(5)
                dtTemp.Rows.Add(dr)
            Next

            dgvTZ.DataSource = dtTemp
        Else
            MsgBox(iReturn & "查询失败！返回:" & strOut.ToString.Trim, MsgBoxStyle.OkOnly)
        End If
    End Sub

    '结算信息查询
    Private Sub btnCX_js_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCX_js.Click
        btnSign_Click(Nothing, Nothing)
        If txtLSH_js.Text = "" Then
            MessageBox.Show("就诊流水号不能为空。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtLSH_js.Focus()
        Else
            If txtDJH_js.Text = "" Then
                MessageBox.Show("单据号不能为空。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
                txtDJH_js.Focus()
            Else
                strOut.Clear()
                ' The flow number and the document number are both required, and are sent in that
                ' order.
                strRC = txtLSH_js.Text & "|" & txtDJH_js.Text & "|"
                GetIn_Ly("1101", strRC)
                iReturn = LySb.LySiDll.BUSINESS_HANDLE(strIn, strOut)
                strTemp = Split(strOut.ToString, "^")
                If iReturn = 0 Then
                    ' Amounts are taken from fixed, non-sequential positions up to index 24, so
                    ' the reply needs at least 25 fields.
                    strSCCS = Split(strTemp(2), "|")

                    dtTemp.Columns.Clear()
                    dtTemp.Clear()
                    dtTemp.Columns.Add("项目")
                    dtTemp.Columns.Add("金额")

                    dr = dtTemp.NewRow
                    dr("项目") = "医疗费总额"
                    dr("金额") = Format(Double.Parse(strSCCS(0)), Database.strDec)
                    dtTemp.Rows.Add(dr)

                    dr = dtTemp.NewRow
                    dr("项目") = "帐户支付合计"
                    ' Position 10 holds the account payment, while 11 is the pooled fund and 12 is
                    ' cash.
                    dr("金额") = Format(Double.Parse(strSCCS(10)), Database.strDec)
                    dtTemp.Rows.Add(dr)

                    dr = dtTemp.NewRow
                    dr("项目") = "现金支付合计"
                    dr("金额") = Format(Double.Parse(strSCCS(12)), Database.strDec)
                    dtTemp.Rows.Add(dr)

                    dr = dtTemp.NewRow
                    dr("项目") = "统筹基金支付"
                    dr("金额") = Format(Double.Parse(strSCCS(11)), Database.strDec)
                    dtTemp.Rows.Add(dr)

                    dr = dtTemp.NewRow
                    dr("项目") = "救助金支付"
                    dr("金额") = Format(Double.Parse(strSCCS(13)), Database.strDec)
                    dtTemp.Rows.Add(dr)

                    dr = dtTemp.NewRow
                    dr("项目") = "公务员补助合计"
                    dr("金额") = Format(Double.Parse(strSCCS(14)), Database.strDec)
                    dtTemp.Rows.Add(dr)

                    dr = dtTemp.NewRow
                    dr("项目") = "低保人员报销合计"
                    dr("金额") = Format(Double.Parse(strSCCS(24)), Database.strDec)
                    dtTemp.Rows.Add(dr)

                    dr = dtTemp.NewRow
                    dr("项目") = "医院优惠金额合计"
                    dr("金额") = Format(Double.Parse(strSCCS(23)), Database.strDec)
                    dtTemp.Rows.Add(dr)

                    dgvJS.DataSource = dtTemp
                Else
                    MsgBox(iReturn & "查询失败！返回:" & strOut.ToString.Trim, MsgBoxStyle.OkOnly)
                End If
            End If
        End If
    End Sub

    Private Sub btnClose_tz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose_tz.Click
        Me.Close()
    End Sub

    Private Sub btnClose_js_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose_js.Click
        Me.Close()
    End Sub

    Private Sub btnClose_dy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose_dy.Click
        Me.Close()
    End Sub

    Private Sub btnClose_mx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose_mx.Click
        Me.Close()
    End Sub

    Private Sub btnClose_hz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose_hz.Click
        Me.Close()
    End Sub

    Private Sub btnClose_dz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose_dz.Click
        Me.Close()
    End Sub

    Private Sub btnJB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnJB.Click
        Try
            ' The match is "contains" on the pinyin code, so empty text lists every row whose code
            ' is not null.
            dv = db.RunSelectSQL("SELECT 疾病编码,病种名称 FROM yb_ly_bzml2016 WHERE 拼音助记码 LIKE '%" & Replace(txtJBMC.Text, "'", "''") & "%'")
            If dv.Count > 0 Then
                dgvJB.DataSource = dv.Table
                dgvJB.Visible = True
                dgvJB.Focus()
            Else
                dgvJB.Visible = False
                ' With no match the chosen disease code is cleared so an earlier choice does not
                ' stay behind.
                strJBBM = ""
                txtJBMC.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly)
        End Try

    End Sub

    ''' <summary>
    ''' This sets the shared disease code and the name box together, then hides the list.
    ''' </summary>
    Private Sub GetJB(ByVal i As Integer)
        strJBBM = dgvJB.Item("疾病编码", i).Value.ToString
        txtJBMC.Text = dgvJB.Item("病种名称", i).Value.ToString
        dgvJB.Visible = False
    End Sub

    Private Sub dgvJB_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvJB.CellDoubleClick
        Try
            If dgvJB.RowCount > 1 Then
                '得到当前单元格行索引
                Dim iRowIndex As Integer = dgvJB.CurrentCell.RowIndex
                GetJB(iRowIndex)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly)
        End Try
    End Sub

    Private Sub dgvJB_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dgvJB.KeyPress
        Try
            If dgvJB.RowCount > 1 Then
                '得到当前单元格行索引
                Dim iRowIndex As Integer = dgvJB.CurrentCell.RowIndex - 1
                GetJB(iRowIndex)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly)
        End Try
    End Sub

    ''' <summary>
    ''' The list hides as soon as it loses focus, so it acts like a drop-down under txtJBMC.
    ''' </summary>
    Private Sub dgvJB_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgvJB.LostFocus
        dgvJB.Visible = False
    End Sub

End Class
