''' <summary>
''' Registers a hospital inpatient with the external cooperative medical service and keeps the local
''' inpatient record in step with it. On load the form fills the department lists, takes the region
''' from the system table and loads the patient for the admission number handed in, and showing the
''' form logs into the service. The usual path is: query the card number to list family members,
''' pick one to check eligibility and fill dtGRXX with member details, pick a diagnosis from the
''' disease search, then save. Saving sends one '&amp;'-joined string and writes the returned
''' registration number back to the local record; edit and delete then work from that registration
''' number. Each service reply is a ';'-separated string whose first character is the status, "0"
''' meaning success. The picked member, the diagnosis code and the last reply are kept in form
''' fields that the handlers share.
''' </summary>
Public Class FrmGS_RYDJ
    ''' <summary>
    ''' Local database access, used both for SELECT queries that return DataViews and for UPDATE
    ''' statements.
    ''' </summary>
    Dim db As New Database
    ''' <summary>
    ''' Scratch view reused by load, patient lookup and disease search; each query replaces it, so
    ''' its contents only hold for the handler that just filled it.
    ''' </summary>
    Dim dv As New DataView
    Dim dtJTCY As New DataTable  '家庭成员数据表
    ''' <summary>
    ''' Two-column item/content table describing the picked member; btnSave reads name, sex code, ID
    ''' number and age out of it by item title, so it has to be filled before saving.
    ''' </summary>
    Dim dtGRXX As New DataTable
    Dim dtBCLB As New DataTable
    ''' <summary>
    ''' Scratch row used while building the member table and the member-info table.
    ''' </summary>
    Dim dr As DataRow
    ''' <summary>
    ''' Last reply from the service; its first character is the status code that each handler
    ''' branches on.
    ''' </summary>
    Dim strResult As String
    ''' <summary>
    ''' Member number and name of the family member picked in the member grid; strGRXH is sent in
    ''' the check and save requests.
    ''' </summary>
    Dim strGRXH, strXM As String
    ''' <summary>
    ''' Fields of one member entry in the Get_Member reply, split on '/'.
    ''' </summary>
    Dim strRow() As String
    Dim strBCBM, strBCMC As String

    ''' <summary>
    ''' SQL 字符串转义
    ''' </summary>
    ''' <param name="strValue"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function SqlText(ByVal strValue As String) As String
        ' Doubles each single quote so the value can sit inside a quoted SQL literal, e.g. a'b
        ' becomes a''b; it only affects the values the code passes through it.
        Return Replace(strValue, "'", "''")
    End Function

#Region "窗体初始化"
    ''' <summary>
    ''' 窗体初始化
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub FrmRYDJ_GS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' These column names must match the names that the grid lookups and the Compute
            ' filters use later.
            dtBCLB.Columns.Add("编码")
            dtBCLB.Columns.Add("名称")

            dtJTCY.Columns.Add("序号")
            dtJTCY.Columns.Add("姓名")

            ' The item/content layout shows the member reply one field per row and lets btnSave
            ' find each field by its title.
            dtGRXX.Columns.Add("项目")
            dtGRXX.Columns.Add("内容")

            ' Card mode 0 lists family members. Save and edit send only the first character of the
            ' cboLYZT and cboJZLX text.
            cboYLZH.SelectedIndex = 0
            cboDQ.SelectedIndex = 0
            cboLYZT.SelectedIndex = 2
            cboJZLX.SelectedIndex = 0

            ' A non-empty region value in the system table overrides the default; every service
            ' call sends the first six characters of cboDQ's text as the region code.
            dv = db.RunSelectSQL("SELECT [内容] FROM [系统表] WHERE [项目]='行政区划'")
            If dv.Count > 0 Then
                If dv.Item(0).Item("内容").ToString <> "" Then
                    Me.cboDQ.Text = dv.Item(0).Item("内容").ToString
                End If
            End If
            ' Admission number and admission count come from shared values on Database that are
            ' set before the form opens; btnCX uses both to find the local record.
            Me.txtZYH.Text = Database.strZYH
            Me.txtRYCS.Text = Database.strRYCS

            ' Codes two characters long are the top-level departments. cboJZKS starts with the
            ' same list and is refilled with child departments when cboYJKS changes.
            Me.cboYJKS.DataSource = db.RunSelectSQL("SELECT [编码],[名称] FROM [NH_gs_zlks] WHERE LEN(编码) =2")
            Me.cboYJKS.DisplayMember = "名称"
            Me.cboYJKS.ValueMember = "编码"
            Me.cboJZKS.DataSource = db.RunSelectSQL("SELECT [编码],[名称] FROM [NH_gs_zlks] WHERE LEN(编码) =2")
            Me.cboJZKS.DisplayMember = "名称"
            Me.cboJZKS.ValueMember = "编码"
            ' Loads the patient at once for the admission number handed in; with an empty number
            ' btnCX does nothing.
            btnCX_Click(Nothing, Nothing)
            txtYLZH.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region

