' Looks up an inpatient by admission number in local SQL tables and shows the patient's details,
' department and summed ward charges. It then runs discharge steps through calls on jk: a person
' check with discharge registration, pre-settlement, final settlement, a discharge-time change and
' a voucher query. Each of these treats an empty falsemessage as success. Load calls
' jk.CheckHosAccredit1 once, guarded by blnCSH, and the discharge button refuses to run until that
' flag is True. Shown copies Database.strZYH into the admission box and runs the lookup, which
' fills txtGRBM, txtKS and strJBBM before any action button is used. strJBBM can later be replaced
' by choosing a row in the dgvJB search grid.
Imports System.Data.SqlClient


Public Class FrmCYJS
    Private db As New Database()
    Private SqlCon As New SqlConnection(Database.sConn)
    ''' <summary>
    ''' Holds the disease search results that back dgvJB; btnCX_Click and btnJSCX_Click declare a
    ''' local dv that hides this field.
    ''' </summary>
    Private dv As New DataView
    ''' <summary>
    ''' Rows of ward charges for the current admission number, used only to compute the total shown
    ''' in txtHJ.
    ''' </summary>
    Private dvFY As New DataView
    Private strGRBH As String
    Private strDJH As String
    Private strSFZ As String
    ''' <summary>
    ''' Disease code sent to CYBL. It is set by the lookup from column jbbm or by a grid pick, and
    ''' emptied by Clear or by a search that finds nothing.
    ''' </summary>
    Private strJBBM As String
    ''' <summary>
    ''' Carries HACCCODE and UID from Load; btnCYSJ_Click adds PERSONCODE before passing it to
    ''' ModifyCYTime.
    ''' </summary>
    Private vicPerson As New NhService.ValidateInfoClass

    Private Sub FrmCYJS_YLZ_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Index 0 is the default discharge condition; only the first character of cboCYQK.Text
            ' is later sent to CYBL.
            cboCYQK.SelectedIndex = 0
            '系统初始化
            vicPerson.HACCCODE = Database.strYYBM
            vicPerson.UID = Database.strUID
            ' The initialization call runs only while blnCSH is False, and the flag becomes True
            ' only when falsemessage comes back empty, so a failed start is retried on the next
            ' load.
            If blnCSH = False Then
                Result = jk.CheckHosAccredit1(Database.strYYBM)
                '接口函数请求系统初始化
                If Result.falsemessage = "" Then
                    blnCSH = True
                    MsgBox("农合系统初始化成功。")
                Else
                    MessageBox.Show(Result.falsemessage, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If
            End If

        Catch ex As Exception ' 表示所有类型的异常

            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub btnCX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCX.Click
        Try

            ' An empty admission box does nothing, so the fields keep the previous patient's
            ' values.
            If Not txtZYH.Text.Trim = String.Empty Then
                ' Reset first so that a patient with no charge rows shows 0.00 rather than an
                ' earlier total.
                txtHJ.Text = "0.00"
                Dim dv As New DataView
                ' Any length other than 8 is parsed as a number and padded under a two-digit-year
                ' prefix. In 2024 the pattern is "24000000", so input 123 becomes "24000123".
                ' Non-numeric text makes Double.Parse throw, and the Catch below reports it.
                If txtZYH.Text.Trim.Length <> 8 Then
                    txtZYH.Text = Format(Double.Parse(txtZYH.Text), Microsoft.VisualBasic.Right(Now.Year, 2) & "000000")
                End If
                ' Single quotes are doubled so that the admission number stays inside the SQL
                ' string literal.
                dv = db.RunSelectSQL("SELECT * FROM 住院病人信息表 WHERE 住院号='" & txtZYH.Text.Trim.Replace("'", "''") & "' ")
                If dv.Count > 0 Then
                    txtGRBM.Text = dv(0)("保险证号").ToString
                    strJBBM = dv(0)("jbbm").ToString
                    txtRYCS.Text = dv(0)("入院次数")
                    txtName.Text = dv(0)("姓名").ToString
                    txtSex.Text = dv(0)("性别").ToString
                    txtAge.Text = dv(0)("age").ToString
                    ' A null admission date falls back to the current time so the picker always
                    ' has a value.
                    dtpRYRQ.Value = If(IsDBNull(dv(0)("入院日期")), Now, CDate(dv(0)("入院日期")))
                    ' Only the flag value "1" loads the stored discharge date; any other value
                    ' shows the current time as the proposed discharge time.
                    If dv(0)("已出院").ToString = "1" Then
                        dtpCYRQ.Value = dv(0)("出院日期")
                    Else
                        dtpCYRQ.Value = Now
                    End If
                    txtAds.Text = dv(0)("住址").ToString

                    strGRBH = dv(0)("保险证号").ToString
                    strJBBM = dv(0)("jbbm").ToString()
                    txtJBMC.Text = dv(0)("jbmc").ToString

                    '11-21修改
                    Dim dv4 As New DataView
                    ' Translates the department code into its name through 科室医生表 rows with 类别=1;
                    ' if there is no match, the raw code is shown instead.
                    dv4 = db.RunSelectSQL("select 名称 from 科室医生表 where 类别=1 and 编码='" + dv(0)("科室") + "'")
                    If dv4.Count > 0 Then
                        txtKS.Text = dv4(0)("名称")
                    Else
                        txtKS.Text = dv(0)("科室")
                    End If
                    ' Matches on the admission number alone. Compute with an empty filter sums 金额
                    ' over every row in the table.
                    dvFY = db.RunSelectSQL("SELECT 金额 FROM 病房收费记录表 WHERE 住院号='" & txtZYH.Text.Replace("'", "''") & "'")
                    If dvFY.Count > 0 Then
                        txtHJ.Text = dvFY.Table.Compute("SUM(金额)", "")
                    End If
                Else
                    ' On no match Clear resets the inputs, and the admission box is emptied again
                    ' with the caret placed at 5.
                    Call Clear()
                    MessageBox.Show("无住院号的病人信息。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    txtZYH.Text = "" : txtZYH.Focus() : txtZYH.SelectionStart = 5
                    Exit Sub
                End If
            End If

        Catch ex As Exception ' 表示所有类型的异常

            MsgBox(ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Lets only backspace (8), Enter (13) and the digits 0–9 (48–57) through; any other key beeps
    ''' twice and is swallowed by setting KeyChar to empty.
    ''' </summary>
    Private Sub txtLSH_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtZYH.KeyPress
        '只能输入数字和删除键 
        If ((Not (e.KeyChar = Convert.ToChar(8))) And Not (e.KeyChar = Convert.ToChar(13))) And (e.KeyChar < Convert.ToChar(48) Or e.KeyChar > Convert.ToChar(57)) Then
            Beep() : Beep() : e.KeyChar = ""
        End If
        ' Enter on a non-empty box runs the same lookup as the query button.
        If e.KeyChar = Convert.ToChar(13) And Not txtZYH.Text.Trim = String.Empty Then
            Call btnCX_Click(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Shown fires after Load, so initialization has already run when the preloaded admission
    ''' number is looked up.
    ''' </summary>
    Private Sub FrmYBBX_SD_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Try
            txtZYH.Text = Database.strZYH
            Call btnCX_Click(Nothing, Nothing)
        Catch ex As Exception ' 表示所有类型的异常
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Resets the admission, department, amount and personal-code inputs and the disease code, then
    ''' returns focus to the admission box.
    ''' </summary>
    Private Sub Clear()
        txtZYH.Text = "" : txtYBXM.Text = "" : txtKS.Text = ""
        txtHJ.Text = 0 : txtBCFY.Text = 0 : txtZFFY.Text = 0
        txtGRBM.Text = "" : strJBBM = ""
        txtZYH.Focus()
    End Sub

    ''' <summary>
    ''' Checks run in order: personal code, disease name, initialization flag, person check, then
    ''' discharge registration. Any failure exits before the next call.
    ''' </summary>
    Private Sub btnZYSF_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCYBL.Click
        Try
            If txtGRBM.Text = "" Then
                MessageBox.Show("请先录入个人编码。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                txtGRBM.Focus()
                Exit Sub
            End If
            '9-20 增加判断，若病种无信息，即提示不能录入，病种信息是诊断时录入，出院结算时显示。
            If txtJBMC.Text = "" Then
                MessageBox.Show("请录入疾病编码信息。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1) : txtJBMC.Focus() : Exit Sub
            End If

            If Not blnCSH Then
                MessageBox.Show("初始化错误，请关闭窗口后重新打开。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            '检测人员信息
            Result = jk.CheckPersonCode(txtGRBM.Text)
            If Result.falsemessage = "" Then
                MsgBox("当年参合人员检测成功。")
            Else
                MessageBox.Show(Result.falsemessage, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            If txtZYH.Text <> "" Then
                ' jbbm(0) declares a one-element array (upper bound 0), which carries the single
                ' disease code.
                Dim jbbm(0) As String
                jbbm(0) = strJBBM    '2015-11-23
                ' Sends the department exactly as displayed, which is either the looked-up name or
                ' the raw code, plus the first character of the chosen discharge condition.
                Result = jk.CYBL(Database.strYYBM, Me.txtZYH.Text, Database.strUID, Microsoft.VisualBasic.Left(cboCYQK.Text, 1), txtKS.Text, jbbm)
                If Result.falsemessage = "" Then
                    MsgBox("病人出院办理成功。")
                Else
                    MessageBox.Show(Result.falsemessage, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If
            Else
                MessageBox.Show("住院号不能为空。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                txtZYH.Focus()
            End If

        Catch ex As Exception ' 表示所有类型的异常
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnJSCX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnJSCX.Click
        Try

            If txtGRBM.Text = "" Then
                MessageBox.Show("请先录入医疗卡号。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                txtGRBM.Focus()
                Exit Sub
            End If

            If txtZYH.Text <> "" Then
                Dim dv As New DataView
                ' Matches on both the admission number and the admission count shown in txtRYCS.
                dv = db.RunSelectSQL("SELECT yblx FROM 住院病人信息表 WHERE 住院号='" & txtZYH.Text.Replace("'", "''") & "' AND 入院次数='" & txtRYCS.Text.Replace("'", "''") & "'")
                If dv.Count > 0 Then

                Else
                    MessageBox.Show("未找到相关病人信息。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            Else
                MessageBox.Show("请先查询病人信息后再操作。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Catch ex As Exception ' 表示所有类型的异常
            timerSFYL.Enabled = False
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnJB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnJB.Click
        Try
            ' The %…% pattern matches the typed text anywhere in 拼音码. Quotes are doubled, but % or
            ' _ typed by the user still act as wildcards.
            dv = db.RunSelectSQL("SELECT 病种编码,病种名称 FROM [nh_bz] WHERE 拼音码 LIKE '%" & txtJBMC.Text.Replace("'", "''") & "%'")
            If dv.Count > 0 Then
                dgvJB.DataSource = dv.Table : dgvJB.Visible = True : dgvJB.Focus()
            Else
                ' With no match the grid is hidden and strJBBM is emptied, so an earlier code is
                ' not kept beside text that was never matched.
                dgvJB.Visible = False : strJBBM = "" : txtJBMC.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the code and name from grid row i, then moves focus to the department box; losing
    ''' focus also hides the grid.
    ''' </summary>
    Private Sub GetJB(ByVal i As Integer)
        strJBBM = dgvJB.Item("病种编码", i).Value.ToString : txtJBMC.Text = dgvJB.Item("病种名称", i).Value.ToString
        dgvJB.Visible = False : txtKS.Focus()
    End Sub

    Private Sub dgvJB_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvJB.CellDoubleClick
        Try
            ' A double-click acts only when the grid holds more than one row, and it uses the
            ' clicked row as is.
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
            If e.KeyChar = Chr(13) And dgvJB.RowCount > 1 Then
                ' The grid's own Enter handling moves the current cell down a row before KeyPress
                ' fires, so one is subtracted to reach the row the user was on.
                Dim i As Integer = dgvJB.CurrentCell.RowIndex - 1
                GetJB(i)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub dgvJB_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvJB.LostFocus
        ' Hides the search grid whenever focus leaves it, including after a selection.
        dgvJB.Visible = False
    End Sub

    Private Sub txtZD_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtJBMC.KeyPress
        ' Enter in the disease box runs the pinyin search.
        If e.KeyChar = Convert.ToChar(13) Then
            Call btnJB_Click(Nothing, Nothing)
        End If
    End Sub

    Private Sub btnYJS_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnYJS.Click
        Try

            If txtGRBM.Text = "" Then
                MessageBox.Show("请先录入医疗卡号。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                txtGRBM.Focus()
                Exit Sub
            End If
            If txtZYH.Text <> "" Then
                Dim fhr As New NhService.FUHEReturn
                ' Fixed literal arguments are passed alongside the hospital code, admission number
                ' and user. On success, bcfy and zffy fill the compensation and self-pay boxes.
                fhr = jk.ZYFYFuHeTest(Database.strYYBM, Me.txtZYH.Text, "0", "0", "0", "-1", "", "0", "", Database.strUID)
                If fhr.falsemessage = "" Then
                    txtBCFY.Text = fhr.bcfy
                    txtZFFY.Text = fhr.zffy
                    MsgBox("住院预结算成功。")
                Else
                    MessageBox.Show(fhr.falsemessage, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If
            Else
                MessageBox.Show("请先查询病人信息后再操作。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If


        Catch ex As Exception ' 表示所有类型的异常

            timerDJ.Enabled = False
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnCYDJ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCYJS.Click
        Try

            If txtGRBM.Text = "" Then
                MessageBox.Show("请先录入医疗卡号。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                txtGRBM.Focus()
                Exit Sub
            End If
            If txtZYH.Text <> "" Then
                Dim fhr As New NhService.FUHEReturn
                ' Takes the same arguments as the pre-settlement call plus one more "0"; on
                ' success it fills the same two boxes.
                fhr = jk.ZYFYFuHe(Database.strYYBM, Me.txtZYH.Text, "0", "0", "0", "-1", "", "0", "", "0", Database.strUID)
                If fhr.falsemessage = "" Then
                    txtBCFY.Text = fhr.bcfy
                    txtZFFY.Text = fhr.zffy
                    MsgBox("病人出院结算成功。")
                Else
                    MessageBox.Show(fhr.falsemessage, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If
            Else
                MessageBox.Show("请先查询病人信息后再操作。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

        Catch ex As Exception ' 表示所有类型的异常

            timerDJ.Enabled = False
            MsgBox(ex.Message)

        End Try


    End Sub

    Private Sub btnQXCY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQXCY.Click
        Try
            If txtGRBM.Text = "" Then
                MessageBox.Show("请先录入医疗卡号。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                txtGRBM.Focus()
                Exit Sub
            End If
            If txtZYH.Text <> "" Then

            End If
        Catch ex As Exception ' 表示所有类型的异常
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnCYSJ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCYSJ.Click
        Try
            If txtGRBM.Text = "" Then
                MessageBox.Show("请先录入个人编码。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                txtGRBM.Focus()
                Exit Sub
            End If
            If txtZYH.Text <> "" Then
                ' Only PERSONCODE is set here, because vicPerson already holds HACCCODE and UID
                ' from Load.
                vicPerson.PERSONCODE = txtGRBM.Text
                ' GetTime runs on the picker value immediately before timeIn is passed to
                ' ModifyCYTime, so keep these two calls in this order.
                GetTime(dtpCYRQ.Value)
                Result = jk.ModifyCYTime(vicPerson, timeIn)
                If Result.falsemessage = "" Then
                    MsgBox("修改出院时间成功。")
                Else
                    MessageBox.Show(Result.falsemessage, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            Else
                MessageBox.Show("住院号不能为空。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                txtZYH.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

  
    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPrint.Click
        Try
            If txtZYH.Text <> "" Then
                Dim bcpz As New NhService.BCPZ
                ' The voucher query needs only the admission number and hospital code, so it skips
                ' the personal-code check that the other actions make.
                bcpz = jk.BCPZPrint(Me.txtZYH.Text, Database.strYYBM)
                If bcpz.falsemessage = "" Then
                    ' Overwrites the locally summed total with the voucher's hj, and fills the
                    ' compensation and self-pay boxes from hsbc and zffy.
                    txtHJ.Text = bcpz.hj
                    txtBCFY.Text = bcpz.hsbc
                    txtZFFY.Text = bcpz.zffy
                    MsgBox("查询住院凭证成功。")
                Else
                    MessageBox.Show(bcpz.falsemessage, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If
            Else
                MessageBox.Show("请先查询病人信息后再操作。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Catch ex As Exception ' 表示所有类型的异常
            timerDJ.Enabled = False
            MsgBox(ex.Message)
        End Try
    End Sub


End Class
