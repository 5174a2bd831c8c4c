' Settles a patient's outpatient charges against the remote compensation scheme reached through
' GsExecute, as the form's messages describe it. Charge rows for one or more serial numbers are
' read from the local 门诊收费记录表 into dtMX. The member is found by card number (btnFind_Click) and
' picked from dtJTCY (GetGRXX, which also fills dtGRXX and the category list), and a diagnosis and
' a category are picked into strJBBM and strBCBM. UpData joins all of this into one '&'-delimited
' request, sent first as a trial (flag "1", btnYJS_Click) and then as the real settlement (flag
' "2", btnJS_Click), whose settlement number is written to ybjsh and read back by printing and
' reversal. Each remote reply counts as success only when its first character is "0", and the main
' button handlers call btnQD_Click first to ensure a login.
Imports LySiDll
Imports LySiDll.Config
Imports LySiDll.Public_Functions
Imports LySiDll.MDL_Defines
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms
Imports System.Drawing.Printing
Imports NhInterface.FrmJYLB_yc_gs

''' <summary>
''' Handlers share state through the fields below rather than through parameters, so the order in
''' which the user triggers them decides what UpData sends.
''' </summary>
Public Class FrmGS_MZBC
    Dim db As New Database
    '保险数据源
    Private SqlCon As New SqlConnection(Database.sConn)
    ''' <summary>
    ''' dv is a scratch view overwritten by each local query (region setting, reversal and print
    ''' lookups, diagnosis search); read it only right after the query that filled it.
    ''' </summary>
    Dim dv As New DataView, dvGH As New DataView
    ''' <summary>
    ''' Columns are added in Load; later refills use Clone(), which keeps these columns but starts a
    ''' new empty table, so the grids are rebound afterwards as btnFind_Click and GetGRXX do.
    ''' </summary>
    Dim dtJTCY As New DataTable, dtGRXX As New DataTable, dtBCLB As New DataTable
    Dim dr As DataRow
    '明细表
    Dim dtMX, dtTEMP As New DataTable
    Dim dvMX, dv1 As New DataView, dt1 As New DataTable
    ''' <summary>
    ''' strGRXH is the member serial chosen in GetGRXX; it is the third field of the check and
    ''' UpData requests, while txtGRXH only displays it.
    ''' </summary>
    Dim strResult, strGRXH, strXM As String, strRow() As String
    ''' <summary>
    ''' strBCBM is the category code chosen in GetBCLB and becomes the sixth field of the UpData
    ''' request; it stays empty until a category is picked.
    ''' </summary>
    Dim strBCBM, strBCMC As String
    '保存各数组
    Public Shared strUsers(), strSCCS() As String
    '标记从何处弹出窗体
    Public Shared strFrom As String = "即时报销"

    ''' <summary>
    ''' Prepares the two-column tables and the combo defaults before Shown triggers the first
    ''' prescription load.
    ''' </summary>
    Private Sub FrmMZBC_GS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            '初始化
            dtBCLB.Columns.Add("编码")
            dtBCLB.Columns.Add("名称")
            dtJTCY.Columns.Add("序号")
            dtJTCY.Columns.Add("姓名")
            dtGRXX.Columns.Add("项目")
            dtGRXX.Columns.Add("内容")
            ' Index 0 of cboYLZH selects the plain member lookup branch in btnFind_Click.
            cboYLZH.SelectedIndex = 0
            cboDQ.SelectedIndex = 0
            '默认为一般
            cboLYZT.SelectedIndex = 2
            cboJZLX.SelectedIndex = 0

            ' A non-empty 行政区划 value replaces the region text; the first six characters of
            ' cboDQ.Text are sent as the region code at the head of every remote request.
            dv = db.RunSelectSQL("SELECT [内容] FROM [系统表] WHERE [项目]='行政区划'")
            If dv.Count > 0 Then
                If dv(0)("内容").ToString <> "" Then
                    cboDQ.Text = dv(0)("内容").ToString
                End If
            End If

            ' Only two-character codes are top-level departments; choosing one in cboYJKS refills
            ' cboJZKS with the codes under it, and cboJZKS.SelectedValue is the department UpData
            ' sends.
            cboYJKS.DataSource = db.RunSelectSQL("SELECT [编码],[名称] FROM [NH_gs_zlks] WHERE LEN(编码) =2")
            cboYJKS.DisplayMember = "名称"
            cboYJKS.ValueMember = "编码"
            cboJZKS.DataSource = db.RunSelectSQL("SELECT [编码],[名称] FROM [NH_gs_zlks] WHERE LEN(编码) =2")
            cboJZKS.DisplayMember = "名称"
            cboJZKS.ValueMember = "编码"
            '设置隔行色彩
            dgvInfo.AlternatingRowsDefaultCellStyle.BackColor = System.Drawing.Color.AliceBlue
            dgvGRXX.AlternatingRowsDefaultCellStyle.BackColor = System.Drawing.Color.AliceBlue
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Recomputes the serial subtotal in txtJE and the grand total in txtZJE from dtMX. The
    ''' subtotal follows the current grid row's serial when it differs from txtLSH: rows A:10, A:5,
    ''' B:20 with the cursor on B and txtLSH "A" give txtJE 20 and txtZJE 35. With dtMX empty it
    ''' does nothing, leaving the old totals on screen.
    ''' </summary>
    Private Sub GetHJ()
        If dtMX.Rows.Count > 0 Then
            If dgvInfo.Item("流水号", dgvInfo.CurrentCell.RowIndex).Value.ToString = txtLSH.Text.Trim Then
                txtJE.Text = Format(dtMX.Compute("SUM(金额)", "流水号='" & txtLSH.Text.Trim & "'"), Database.strDec)
            Else
                '修正bug无流水时试算
                txtJE.Text = Format(dtMX.Compute("SUM(金额)", "流水号='" & dgvInfo.Item("流水号", dgvInfo.CurrentCell.RowIndex).Value.ToString & "'"), Database.strDec)
            End If
            txtZJE.Text = Format(dtMX.Compute("SUM(金额)", ""), Database.strDec)
        End If
    End Sub

    ''' <summary>
    ''' Loads one serial's charge rows and appends them to dtMX. Drug rows (收费类别 '1') and item rows
    ''' ('2') come from different code tables and are merged into dtTEMP. They are checked against
    ''' what is already listed, sorted by ID and imported, and then the totals and the date,
    ''' department and doctor fields are refreshed.
    ''' </summary>
    Private Sub btnCX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCX.Click
        Try
            If txtLSH.Text <> "" Then
                dtTEMP.Clear()
                '库存
                dvMX = db.RunSelectSQL("SELECT A.日期,B.农合代码," & _
                       "B.药品名称 AS 名称,B.规格,B.产地,B.药房单位 AS 单位," & _
                       "A.付数 * A.数量 AS 数量,A.价格 AS 单价,A.金额," & _
                       "A.收费项目 AS 编码,A.交款人 AS 姓名," & _
                       "(SELECT 名称 FROM [科室医生表] WHERE [类别] + [编码]='1' + A.[科室]) AS 科室," & _
                       "(SELECT 名称 FROM [科室医生表] WHERE [类别] + [编码]='2' + A.[医生]) AS 医生," & _
                       "A.流水号,A.ybjsh AS 结算号,A.ID FROM [门诊收费记录表] AS A,药典编码表 AS B " & _
                       "WHERE (A.收费项目)=(B.药品类别 + B.药品编码) " & _
                       "AND A.流水号='" & txtLSH.Text.Trim.Replace("'", "''") & "' AND 收费类别='1' " & _
                       "ORDER BY A.id")
                dtTEMP = dvMX.Table
                ' The item query has no 产地 column; Merge with its default schema action adds any
                ' missing column, so item rows end up with an empty 产地.
                dvMX = db.RunSelectSQL("SELECT A.日期,B.农合代码," & _
                       "B.名称,B.gg AS 规格,B.dw AS 单位," & _
                       "A.付数 * A.数量 AS 数量,A.价格 AS 单价,A.金额," & _
                       "A.收费项目 AS 编码,A.交款人 AS 姓名," & _
                       "(SELECT 名称 FROM [科室医生表] WHERE [类别] + [编码]='1' + A.[科室]) AS 科室," & _
                       "(SELECT 名称 FROM [科室医生表] WHERE [类别] + [编码]='2' + A.[医生]) AS 医生," & _
                       "A.流水号,A.ybjsh AS 结算号,A.ID FROM [门诊收费记录表] AS A,收费项目表 AS B " & _
                       "WHERE A.收费项目=B.编码 " & _
                       "AND A.流水号='" & txtLSH.Text.Trim.Replace("'", "''") & "' AND 收费类别='2' " & _
                       "ORDER BY A.id")
                dtTEMP.Merge(dvMX.Table)
                If dtTEMP.Rows.Count > 0 Then
                    ' Only the first row's 结算号 (ybjsh) is checked; a non-empty value is the
                    ' settlement number btnJS_Click wrote. Answering No, the default button,
                    ' abandons the load.
                    If dtTEMP.Rows(0)("结算号").ToString <> "" Then
                        If MessageBox.Show("此处方存在农合登记号，可能已经报销。" & vbCr & vbCr & "是否继续？", Database.strDialog, MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                        Else
                            txtLSH.Focus()
                            Return
                        End If
                    End If
                    '是否打印过数据 
                    If dtMX.Columns.Count = 0 Then
                        dtMX = dtTEMP.Clone
                    End If
                    '检查是否已存在
                    For i As Integer = 0 To dgvInfo.RowCount - 1
                        If dgvInfo.Item("流水号", i).Value.ToString = dtTEMP.Rows(0)("流水号").ToString Then
                            MessageBox.Show("此流水号的处方记录已经添加。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                            txtLSH.Focus()
                            Exit Sub
                        End If
                        If dgvInfo.Item("姓名", i).Value.ToString <> dtTEMP.Rows(0)("姓名").ToString Then
                            MessageBox.Show("此流水号的病人姓名与已存在的记录不一致。" & vbCr & vbCr & dgvInfo.Item("姓名", i).Value.ToString & " —— " & dtTEMP.Rows(0)("姓名").ToString, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                            txtLSH.Focus()
                            Exit Sub
                        End If
                    Next

                    ' Sorting by ID puts drug and item rows back in charge order instead of the
                    ' merge order, which lists all drugs first. ImportRow copies values by column
                    ' name into dtMX.
                    Dim drArr() As DataRow = dtTEMP.Select("", "ID asc")
                    Dim drTT As DataTable = dtTEMP.Clone
                    drTT.Clear()
                    For Each r As DataRow In drArr
                        dtMX.ImportRow(r)
                    Next
                    dgvInfo.DataSource = dtMX
                    txtJE.Text = Format(dtMX.Compute("SUM(金额)", "流水号='" & txtLSH.Text.Trim & "'"), Database.strDec)
                    txtZJE.Text = Format(dtMX.Compute("SUM(金额)", ""), Database.strDec)

                    ' Date, department and doctor are taken from the grid's first row, which
                    ' belongs to the first serial loaded, not necessarily to the one just added.
                    dtpDate.Value = dgvInfo.Item("日期", 0).Value
                    txtKS.Text = dgvInfo.Item("科室", 0).Value.ToString
                    txtYSXM.Text = dgvInfo.Item("医生", 0).Value.ToString
                    txtYLZH.Focus()

                Else
                    MessageBox.Show("未找到此流水号相关的处方信息。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                    txtLSH.Focus()
                End If
            Else
                txtLSH.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtLSH_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLSH.KeyPress
        Try
            ' Enter (character 13) in the serial box runs the same load as the query button.
            If Asc(e.KeyChar) = 13 Then
                btnCX_Click(Nothing, Nothing)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Draws a 1-based row number in each row header, offset 15 and 4 pixels from the row's
    ''' top-left corner.
    ''' </summary>
    Private Sub dgvInfo_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles dgvInfo.RowPostPaint
        Using brush As New SolidBrush(dgvInfo.RowHeadersDefaultCellStyle.ForeColor)
            e.Graphics.DrawString(e.RowIndex + 1.ToString(System.Globalization.CultureInfo.CurrentUICulture), dgvInfo.DefaultCellStyle.Font, brush, e.RowBounds.Location.X + 15, e.RowBounds.Location.Y + 4)
        End Using
    End Sub

    ''' <summary>
    ''' Shown is raised after Load, so the tables and combos are ready when the passed-in serial is
    ''' loaded.
    ''' </summary>
    Private Sub FrmYBBX_SD_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Try
            ' Opens with the serial passed in through Database.strLSH and loads it at once.
            txtLSH.Text = Database.strLSH
            btnCX_Click(Nothing, Nothing)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Removes the DataRow behind the current grid row from dtMX itself, then recomputes totals
    ''' through GetHJ.
    ''' </summary>
    Private Sub tsbDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbDel.Click
        Try
            If dgvInfo.RowCount > 1 Then
                Dim i As Integer = dgvInfo.CurrentCell.RowIndex
                ' The last remaining row cannot be deleted here; use Clear instead.
                dtMX.Rows.Remove(CType(dgvInfo.Rows(i).DataBoundItem, DataRowView).Row)
                '显示合计
                Call GetHJ()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Only rows are removed; dtMX keeps its columns, and the totals read 0.00 until the next load.
    ''' </summary>
    Private Sub tsbClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClear.Click
        Try
            If dgvInfo.RowCount > 0 Then
                dtMX.Clear()
                txtJE.Text = "0.00"
                txtZJE.Text = "0.00"
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Checks whether the chosen member may be settled here, using the same request as GetGRXX. The
    ''' request and raw reply are shown in txtOut. The first reply character picks the message: 0
    ''' passes, 1 means already registered at this hospital, 2 means registered elsewhere, 3 is an
    ''' error, and anything else shows the reply as it is.
    ''' </summary>
    Private Sub btnCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheck.Click
        Try
            Call btnQD_Click(Nothing, Nothing)

            If txtYLZH.Text.Trim = "" Then
                MessageBox.Show("请先输入医疗证号再操作。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                txtYLZH.Focus()
                Return
            End If
            If txtGRXH.Text.Trim = "" Then
                MessageBox.Show("请先获取家庭成员后再操作。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                txtYLZH.Focus()
                Return
            End If
            ' Layout is region&card number&member serial&department id, e.g. "123456&C1&7&D" when
            ' the region text starts with 123456.
            strIn = Strings.Left(cboDQ.Text, 6) & "&" & txtYLZH.Text.Trim & "&" & strGRXH & "&" & GsExecute.strDEP_ID
            strResult = GsExecute.Update_Data_String("PROC_ZYBZ_NOTICE_CHECK", strIn)
            txtOut.Text = strIn & vbCrLf & strResult
            If Strings.Left(strResult, 1) = "0" Then
                MessageBox.Show("验证成功。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Else
                Select Case Strings.Left(strResult, 1)
                    Case "1"
                        MessageBox.Show("此病人在本院已经做过入院登记。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                    Case "2"
                        MessageBox.Show("此病人在其他医院已经做过入院登记：" & vbCrLf & strResult, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                    Case "3"
                        MessageBox.Show("程序异常：" & vbCrLf & strResult, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                    Case Else

                        MessageBox.Show(strResult, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                End Select
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Resets the screen after a settlement. The member, card number, diagnosis and category
    ''' (strGRXH, txtYLZH, strJBBM, strBCBM, dtGRXX) are left as they are.
    ''' </summary>
    Private Sub Clear()
        dtMX.Clear()
        dtTEMP.Clear()
        ' The serial box is prefilled with the six-digit current year and month, and the caret is
        ' placed after it, so only the rest of the serial needs typing.
        txtLSH.Text = Format(Now, "yyyyMM")
        '农合姓名/科室/医生/总金额/农合个人序号
        txtNHXM.Text = ""
        txtKS.Text = ""
        txtYSXM.Text = ""
        txtJE.Text = 0
        txtZJE.Text = 0
        txtGRXH.Text = ""
        txtZFY.Text = "0" : txtZFFY.Text = "0" : txtHLFY.Text = "0" : txtZHBC.Text = "0" : txtJJBC.Text = "0"
        txtSJBC.Text = "0" : txtJTZH.Text = "0" : txtXYBC.Text = "0" : txtCaoYBC.Text = "0" : txtCYBC.Text = "0"
        txtLSH.Focus()
        txtLSH.SelectionStart = 6
    End Sub

    ''' <summary>
    ''' Performs the real settlement. It needs at least one listed row, the picked member's name
    ''' equal to the first row's 姓名, and a successful member lookup in dtGRXX. UpData("2") then
    ''' sends back the figures the trial left in the result boxes.
    ''' </summary>
    Private Sub btnJS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnJS.Click
        Try
            Call btnQD_Click(Nothing, Nothing)
            If txtLSH.Text <> "" And dgvInfo.RowCount > 0 Then
                If txtNHXM.Text <> dgvInfo.Item("姓名", 0).Value.ToString Then
                    MessageBox.Show("病人姓名与处方姓名不一致。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    Exit Sub
                End If
                If dtGRXX.Rows.Count = 0 Then
                    MessageBox.Show("请先验证住院信息后再操作。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    Exit Sub
                End If

                strResult = UpData("2")
                If Strings.Left(strResult, 1).ToString = "0" Then
                    ' Field 1 of a successful reply is the settlement number written to ybjsh
                    ' below.
                    strSCCS = strResult.Split(";")
                    ' The settlement number is written to every charge row of each serial loaded in
                    ' dtMX. Printing reads it back from ybjsh, so this update must come before the
                    ' print call.
                    For Each rLSH As DataRow In dtMX.DefaultView.ToTable(True, "流水号").Rows
                        db.RunDelOrInsSQL("UPDATE [门诊收费记录表] SET [ybjsh]='" & strSCCS(1).ToString.Replace("'", "''") _
                                          & "' WHERE [流水号]='" & rLSH("流水号").ToString.Replace("'", "''") & "'")
                    Next
                    MessageBox.Show("门诊补偿结算成功，点确定后打印补偿单。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    ' Printing reads txtLSH and dtMX, so Clear runs only after it returns.
                    Call btnPrint_Click(Nothing, Nothing)
                    Call Clear()
                Else
                    MessageBox.Show("收费失败:" & vbCrLf & strResult, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reverses a settlement. The settlement number comes from the first charge row of the serial
    ''' in txtLSH, and an empty ybjsh means nothing was settled. The request is
    ''' region&amp;settlement number, and only the message shown depends on the result.
    ''' </summary>
    Private Sub btnMZCZ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMZCZ.Click
        Try
            Call btnQD_Click(Nothing, Nothing)
            If txtLSH.Text.Trim = "" Then
                MessageBox.Show("请先输入流水号。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            Else
                dv = db.RunSelectSQL("SELECT [ybjsh] FROM [门诊收费记录表] WHERE [流水号]='" & txtLSH.Text.Replace("'", "''") & "'")

                If dv.Count > 0 Then
                    If dv(0)("ybjsh").ToString = "" Then
                        MessageBox.Show("无此流水号的补偿信息。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                        Exit Sub
                    End If
                    strResult = GsExecute.Update_Data_String("MZCZ", Strings.Left(cboDQ.Text, 6) & "&" & dv(0)("ybjsh").ToString)
                    If Strings.Left(strResult, 1).ToString = "0" Then
                        MessageBox.Show("门诊冲正成功。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                    Else
                        MessageBox.Show("门诊冲正失败:" & vbCrLf & strResult, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    End If
                Else
                    MessageBox.Show("无此流水号的处方信息。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnJB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnJB.Click
        Try
            ' Finds diagnoses whose 输入码 contains the typed text anywhere. With no match the picker
            ' hides and strJBBM is emptied, so a later request carries an empty diagnosis code.
            dv = db.RunSelectSQL("SELECT [诊断代码],[诊断名称] FROM [NH_gs_jbb] WHERE [输入码] LIKE '%" & txtJBMC.Text.Replace("'", "''") & "%'")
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
    ''' Takes the diagnosis at row i into strJBBM and the text box, then checks the code remotely.
    ''' Reply 1 means the disease is unknown and 2 is an error; other non-zero codes show nothing,
    ''' and focus moves on either way.
    ''' </summary>
    Private Sub GetJB(ByVal i As Integer)
        strJBBM = dgvJB.Item("诊断代码", i).Value.ToString
        txtJBMC.Text = dgvJB.Item("诊断名称", i).Value.ToString
        dgvJB.Visible = False

        strResult = GsExecute.Execute_sql("PROC_DIAGNOSIS_CHECK", strJBBM)
        txtOut.Text = strResult
        If Strings.Left(strResult, 1) = "0" Then
            MessageBox.Show("验证成功", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
        Else
            Select Case Strings.Left(strResult, 1)
                Case "1"
                    MessageBox.Show("此疾病在疾病库中不存在", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Case "2"
                    MessageBox.Show("程序异常：" & vbCrLf & strResult, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End Select
        End If

        txtKS.Focus()
    End Sub

    Private Sub dgvJB_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvJB.CellDoubleClick
        Try
            ' The picker reacts only when its grid has more than one row.
            If dgvJB.RowCount > 1 Then
                Call GetJB(dgvJB.CurrentCell.RowIndex)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub dgvJB_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dgvJB.KeyPress
        Try
            ' Uses the row above the current cell, e.g. current cell on row 3 picks row 2, because
            ' the grid's own Enter handling moves the current cell down before KeyPress is raised.
            If e.KeyChar = Chr(13) And dgvJB.RowCount > 1 Then
                Call GetJB(dgvJB.CurrentCell.RowIndex - 1)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Hides the picker whenever it loses focus, which also happens after a pick.
    ''' </summary>
    Private Sub dgvJB_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvJB.LostFocus
        dgvJB.Visible = False
    End Sub

    ''' <summary>
    ''' Enter in the diagnosis box runs the search.
    ''' </summary>
    Private Sub txtZD_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtJBMC.KeyPress
        If AscW(e.KeyChar) = 13 Then
            Call btnJB_Click(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Builds and sends the PROC_CALE_PRICE_LIST request. Flag "1" is a trial and sends "NULL" for
    ''' the nine amount fields; flag "2" is the settlement and sends the amounts the trial put in
    ''' the text boxes. Per-row lists are ';'-joined with no trailing separator: two rows with codes
    ''' X and Y, quantities 2 and 1 and unit prices 3.5 and 10 give "X;Y", "2;1", "3.5;10" and
    ''' "1;1".
    ''' </summary>
    Private Function UpData(ByVal strFlag As String) As String
        '上传数据
        Dim strIn_Parm, strData, strBCLB1, strBCLB2, strBCLB3, strBCLB4, strBCLB5, strBCLB6, strBCLB7, strBCLB8, strBCLB9 As String
        Dim strbs, strSL, strJe As String
        strIn_Parm = ""
        strData = "" : strbs = "" : strSL = "" : strJe = ""
        If strFlag = "1" Then
            strBCLB1 = "NULL" : strBCLB2 = "NULL" : strBCLB3 = "NULL" : strBCLB4 = "NULL" : strBCLB5 = "NULL" : strBCLB6 = "NULL" : strBCLB7 = "NULL" : strBCLB8 = "NULL" : strBCLB9 = "NULL"
        Else
            ' Through the boxes btnYJS_Click filled, the nine amounts are trial reply fields 1, 3,
            ' 6, 4, 2, 4, 8, 9 and 10, in that order.
            strBCLB1 = txtZFY.Text : strBCLB2 = txtHLFY.Text : strBCLB3 = txtSJBC.Text : strBCLB4 = txtZHBC.Text : strBCLB5 = txtZFFY.Text : strBCLB6 = txtZHBC.Text : strBCLB7 = txtXYBC.Text : strBCLB8 = txtCaoYBC.Text : strBCLB9 = txtCYBC.Text
        End If
        ' Rows are read from dgvInfo rather than dtMX, so they follow the grid's current order;
        ' the unit price 单价 is sent, not the row amount 金额.
        For i As Integer = 0 To dgvInfo.RowCount - 1
            If i = dgvInfo.RowCount - 1 Then
                strbs = strbs & dgvInfo.Item("农合代码", i).Value.ToString
                strSL = strSL & dgvInfo.Item("数量", i).Value.ToString
                strJe = strJe & dgvInfo.Item("单价", i).Value.ToString
                strIn_Parm = strIn_Parm & "1"
            Else
                strbs = strbs & dgvInfo.Item("农合代码", i).Value.ToString & ";"
                strSL = strSL & dgvInfo.Item("数量", i).Value.ToString & ";"
                strJe = strJe & dgvInfo.Item("单价", i).Value.ToString & ";"
                strIn_Parm = strIn_Parm & "1;"
            End If
        Next
        ' Thirty fields in a fixed order, joined by '&'. The department id is both the fourth and
        ' the eighth field, and the first character of cboLYZT and cboJZLX is sent as their code.
        ' cboJZKS must have a selection, because SelectedValue.ToString throws on Nothing.
        strData = Strings.Left(cboDQ.Text, 6) _
            & "&" & txtYLZH.Text.Trim _
            & "&" & strGRXH _
            & "&" & GsExecute.strDEP_ID _
            & "&" & strJBBM _
            & "&" & strBCBM _
            & "&" & GsExecute.strDEP_LEVEL _
            & "&" & GsExecute.strDEP_ID _
            & "&" & Format(dtpDate.Value, "yyyy-MM-dd").ToString _
            & "&" & GsExecute.strUSER_ID _
            & "&" & strFlag _
            & "&" & strbs _
            & "&" & strSL _
            & "&" & strJe _
            & "&" & strIn_Parm _
            & "&" & cboJZKS.SelectedValue.ToString _
            & "&" & txtYSXM.Text _
            & "&" & Strings.Left(cboLYZT.Text, 1) _
            & "&" & strBCLB1 _
            & "&" & strBCLB2 _
            & "&" & strBCLB3 _
            & "&" & strBCLB4 _
            & "&" & strBCLB5 _
            & "&" & Strings.Left(cboJZLX.Text, 1) _
            & "&" & GsExecute.strUSER_NAME _
            & "&" & GsExecute.strDEP_NAME _
            & "&" & strBCLB6 _
            & "&" & strBCLB7 _
            & "&" & strBCLB8 _
            & "&" & strBCLB9

        ' The whole request is shown in txtOut before it is sent.
        txtOut.Text = strData
        UpData = GsExecute.Update_Data_String("PROC_CALE_PRICE_LIST", strData)
    End Function

    ''' <summary>
    ''' Runs the trial calculation. It needs listed rows, diagnosis text and a successful member
    ''' lookup. On success, reply fields 1 to 10 fill the result boxes that btnJS_Click later sends
    ''' back, so the trial has to come before settlement. A reply with fewer than eleven ';'-fields
    ''' throws when indexed.
    ''' </summary>
    Private Sub btnYJS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnYJS.Click
        Call btnQD_Click(Nothing, Nothing)
        If txtLSH.Text <> "" And dgvInfo.RowCount > 0 Then
            If txtJBMC.Text.Trim = "" Then
                MessageBox.Show("请先输入诊断信息后再操作。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                txtJBMC.Focus()
                Exit Sub
            End If
            If dtGRXX.Rows.Count = 0 Then
                MessageBox.Show("请先验证住院信息后再操作。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
            strResult = UpData("1")
            If Strings.Left(strResult, 1).ToString = "0" Then
                strSCCS = strResult.Split(";")
                txtZFY.Text = strSCCS(1).ToString
                txtZFFY.Text = strSCCS(2).ToString
                txtHLFY.Text = strSCCS(3).ToString
                txtZHBC.Text = strSCCS(4).ToString
                txtJJBC.Text = strSCCS(5).ToString
                txtSJBC.Text = strSCCS(6).ToString
                txtJTZH.Text = strSCCS(7).ToString
                txtXYBC.Text = strSCCS(8).ToString
                txtCaoYBC.Text = strSCCS(9).ToString
                txtCYBC.Text = strSCCS(10).ToString
                MessageBox.Show("门诊补偿试算成功:" & vbCr & vbCr & "总费用:" & strSCCS(1).ToString _
                                        & vbCr & "自费费用:" & strSCCS(2).ToString _
                                        & vbCr & "合理费用:" & strSCCS(3).ToString _
                                        & vbCr & "帐户补偿:" & strSCCS(4).ToString _
                                        & vbCr & "基金补偿:" & strSCCS(5).ToString _
                                        & vbCr & "核算补偿金额:" & strSCCS(6).ToString _
                                        & vbCr & "家庭账户支出:" & strSCCS(7).ToString _
                                        & vbCr & "西药补偿金额:" & strSCCS(8).ToString _
                                        & vbCr & "中草药补偿金额:" & strSCCS(9).ToString _
                                        & vbCr & "中成药补偿金额:" & strSCCS(10).ToString, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show("试算失败:" & vbCrLf & strResult, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Prints the compensation slip for the serial in txtLSH. The settlement number is read from
    ''' its first charge row and sent as region&amp;settlement number to Print_Mz_New. The returned
    ''' values become named report parameters, and dtMX supplies the rows under the data set name
    ''' "cfxd".
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Try
            If txtLSH.Text.Trim = "" Then
                MessageBox.Show("请先输入流水号。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            Else
                dv = db.RunSelectSQL("SELECT [ybjsh] FROM [门诊收费记录表] WHERE [流水号]='" & txtLSH.Text.Replace("'", "''") & "'")
                If dv.Count > 0 Then
                    If dv(0)("ybjsh").ToString = "" Then
                        MessageBox.Show("无此流水号的补偿信息。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                        Exit Sub
                    End If
                    Call btnQD_Click(Nothing, Nothing)

                    strResult = GsExecute.Execute_sql("Print_Mz_New", Strings.Left(cboDQ.Text, 6) & "&" & dv(0)("ybjsh").ToString)
                    If Strings.Left(strResult, 1).ToString = "0" Then

                        '取得个人基本信息 需要查询农合库
                        strSCCS = strResult.Split(";")
                        Dim parmDicFP As New Dictionary(Of String, String)
                        parmDicFP.Add("lsh", strSCCS(1))
                        parmDicFP.Add("xm", strSCCS(2))
                        parmDicFP.Add("xb", strSCCS(3))
                        parmDicFP.Add("csrq", strSCCS(4))
                        parmDicFP.Add("hykh", strSCCS(5))
                        parmDicFP.Add("dz", strSCCS(6))
                        parmDicFP.Add("chrk", strSCCS(7))
                        parmDicFP.Add("jtljbc", strSCCS(8))
                        parmDicFP.Add("grljbc", strSCCS(9))
                        parmDicFP.Add("jzrq", strSCCS(10))
                        parmDicFP.Add("jzyy", strSCCS(11))
                        parmDicFP.Add("mzkb", strSCCS(12))
                        parmDicFP.Add("bm", strSCCS(13))
                        parmDicFP.Add("ylfy", strSCCS(14))
                        parmDicFP.Add("bnfy", strSCCS(15))
                        parmDicFP.Add("bwfy", strSCCS(16))
                        parmDicFP.Add("bcfy", strSCCS(17))
                        parmDicFP.Add("zffy", strSCCS(18))
                        parmDicFP.Add("sjbcbl", strSCCS(19))
                        parmDicFP.Add("bcrq", strSCCS(20))
                        parmDicFP.Add("jbr", strSCCS(21))
                        ' The report definition is loaded from the Reports folder under the
                        ' application's startup path.
                        Call csPrint.PrintFP(Application.StartupPath & "\Reports\RptMZPJ_GS.rdlc", parmDicFP, 9.31, 24.1, 0, 0, 0, tsbJD, "cfxd", dtMX, "", Nothing, "", Nothing, "", Nothing)
                    Else
                        MessageBox.Show("获取补偿信息失败:" & vbCrLf & strResult, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    End If
                Else
                    MessageBox.Show("无此流水号的处方信息。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Looks up the card number in one of three ways chosen by cboYLZH. Index 0 lists family
    ''' members. Indexes 1 and 2 exchange the entered number for a new card number through
    ''' Get_New_Ylzh or Check_Ylzh_Bulsh, switch back to index 0 and ask the user to query again.
    ''' </summary>
    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        Try
            Call btnQD_Click(Nothing, Nothing)
            If txtYLZH.Text.Trim = "" Then
                MessageBox.Show("请先输入医疗证号再查询。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                txtYLZH.Focus()
                Return
            Else
                Select Case cboYLZH.SelectedIndex
                    Case 0
                        strResult = GsExecute.Execute_sql("Get_Member", Strings.Left(cboDQ.Text, 6) & "&" & txtYLZH.Text)
                        If Strings.Left(strResult, 1) = "0" Then
                            strSCCS = strResult.Split(";")
                            ' Members come as ';'-separated entries, each '/'-separated with the
                            ' serial first and the name last, and entries with an empty last part
                            ' are skipped: "0;1/A;2/B" gives rows (1, A) and (2, B). Clone gives a
                            ' fresh empty table, so the grid is rebound below.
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
                            MessageBox.Show(strResult, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
                        End If
                    Case 1
                        strResult = GsExecute.Execute_sql("Get_New_Ylzh", Strings.Left(cboDQ.Text, 6) & "&" & txtYLZH.Text)
                        If Strings.Left(strResult, 1) = "0" Then
                            strSCCS = strResult.Split(";")
                            cboYLZH.SelectedIndex = 0
                            txtYLZH.Text = strSCCS(1)
                            MessageBox.Show("获取新医疗证号成功，请再次点击查询获取家庭成员信息。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Else
                            MessageBox.Show(strResult, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
                        End If
                    Case 2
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
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Logs in only while GsExecute.blnLogin is False, so the calls before each remote action
    ''' repeat nothing once logged in.
    ''' </summary>
    Private Sub btnQD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQD.Click
        If GsExecute.blnLogin = False Then
            Call GsExecute.Login()
        End If
    End Sub


    ''' <summary>
    ''' Selects family member i, checks eligibility, then loads personal details and the category
    ''' list. The order matters: a failed check clears dtGRXX and returns, and trial and settlement
    ''' both refuse to run while dtGRXX is empty.
    ''' </summary>
    Private Sub GetGRXX(ByVal i As Integer)
        strGRXH = dgvJTCY.Item("序号", i).Value.ToString
        txtGRXH.Text = strGRXH
        strXM = dgvJTCY.Item("姓名", i).Value.ToString
        txtNHXM.Text = strXM
        strIn = Strings.Left(cboDQ.Text, 6) & "&" & txtYLZH.Text.Trim & "&" & strGRXH & "&" & GsExecute.strDEP_ID
        strResult = GsExecute.Update_Data_String("PROC_ZYBZ_NOTICE_CHECK", strIn)
        If Strings.Left(strResult, 1) = "0" Then
        Else
            Select Case Strings.Left(strResult, 1)
                Case "1"
                    MessageBox.Show("此病人在本院已经做过入院登记。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Case "2"
                    MessageBox.Show("此病人在其他医院已经做过入院登记：" & vbCrLf & strResult, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Case "3"
                    MessageBox.Show("程序异常：" & vbCrLf & strResult, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Case Else

                    MessageBox.Show(strResult, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            End Select
            dtGRXX.Clear()
            Exit Sub
        End If

        strIn = Strings.Left(cboDQ.Text, 6) & "&" & txtYLZH.Text.Trim & "&" & strGRXH
        strResult = GsExecute.Execute_sql("Get_Member_Information", strIn)
        '清空
        dtGRXX = dtGRXX.Clone()
        If Strings.Left(strResult, 1) = "0" Then
            strSCCS = strResult.Split(";")

            '新增列
            Dim sCol As String = "0;成员姓名;身份证号;性别;年龄;家庭地址;民族;当前家庭账户余额;上补时间;统筹余额;门诊个人累补;门诊家庭累补;出生日期"
            Dim sR() As String = sCol.Split(";")

            For i = 1 To UBound(strSCCS)
                dr = dtGRXX.NewRow
                dr("项目") = sR(i)
                dr("内容") = strSCCS(i)
                dtGRXX.Rows.Add(dr)
            Next
            dgvGRXX.DataSource = dtGRXX

            '获取补偿列表(S301_06)
            strResult = GsExecute.Execute_sql("Get_S301_06", Strings.Left(cboDQ.Text, 6))
            If Strings.Left(strResult, 1) = "0" Then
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
            dgvGRXX.DataSource = dtGRXX
            MessageBox.Show("失败找不到该人员信息：" & vbCrLf & strResult, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End If
        ' The member picker is hidden whether or not details were found.
        dgvJTCY.Visible = False
        txtJBMC.Focus()
    End Sub
    Private Sub dgvJTCY_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvJTCY.CellDoubleClick
        Try
            If dgvJTCY.RowCount > 1 Then
                Dim i As Integer = dgvJTCY.CurrentCell.RowIndex
                Call GetGRXX(i)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub dgvJTCY_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dgvJTCY.KeyPress
        Try
            If e.KeyChar = Chr(13) And dgvJTCY.RowCount > 1 Then
                ' On Enter the row above the current cell is used, as in the diagnosis picker.
                Dim i As Integer = dgvJTCY.CurrentCell.RowIndex - 1
                Call GetGRXX(i)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Stores the picked category code and name; the code is what UpData sends.
    ''' </summary>
    Private Sub GetBCLB(ByVal i As Integer)
        strBCBM = dgvBCLB.Item("编码", i).Value.ToString
        strBCMC = dgvBCLB.Item("名称", i).Value.ToString

        dgvBCLB.Visible = False

        txtKS.Focus()
    End Sub

    Private Sub dgvBCLB_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvBCLB.CellDoubleClick
        Try
            If dgvBCLB.RowCount > 1 Then
                Call GetBCLB(dgvBCLB.CurrentCell.RowIndex)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub dgvBCLB_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dgvBCLB.KeyPress
        Try
            If e.KeyChar = Chr(13) And dgvBCLB.RowCount > 1 Then
                Call GetBCLB(dgvBCLB.CurrentCell.RowIndex - 1)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Refills the sub-department list with the codes that start with the chosen two-character
    ''' code; the chosen code has its single quotes doubled before it goes into the SQL.
    ''' </summary>
    Private Sub cboYJKS_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboYJKS.SelectedIndexChanged
        Try
            If cboYJKS.Items.Count > 0 Then
                cboJZKS.DataSource = Nothing
                cboJZKS.DataSource = db.RunSelectSQL("SELECT [编码],[名称] FROM [NH_gs_zlks] WHERE LEFT([编码],2)='" & cboYJKS.SelectedValue.ToString().Replace("'", "''") & "'")
                cboJZKS.DisplayMember = "名称"
                cboJZKS.ValueMember = "编码"
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the card through the page hosted in WebBrowser1. It clicks the page's btnRead element,
    ''' takes the cardNum element's value as the card string, and exchanges it for a card number
    ''' with the same Check_Ylzh_Bulsh call as index 2 of btnFind_Click. Document is held as Object,
    ''' so these calls are late-bound, and a missing element surfaces as an exception shown by the
    ''' Catch.
    ''' </summary>
    Private Sub btnRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead.Click
        Try
            '首先加载网页文件D:\ReadCard.htm
            Dim ele As HtmlElement
            Dim doc As Object = WebBrowser1.Document
            ele = doc.GetElementById("btnRead")
            ele.DomElement.Click()
            txtJM.Text = doc.GetElementById("cardNum").GetAttribute("value")

            If txtJM.Text <> "" Then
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