#Region "退出入院登记窗口"
    ''' <summary>
    ''' 退出窗体
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
#End Region

#Region "住院号"

    ''' <summary>
    ''' 住院号文本框回车
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtZYH_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtZYH.KeyPress
        Try
            ' Enter on a non-empty admission number runs the lookup again.
            If e.KeyChar = Chr(13) And txtZYH.Text <> "" Then
                btnCX_Click(Nothing, Nothing)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' 查询按钮
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnCX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCX.Click
        Try
            If Me.txtZYH.Text <> "" Then
                ' A number that is not eight characters long is padded. The format is the last two
                ' digits of the current year followed by six zero placeholders, so with a year
                ' ending in 24 an input of 123 becomes 24000123. Non-numeric text makes
                ' Double.Parse throw, and the Catch shows the message.
                If Me.txtZYH.Text.Trim.Length <> 8 Then
                    Me.txtZYH.Text = Format(Double.Parse(Me.txtZYH.Text), Strings.Right(Now.Year, 2) & "000000")
                End If

                ' Matches both admission number and admission count, so only one stay is loaded
                ' for a patient who has several.
                dv = db.RunSelectSQL("SELECT * FROM 住院病人信息表 WHERE 住院号='" & SqlText(Me.txtZYH.Text.Trim) & "' AND 入院次数='" & SqlText(Me.txtRYCS.Text) & "'")
                If dv.Count > 0 Then
                    ' A missing date falls back to the current time instead of leaving the picker
                    ' on the previous patient's value.
                    dtpRYRQ.Value = If(IsDBNull(dv.Item(0).Item("入院日期")), Now, CDate(dv.Item(0).Item("入院日期")))
                    txtName.Text = dv.Item(0).Item("姓名").ToString
                    txtSex.Text = dv.Item(0).Item("性别").ToString
                    txtAge.Text = dv.Item(0).Item("age").ToString
                    txtJBBM.Text = dv.Item(0).Item("jbbm").ToString
                    txtRYZD.Text = dv.Item(0).Item("jbmc").ToString
                    txtTel.Text = dv.Item(0).Item("tel").ToString
                    dtpCSRQ.Value = If(IsDBNull(dv.Item(0).Item("出生日期")), Now, CDate(dv.Item(0).Item("出生日期")))

                    ' jzbh holds the registration number that btnSave writes back and btnDel
                    ' clears, so a blank box means no registration is on record.
                    txtNHDJH.Text = dv.Item(0).Item("jzbh").ToString

                    ' The diagnosis code is also kept in strJBBM, because save and edit send
                    ' strJBBM and not the box text.
                    strJBBM = dv.Item(0).Item("jbbm").ToString
                    If dv.Item(0).Item("bs").ToString <> "" Then
                        ' bs is the department code that btnSave stores; it is applied only when
                        ' one was saved.
                        Me.cboJZKS.SelectedValue = dv.Item(0).Item("bs").ToString
                    End If

                    Dim dvKs As New DataView
                    ' Category 1 rows are departments; when the code has no matching name, the raw
                    ' code is shown instead.
                    dvKs = db.RunSelectSQL("select 名称 from 科室医生表 where 类别=1 and 编码='" + dv.Item(0).Item("科室") + "'")
                    If dvKs.Count > 0 Then
                        txtKS.Text = dvKs.Item(0).Item("名称")
                    Else
                        txtKS.Text = dv.Item(0).Item("科室")
                    End If

                    ' Category 2 rows are doctors; an unknown doctor code leaves the box blank.
                    dvKs = db.RunSelectSQL("select 名称 from 科室医生表 where 类别=2 and 编码='" & dv.Item(0).Item("zzys").ToString & "'")
                    If dvKs.Count > 0 Then
                        txtYSXM.Text = dvKs.Item(0).Item("名称").ToString
                    Else
                        txtYSXM.Text = ""
                    End If

                    txtYLZH.Focus()
                Else
                    ' Clears every patient box and the diagnosis code so that values from a
                    ' previous patient do not remain on screen for this number.
                    txtName.Text = ""
                    txtSex.Text = ""
                    txtAge.Text = ""
                    txtJBBM.Text = ""
                    txtRYZD.Text = ""
                    txtTel.Text = ""
                    txtNHDJH.Text = ""
                    txtKS.Text = ""
                    txtYSXM.Text = ""
                    strJBBM = ""
                    MessageBox.Show("未找到该住院号的病人信息。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

#End Region

#Region "疾病设置"
    ''' <summary>
    ''' 点击疾病查询按钮
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnJB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnJB.Click
        Try
            ' Looks for the box text as a substring of the disease input code, so an empty box
            ' matches every row that has an input code.
            dv = db.RunSelectSQL("SELECT [诊断代码],[诊断名称] FROM [NH_gs_jbb] WHERE [输入码] LIKE '%" & SqlText(txtJBBM.Text) & "%'")
            If dv.Count > 0 Then
                dgvJB.DataSource = dv.Table
                dgvJB.Visible = True
                dgvJB.Focus()
            Else
                dgvJB.Visible = False
                ' When nothing matches, any diagnosis code chosen earlier is dropped as well.
                strJBBM = ""
                txtJBBM.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' 从疾病库中获取数据
    ''' </summary>
    ''' <param name="i"></param>
    ''' <remarks></remarks>
    Private Sub GetJB(ByVal i As Integer)
        ' The code goes into strJBBM for the requests and the name into the box, so after a pick
        ' the box shows a name while the code is held separately.
        strJBBM = dgvJB.Item("诊断代码", i).Value.ToString
        txtJBBM.Text = dgvJB.Item("诊断名称", i).Value.ToString
        dgvJB.Visible = False
        ' The service checks the chosen code, and strJBBM keeps it whatever the result. Status 0
        ' moves focus on to the phone box, 1 and 2 show messages, and any other status shows
        ' nothing.
        strResult = GsExecute.Execute_sql("PROC_DIAGNOSIS_CHECK", strJBBM)
        If Strings.Left(strResult, 1) = "0" Then
            MessageBox.Show("验证成功", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            txtTel.Focus()
        Else
            Select Case Strings.Left(strResult, 1)
                Case "1"
                    MessageBox.Show("此疾病在疾病库中不存在", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Case "2"
                    MessageBox.Show("程序异常：" & vbNewLine & strResult, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' 双击疾病列表
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgvJB_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvJB.CellDoubleClick
        Try
            ' Needs more than one grid row; the double-click makes the clicked cell current, so
            ' its row is used directly.
            If dgvJB.RowCount > 1 Then
                Dim i As Integer = dgvJB.CurrentCell.RowIndex
                Call GetJB(i)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' 双击后按回车
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgvJB_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dgvJB.KeyPress
        Try
            If e.KeyChar = Chr(13) And dgvJB.RowCount > 1 Then
                ' Only Enter triggers this. The minus one assumes the key has already
                ' moved the current cell down a row. On the first row the index becomes -1, the
                ' lookup throws, and the Catch reports it.
                Dim i As Integer = dgvJB.CurrentCell.RowIndex - 1
                Call GetJB(i)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' 失去焦点，隐藏gridview
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgvJB_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvJB.LostFocus
        ' Hides the pick list whenever focus leaves it, including after GetJB moves focus
        ' elsewhere.
        dgvJB.Visible = False
    End Sub

    ''' <summary>
    ''' 疾病编码按回车
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtJBBM_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtJBBM.KeyPress
        ' Enter in the diagnosis box runs the disease search.
        If e.KeyChar = Chr(13) Then
            btnJB_Click(Nothing, Nothing)
        End If
    End Sub
#End Region

#Region "登录农合接口"
    ''' <summary>
    ''' 自动登录
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub FrmLY_ZYDJ_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Logs into the service as soon as the form is shown, so the handlers below normally find
        ' a session already open.
        Call btnQD_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' 登录、获取DEP_ID
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnQD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQD.Click
        ' Calls Login only while blnLogin is False; each handler that talks to the service calls
        ' this first, so a session that is not yet open is tried again on each action.
        If GsExecute.blnLogin = False Then
            GsExecute.Login()
        End If
    End Sub

    ''' <summary>
    ''' 查询按钮
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        Try
            btnQD_Click(Nothing, Nothing)
            ' Every card mode needs a card number.
            If txtYLZH.Text.Trim = "" Then
                MessageBox.Show("请先输入医疗证号再查询。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                txtYLZH.Focus()
                Exit Sub
            End If
            ' Mode 0 lists the family members for the card. Modes 1 and 2 turn the entered number
            ' into a current card number and switch back to mode 0, so the next query lists
            ' members. Any other mode does nothing.
            Select Case cboYLZH.SelectedIndex
                Case 0
                    ' The request is the six-character region and the card number joined by '&'.
                    strResult = GsExecute.Execute_sql("Get_Member", Strings.Left(cboDQ.Text, 6) & "&" & txtYLZH.Text)
                    If Strings.Left(strResult, 1) = "0" Then
                        ' Each reply field after the status is one member, split on '/' with the
                        ' first part as member number and the last as name. For 0;1/A;2/B the grid
                        ' gets rows (1, A) and (2, B). Entries whose name part is blank are
                        ' skipped.
                        strSCCS = strResult.Split(";")
                        Dim i As Integer
                        ' Clone gives an empty table with the same columns, so members from an
                        ' earlier query are dropped and the old table is left untouched.
                        dtJTCY = dtJTCY.Clone()
                        For i = 1 To UBound(strSCCS)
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
                        MessageBox.Show(strResult, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If
                Case 1
                    strResult = GsExecute.Execute_sql("Get_New_Ylzh", Strings.Left(cboDQ.Text, 6) & "&" & txtYLZH.Text)
                    If Strings.Left(strResult, 1) = "0" Then
                        strSCCS = strResult.Split(";")
                        cboYLZH.SelectedIndex = 0
                        ' Field 1 of the reply is the new card number; the user has to query again
                        ' to list members.
                        txtYLZH.Text = strSCCS(1)
                        MessageBox.Show("获取新医疗证号成功，请再次点击查询获取家庭成员信息。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Else
                        MessageBox.Show(strResult, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If
                Case 2
                    ' Same request shape as mode 1 but a different service call; the card reader
                    ' uses this call too.
                    strResult = GsExecute.Execute_sql("Check_Ylzh_Bulsh", Strings.Left(cboDQ.Text, 6) & "&" & txtYLZH.Text)
                    If Strings.Left(strResult, 1) = "0" Then
                        strSCCS = strResult.Split(";")
                        cboYLZH.SelectedIndex = 0
                        txtYLZH.Text = strSCCS(1)
                        MessageBox.Show("获取新医疗证号成功，请再次点击查询获取家庭成员信息。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Else
                        MessageBox.Show(strResult, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If
            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' 验证住院
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnCheck_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCheck.Click
        Try
            ' Logs in if needed, then requires a card number and a picked member. txtGRXH is
            ' filled only when a member is picked in GetGRXX.
            btnQD_Click(Nothing, Nothing)
            '验证医疗证号
            If txtYLZH.Text.Trim = "" Then
                MessageBox.Show("请先输入医疗证号再操作。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                txtYLZH.Focus()
                Exit Sub
            End If

            '验证家庭成员
            If txtGRXH.Text.Trim = "" Then
                MessageBox.Show("请先获取家庭成员后再操作。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                txtYLZH.Focus()
                Exit Sub
            End If

            '验证住院
            strResult = GsExecute.Update_Data_String("PROC_ZYBZ_NOTICE_CHECK", Strings.Left(cboDQ.Text, 6) & "&" & txtYLZH.Text.Trim & "&" & strGRXH & "&" & GsExecute.strDEP_ID)
            If Strings.Left(strResult, 1) = "0" Then
                MessageBox.Show("验证成功。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                ' Member info is fetched and turned into item/content rows only after the check
                ' succeeds.
                strResult = GsExecute.Execute_sql("Get_Member_Information_Rydj", Strings.Left(cboDQ.Text, 6) & "&" & txtYLZH.Text.Trim & "&" & strGRXH)
                dtGRXX = dtGRXX.Clone()
                If Strings.Left(strResult, 1) = "0" Then
                    strSCCS = strResult.Split(";")
                    Dim i As Integer
                    ' Index 0 stands in for the status field, so reply field i gets title i. A
                    ' reply with more than ten fields after the status runs past the titles and
                    ' throws into the Catch.
                    Dim arrTitle() As String = "0;新医疗证号;成员序号;姓名;性别名称;性别代码;身份证号;年龄;家庭地址;入院时间;个人性质".Split(";")
                    For i = 1 To UBound(strSCCS)
                        dr = dtGRXX.NewRow
                        dr("项目") = arrTitle(i)
                        dr("内容") = strSCCS(i)
                        dtGRXX.Rows.Add(dr)
                    Next
                    dgvGRXX.DataSource = dtGRXX
                    txtJBBM.Focus()
                Else
                    ' On a failed fetch the grid is bound to the empty clone, so btnSave would
                    ' read blank name, sex, ID and age.
                    dgvGRXX.DataSource = dtGRXX
                    MessageBox.Show("失败未找到该信息：" & vbNewLine & strResult, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                End If
                Exit Sub
            Else
                ' 1 means already registered in this hospital, 2 registered in another, and 3 a
                ' service error; the reply text is shown for 2, 3 and any other status.
                Select Case Strings.Left(strResult, 1)
                    Case "1"
                        MessageBox.Show("此病人在本院已经做过入院登记。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                    Case "2"
                        MessageBox.Show("此病人在其他医院已经做过入院登记：" & vbNewLine & strResult, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                    Case "3"
                        MessageBox.Show("程序异常：" & vbNewLine & strResult, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                    Case Else
                        MessageBox.Show(strResult, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                End Select
                ' Empties the member info, so after a failed check btnSave sends blank fields
                ' instead of another member's data.
                dtGRXX.Clear()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' 根据序号获取个人信息
    ''' </summary>
    ''' <param name="i">行标</param>
    ''' <remarks></remarks>
    Private Sub GetGRXX(ByVal i As Integer)
        ' The picked row sets both the stored member number and the box that btnCheck tests. The
        ' name goes to txtNHXM, which save, edit and delete compare with the hospital name.
        strGRXH = dgvJTCY.Item("序号", i).Value.ToString
        txtGRXH.Text = strGRXH
        strXM = dgvJTCY.Item("姓名", i).Value.ToString
        txtNHXM.Text = strXM
        ' Runs the same check and fetch as btnCheck, so a single pick both verifies and loads the
        ' member.
        strResult = GsExecute.Update_Data_String("PROC_ZYBZ_NOTICE_CHECK", Strings.Left(cboDQ.Text, 6) & "&" & txtYLZH.Text.Trim & "&" & strGRXH & "&" & GsExecute.strDEP_ID)
        If Strings.Left(strResult, 1) = "0" Then
            MessageBox.Show("验证成功。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            strResult = GsExecute.Execute_sql("Get_Member_Information_Rydj", Strings.Left(cboDQ.Text, 6) & "&" & txtYLZH.Text.Trim & "&" & strGRXH)
            dtGRXX = dtGRXX.Clone()
            If Strings.Left(strResult, 1) = "0" Then
                strSCCS = strResult.Split(";")
                Dim j As Integer
                Dim arrTitle() As String = "0;新医疗证号;成员序号;姓名;性别名称;性别代码;身份证号;年龄;家庭地址;入院时间;个人性质".Split(";")
                For j = 1 To UBound(strSCCS)
                    dr = dtGRXX.NewRow
                    dr("项目") = arrTitle(j)
                    dr("内容") = strSCCS(j)
                    dtGRXX.Rows.Add(dr)
                Next
                dgvGRXX.DataSource = dtGRXX
                txtJBBM.Focus()
            Else
                dgvGRXX.DataSource = dtGRXX
                MessageBox.Show("失败未找到该信息：" & vbNewLine & strResult, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End If
        Else
            Select Case Strings.Left(strResult, 1)
                Case "1"
                    MessageBox.Show("此病人在本院已经做过入院登记。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Case "2"
                    MessageBox.Show("此病人在其他医院已经做过入院登记：" & vbNewLine & strResult, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Case "3"
                    MessageBox.Show("程序异常：" & vbNewLine & strResult, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Case Else
                    MessageBox.Show(strResult, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            End Select
            dtGRXX.Clear()
        End If
        ' The member list is hidden whatever the outcome.
        dgvJTCY.Visible = False
        txtJBBM.Focus()
    End Sub

    ''' <summary>
    ''' 双击家庭成员列表
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgvJTCY_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvJTCY.CellDoubleClick
        Try
            ' Needs more than one grid row; uses the current cell's row, which the double-click
            ' has just selected.
            If dgvJTCY.RowCount > 1 Then
                Dim i As Integer = dgvJTCY.CurrentCell.RowIndex
                Call GetGRXX(i)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' 双击家庭成员列表
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgvJTCY_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dgvJTCY.KeyPress
        Try
            If e.KeyChar = Chr(13) And dgvJTCY.RowCount > 1 Then
                ' Same rule as dgvJB_KeyPress: only Enter triggers it, and the row is assumed to have
                ' moved down already.
                Dim i As Integer = dgvJTCY.CurrentCell.RowIndex - 1
                Call GetGRXX(i)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' 验证住院号
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnZYH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZYH.Click
        Try
            btnQD_Click(Nothing, Nothing)
            ' The request is DEP_ID and the trimmed admission number; status 1 means that number
            ' is already in use.
            strResult = GsExecute.Update_Data_String("PROC_ZYH_CHECK", GsExecute.strDEP_ID & "&" & txtZYH.Text.Trim)
            If Strings.Left(strResult, 1) = "0" Then
                MessageBox.Show("住院号验证成功", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                btnZYH.Focus()
            Else
                Select Case Strings.Left(strResult, 1)
                    Case "1"
                        MessageBox.Show("住院号重复", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    Case "2"
                        MessageBox.Show("程序异常：" & vbNewLine & strResult, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    Case Else
                        MessageBox.Show(strResult, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                End Select
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

#Region "农合登记入院"
    ''' <summary>
    ''' 入院登记保存
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            btnQD_Click(Nothing, Nothing)
            ' txtNHXM comes from the picked member and txtName from the hospital record. They must
            ' match exactly, so a member has to be picked first unless both are empty.
            If txtNHXM.Text <> txtName.Text Then
                MessageBox.Show("病人姓名与农合姓名不一致。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
            If txtTel.Text = "" Then
                MessageBox.Show("请输入病人联系电话。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                txtTel.Focus()
                Exit Sub
            End If
            ' Builds sixteen '&'-separated fields in the order the service takes them:
            ' GsExecute.strAREA_CODE, region, card, member number, name, sex code, ID number, age,
            ' diagnosis code, admission number, first character of cboJZLX, admission date,
            ' DEP_ID, first character of cboLYZT, department code, phone. Compute with MAX over a
            ' title filter returns the one matching content value. With no matching row it gives
            ' DBNull, which ToString turns into an empty field. With no department selected,
            ' SelectedValue.ToString throws and the Catch reports it.
            strIn = GsExecute.strAREA_CODE & "&" & Strings.Left(cboDQ.Text, 6) & "&" & txtYLZH.Text.Trim & "&" & strGRXH & "&" & dtGRXX.Compute("MAX(内容)", "项目='姓名'").ToString & "&" & dtGRXX.Compute("MAX(内容)", "项目='性别代码'").ToString & "&" & dtGRXX.Compute("MAX(内容)", "项目='身份证号'").ToString & "&" & dtGRXX.Compute("MAX(内容)", "项目='年龄'").ToString & "&" & strJBBM & "&" & txtZYH.Text.Trim & "&" _
            & Strings.Left(cboJZLX.Text, 1) & "&" & Format(dtpRYRQ.Value, "yyyy-MM-dd").ToString & "&" & GsExecute.strDEP_ID & "&" & Strings.Left(cboLYZT.Text, 1) & "&" & cboJZKS.SelectedValue.ToString & "&" & txtTel.Text
            ' Puts the exact request string into txtOut.
            Me.txtOut.Text = strIn
            strResult = GsExecute.Update_Data_String("PROC_NEW_NOTICE", strIn)
            If Strings.Left(strResult, 1).ToString = "0" Then
                ' Field 1 of a successful reply is the registration number. It is shown and then
                ' written to the local row together with the diagnosis code, the department code
                ' and the card number; btnCX reads jzbh, jbbm and bs back on the next lookup.
                strSCCS = strResult.Split(";")
                txtNHDJH.Text = strSCCS(1).ToString '登记号
                ' The local row is matched on the first eight characters of the admission number
                ' and on the admission count.
                db.RunDelOrInsSQL("UPDATE 住院病人信息表 SET jzbh='" & SqlText(strSCCS(1).ToString) & "',[jbbm]='" & SqlText(strJBBM) & "',[bs]='" & SqlText(cboJZKS.SelectedValue.ToString) & "',yblx='" & SqlText(txtYLZH.Text.Trim) & "' WHERE 住院号='" & SqlText(Strings.Left(txtZYH.Text, 8)) & "' AND 入院次数='" & SqlText(txtRYCS.Text) & "'")
                MessageBox.Show("入院登记成功。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show("入院登记失败:" & vbNewLine & strResult, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' 修改入院
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        Try
            btnQD_Click(Nothing, Nothing)
            If txtZYH.Text = "" Then Exit Sub
            If txtNHXM.Text <> txtName.Text Then
                MessageBox.Show("病人姓名与农合姓名不一致。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
            If txtTel.Text = "" Then
                MessageBox.Show("请输入病人联系电话。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                txtTel.Focus()
                Exit Sub
            End If
            ' Edit sends nine fields keyed by the registration number in txtNHDJH, so a
            ' registration must be loaded or saved first; the local row is not changed.
            strIn = Strings.Left(cboDQ.Text, 6) & "&" & txtNHDJH.Text.Trim & "&" & strJBBM & "&" & txtZYH.Text.Trim & "&" & Strings.Left(cboJZLX.Text, 1) & "&" & Strings.Left(cboLYZT.Text, 1) & "&" _
                & cboJZKS.SelectedValue.ToString & "&" & Format(dtpRYRQ.Value, "yyyy-MM-dd").ToString & "&" & txtTel.Text
            strResult = GsExecute.Update_Data_String("PROC_UPDATE_NOTICE", strIn)
            If Strings.Left(strResult, 1).ToString = "0" Then
                MessageBox.Show("入院登记修改成功。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show("入院登记修改失败:" & vbNewLine & strResult, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' 删除入院登记
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnDel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDel.Click
        Try
            btnQD_Click(Nothing, Nothing)
            If txtZYH.Text = "" Then Exit Sub
            If txtNHXM.Text <> txtName.Text Then
                MessageBox.Show("病人姓名与农合姓名不一致。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
            ' Delete needs only the region and the registration number.
            strIn = Strings.Left(cboDQ.Text, 6) & "&" & txtNHDJH.Text.Trim
            strResult = GsExecute.Update_Data_String("PROC_DELETE_NOTICE", strIn)
            If Strings.Left(strResult, 1).ToString = "0" Then
                ' Clearing jzbh makes the next lookup show no registration.
                db.RunDelOrInsSQL("UPDATE 住院病人信息表 SET jzbh='' WHERE 住院号='" & SqlText(Strings.Left(txtZYH.Text, 8)) & "' AND 入院次数='" & SqlText(txtRYCS.Text) & "'")
                MessageBox.Show("删除登记成功。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show("删除登记失败:" & vbNewLine & strResult, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region

#Region "住院科室选择一级科室"
    Private Sub cboYJKS_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboYJKS.SelectedIndexChanged
        Try
            ' Skips the refill while the top-level list is empty. The child list is set to Nothing
            ' before it is bound again.
            If Me.cboYJKS.Items.Count > 0 Then
                Me.cboJZKS.DataSource = Nothing
                ' Child departments are those whose code starts with the selected two-character
                ' top-level code.
                Me.cboJZKS.DataSource = db.RunSelectSQL("SELECT [编码],[名称] FROM [NH_gs_zlks] WHERE LEFT([编码],2)='" & Me.cboYJKS.SelectedValue.ToString & "'")
                Me.cboJZKS.DisplayMember = "名称"
                Me.cboJZKS.ValueMember = "编码"
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region

#End Region

    Private Sub txtYLZH_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtYLZH.KeyPress
        ' Enter on a non-empty card number runs the member query.
        If Me.txtYLZH.Text.Trim <> "" And e.KeyChar = Chr(13) Then
            btnFind_Click(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' 读卡
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead.Click
        Try
            Dim read As HtmlElement
            ' The page in WebBrowser1 drives the card reader, and its document is used late bound.
            Dim doc As Object = WebBrowser1.Document
            read = doc.GetElementById("btnRead")
            ' Clicks the page's read button and reads cardNum right away, so only a value the page
            ' sets during that click is picked up. If either element is absent, the call fails and
            ' the Catch shows the error.
            read.DomElement.Click()
            Me.txtJM.Text = doc.GetElementById("cardNum").GetAttribute("value")
            If Me.txtJM.Text <> "" Then
                ' The string read from the card is sent the same way as mode 2 in btnFind. Field 1
                ' of a good reply becomes the card number, and the mode goes back to 0.
                strResult = GsExecute.Execute_sql("Check_Ylzh_Bulsh", Strings.Left(cboDQ.Text, 6) & "&" & txtJM.Text)
                If Strings.Left(strResult, 1) = "0" Then
                    strSCCS = strResult.Split(";")
                    cboYLZH.SelectedIndex = 0
                    txtYLZH.Text = strSCCS(1)
                    MessageBox.Show("获取新医疗证号成功，请再次点击查询获取家庭成员信息。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    MessageBox.Show(strResult, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            Else
                MessageBox.Show("未获取到读卡的加密串。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
