''' <summary>
''' Lists insured inpatients who are still in hospital, shows each one's ward charges that are not
''' yet uploaded, and sends them one item at a time through LySb.LySiDll.BUSINESS_HANDLE. GetBR
''' fills the patient grid. Clicking a patient, pressing Enter in the admission-number box or the
''' detail button runs GetMX, which joins the charges to the drug and service catalogues and
''' classifies each one by its 医保代码 against the yb_ly_* tables. UpdateOne reloads that list and
''' posts each row. It records successes in yb_ly_cfsb and moves 统筹结帐 from '1' to '2', so later
''' loads skip those rows. The reset and cancel buttons act on the admission number in txtZYH, and
''' the form signs in when it is shown if Database.blnQD is False.
''' </summary>
Public Class FrmLY_CFSB
    Dim db As New Database
    ''' <summary>
    ''' dv is reused for every query result. dt holds the detail table bound to dgvInfo, so GetMX
    ''' and UpdateOne work on the same rows.
    ''' </summary>
    Dim dv As New DataView
    Dim dt As New DataTable
    Dim strPersonaccout As String

    ''' <summary>
    ''' Doubles each single quote, so a quote inside a value stays part of the quoted SQL literal
    ''' instead of ending it.
    ''' </summary>
    Private Function SqlStr(ByVal s As String) As String
        Return Replace(s, "'", "''")
    End Function

    ''' <summary>
    ''' One row per admission number, joined to its charges, so a patient with no charge rows does
    ''' not appear. Only patients not yet discharged (已出院=0) with brlb '医保' are listed, and 金额 is
    ''' the sum of all their charges.
    ''' </summary>
    Private Sub GetBR()
        dv = db.RunSelectSQL("SELECT MAX(A.住院号) AS 住院号,MAX(A.姓名) AS 姓名,MAX(A.性别) AS 性别,MAX(A.age) AS 年龄,SUM(B.金额) AS 金额,MAX(yblx) AS 人员类别,MAX(jzbh) AS jzbh,MAX(保险证号) AS 保险证号 FROM 住院病人信息表 AS A,病房收费记录表 AS B WHERE A.住院号=B.住院号 AND A.已出院=0 AND A.brlb='医保' GROUP BY A.住院号 ")
        dgvBR.DataSource = dv
    End Sub
    Private Sub FrmYBSC_LY_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            GetBR()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Draws a 1-based row number in each row header, 15 pixels right and 4 pixels down from the
    ''' row's corner.
    ''' </summary>
    Private Sub dgvInfo_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles dgvInfo.RowPostPaint
        Using b As New SolidBrush(dgvInfo.RowHeadersDefaultCellStyle.ForeColor)
            '设置行号与行头标题对齐，可修改y轴值来控制 
            e.Graphics.DrawString(e.RowIndex + 1.ToString(System.Globalization.CultureInfo.CurrentUICulture), _
            dgvInfo.DefaultCellStyle.Font, b, (e.RowBounds.Location.X + 15), (e.RowBounds.Location.Y + 4))
        End Using
    End Sub
    ''' <summary>
    ''' Builds the list of charges still flagged 统筹结帐='1' for one admission number and fills in the
    ''' insurance classification that UpdateOne sends. Each row gets 项目类别 (1, 2 or 3), 费用类别 and 剂型.
    ''' </summary>
    Private Sub GetMX(strZYH As String)
        ' Empties the table bound by the previous load before dt is pointed at the new result.
        dt.Clear()
        ' Drug charges, matched on category plus code, start as 项目类别 '1'. 数量 is 付数 times 数量.
        dv = db.RunSelectSQL("SELECT A.住院号,A.日期,A.收费类别,A.收费项目,B.药品名称 AS 名称,B.规格 AS 规格,B.药房单位 AS 单位,A.付数 * A.数量 AS 数量,A.价格 AS 单价,A.金额,A.科室,(SELECT 名称 FROM [科室医生表] WHERE [类别] + [编码]='1' + A.[科室]) AS 科室名称,A.医生,(SELECT 名称 FROM [科室医生表] WHERE [类别] + [编码]='2' + A.[医生]) AS 医生名称,A.ID,A.流水号,B.医保代码,'1' AS 项目类别,'' AS 费用类别,'' AS 剂型,A.统筹结帐 AS 上传标志,A.ID AS yid FROM 病房收费记录表 AS A,药典编码表 AS B WHERE A.收费项目= (B.药品类别 + B.药品编码) AND A.住院号= '" & SqlStr(strZYH) & "' AND A.统筹结帐='1' ORDER BY A.日期")
        dt = dv.Table
        ' Non-drug charges start as 项目类别 '2' with 剂型 '999'. This query has no 单位 column, so after
        ' the merge these rows have no unit.
        dv = db.RunSelectSQL("SELECT A.住院号,A.日期,A.收费类别,A.收费项目,B.名称,B.gg AS 规格,A.数量,A.价格 AS 单价,A.金额,A.科室,(SELECT 名称 FROM [科室医生表] WHERE [类别] + [编码]='1' + A.[科室]) AS 科室名称,A.医生,(SELECT 名称 FROM [科室医生表] WHERE [类别] + [编码]='2' + A.[医生]) AS 医生名称,A.ID,A.流水号,B.医保代码,'2' AS 项目类别,'' AS 费用类别,'999' AS 剂型,A.统筹结帐 AS 上传标志,A.id AS yid FROM 病房收费记录表 AS A,收费项目表 AS B WHERE A.收费项目=B.编码 AND A.住院号= '" & SqlStr(strZYH) & "' AND A.统筹结帐='1' ORDER BY A.日期")

        dt.Merge(dv.Table)
        Dim drM As DataRow
        Dim dvM As New DataView
        ' Each row's 医保代码 is looked up in the yb_ly_* catalogues. The first table that matches
        ' decides its final class, so a drug code found only among treatment items becomes class
        ' '2'.
        For i As Integer = 0 To dt.Rows.Count - 1
            If dt.Rows(i)("项目类别").ToString = "1" Then
                dvM = db.RunSelectSQL("SELECT 收费类别,[剂型] FROM [yb_ly_ypml2016] WHERE 药品编码='" & SqlStr(dt.Rows(i)("医保代码").ToString) & "'")
                If dvM.Count > 0 Then
                    drM = dt.Rows(i)
                    drM.BeginEdit()
                    drM("项目类别") = "1"
                    drM("费用类别") = dvM(0)("收费类别").ToString
                    drM("剂型") = dvM(0)("剂型").ToString
                    drM.EndEdit()
                Else
                    dvM = db.RunSelectSQL("SELECT 收费类别 FROM [yb_ly_zlxm2016] WHERE 诊疗项目编码='" & SqlStr(dt.Rows(i)("医保代码").ToString) & "'")
                    If dvM.Count > 0 Then
                        drM = dt.Rows(i)
                        drM.BeginEdit()
                        drM("项目类别") = "2"
                        drM("费用类别") = dvM(0)("收费类别").ToString
                        drM("剂型") = "999"
                        ' A blank 规格 is replaced with "." for every row classed as 2 or 3.
                        If drM("规格").ToString = "" Then drM("规格") = "."
                        drM.EndEdit()
                    Else
                        ' A row with no match keeps an empty 费用类别 and stays in the list, so
                        ' UpdateOne still sends it.
                        MsgBox(dt.Rows(i)("收费项目").ToString & " " & dt.Rows(i)("名称").ToString & " 未找到药品中心编码。")
                    End If
                End If
            Else
                ' Non-drug rows try the treatment table first, then the facility table (class
                ' '3'). Their 剂型 stays at the '999' set by the query.
                dvM = db.RunSelectSQL("SELECT 收费类别 FROM [yb_ly_zlxm2016] WHERE 诊疗项目编码='" & SqlStr(dt.Rows(i)("医保代码").ToString) & "'")
                If dvM.Count > 0 Then
                    drM = dt.Rows(i)
                    drM.BeginEdit()
                    drM("项目类别") = "2"
                    drM("费用类别") = dvM(0)("收费类别").ToString
                    If drM("规格").ToString = "" Then drM("规格") = "."
                    drM.EndEdit()
                Else
                    dvM = db.RunSelectSQL("SELECT 收费类别 FROM [yb_ly_fwss2016] WHERE 医疗服务设施编码='" & SqlStr(dt.Rows(i)("医保代码").ToString) & "'")
                    If dvM.Count > 0 Then
                        drM = dt.Rows(i)
                        drM.BeginEdit()
                        drM("项目类别") = "3"
                        drM("费用类别") = dvM(0)("收费类别").ToString
                        If drM("规格").ToString = "" Then drM("规格") = "."
                        drM.EndEdit()
                    Else
                        MsgBox(dt.Rows(i)("收费项目").ToString & " " & dt.Rows(i)("名称").ToString & " 未找到诊疗中心编码。")
                    End If
                End If

            End If
        Next
        dgvInfo.DataSource = dt
        ' Compute on an empty table gives no sum, so the total is set to 0 directly.
        If dt.Rows.Count > 0 Then
            txtSum.Text = dt.Compute("SUM(金额)", "")
        Else
            txtSum.Text = 0
        End If
        ' yid repeats ID and is the key UpdateOne uses for every database write on a row.
        dgvInfo.Columns("yid").Visible = False
        dgvInfo.Columns("数量").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        dgvInfo.Columns("单价").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        dgvInfo.Columns("金额").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

        dgvInfo.Columns("日期").SortMode = DataGridViewColumnSortMode.NotSortable
    End Sub
    ''' <summary>
    ''' Uploads every pending charge of one admission number. It stops early if nothing is pending,
    ''' and it reports failed items in txtOut.
    ''' </summary>
    Private Sub UpdateOne(ByVal strZYH As String)
        Dim i As Integer
        Dim sr As String
        Dim b, strCK As String
        txtOut.Clear()
        strRC = ""
        ' Reloading through GetMX means only rows still flagged '1' are sent, so rows uploaded by
        ' an earlier run are not sent again.
        GetMX(strZYH)
        txtZYH.Text = strZYH
        If dgvInfo.RowCount = 0 Then Exit Sub
        ' The progress value runs 0..RowCount-1. With no rows this maximum would be -1 and throws;
        ' the check above returns first when the reloaded list is empty.
        pgbJD.Maximum = dgvInfo.RowCount - 1
        sr = "以下项目未上报成功：" & vbCrLf
        b = txtZYH.Text
        ' With chkZSPT ticked, the number sent is prefixed with "YD", for example 24000123 becomes
        ' YD24000123. The records stored locally still use the plain number.
        If chkZSPT.Checked = True Then
            b = "YD" & txtZYH.Text
        End If
        For i = 0 To dgvInfo.RowCount - 1
            ' A row with zero quantity is not sent. It is only marked '2' in the else branch.
            If dgvInfo.Item("数量", i).Value <> 0 Then
                strRC = ""
                ' Pipe-separated record. For example, a date is written as 20240105083000. Price,
                ' quantity and amount use fixed-point format, and the fields "1|1" and "0" are
                ' constants.
                strRC = b & "|" & dgvInfo.Item("项目类别", i).Value.ToString & "|" & dgvInfo.Item("费用类别", i).Value.ToString & "|" & dgvInfo.Item("ID", i).Value.ToString & "|" & Format(dgvInfo.Item("日期", i).Value, "yyyyMMddHHmmss").ToString & "|" & dgvInfo.Item("收费项目", i).Value.ToString & "|" & dgvInfo.Item("医保代码", i).Value.ToString & "|" & dgvInfo.Item("名称", i).Value.ToString & "|" & Format(dgvInfo.Item("单价", i).Value, "F").ToString & "|" & Format(dgvInfo.Item("数量", i).Value, "F").ToString & "|" & Format(dgvInfo.Item("金额", i).Value, "F").ToString & "|" & dgvInfo.Item("剂型", i).Value.ToString & "|" & dgvInfo.Item("规格", i).Value.ToString & "|1|1|" & dgvInfo.Item("医生", i).Value.ToString & "|" & dgvInfo.Item("医生名称", i).Value.ToString & "||" & dgvInfo.Item("单位", i).Value.ToString & "|" & dgvInfo.Item("科室", i).Value.ToString & "|" & dgvInfo.Item("科室名称", i).Value.ToString & "|0|" & Database.strUser & "|" & dgvInfo.Item("单位", i).Value.ToString & "|"

                GetIn_Ly("2310", strRC)

                strOut.Clear()
                ' A return value of 0 counts as success. Any other value leaves the row at '1' so
                ' that a later upload retries it.
                iReturn = LySb.LySiDll.BUSINESS_HANDLE(strIn, strOut)


                txtOut.Text = strOut.ToString.Trim


                ' The reply is split on "^" and its third piece on "|". Fields 0 to 9 go into
                ' c1..c10. If the reply has fewer pieces, the indexing throws, and btnSC_Click's
                ' handler shows the message.
                strTemp = Split(strOut.ToString, "^", )
                If iReturn = 0 Then
                    strSCCS = Split(strTemp(2), "|", )
                    strCK = "INSERT INTO [yb_ly_cfsb] ([zyh],[cfid],[c1],[c2],[c3],[c4],[c5],[c6],[c7],[c8],[c9],[c10],[status]) VALUES ('" & SqlStr(txtZYH.Text.Trim()) & "','" & SqlStr(dgvInfo.Item("yid", i).Value.ToString) & "','" & SqlStr(strSCCS(0)) & "','" & SqlStr(strSCCS(1)) & "','" & SqlStr(strSCCS(2)) & "','" & SqlStr(strSCCS(3)) & "','" & SqlStr(strSCCS(4)) & "','" & SqlStr(strSCCS(5)) & "','" & SqlStr(strSCCS(6)) & "','" & SqlStr(strSCCS(7)) & "','" & SqlStr(strSCCS(8)) & "','" & SqlStr(strSCCS(9)) & "','0')"
                    db.RunDelOrInsSQL(strCK)
                    ' Fields 1, 2 and 3 of the reply are also copied onto the charge row as zlje,
                    ' zfje and jylsh.
                    db.RunDelOrInsSQL("UPDATE 病房收费记录表 SET 统筹结帐='2',zlje='" & SqlStr(strSCCS(1)) & "',zfje='" & SqlStr(strSCCS(2)) & "',jylsh='" & SqlStr(strSCCS(3)) & "' WHERE ID='" & SqlStr(dgvInfo.Item("yid", i).Value.ToString) & "'")
                Else
                    sr = sr & dgvInfo.Item("收费项目", i).Value.ToString & " " & dgvInfo.Item("名称", i).Value.ToString & vbCrLf
                End If


            Else
                db.RunDelOrInsSQL("UPDATE 病房收费记录表 SET 统筹结帐='2' WHERE ID='" & SqlStr(dgvInfo.Item("yid", i).Value.ToString) & "'")

            End If
            ' The bar's maximum is RowCount-1, so index i always fits. It is set back to 0 after
            ' the loop.
            pgbJD.Value = i
        Next
        pgbJD.Value = 0
        ' sr unchanged from its header means no item failed.
        If sr = "以下项目未上报成功：" & vbCrLf Then
            sr = "项目上报成功，可以进行出院结算。"
        End If

        txtOut.Text = sr
        dt.Clear()
        MessageBox.Show("明细上报结束，请查看状态栏。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
    ''' <summary>
    ''' Needs a selected patient and a loaded detail list. After the upload, GetBR refreshes the
    ''' patient totals.
    ''' </summary>
    Private Sub btnSC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSC.Click
        Try
            If dgvBR.RowCount > 0 And dgvInfo.RowCount > 0 Then
                If MessageBox.Show("您确认要上传【" & dgvBR.Item("住院号", dgvBR.CurrentCell.RowIndex).Value & " " & dgvBR.Item("姓名", dgvBR.CurrentCell.RowIndex).Value & "】的费用至医保结算系统吗?", Database.strDialog, MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                    UpdateOne(dgvBR.Item("住院号", dgvBR.CurrentCell.RowIndex).Value)
                    GetBR()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub dgvBR_AutoSizeColumnsModeChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewAutoSizeColumnsModeEventArgs) Handles dgvBR.AutoSizeColumnsModeChanged

    End Sub
    ''' <summary>
    ''' Loads the clicked patient's pending charges into dgvInfo.
    ''' </summary>
    Private Sub dgvBR_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvBR.CellClick
        Try
            If dgvBR.RowCount > 0 Then
                GetMX(dgvBR.Item("住院号", dgvBR.CurrentCell.RowIndex).Value.ToString)
                txtZYH.Text = dgvBR.Item("住院号", dgvBR.CurrentCell.RowIndex).Value.ToString
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Sets every charge of the number in txtZYH back to '1' and deletes its yb_ly_cfsb records.
    ''' This includes rows that were marked only because their quantity was zero, so the next upload
    ''' sends everything again. It changes nothing on the remote side.
    ''' </summary>
    Private Sub btnAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAll.Click
        Try
            If MessageBox.Show("您确认要重置【" & txtZYH.Text & "】已上传至医保结算系统费用吗?" & vbCr & vbCr & "本功能仅限在医保结算系统删除费用信息后使用。", Database.strDialog, MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                db.RunDelOrInsSQL("UPDATE 病房收费记录表 SET 统筹结帐='1' WHERE 住院号='" & SqlStr(txtZYH.Text) & "'")
                db.RunDelOrInsSQL("DELETE FROM [yb_ly_cfsb] WHERE [zyh]='" & SqlStr(txtZYH.Text) & "'")
                MessageBox.Show("病人费用重置成功。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' Sends a cancel request for the number in txtZYH with code "2320", not for the grid
    ''' selection. Local 统筹结帐 flags and yb_ly_cfsb rows are left as they are; btnAll resets them.
    ''' </summary>
    Private Sub btnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDel.Click
        Try


            If dgvBR.RowCount > 0 Then
                If MessageBox.Show("您确认要撤消【" & dgvBR.Item("住院号", dgvBR.CurrentCell.RowIndex).Value & " " & dgvBR.Item("姓名", dgvBR.CurrentCell.RowIndex).Value & "】的已上传费用吗?", Database.strDialog, MessageBoxButtons.YesNo, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then

                    Dim b As String
                    b = txtZYH.Text
                    If chkZSPT.Checked = True Then
                        b = "YD" & txtZYH.Text
                    End If
                    strRC = b & "||" & Database.strUser & "|"

                    GetIn_Ly("2320", strRC)

                    strOut.Clear()
                    iReturn = LySb.LySiDll.BUSINESS_HANDLE(strIn, strOut)
                    If iReturn = 0 Then
                        MessageBox.Show("明细撤消成功。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Else
                        MsgBox(iReturn & "返回:" & (strOut.ToString))
                    End If

                End If
            Else
                MessageBox.Show("请选择需要撤消的病人信息。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
                txtZYH.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub tsbSX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbSX.Click
        Try
            GetBR()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' On Enter, a number that is not 8 characters long is padded into the year form. Unlike GetBR,
    ''' the lookup then ignores discharge status and insurance type.
    ''' </summary>
    Private Sub txtZYH_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtZYH.KeyPress
        Try
            If e.KeyChar = Chr(13) And txtZYH.Text <> "" Then
                If txtZYH.Text.Trim.Length <> 8 Then
                    ' The year's two digits are literals in the format string and the six zeros
                    ' are digit slots, so with 24 the input 123 becomes 24000123. Non-numeric
                    ' input makes Double.Parse throw, and the handler shows the error.
                    txtZYH.Text = Format(Double.Parse(txtZYH.Text), Strings.Right(Now.Year, 2) & "000000")

                End If
                dv = db.RunSelectSQL("SELECT MAX(A.住院号) AS 住院号,MAX(A.姓名) AS 姓名,MAX(A.性别) AS 性别,MAX(A.age) AS 年龄,SUM(B.金额) AS 金额,MAX(yblx) AS 人员类别,MAX(jzbh) AS jzbh,MAX(保险证号) AS 保险证号 FROM 住院病人信息表 AS A,病房收费记录表 AS B WHERE A.住院号=B.住院号 AND A.住院号='" & SqlStr(txtZYH.Text) & "' GROUP BY A.住院号 ")
                dgvBR.DataSource = dv
                dt.Clear()
                txtSum.Text = ""
                ' Loads the found patient's pending charges, and does nothing if the number
                ' matched no charges.
                Call btnMX_Click(Nothing, Nothing)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnMX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMX.Click
        If dgvBR.RowCount > 0 Then
            GetMX(dgvBR.Item("住院号", dgvBR.CurrentCell.RowIndex).Value.ToString)
            txtZYH.Text = dgvBR.Item("住院号", dgvBR.CurrentCell.RowIndex).Value.ToString
        End If
    End Sub

    ''' <summary>
    ''' Calls LySb.Sign_Ly only while Database.blnQD is False. The Shown handler runs this once when
    ''' the form first appears.
    ''' </summary>
    Private Sub btnQD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQD.Click
        If Database.blnQD = False Then
            LySb.Sign_Ly()
        End If
    End Sub

    Private Sub FrmLY_CFSB_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Call btnQD_Click(Nothing, Nothing)
    End Sub
End Class
