' Runs an inpatient settlement workflow. The admission record comes from the local database.
' GsExecute calls then find the family members, load the chosen member's details and category
' list, check the diagnosis, run a trial calculation and submit the settlement, with reversal,
' printing and a later claim driven by the stored jzbh. Steps hand data on through form fields:
' GetGRXX sets strGRXH and strJTBH, GetBCLB sets strBCBM, GetJB sets strJBBM, and btnYJS fills the
' amounts that btnJS sends. Remote replies are treated as ';'-separated strings whose leading '0'
' means success, with data starting at field 1.
Imports System.Windows.Forms
Imports System.Data.SqlClient
Imports System.Text.RegularExpressions
Imports LySiDll
Imports System.ServiceModel

Public Class FrmGS_CYBC
    ''' <summary>
    ''' dv is reused by several handlers for their latest query result, so its contents change with
    ''' each action.
    ''' </summary>
    Dim db As New Database
    Dim SqlCon As New SqlConnection(Database.sConn)
    ''' <summary>
    ''' dtJTCY, dtBCLB and dtZYXX get their columns once in Load, and later code replaces each with
    ''' its own Clone, an empty table with the same columns, before refilling it. dt is only ever
    ''' cleared here and is handed to the report at print time.
    ''' </summary>
    Dim dv As New DataView, dtJTCY As New DataTable, dtBCLB As New DataTable, dtZYXX As New DataTable, dt As New DataTable, dr As DataRow
    ''' <summary>
    ''' strGRXH, strJTBH and strBCBM are set when a member or a category is selected and are read
    ''' later by the trial and settlement requests. They keep their last values until another
    ''' selection overwrites them.
    ''' </summary>
    Dim strResult As String, strGRXH As String, strXM As String, strRow() As String, strBCBM As String, strBCMC As String, strJTBH As String

    ''' <summary>
    ''' Doubles each single quote so the value can sit inside a quoted SQL literal; for example a'b
    ''' becomes a''b. Every query built in this form passes typed or reply text through it.
    ''' </summary>
    Private Function SqlStr(ByVal s As String) As String
        Return Replace(s, "'", "''")
    End Function

    ''' <summary>
    ''' Adds the grid tables' columns and selects index 0 of each combo, which needs each combo to
    ''' hold at least one item. It also takes the region text from the 系统表 row whose 项目 is 行政区划, but
    ''' only when that content is non-empty. Any failure is shown in a message box and leaves the
    ''' rest of the setup undone.
    ''' </summary>
    Private Sub FrmGS_CYBC_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            dtBCLB.Columns.Add("编码")
            dtBCLB.Columns.Add("名称")
            dtJTCY.Columns.Add("序号")
            dtJTCY.Columns.Add("姓名")
            dtZYXX.Columns.Add("项目")
            dtZYXX.Columns.Add("内容")

            cboYLZH.SelectedIndex = 0
            cboDQ.SelectedIndex = 0
            cboJZLX.SelectedIndex = 0
            cboCYZT.SelectedIndex = 0
            cboZHLB.SelectedIndex = 0

            dv = db.RunSelectSQL("SELECT [内容] FROM [系统表] WHERE [项目]='行政区划'")
            If dv.Count > 0 Then
                If dv(0)("内容").ToString <> "" Then
                    cboDQ.Text = dv(0)("内容").ToString
                End If
            End If
            ' Only codes of length two are loaded here. Choosing one in cboYJKS rebinds cboCYKS to
            ' the codes beneath it, so the initial cboCYKS list holds only the top level.
            cboYJKS.DataSource = db.RunSelectSQL("SELECT [编码],[名称] FROM [NH_gs_zlks] WHERE LEN(编码) =2")
            cboYJKS.DisplayMember = "名称"
            cboYJKS.ValueMember = "编码"
            cboCYKS.DataSource = db.RunSelectSQL("SELECT [编码],[名称] FROM [NH_gs_zlks] WHERE LEN(编码) =2")
            cboCYKS.DisplayMember = "名称"
            cboCYKS.ValueMember = "编码"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the admission matching the typed 住院号 and the count in txtRYCS, fills the patient boxes
    ''' and resolves the doctor's name. A blank number does nothing. When no row matches, the form
    ''' is reset and focus returns to the number box.
    ''' </summary>
    Private Sub btnCX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCX.Click
        Try
            If txtZYH.Text.Trim <> String.Empty Then
                dt.Clear()
                Dim dvzy As New DataView
                ' A number that is not eight characters long is padded to the current two-digit
                ' year followed by six digits. With a year ending in 24, typing 123 gives
                ' Format(123, "24000000") = "24000123", because 2 and 4 are literal characters and
                ' each 0 is a digit placeholder. Text that Double.Parse rejects raises an
                ' exception, which the Catch shows.
                If txtZYH.Text.Trim.Length <> 8 Then
                    txtZYH.Text = Format(Double.Parse(txtZYH.Text), Microsoft.VisualBasic.Strings.Right(Now.Year, 2) & "000000")
                End If
                dvzy = db.RunSelectSQL("SELECT * FROM 住院病人信息表 WHERE 住院号='" & SqlStr(txtZYH.Text.Trim) & "' AND 入院次数='" & SqlStr(txtRYCS.Text) & "' ")
                If dvzy.Count > 0 Then
                    ' The stored admission count is written back to txtRYCS, and the reversal's
                    ' local update later matches on it.
                    txtRYCS.Text = dvzy(0)("入院次数")
                    txtName.Text = dvzy(0)("姓名")
                    txtSex.Text = dvzy(0)("性别")
                    txtAge.Text = dvzy(0)("age").ToString
                    dtpRYRQ.Value = dvzy(0)("入院日期")
                    ' A discharged admission shows its stored discharge date; otherwise the
                    ' current time is used, and that is the discharge date the trial and
                    ' settlement later send.
                    If dvzy(0)("已出院").ToString = "1" Then
                        dtpCYRQ.Value = dvzy(0)("出院日期")
                    Else
                        dtpCYRQ.Value = Now
                    End If
                    ' jzbh fills txtNHDJH, which the trial and settlement send. Reversal, printing
                    ' and the later claim instead look jzbh up again from the table.
                    txtNHDJH.Text = dvzy(0)("jzbh").ToString
                    txtKS.Text = dvzy(0)("科室")
                    txtRYZD.Text = dvzy(0)("jbbm").ToString
                    txtRYKS.Text = dvzy(0)("bs").ToString

                    Dim dvys As New DataView
                    ' zzys holds a doctor code. The name comes from 科室医生表 rows with 类别 '2', and
                    ' when no row matches, the raw zzys value is shown instead.
                    dvys = db.RunSelectSQL("SELECT 名称 FROM 科室医生表 WHERE 类别='2' AND 编码='" & SqlStr(dvzy(0)("zzys").ToString) & "'")
                    If dvys.Count > 0 Then
                        txtYS.Text = dvys(0)("名称")
                    Else
                        txtYS.Text = dvzy(0)("zzys")
                    End If


                Else
                    Clear()
                    MessageBox.Show("无住院号的病人信息。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    txtZYH.Text = ""
                    txtZYH.Focus()
                    txtZYH.SelectionStart = 5
                    Exit Sub
                End If

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Lets through only Backspace, Enter, '-' and digits. Any other key sounds two beeps and is
    ''' replaced so it never reaches the box. Enter with a non-blank number runs the admission
    ''' lookup directly.
    ''' </summary>
    Private Sub txtLSH_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtZYH.KeyPress
        If e.KeyChar <> ChrW(Keys.Back) And e.KeyChar <> ChrW(Keys.Enter) And e.KeyChar <> "-" And (e.KeyChar < "0" Or e.KeyChar > "9") Then
            Beep()
            Beep()
            e.KeyChar = ""
        End If

        If e.KeyChar = ChrW(Keys.Enter) And txtZYH.Text.Trim <> String.Empty Then
            btnCX_Click(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' When the form first appears, it copies the number and admission count from Database's shared
    ''' fields and runs the lookup at once, so those must be set before the form is shown.
    ''' </summary>
    Private Sub FrmYBBX_SD_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            txtZYH.Text = Database.strZYH
            txtRYCS.Text = Database.strRYCS
            btnCX_Click(Nothing, Nothing)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' A login is attempted only while blnLogin is False. Every remote action below calls this
    ''' first.
    ''' </summary>
    Private Sub btnQD_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnQD.Click
        If GsExecute.blnLogin = False Then
            GsExecute.Login()
        End If
    End Sub

    ''' <summary>
    ''' Sends the region code and the typed number to one of three remote lookups chosen by
    ''' cboYLZH's index. Index 0 lists family members. Indexes 1 and 2 return a replacement number
    ''' in field 1, put it in txtYLZH and switch the selector back to 0, so a second click lists the
    ''' members.
    ''' </summary>
    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        Try
            btnQD_Click(Nothing, Nothing)
            If txtYLZH.Text.Trim = "" Then
                MessageBox.Show("请先输入医疗证号再查询。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                txtYLZH.Focus()
                Exit Sub
            End If
            Select Case cboYLZH.SelectedIndex
                Case 0
                    ' The first six characters of cboDQ's text lead every remote request in this
                    ' form, joined to the other values with '&'.
                    strResult = GsExecute.Execute_sql("Get_Member", Microsoft.VisualBasic.Left(cboDQ.Text, 6) + "&" + txtYLZH.Text)
                    If Microsoft.VisualBasic.Left(strResult, 1) = "0" Then
                        ' Each field after the status is split on '/'. The first piece becomes 序号
                        ' and the last piece becomes 姓名, and any field whose last piece is blank
                        ' is skipped. For a reply "0;01/A;02/" the grid gets one row, 01 and A.
                        strSCCS = strResult.Split(";")
                        ' Clone gives a fresh empty table with the same columns, so the old rows
                        ' disappear and the grid is rebound to the new table below.
                        dtJTCY = dtJTCY.Clone()
                        For i As Integer = 1 To UBound(strSCCS)
                            strRow = strSCCS(i).Split("/")
                            If Not String.IsNullOrEmpty(strRow(UBound(strRow)).Trim) Then
                                dr = dtJTCY.NewRow
                                dr("序号") = strRow(LBound(strRow)).Trim
                                dr("姓名") = strRow(UBound(strRow)).Trim
                                dtJTCY.Rows.Add(dr)
                            End If
                        Next
                        dgvJTCY.DataSource = dtJTCY
                        dgvJTCY.Visible = True
                        dgvJTCY.Focus()
                    Else
                        MessageBox.Show(strResult, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Stop)
                    End If
                Case 1
                    strResult = GsExecute.Execute_sql("Get_New_Ylzh", Microsoft.VisualBasic.Left(cboDQ.Text, 6) + "&" + txtYLZH.Text)
                    If Microsoft.VisualBasic.Left(strResult, 1) = "0" Then
                        strSCCS = strResult.Split(";")
                        cboYLZH.SelectedIndex = 0
                        txtYLZH.Text = strSCCS(1)
                        MessageBox.Show("获取新医疗证号成功，请再次点击查询获取家庭成员信息。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Else
                        MessageBox.Show(strResult, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Stop)
                    End If
                Case 2
                    strResult = GsExecute.Execute_sql("Check_Ylzh_Bulsh", Microsoft.VisualBasic.Left(cboDQ.Text, 6) + "&" + txtYLZH.Text)
                    If Microsoft.VisualBasic.Left(strResult, 1) = "0" Then
                        strSCCS = strResult.Split(";")
                        cboYLZH.SelectedIndex = 0
                        txtYLZH.Text = strSCCS(1)
                        MessageBox.Show("获取新医疗证号成功，请再次点击查询获取家庭成员信息。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Else
                        MessageBox.Show(strResult, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Stop)
                    End If
            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Resets the lookup fields. txtZYH gets the current year and month as six digits with the
    ''' caret placed after them, ready for the rest of the number.
    ''' </summary>
    Private Sub Clear()
        dt.Clear()
        txtZYH.Text = Format(Now, "yyyyMM")
        txtNHXM.Text = ""
        txtKS.Text = ""
        txtNHDJH.Text = 0
        txtZYH.Focus()
        txtZYH.SelectionStart = 6
    End Sub

    ''' <summary>
    ''' Submits the settlement. It needs a non-zero total in txtZFY, which a successful trial in
    ''' btnYJS fills, and on success it prints the receipt through btnPrint_Click.
    ''' </summary>
    Private Sub btnJS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnJS.Click
        If txtZYH.Text <> "" Then
            btnQD_Click(Nothing, Nothing)

            If Double.Parse(txtZFY.Text) = 0 Then
                MessageBox.Show("请先验证试算后再操作。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
            strIn = ""
            ' strSFJG is "1" when chkZTJS is checked and "2" otherwise. The trial sends the same
            ' flag, so both requests carry the same value only if the box is left unchanged in
            ' between.
            Dim strSFJG As String = "2"
            If chkZTJS.Checked = True Then
                strSFJG = "1"
            End If
            ' The request carries 22 positional fields joined by '&', among them the trial amounts
            ' from txtZFY, txtHLFY, txtSJBC, txtZFFY, txtDBZF and txtQFX. The literal text NULL
            ' sits in the eighth place and txtSJBC appears again in the sixteenth. Moving or
            ' dropping a field shifts every later position. Only the first character of cboCYZT
            ' and of cboZHLB is sent.
            strIn = Microsoft.VisualBasic.Left(cboDQ.Text, 6) & "&" & txtNHDJH.Text & "&" & Format(dtpCYRQ.Value, "yyyy-MM-dd").ToString & "&" & GsExecute.strDEP_LEVEL & "&" & cboCYKS.SelectedValue.ToString & "&" & txtYS.Text & "&" & Microsoft.VisualBasic.Left(cboCYZT.Text, 1) & "&" & "NULL" & "&" & txtZFY.Text & "&" & txtHLFY.Text & "&" & txtSJBC.Text & "&" & strBCBM & "&" & Microsoft.VisualBasic.Left(cboZHLB.Text, 1) & "&" & GsExecute.strDEP_ID & "&" & GsExecute.strUSER_NAME & "&" & txtSJBC.Text & "&" & txtName.Text & "&" & strSFJG & "&" & txtZFFY.Text & "&" & txtDBZF.Text & "&" & txtQFX.Text & "&" & strJBBM
            ' The exact request text is echoed into txtOut so it can be read on screen.
            txtOut.Text = strIn
            strResult = GsExecute.Update_Data_String("shoufei", strIn)
            If Microsoft.VisualBasic.Left(strResult, 1).ToString = "0" Then
                MessageBox.Show("住院补偿成功，点确定后打印单据。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
                btnPrint_Click(Nothing, Nothing)
            Else
                MessageBox.Show("收费失败:" & vbCrLf & strResult, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reverses a settlement. jzbh is read by 住院号 alone from the first matching row, and a blank
    ''' jzbh means there is nothing to reverse. The remote call gets the region, jzbh and "yes" or
    ''' "no" taken from chkIS_Save.
    ''' </summary>
    Private Sub btnJSCX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnJSCX.Click
        Try
            btnQD_Click(Nothing, Nothing)
            If txtZYH.Text.Trim = "" Then
                MessageBox.Show("请先输入住院号。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
            dv = db.RunSelectSQL("SELECT [jzbh] FROM [住院病人信息表] WHERE [住院号]='" & SqlStr(txtZYH.Text) & "'")
            If dv.Count > 0 Then
                If dv(0)("jzbh").ToString = "" Then
                    MessageBox.Show("无此住院号的补偿信息。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)
                    Exit Sub
                End If
                Dim strIsSave As String = ""
                If chkIS_Save.Checked = True Then
                    strIsSave = "yes"
                Else
                    strIsSave = "no"
                End If
                strResult = GsExecute.Update_Data_String("Zycz", Microsoft.VisualBasic.Left(cboDQ.Text, 6) + "&" + dv(0)("jzbh").ToString() + "&" + strIsSave)
                If Microsoft.VisualBasic.Left(strResult, 1).ToString = "0" Then
                    ' With "no", the local row loses its jzbh and yblx, so printing and the later
                    ' claim then report no settlement. With "yes", field 1 of the reply becomes
                    ' the new jzbh. Both updates match the first eight characters of 住院号 together
                    ' with the admission count, and their outcome is not checked.
                    If strIsSave = "no" Then
                        db.RunDelOrInsSQL("UPDATE 住院病人信息表 SET jzbh='',yblx='' WHERE 住院号='" & SqlStr(Microsoft.VisualBasic.Left(txtZYH.Text, 8)) & "' AND 入院次数='" & SqlStr(txtRYCS.Text) & "'")
                    Else
                        strSCCS = strResult.Split(";")
                        db.RunDelOrInsSQL("UPDATE 住院病人信息表 SET jzbh='" & SqlStr(strSCCS(1).ToString) & "',yblx='' WHERE 住院号='" & SqlStr(Microsoft.VisualBasic.Left(txtZYH.Text, 8)) & "' AND 入院次数='" & SqlStr(txtRYCS.Text) & "'")
                    End If
                    MessageBox.Show("住院冲正成功。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Else
                    MessageBox.Show("住院冲正失败:" & vbCrLf & strResult, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)
                End If
            Else
                MessageBox.Show("无此住院号的病人信息。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Searches NH_gs_jbb for 输入码 values containing the typed text; blank text matches every row
    ''' because the pattern becomes '%%'. With no match, the popup is hidden and strJBBM is cleared
    ''' so an earlier code is not sent.
    ''' </summary>
    Private Sub btnJB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnJB.Click
        Try
            dv = db.RunSelectSQL("SELECT [诊断代码],[诊断名称] FROM [NH_gs_jbb] WHERE [输入码] LIKE '%" & SqlStr(txtJBMC.Text) & "%'")
            If dv.Count > 0 Then
                dgvJB.DataSource = dv.Table
                dgvJB.Visible = True
                dgvJB.Focus()
            Else
                dgvJB.Visible = False
                strJBBM = ""
                txtJBMC.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Takes grid row i as the diagnosis, hides the popup and checks the code remotely. A reply
    ''' starting with 0, 1 or 2 gets its own message, while any other first character shows nothing.
    ''' strJBBM keeps the chosen code whatever the check returns.
    ''' </summary>
    Private Sub GetJB(ByVal i As Integer)
        strJBBM = dgvJB.Item("诊断代码", i).Value.ToString
        txtJBMC.Text = dgvJB.Item("诊断名称", i).Value.ToString
        dgvJB.Visible = False
        strResult = GsExecute.Execute_sql("PROC_DIAGNOSIS_CHECK", strJBBM)
        If Microsoft.VisualBasic.Left(strResult, 1) = "0" Then
            MessageBox.Show("验证成功", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
        ElseIf Microsoft.VisualBasic.Left(strResult, 1) = "1" Then
            MessageBox.Show("此疾病在疾病库中不存在", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        ElseIf Microsoft.VisualBasic.Left(strResult, 1) = "2" Then
            MessageBox.Show("程序异常：" & vbCrLf & strResult, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End If
        txtKS.Focus()
    End Sub

    Private Sub dgvJB_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvJB.CellDoubleClick
        Try
            ' Acts only when the grid reports more than one row, and uses the row of the current
            ' cell.
            If dgvJB.RowCount > 1 Then
                GetJB(dgvJB.CurrentCell.RowIndex)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub dgvJB_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dgvJB.KeyPress
        Try
            ' On Enter, the row index used is one above the current cell's row.
            If e.KeyChar = Chr(13) And dgvJB.RowCount > 1 Then
                GetJB(dgvJB.CurrentCell.RowIndex - 1)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Losing focus hides the popup, so clicking elsewhere closes it without choosing.
    ''' </summary>
    Private Sub dgvJB_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvJB.LostFocus
        dgvJB.Visible = False
    End Sub

    ''' <summary>
    ''' Enter in the diagnosis box runs the search.
    ''' </summary>
    Private Sub txtZD_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtJBMC.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            btnJB_Click(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Runs the trial calculation. The admission's name must equal the chosen member's name in
    ''' txtNHXM after trimming, and a diagnosis text must be present; only the text is checked, not
    ''' strJBBM.
    ''' </summary>
    Private Sub btnYJS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnYJS.Click
        If txtZYH.Text <> "" Then
            btnQD_Click(Nothing, Nothing)
            If txtName.Text.Trim <> txtNHXM.Text.Trim Then
                MessageBox.Show("住院姓名与农合姓名不符。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
            If txtJBMC.Text = "" Then
                MessageBox.Show("请先输入出院诊断。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)
                txtJBMC.Focus()
                Exit Sub
            End If

            strIn = ""
            Dim strSFJG As String = "2"
            If chkZTJS.Checked = True Then
                strSFJG = "1"
            End If
            ' Joins 17 positional fields with '&'. strJTBH and strGRXH come from GetGRXX, strBCBM
            ' from GetBCLB and strJBBM from GetJB, so each is blank or left over from earlier
            ' until its selection has been made.
            strIn = txtNHDJH.Text & "&" & GsExecute.strDEP_AREA & "&" & Microsoft.VisualBasic.Left(cboDQ.Text, 6) & "&" & strJTBH & "&" & strGRXH & "&" & GsExecute.strDEP_ID & "&" & txtRYZD.Text & "&" & Format(dtpRYRQ.Value, "yyyy-MM-dd").ToString & "&" & strBCBM & "&" & GsExecute.strDEP_LEVEL & "&" & txtAge.Text & "&" & Microsoft.VisualBasic.Left(cboJZLX.Text, 1).ToString & "&" & Format(dtpCYRQ.Value, "yyyy-MM-dd").ToString & "&" & strJBBM & "&" & txtRYKS.Text & "&" & cboCYKS.SelectedValue.ToString & "&" & strSFJG
            txtOut.Text = strIn
            strResult = GsExecute.Update_Data_String("getShisuanResult", strIn)
            If Microsoft.VisualBasic.Left(strResult, 1).ToString = "0" Then
                ' Reply fields 1 to 9 fill the nine amount boxes in order, and the message repeats
                ' them, so the reply must carry at least ten fields. btnJS later sends several of
                ' these boxes back.
                strSCCS = strResult.Split(";")
                txtZFY.Text = strSCCS(1).ToString
                txtZFFY.Text = strSCCS(2).ToString
                txtHLFY.Text = strSCCS(3).ToString
                txtSJBC.Text = strSCCS(4).ToString
                txtHSBC.Text = strSCCS(5).ToString
                txtQFX.Text = strSCCS(6).ToString
                txtBXBL.Text = strSCCS(7).ToString
                txtDBZF.Text = strSCCS(8).ToString
                txtDCBC.Text = strSCCS(9).ToString
                MessageBox.Show("住院补偿试算成功:" & vbCr & vbCr & "总费用:" & strSCCS(1).ToString & vbCr & "自费费用:" & strSCCS(2).ToString & vbCr & "合理费用:" & strSCCS(3).ToString & vbCr & "实际补偿金额:" & strSCCS(4).ToString & vbCr & "核算补偿金额:" & strSCCS(5).ToString & vbCr & "本次起伏线:" & strSCCS(6).ToString & vbCr & "报销比例:" & strSCCS(7).ToString & vbCr & "大病支付额:" & strSCCS(8).ToString & vbCr & "单次补偿合计:" & strSCCS(9).ToString, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show("试算失败:" & vbCrLf & strResult, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Reloads the region's category list with the same '/' parsing as the member list and opens it
    ''' for a choice. A failed reply changes nothing and shows no message.
    ''' </summary>
    Private Sub btnBCLB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBCLB.Click
        btnQD_Click(Nothing, Nothing)
        strResult = GsExecute.Execute_sql("Get_S301_06_Zy", Microsoft.VisualBasic.Left(cboDQ.Text, 6))
        If Microsoft.VisualBasic.Left(strResult, 1) = "0" Then
            strSCCS = strResult.Split(";")
            dtBCLB = dtBCLB.Clone()
            For i As Integer = 1 To UBound(strSCCS)
                strRow = strSCCS(i).Split("/")
                If Not String.IsNullOrEmpty(strRow(UBound(strRow)).Trim) Then
                    dr = dtBCLB.NewRow
                    dr("编码") = strRow(LBound(strRow)).Trim
                    dr("名称") = strRow(UBound(strRow)).Trim
                    dtBCLB.Rows.Add(dr)
                End If
            Next
            dgvBCLB.DataSource = dtBCLB
            dgvBCLB.Visible = True
            dgvBCLB.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Prints the settlement receipt. jzbh is read by 住院号 and the remote service returns the print
    ''' data. Fields 1 to 30 are stored under fixed keys for the report at Reports\RptZYPJ_GS.rdlc
    ''' in the application's startup folder.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Try
            If txtZYH.Text.Trim = "" Then
                MessageBox.Show("请先输入住院号。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
            btnQD_Click(Nothing, Nothing)
            dv = db.RunSelectSQL("SELECT [jzbh] FROM [住院病人信息表] WHERE [住院号]='" & SqlStr(txtZYH.Text) & "'")
            If dv.Count > 0 Then
                If dv(0)("jzbh").ToString = "" Then
                    MessageBox.Show("无此住院号的补偿信息。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)
                    Exit Sub
                End If
                strResult = GsExecute.Execute_sql("Print_Zy_New", Microsoft.VisualBasic.Left(cboDQ.Text, 6) + "&" + dv(0)("jzbh").ToString())
                If Microsoft.VisualBasic.Left(strResult, 1).ToString = "0" Then
                    strSCCS = strResult.Split(";")
                    ' Each key is paired with a fixed reply position, so the reply must carry at
                    ' least 31 fields; a shorter one raises an exception, which the Catch shows.
                    Dim dic As New Dictionary(Of String, String)
                    dic.Add("lsh", strSCCS(1).ToString)
                    dic.Add("bcyljg", strSCCS(2).ToString)
                    dic.Add("bcsj", strSCCS(3).ToString)
                    dic.Add("xm", strSCCS(4).ToString)
                    dic.Add("ylzh", strSCCS(5).ToString)
                    dic.Add("grsx", strSCCS(6).ToString)
                    dic.Add("hzxm", strSCCS(7).ToString)
                    dic.Add("sfzh", strSCCS(8).ToString)
                    dic.Add("zzys", strSCCS(9).ToString)
                    dic.Add("xb", strSCCS(10).ToString)
                    dic.Add("jtzz", strSCCS(11).ToString)
                    dic.Add("lxdh", strSCCS(12).ToString)
                    dic.Add("nl", strSCCS(13).ToString)
                    dic.Add("jyyljg", strSCCS(14).ToString)
                    dic.Add("yyjb", strSCCS(15).ToString)
                    dic.Add("zyh", strSCCS(16).ToString)
                    dic.Add("cyzd", strSCCS(17).ToString)
                    dic.Add("bclx", strSCCS(18).ToString)
                    dic.Add("rysj", strSCCS(19).ToString)
                    dic.Add("cysj", strSCCS(20).ToString)
                    dic.Add("zyts", strSCCS(21).ToString)
                    dic.Add("zfy", strSCCS(22).ToString)
                    dic.Add("qfx", strSCCS(23).ToString)
                    dic.Add("bcbl", strSCCS(24).ToString)
                    dic.Add("bcje", strSCCS(25).ToString)
                    dic.Add("dx", strSCCS(26).ToString)
                    dic.Add("zfje", strSCCS(27).ToString)
                    dic.Add("zycs", strSCCS(28).ToString)
                    dic.Add("yyfy", strSCCS(29).ToString)
                    dic.Add("bybcje", strSCCS(30).ToString)

                    ' dt, cleared by each admission lookup, is passed as the report's data table.
                    csPrint.PrintFP(Application.StartupPath + "\Reports\RptZYPJ_GS.rdlc", dic, 29.7, 21, 0, 0, 0, tsbJD, "cfxd", dt, "", Nothing, "", Nothing, "", Nothing)
                Else
                    MessageBox.Show("获取补偿信息失败:" & vbCrLf & strResult, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)
                End If
            Else
                MessageBox.Show("无此流水号的病人信息。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Files a later claim. After the usual jzbh lookup, it sends the region, jzbh and user name,
    ''' then records the returned values as one NH_zhlp_gs row stamped with the current local time.
    ''' </summary>
    Private Sub btnZHLP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZHLP.Click
        Try
            btnQD_Click(Nothing, Nothing)

            If txtZYH.Text.Trim = "" Then
                MessageBox.Show("请先输入住院号。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
            dv = db.RunSelectSQL("SELECT [jzbh] FROM [住院病人信息表] WHERE [住院号]='" & SqlStr(txtZYH.Text) & "'")
            If dv.Count > 0 Then
                If dv(0)("jzbh").ToString = "" Then
                    MessageBox.Show("无此住院号的补偿信息。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)
                    Exit Sub
                End If
                strResult = GsExecute.Update_Data_String("sqlp", Microsoft.VisualBasic.Left(cboDQ.Text, 6) + "&" + dv(0)("jzbh").ToString() + "&" + GsExecute.strUSER_NAME)
                If Microsoft.VisualBasic.Left(strResult, 1).ToString = "0" Then
                    Dim arrTmp() As String = strResult.Split(";")
                    ' Field 1 holds fourteen values split by "//". They go into the columns in the
                    ' listed order after rq, so both lists must stay aligned.
                    strSCCS = System.Text.RegularExpressions.Regex.Split(arrTmp(1), "//")
                    Dim sql As String
                    ' The reply's field 1 must yield at least fourteen pieces, and any extra
                    ' pieces are ignored. Each value is quoted through SqlStr.
                    sql = "INSERT INTO [NH_zhlp_gs] ([rq],[zyh],[rycs],[jyslh],[jydm],[nd],[tcqy],[rylsh],[lpje],[hbdm],[lpyy],[lpts],[dbhg],[lplx],[lpsj]) VALUES ('" & Format(Now, "yyyy-MM-dd HH:mm:ss").ToString & "','" & SqlStr(strSCCS(0).ToString) & "','" & SqlStr(strSCCS(1).ToString) & "','" & SqlStr(strSCCS(2).ToString) & "','" & SqlStr(strSCCS(3).ToString) & "','" & SqlStr(strSCCS(4).ToString) & "','" & SqlStr(strSCCS(5).ToString) & "','" & SqlStr(strSCCS(6).ToString) & "','" & SqlStr(strSCCS(7).ToString) & "','" & SqlStr(strSCCS(8).ToString) & "','" & SqlStr(strSCCS(9).ToString) & "','" & SqlStr(strSCCS(10).ToString) & "','" & SqlStr(strSCCS(11).ToString) & "','" & SqlStr(strSCCS(12).ToString) & "','" & SqlStr(strSCCS(13).ToString) & "')"
                    db.RunDelOrInsSQL(sql)
                    MessageBox.Show("滞后理赔(保险公司)成功。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)
                Else
                    MessageBox.Show("滞后理赔(保险公司)失败:" & vbCrLf & strResult, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)
                End If
            Else
                MessageBox.Show("无此住院号的病人信息。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebinds cboCYKS to every code whose first two characters equal the selected code, which
    ''' includes that code itself; choosing 03 lists 03 and any code such as 0301. Clearing
    ''' DataSource first detaches the old list before the new one is bound.
    ''' </summary>
    Private Sub cboYJKS_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboYJKS.SelectedIndexChanged
        Try
            If cboYJKS.Items.Count > 0 Then
                cboCYKS.DataSource = Nothing
                cboCYKS.DataSource = db.RunSelectSQL("SELECT [编码],[名称] FROM [NH_gs_zlks] WHERE LEFT([编码],2)='" & SqlStr(cboYJKS.SelectedValue.ToString) & "'")
                cboCYKS.DisplayMember = "名称"
                cboCYKS.ValueMember = "编码"
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Selects family member i and loads that member's details. strGRXH and strXM are kept for
    ''' later requests, and txtNHXM is the name btnYJS compares with the admission name.
    ''' </summary>
    Private Sub GetGRXX(ByVal i As Integer)
        strGRXH = dgvJTCY.Item("序号", i).Value.ToString
        txtGRXH.Text = strGRXH
        strXM = dgvJTCY.Item("姓名", i).Value.ToString
        txtNHXM.Text = strXM
        dgvJTCY.Visible = False

        dtZYXX = dtZYXX.Clone()
        strIn = Microsoft.VisualBasic.Left(cboDQ.Text, 6) & "&" & txtYLZH.Text.Trim & "&" & strGRXH & "&" & GsExecute.strDEP_ID
        txtOut.Text = strIn
        strResult = GsExecute.Execute_sql("Get_Member_Zy_Information", strIn)
        If Microsoft.VisualBasic.Left(strResult, 1) = "0" Then
            strSCCS = strResult.Split(";")
            ' Labels are matched to reply fields by position. The leading "0" entry lines up with
            ' the status field, so the reply can carry at most 25 data fields before names(i) runs
            ' out.
            Dim names As String() = "0;患者姓名;患者性别;住院登记流水号;患者身份证号;年龄;医疗证号;家庭地址;就诊类型;入院时间;入院科室;入院状态;家庭编号;个人编码;住院总费用;可补偿医药费;疾病代码;自费金额;补偿日期;参合时间;家庭累补;个人累补;入院诊断;上补时间;出生日期;个人性质".Split(";")
            ' The loop reuses parameter i, whose row index is no longer needed once the grid
            ' values above have been read.
            For i = 1 To UBound(strSCCS)
                dr = dtZYXX.NewRow
                dr("项目") = names(i)
                dr("内容") = strSCCS(i)
                dtZYXX.Rows.Add(dr)
            Next
            ' Field 5 (年龄 in the labels) replaces the age from the admission record, and field 12
            ' (家庭编号) becomes strJTBH for the trial.
            txtAge.Text = strSCCS(5)
            strJTBH = strSCCS(12)
            dgvZYXX.DataSource = dtZYXX

            ' The category list is loaded right after a member is chosen so that a category is
            ' picked next. It uses the same parsing as btnBCLB.
            strResult = GsExecute.Execute_sql("Get_S301_06_Zy", Microsoft.VisualBasic.Left(cboDQ.Text, 6))
            If Microsoft.VisualBasic.Left(strResult, 1) = "0" Then
                strSCCS = strResult.Split(";")
                dtBCLB = dtBCLB.Clone()
                For i = 1 To UBound(strSCCS)
                    strRow = strSCCS(i).Split("/")
                    If Not String.IsNullOrEmpty(strRow(UBound(strRow)).Trim) Then
                        dr = dtBCLB.NewRow
                        dr("编码") = strRow(LBound(strRow)).Trim
                        dr("名称") = strRow(UBound(strRow)).Trim
                        dtBCLB.Rows.Add(dr)
                    End If
                Next
                dgvBCLB.DataSource = dtBCLB
                dgvBCLB.Visible = True
                dgvBCLB.Focus()
            End If
        Else
            ' On failure, the grid is bound to the table cleared above, so earlier details do not
            ' stay on screen.
            dgvZYXX.DataSource = dtZYXX
            MessageBox.Show("失败 未找到该信息：" & vbCrLf & strResult, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)
        End If
        txtJBMC.Focus()
    End Sub

    Private Sub dgvJTCY_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvJTCY.CellDoubleClick
        Try
            ' Double-click picks the member in the current row when the grid reports more than one
            ' row.
            If dgvJTCY.RowCount > 1 Then
                Dim i As Integer = dgvJTCY.CurrentCell.RowIndex
                GetGRXX(i)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub dgvJTCY_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dgvJTCY.KeyPress
        Try
            If e.KeyChar = Chr(13) And dgvJTCY.RowCount > 1 Then
                ' Enter uses the row above the current cell, as dgvJB_KeyPress does.
                Dim i As Integer = dgvJTCY.CurrentCell.RowIndex - 1
                GetGRXX(i)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Drives the page in WebBrowser1. It clicks the page's btnRead element and reads cardNum's
    ''' value into txtJM. When that value is non-empty, it exchanges it remotely for a number, the
    ''' same way btnFind does for its third choice.
    ''' </summary>
    Private Sub btnRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead.Click
        Try
            Dim wbe As HtmlElement
            ' doc is declared As Object, so its calls bind late and a missing member fails only at
            ' run time.
            Dim doc As Object = WebBrowser1.Document
            ' WebBrowser1 must have loaded its page, and the page must contain elements with ids
            ' btnRead and cardNum. Otherwise these calls fail, and the Catch shows the error.
            wbe = doc.GetElementById("btnRead")
            wbe.DomElement.Click()
            ' The value is read right after the click, so it reflects whatever the page holds at
            ' that moment.
            txtJM.Text = doc.GetElementById("cardNum").GetAttribute("value")
            If txtJM.Text <> "" Then
                strResult = GsExecute.Execute_sql("Check_Ylzh_Bulsh", Microsoft.VisualBasic.Left(cboDQ.Text, 6) + "&" + txtJM.Text)
                If Microsoft.VisualBasic.Left(strResult, 1) = "0" Then
                    strSCCS = strResult.Split(";")
                    cboYLZH.SelectedIndex = 0
                    txtYLZH.Text = strSCCS(1)
                    MessageBox.Show("获取新医疗证号成功，请再次点击查询获取家庭成员信息。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    MessageBox.Show(strResult, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Stop)
                End If
            Else
                MessageBox.Show("未获取到读卡的加密串。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Stores the chosen category code and name. strBCBM is sent by both the trial and the
    ''' settlement, so picking another category after a trial changes what the settlement sends.
    ''' </summary>
    Private Sub GetBCLB(ByVal i As Integer)
        strBCBM = dgvBCLB.Item("编码", i).Value.ToString
        strBCMC = dgvBCLB.Item("名称", i).Value.ToString
        dgvBCLB.Visible = False
        txtJBMC.Focus()
    End Sub

    Private Sub dgvBCLB_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvBCLB.CellDoubleClick
        Try
            If dgvBCLB.RowCount > 1 Then
                GetBCLB(dgvBCLB.CurrentCell.RowIndex)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub dgvBCLB_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dgvBCLB.KeyPress
        Try
            If e.KeyChar = Chr(13) And dgvBCLB.RowCount > 1 Then
                GetBCLB(dgvBCLB.CurrentCell.RowIndex - 1)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Asks the remote service for a number using the region, the department id and the admission
    ''' number. The raw reply always goes to txtOut, and only a success puts field 1 into txtYLZH,
    ''' with no message either way and no member lookup afterwards.
    ''' </summary>
    Private Sub btnNew_Click(sender As System.Object, e As System.EventArgs) Handles btnNew.Click
        btnQD_Click(Nothing, Nothing)
        strResult = GsExecute.Execute_sql("Find_New_Ylzh", Microsoft.VisualBasic.Left(cboDQ.Text, 6) & "&" & GsExecute.strDEP_ID & "&" & txtZYH.Text)
        txtOut.Text = strResult
        If Microsoft.VisualBasic.Left(strResult, 1) = "0" Then
            strSCCS = strResult.Split(";")
            txtYLZH.Text = strSCCS(1)
        End If
    End Sub

End Class
