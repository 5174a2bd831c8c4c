''' <summary>
''' Windows Forms screen that loads an inpatient's record from the local database and then
''' registers, amends or re-times that admission through the `jk` service. On load it fills the form
''' from the admission number and initialises the service once per session, recording success in the
''' shared `blnCSH` flag, which registration checks before calling the service. Results of service
''' calls come back in the shared `Result`, where an empty `falsemessage` means success. A disease
''' picker (`dgvJB`) searches a local table and copies the chosen code and name back into the form.
''' `vicPerson` is filled in stages: hospital code and UID on load, and the personal code just
''' before the admission time is changed.
''' </summary>
Public Class FrmRYDJ
    Dim db As New Database
    Dim dv As New DataView
    Dim strGRBH As String
    Dim vicPerson As New NhService.ValidateInfoClass

    '------------------窗体加载-----------------------
    Private Sub FrmRYDJ_YLZ_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The admission number comes from shared state, so the record is looked up before the
            ' combo boxes get their default selections.
            Me.txtZYH.Text = Database.strZYH
            btnCX_Click(Nothing, Nothing)
            Me.cboRYLB.SelectedIndex = 0
            Me.cboJZLB.SelectedIndex = 0
            Me.cboRYZT.SelectedIndex = 2
            vicPerson.HACCCODE = Database.strYYBM
            vicPerson.UID = Database.strUID
            ' Initialisation runs only while `blnCSH` is false, so reopening the form after
            ' success skips it. On failure the flag stays false, and registration refuses to run
            ' until a later load succeeds.
            If blnCSH = False Then
                Result = jk.CheckHosAccredit1(Database.strYYBM)
                If Result.falsemessage = "" Then
                    blnCSH = True
                    MsgBox("农合系统初始化成功。")
                Else
                    MessageBox.Show(Result.falsemessage, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    '------------------关闭-----------------------
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    '------------------查询-----------------------
    Private Sub txtZYH_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtZYH.KeyPress
        Try
            ' Only Enter with a non-empty box starts the lookup, and the same search runs as when
            ' the query button is clicked.
            If e.KeyChar = Chr(13) And Me.txtZYH.Text <> "" Then
                btnCX_Click(Nothing, Nothing)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnCX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCX.Click
        Try
            If Me.txtZYH.Text <> "" Then
                ' An 8-character entry is used as typed. Anything else must parse as a number and
                ' gets the two-digit year in front, padded to six digits. For example, 123 typed
                ' in 2024 uses format "24000000" and becomes "24000123". Non-numeric input throws,
                ' and the Catch shows the message.
                If Me.txtZYH.Text.Trim.Length = 8 Then
                Else
                    Me.txtZYH.Text = Format(Double.Parse(Me.txtZYH.Text), Microsoft.VisualBasic.Right(Now.Year, 2) & "000000")
                End If
                ' The lookup also matches the admission count in `txtRYCS`. When no row matches,
                ' the form keeps whatever values it showed before.
                dv = db.RunSelectSQL("SELECT * FROM 住院病人信息表 WHERE 住院号='" & Replace(txtZYH.Text.Trim, "'", "''") & "' AND 入院次数='" & Replace(txtRYCS.Text, "'", "''") & "'")
                If dv.Count > 0 Then
                    Me.txtGRBM.Text = dv.Item(0).Item("ylzh").ToString
                    ' A null admission date shows the current time instead of failing the `CDate`
                    ' conversion.
                    Me.dtpRYRQ.Value = If(IsDBNull(dv.Item(0).Item("入院日期")), Now, CDate(dv.Item(0).Item("入院日期")))
                    Me.txtName.Text = dv.Item(0).Item("姓名").ToString
                    Me.txtSex.Text = dv.Item(0).Item("性别").ToString
                    Me.txtAge.Text = dv.Item(0).Item("age").ToString
                    Me.txtJBBM.Text = dv.Item(0).Item("jbbm").ToString
                    Me.txtJBMC.Text = dv.Item(0).Item("jbmc").ToString
                    Me.txtCWH.Text = dv.Item(0).Item("床位号").ToString
                    Me.dtpCSRQ.Value = If(IsDBNull(dv.Item(0).Item("出生日期")), Now, CDate(dv.Item(0).Item("出生日期")))
                    Me.txtJYLSH.Text = dv.Item(0).Item("jzbh").ToString
                    Dim dv1 As New DataView
                    dv1 = db.RunSelectSQL("select 名称 from 科室医生表 where 类别=1 and 编码='" + dv.Item(0).Item("科室") + "'")
                    If dv1.Count > 0 Then
                        ' The department code is turned into a name through the type-1 rows of the
                        ' department/doctor table. If no name is found, the raw code is shown.
                        Me.txtKS.Text = dv1.Item(0).Item("名称")
                    Else
                        Me.txtKS.Text = dv.Item(0).Item("科室")
                    End If
                    Me.txtYSDM.Text = dv.Item(0).Item("zzys").ToString
                    ' Type-2 rows of the same table hold doctors. If no doctor row matches,
                    ' `txtYSXM` keeps its earlier text.
                    dv1 = db.RunSelectSQL("select 名称 from 科室医生表 where 类别=2 and 编码='" & dv.Item(0).Item("zzys").ToString & "'")
                    If dv1.Count > 0 Then
                        Me.txtYSXM.Text = dv1.Item(0).Item("名称").ToString
                    End If
                    Me.txtJBBM.Focus()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    '------------------入院登记-----------------------
    Private Sub btnZYDJ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZYDJ.Click
        Try
            If Me.txtGRBM.Text = "" Then
                MessageBox.Show("请先录入个人编码。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Me.txtGRBM.Focus()
                Exit Sub
            End If
            If Me.txtJBBM.Text = "" Then
                MessageBox.Show("请录入病种信息。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Me.txtJBBM.Focus()
                Exit Sub
            End If
            ' The local field checks come first, then the initialisation flag, then the service's
            ' check that the person is enrolled this year. Any failure stops before the admission
            ' is sent.
            If blnCSH = False Then
                MessageBox.Show("初始化错误，请关闭窗口后重新打开。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            Result = jk.CheckPersonCode(Me.txtGRBM.Text)
            If Result.falsemessage = "" Then
                MsgBox("当年参合人员检测成功。")
            Else
                MessageBox.Show(Result.falsemessage, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            If Me.txtZYH.Text <> "" Then
                ' A "false" failure message means the person is not currently admitted, and the
                ' code continues. A "true" success message means they already are, and
                ' registration stops. Any other reply falls through to registration.
                Result = jk.IsPatient1(Me.txtGRBM.Text)
                If Result.falsemessage.ToLower = "false" Then
                    MsgBox("不是正在住院的人员.")
                ElseIf Result.truemessage.ToLower = "true" Then
                    MsgBox("是正在住院的人员.")
                    Exit Sub
                End If
                'admit 新增入院登记
                Dim jb() As NhService.jb = {New NhService.jb}
                jb(0).jbbm = Me.txtJBBM.Text
                ' Only the first character of the visit-type and admission-state combo texts is
                ' sent as their code. For example, an item starting with "1" sends "1". The
                ' doctor's name is sent rather than the doctor code.
                Result = jk.RYHandle(Database.strYYBM, txtGRBM.Text, Database.strUID, txtZYH.Text, Microsoft.VisualBasic.Left(cboJZLB.Text, 1), txtKS.Text, txtCWH.Text, txtYSXM.Text, Microsoft.VisualBasic.Left(cboRYZT.Text, 1), Database.strUserID, "", jb)
                If Result.falsemessage = "" Then
                    MsgBox("入院登记返回成功。")
                Else
                    MessageBox.Show(Result.falsemessage, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If
            Else
                MessageBox.Show("住院号不能为空。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Me.txtZYH.Focus()
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    '------------------更新-----------------------
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        Try
            If Me.txtGRBM.Text = "" Then
                MessageBox.Show("请先录入个人编码。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Me.txtGRBM.Focus()
                Exit Sub
            End If
            If Me.txtZYH.Text <> "" Then
                Dim jb() As NhService.jb = {New NhService.jb}
                jb(0).jbbm = Me.txtJBBM.Text
                ' Amendment reuses the same combo-prefix and single-disease conventions as
                ' registration and passes the admission number in two positions.
                Result = jk.ModifyRY(Database.strYYBM, txtZYH.Text, Database.strUID, Microsoft.VisualBasic.Left(cboJZLB.Text, 1), txtZYH.Text, Microsoft.VisualBasic.Left(cboRYZT.Text, 1), txtKS.Text, txtCWH.Text, txtYSXM.Text, "", jb)
                If Result.falsemessage = "" Then
                    MsgBox("入院信息修改成功。")
                Else
                    MessageBox.Show(Result.falsemessage, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If
            Else
                MessageBox.Show("住院号不能为空。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Me.txtZYH.Focus()
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    '------------------疾病编码-----------------------
    Private Sub btnJB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnJB.Click
        '选择疾病
        Try
            ' The search matches the pinyin code as a substring of what was typed. An empty box
            ' becomes LIKE '%%' and lists every row. The result replaces `dv`, which is safe
            ' because the patient fields were already copied out of it.
            dv = db.RunSelectSQL("SELECT 病种编码,病种名称 FROM [nh_bz] WHERE 拼音码 LIKE '%" & Replace(Me.txtJBBM.Text, "'", "''") & "%'")
            If dv.Count > 0 Then
                Me.dgvJB.DataSource = dv.Table
                Me.dgvJB.Visible = True
                Me.dgvJB.Focus()
            Else
                ' With no match the picker is hidden and the box cleared, so the user types a new
                ' search.
                Me.dgvJB.Visible = False
                Me.txtJBBM.Text = ""
                Me.txtJBBM.Focus()
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the disease code and name from grid row `i`, then moves focus away from the grid,
    ''' which also triggers its hide-on-lost-focus handler.
    ''' </summary>
    Private Sub GetJB(ByVal i As Integer)
        Me.txtJBBM.Text = dgvJB.Item("病种编码", i).Value.ToString
        Me.txtJBMC.Text = dgvJB.Item("病种名称", i).Value.ToString
        Me.dgvJB.Visible = False
        Me.txtGRBM.Focus()
    End Sub

    Private Sub dgvJB_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvJB.CellDoubleClick
        Try
            ' Selection needs more than one row in the grid, so a grid holding one row cannot be
            ' picked from. A double-click takes the current cell's row as it is.
            If dgvJB.RowCount > 1 Then
                Dim i As Integer = dgvJB.CurrentCell.RowIndex
                GetJB(i)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    '------------------选择后键盘回车-----------------------
    Private Sub dgvJB_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dgvJB.KeyPress
        Try
            If e.KeyChar = Chr(13) And dgvJB.RowCount > 1 Then
                ' Takes the row above the current cell, and only Enter triggers it.
                ' On the first row the index is -1 and the lookup throws into the Catch.
                Dim i As Integer = dgvJB.CurrentCell.RowIndex - 1
                GetJB(i)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    '------------------隐藏-----------------------
    Private Sub dgvJB_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvJB.LostFocus
        ' The picker closes whenever focus leaves it, whether a row was chosen or the user tabbed
        ' away.
        Me.dgvJB.Visible = False
    End Sub

    Private Sub txtJBBM_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtJBBM.KeyPress
        ' Enter in the disease box runs the same search as the disease button.
        If e.KeyChar = Chr(13) Then btnJB_Click(Nothing, Nothing)
    End Sub

    Private Sub btnRYSJ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRYSJ.Click
        Try
            If Me.txtGRBM.Text = "" Then
                MessageBox.Show("请先录入个人编码。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Me.txtGRBM.Focus()
                Exit Sub
            End If
            If Me.txtZYH.Text <> "" Then
                ' `vicPerson` already holds the hospital code and UID from load, and gets the
                ' personal code only here.
                vicPerson.PERSONCODE = Me.txtGRBM.Text
                ' `GetTime` is called with the picker's date before `timeIn` is passed to the
                ' service, so this order must be kept.
                Call GetTime(dtpRYRQ.Value)
                Result = jk.ModifyRYTime(vicPerson, timeIn)
                If Result.falsemessage = "" Then
                    MsgBox("修改入院时间成功。")
                Else
                    MessageBox.Show(Result.falsemessage, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            Else
                MessageBox.Show("住院号不能为空。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Me.txtZYH.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
