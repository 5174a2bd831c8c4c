' Looks up outpatient prescriptions by flow number or card number, checks each charge line against
' the rural cooperative medical scheme catalogues, and prints a settlement slip. btnCX_Click is
' the core path. It merges the drug lines and the service lines for one flow number into dtTEMP,
' tags each line with an invoice category and a covered flag, then appends it to dtMX, which
' accumulates prescriptions across lookups and feeds the grids and totals. The shared strFrom mode
' decides whether the form loads Database.strLSH on its own when shown. Printing renders the
' report to EMF streams in m_streams, which PrintPage then consumes one page per call.
Imports Microsoft.Reporting.WinForms
Imports System.IO
Imports System.Drawing.Printing
Imports System.Drawing.Imaging
Imports System.Globalization

Public Class FrmMZBX
    ''' <summary>
    ''' The only uses of this table and dtRequest in this class are the item/value columns added on
    ''' load.
    ''' </summary>
    Dim dtRePly As New DataTable
    Dim dtRequest As New DataTable
    ''' <summary>
    ''' Holds one row per invoice category for covered lines. It is rebuilt on every successful
    ''' lookup, and dtFYB does the same for uncovered lines.
    ''' </summary>
    Dim dtYB As New DataTable
    Dim dtFYB As New DataTable
    Dim dr As DataRow
    Dim db As New Database
    Dim SqlCon As New SqlClient.SqlConnection(Database.sConn)
    Dim dv As New DataView
    Dim dvGH As New DataView
    Dim dt As New DataTable
    Dim dtMZDB As New DataTable
    ''' <summary>
    ''' Accumulates the charge lines of every prescription added so far and is bound to dgvMX. Its
    ''' columns are copied from the first lookup's dtTEMP and are never reset.
    ''' </summary>
    Dim dtMX As New DataTable
    ''' <summary>
    ''' Holds only the lines of the flow number currently being looked up, before they are checked
    ''' and imported into dtMX.
    ''' </summary>
    Dim dtTEMP As New DataTable
    Dim dvMX As New DataView
    Dim dvLSH As New DataView
    Dim dv1 As New DataView
    Dim dt1 As New DataTable
    ''' <summary>
    ''' Acts as a mode switch. When it holds "即时报销", the form loads Database.strLSH on show and uses
    ''' the flow number itself as the invoice number. Any other value makes the form prefill a
    ''' year-month prefix and read the invoice number from 门诊发票使用表.
    ''' </summary>
    Public Shared strFrom As String = "即时报销"
    Private Sub FrmYBBX_DR_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            dtMZDB.Columns.Add("编码")
            dtMZDB.Columns.Add("名称")

            dtRePly.Columns.Add("item")
            dtRePly.Columns.Add("value")

            dtRequest.Columns.Add("item")
            dtRequest.Columns.Add("value")

            dtYB.Columns.Add("项目")
            ' The amount columns are typed Decimal so the per-category sums assigned in
            ' btnCX_Click are stored as numbers.
            dtYB.Columns.Add("金额", Type.GetType("System.Decimal"))

            dtFYB.Columns.Add("项目")
            dtFYB.Columns.Add("金额", Type.GetType("System.Decimal"))

            cboYLLB.SelectedIndex = 0

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Recomputes the subtotal for the flow number of the current grid row and the grand total over
    ''' all of dtMX. For example, flows totalling 30.00 and 20.00, with the cursor on the second,
    ''' give 20.00 and 50.00.
    ''' </summary>
    Private Sub GetHJ()
        If dtMX.Rows.Count > 0 Then
            ' When the current row's flow number equals the text box, both branches filter on the
            ' same value. Either way, the subtotal follows the current grid row.
            If dgvMX.Item("流水号", dgvMX.CurrentCell.RowIndex).Value.ToString = txtLSH.Text.Trim Then
                txtJE.Text = Format(dtMX.Compute("SUM(金额)", "流水号='" & txtLSH.Text.Trim & "'"), Database.strDec)
            Else
                txtJE.Text = Format(dtMX.Compute("SUM(金额)", "流水号='" & dgvMX.Item("流水号", dgvMX.CurrentCell.RowIndex).Value.ToString & "'"), Database.strDec)
            End If
            txtZJE.Text = Format(dtMX.Compute("SUM(金额)", ""), Database.strDec)
        End If
    End Sub
    ''' <summary>
    ''' Either branch leaves dtMX unchanged on every early exit, because rows are imported into it
    ''' only after all checks pass.
    ''' </summary>
    Private Sub btnCX_Click(sender As System.Object, e As System.EventArgs) Handles btnCX.Click
        Try
            If txtLSH.Text <> "" Then
                dtTEMP.Clear()

                ' Drug lines (收费类别 '1') are joined to the drug dictionary on category plus code.
                ' The quantity shown is 付数 times 数量.
                dvMX = db.RunSelectSQL("SELECT A.日期,A.交款人 AS 姓名,B.药品名称 AS 项目名称,B.规格,B.产地,B.药房单位 AS 单位,A.付数,A.付数 * A.数量 AS 数量,A.价格 AS 单价,A.金额,A.收费项目,A.科室,A.医生,A.流水号,A.ghno,A.收费类别,'' AS 费用类别,'' AS 农合项目,B.农合代码,A.jzbh AS 农合挂号,A.ybjsh AS 农合登记号,A.ID  FROM [门诊收费记录表] AS A,药典编码表 AS B WHERE (A.收费项目)=(B.药品类别 + B.药品编码) AND A.流水号='" & txtLSH.Text.Trim.Replace("'", "''") & "' AND 收费类别='1'  ORDER BY A.id")
                dtTEMP = dvMX.Table
                ' Service lines (收费类别 '2') are joined to the fee item table. Merge matches columns
                ' by name, so the different column order of the two queries does not matter.
                dvMX = db.RunSelectSQL("SELECT A.日期,A.交款人 AS 姓名,B.名称 AS 项目名称,B.gg AS 规格,B.dw AS 单位,A.付数,A.付数 * A.数量 AS 数量,A.价格 AS 单价,A.金额,A.收费项目,A.科室,A.医生,A.流水号,A.ghno,A.收费类别,'' AS 费用类别,'' AS 农合项目,B.农合代码,A.ID,A.jzbh AS 农合挂号,A.ybjsh AS 农合登记号 FROM [门诊收费记录表] AS A,收费项目表 AS B WHERE A.收费项目=B.编码 AND A.流水号='" & txtLSH.Text.Trim.Replace("'", "''") & "' AND 收费类别='2' ORDER BY A.id")
                dtTEMP.Merge(dvMX.Table)
                If dtTEMP.Rows.Count > 0 Then
                    Dim dr As DataRow
                    Dim dv1 As New DataView '中间表
                    Dim dvDoctor As New DataView
                    dvDoctor = db.RunSelectSQL("SELECT 编码,名称 FROM [科室医生表] WHERE [类别]='2' ")
                    Dim strError As Boolean = False
                    Dim strMsg As String = "下列项目未找到中心编码:" & vbCrLf
                    Dim strDoctor As String

                    ' Each line's 农合代码 is looked up in the drug catalogue or the service
                    ' catalogue, depending on its charge type. A match fills 费用类别 and 农合项目. A miss
                    ' appends the line's code and name to a warning that is shown only after the
                    ' lines are loaded.
                    For i As Integer = 0 To dtTEMP.Rows.Count - 1
                        If dtTEMP.Rows(i)("收费类别").ToString = "1" Then
                            dv1 = db.RunSelectSQL("SELECT A.是否农合项目,B.发票名称 FROM [nh_yp] AS A,[nh_fp] AS B WHERE A.发票类别=B.发票编码 AND A.目录编号='" & dtTEMP.Rows(i)("农合代码").ToString & "'")
                            If dv1.Count > 0 Then
                                dr = dtTEMP.Rows(i)
                                dr.BeginEdit()
                                dr("费用类别") = dv1.Item(0)("发票名称").ToString
                                dr("农合项目") = dv1.Item(0)("是否农合项目").ToString
                                dr.EndEdit()
                            Else
                                strError = True
                                strMsg &= dtTEMP.Rows(i)("收费项目").ToString & dtTEMP.Rows(i)("项目名称").ToString & vbCrLf
                            End If
                        Else
                            dv1 = db.RunSelectSQL("SELECT A.是否农合项目,B.发票名称 FROM [nh_zl] AS A,[nh_fp] AS B WHERE A.发票类别=B.发票编码 AND A.目录编号='" & dtTEMP.Rows(i)("农合代码").ToString & "'")
                            If dv1.Count > 0 Then
                                dr = dtTEMP.Rows(i)
                                dr.BeginEdit()
                                dr("费用类别") = dv1.Item(0)("发票名称").ToString
                                dr("农合项目") = dv1.Item(0)("是否农合项目").ToString
                                dr.EndEdit()
                            Else
                                strError = True
                                strMsg &= dtTEMP.Rows(i)("收费项目").ToString & dtTEMP.Rows(i)("项目名称").ToString & vbCrLf
                            End If
                        End If
                        ' MAX over 名称 returns DBNull when no doctor has this code, and its string
                        ' form is empty. In that case the stored code is kept rather than replaced
                        ' by a name.
                        strDoctor = dvDoctor.Table.Compute("MAX(名称)", "编码='" & dtTEMP.Rows(i)("医生").ToString & "'").ToString
                        If strDoctor <> "" Then
                            dr = dtTEMP.Rows(i)
                            dr.BeginEdit()
                            dr("医生") = strDoctor
                            dr.EndEdit()
                        End If

                    Next

                    ' In any mode other than 即时报销, the highest invoice number recorded for this
                    ' flow number is used. A blank field means none exists.
                    If strFrom = "即时报销" Then
                        txtFPH.Text = txtLSH.Text
                    Else
                        dvGH = db.RunSelectSQL("SELECT TOP 1 [发票号] FROM [门诊发票使用表] WHERE [流水号]='" & txtLSH.Text.Replace("'", "''") & "' ORDER BY 发票号 DESC ")
                        If dvGH.Count > 0 Then
                            txtFPH.Text = dvGH.Item(0)("发票号").ToString
                        Else
                            txtFPH.Text = ""
                        End If
                    End If

                    ' Only the first line's registration number is checked, which is enough to ask
                    ' for confirmation once per prescription.
                    If dtTEMP.Rows(0)("农合登记号").ToString <> "" Then
                        If MessageBox.Show("此处方存在农合登记号，可能已经报销。" & vbCr & vbCr & "是否继续？", Database.strDialog, MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button2) <> Windows.Forms.DialogResult.Yes Then
                            txtLSH.Focus()
                            Exit Sub
                        End If
                    End If

                    ' The schema is taken once from the first lookup. Later lookups import into
                    ' these columns, and after a clear the columns remain.
                    If dtMX.Columns.Count = 0 Then
                        dtMX = dtTEMP.Clone
                    End If

                    ' Rejects a flow number already in the grid, and a patient name that differs
                    ' from any loaded row. Together these keep dtMX to one patient with no
                    ' repeated prescription.
                    For i As Integer = 0 To dgvMX.RowCount - 1
                        If dgvMX.Item("流水号", i).Value.ToString = dtTEMP.Rows(0)("流水号").ToString Then
                            MessageBox.Show("此流水号的处方记录已经添加。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                            txtLSH.Focus()
                            Exit Sub
                        End If
                        If dgvMX.Item("姓名", i).Value.ToString <> dtTEMP.Rows(0)("姓名").ToString Then
                            MessageBox.Show("此流水号的病人姓名与已存在的记录不一致。" & vbCr & vbCr & _
                                            dgvMX.Item("姓名", i).Value.ToString & " —— " & dtTEMP.Rows(0)("姓名").ToString, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                            txtLSH.Focus()
                            Exit Sub
                        End If
                    Next

                    ' The merged rows are re-sorted by ID, so drug IDs 5 and 9 and service ID 7
                    ' are imported as 5, 7, 9.
                    Dim drs() As DataRow = dtTEMP.Select("", "ID asc")
                    Dim dtTemp1 As DataTable = dtTEMP.Clone
                    dtTemp1.Clear()
                    For Each dr1 As DataRow In drs
                        dtMX.ImportRow(dr1)
                    Next

                    dgvMX.DataSource = dtMX

                    txtJE.Text = Format(dtMX.Compute("SUM(金额)", "流水号='" & txtLSH.Text.Trim & "'"), Database.strDec)
                    txtZJE.Text = Format(dtMX.Compute("SUM(金额)", ""), Database.strDec)

                    ' The date, the registration numbers and the department are read from grid row
                    ' 0, which is the first prescription loaded, not the one just added.
                    dtpDate.Value = CDate(dgvMX.Item("日期", 0).Value)

                    txtGHLSH.Text = dgvMX.Item("农合挂号", 0).Value.ToString
                    txtDJLSH.Text = dgvMX.Item("农合登记号", 0).Value.ToString

                    ' Department codes are resolved through 科室医生表 with 类别 '1'. If no name is
                    ' found, the raw code is shown.
                    dv1 = db.RunSelectSQL("SELECT 名称 FROM 科室医生表 WHERE 类别='1' AND 编码='" & dgvMX.Item("科室", 0).Value.ToString & "'")
                    If dv1.Count > 0 Then
                        txtKS.Text = dv1.Item(0)("名称").ToString
                    Else
                        txtKS.Text = dgvMX.Item("科室", 0).Value.ToString
                    End If


                    Dim dvBase As New DataView
                    Dim dtBase As New DataTable


                    ' Builds the covered (dtYB) and uncovered (dtFYB) groups afresh over every
                    ' prescription loaded so far, one row per invoice category. Compute returns
                    ' DBNull when no line matches, so categories with no lines are left out. For
                    ' example, two covered lines of 12.50 and 7.50 in one category give a single
                    ' dtYB row of 20.00.
                    dvBase = db.RunSelectSQL("SELECT [发票编码],[发票名称] FROM [nh_fp]")
                    If dvBase.Count > 0 Then

                        ' The grouping works on a copy of dtMX, so it covers every prescription
                        ' loaded so far, not only this lookup.
                        dtBase = dtMX.Copy
                        ' Clone gives empty tables with the same columns, discarding the previous
                        ' group rows before they are rebuilt.
                        dtYB = dtYB.Clone() : dtFYB = dtFYB.Clone()
                        For i As Integer = 0 To dvBase.Count - 1
                            ' 农合项目 is compared with the literal values '是' and '否'. Lines with any
                            ' other value fall into neither group.
                            If dtBase.Compute("SUM(金额)", "费用类别='" & dvBase.Item(i)("发票名称").ToString & "' AND 农合项目='是'") IsNot DBNull.Value Then
                                dr = dtYB.NewRow
                                dr("项目") = dvBase.Item(i)("发票名称").ToString
                                dr("金额") = dtBase.Compute("SUM(金额)", "费用类别='" & dvBase.Item(i)("发票名称").ToString & "' AND 农合项目='是'")
                                dtYB.Rows.Add(dr)
                            End If
                        Next
                        dgvYB.DataSource = dtYB

                        For i As Integer = 0 To dvBase.Count - 1
                            If dtBase.Compute("SUM(金额)", "费用类别='" & dvBase.Item(i)("发票名称").ToString & "' AND 农合项目='否'") IsNot DBNull.Value Then
                                dr = dtFYB.NewRow
                                dr("项目") = dvBase.Item(i)("发票名称").ToString
                                dr("金额") = dtBase.Compute("SUM(金额)", "费用类别='" & dvBase.Item(i)("发票名称").ToString & "' AND 农合项目='否'")
                                dtFYB.Rows.Add(dr)
                            End If
                        Next
                        dgvFYB.DataSource = dtFYB
                    End If

                    If strError Then
                        MessageBox.Show(strMsg, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    End If

                    txtKH.Focus()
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

    Private Sub txtLSH_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtLSH.KeyPress
        Try
            If e.KeyChar = Chr(13) Then
                ' A 16- or 14-character entry is treated as a flow number and loaded directly. Any
                ' other length is treated as a card number (icno). That card's unregistered
                ' charges, those with an empty jzbh, are listed grouped by flow number for the
                ' user to pick.
                If (txtLSH.Text.Length = 16) Or (txtLSH.Text.Length = 14) Then
                    btnCX_Click(Nothing, Nothing)
                Else
                    dvLSH = db.RunSelectSQL("SELECT MAX(日期) AS 日期,MAX(交款人) AS 姓名,MAX(流水号) AS 流水号,SUM(金额) AS 金额 FROM 门诊收费记录表 WHERE icno='" & txtLSH.Text.Replace("'", "''") & "' AND (jzbh is null OR jzbh='') GROUP BY 流水号")
                    If dvLSH.Count > 0 Then
                        dgvLSH.DataSource = dvLSH
                        dgvLSH.Visible = True
                        dgvLSH.Focus()
                    Else
                        txtLSH.Clear()
                        txtLSH.Focus()
                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub dgvMX_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles dgvMX.RowPostPaint
        Using b As New SolidBrush(dgvMX.RowHeadersDefaultCellStyle.ForeColor)
            ' The row index plus one is drawn in the row header, so row 0 shows as 1.
            e.Graphics.DrawString(e.RowIndex + 1.ToString(System.Globalization.CultureInfo.CurrentUICulture), dgvMX.DefaultCellStyle.Font, b, e.RowBounds.Location.X + 15, e.RowBounds.Location.Y + 4)
        End Using
    End Sub

    Private Sub FrmYBBX_SD_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        Try
            ' In 即时报销 mode the prescription is loaded at once. Otherwise the field is prefilled
            ' with a six-digit year-month prefix and the caret is placed after it, so only the
            ' rest needs typing.
            If strFrom = "即时报销" Then
                txtLSH.Text = Database.strLSH
                btnCX_Click(Nothing, Nothing)
            Else
                txtLSH.Text = Format(Now, "yyyyMM")
                txtLSH.SelectionStart = 7
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub tsbDel_Click(sender As System.Object, e As System.EventArgs) Handles tsbDel.Click
        Try
            ' At least two grid rows must exist before deleting. The DataRow behind the current
            ' grid row is removed from dtMX and the totals are recomputed. The covered and
            ' uncovered category grids are only rebuilt on the next lookup.
            If dgvMX.RowCount > 1 Then
                Dim Index As Integer = dgvMX.CurrentCell.RowIndex
                dtMX.Rows.Remove(CType(dgvMX.Rows(Index).DataBoundItem, DataRowView).Row)
                GetHJ()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub tsbClear_Click(sender As System.Object, e As System.EventArgs) Handles tsbClear.Click
        Try
            ' Clearing dtMX empties the bound grid but keeps its columns. The totals and the card
            ' number are reset to match.
            If dgvMX.RowCount > 0 Then
                dtMX.Clear()
                txtJE.Text = "0.00"
                txtZJE.Text = "0.00"
                txtKH.Text = ""
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnGH_Click(sender As System.Object, e As System.EventArgs) Handles btnGH.Click
        Try
            ' Checks in order: card number present, disease entered when medical category index 1
            ' is selected, and at least one prescription row loaded.
            If txtKH.Text = "" Then
                MessageBox.Show("请先录入医疗卡号。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                txtKH.Focus()
                Exit Sub
            End If
            If cboYLLB.SelectedIndex = 1 Then
                If txtJBBM.Text = "" Then
                    MessageBox.Show("请录入病种信息。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    txtJBBM.Focus()
                    Exit Sub
                End If
            End If
            If dgvMX.RowCount > 0 Then

            Else
                MessageBox.Show("请先录入处方信息后再挂号。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                txtLSH.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnMZSF_Click(sender As System.Object, e As System.EventArgs) Handles btnMZSF.Click
        Try
            ' Applies the same card and disease checks as registration, then requires both a flow
            ' number and loaded rows.
            If txtKH.Text = "" Then
                MessageBox.Show("请先录入医疗卡号。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                txtKH.Focus()
                Exit Sub
            End If
            If cboYLLB.SelectedIndex = 1 Then
                If txtJBBM.Text = "" Then
                    MessageBox.Show("请录入病种信息。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    txtJBBM.Focus()
                    Exit Sub
                End If
            End If
            If (txtLSH.Text <> "") And (dgvMX.RowCount > 0) Then

            Else
                MessageBox.Show("处方信息为空，不能收费。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                txtLSH.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnGHCX_Click(sender As System.Object, e As System.EventArgs) Handles btnGHCX.Click
        Try
            ' Validates only that a card number has been entered.
            If txtKH.Text = "" Then
                MessageBox.Show("请先录入医疗卡号。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                txtKH.Focus()
                Exit Sub
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Resets the tables and all result fields to zero or blank, refills the year-month prefix of
    ''' the flow number, and places the caret after its six characters.
    ''' </summary>
    Private Sub Clear()
        dt.Clear()
        dtMX.Clear()
        dtTEMP.Clear()
        txtLSH.Text = Format(Now, "yyyyMM")
        txtName.Text = ""
        txtFPH.Text = ""
        txtKS.Text = ""
        txtXB.Text = ""
        txtJE.Text = 0
        txtZJE.Text = 0
        txtJJ.Text = 0
        txtMZJZ.Text = 0
        txtJSJZ.Text = 0
        txtZH.Text = 0
        txtXJ.Text = 0
        cboYLLB.SelectedIndex = 0
        txtState.Text = 0
        txtKH.Text = ""

        txtDWMC.Text = ""
        txtLSH.Focus()
        txtLSH.SelectionStart = 6

    End Sub

    Private Sub btnSFCX_Click(sender As System.Object, e As System.EventArgs) Handles btnSFCX.Click
        Try
            ' Validates only that a card number has been entered.
            If txtKH.Text = "" Then
                MessageBox.Show("请先录入医疗卡号。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                txtKH.Focus()
                Exit Sub
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnJB_Click(sender As System.Object, e As System.EventArgs) Handles btnJB.Click
        Try
            ' Searches disease names by substring of the pinyin code typed in txtJBBM. When
            ' nothing matches, the popup is hidden and the previously chosen code in strJBBM is
            ' cleared.
            dv = db.RunSelectSQL("SELECT 病种编码,病种名称 FROM [nh_bz] WHERE 拼音码 LIKE '%" & txtJBBM.Text.Replace("'", "''") & "%'")
            If dv.Count > 0 Then
                dgvJB.DataSource = dv.Table
                dgvJB.Visible = True
                dgvJB.Focus()
            Else
                dgvJB.Visible = False
                strJBBM = ""
                txtJBBM.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Holds the disease code chosen from dgvJB, while txtJBBM shows the disease name instead.
    ''' </summary>
    Dim strJBBM As String

    ''' <summary>
    ''' Copies the chosen row's code and name, closes the popup and moves focus to the register
    ''' button.
    ''' </summary>
    Private Sub GetJB(i As Integer)
        strJBBM = dgvJB.Item("病种编码", i).Value.ToString
        txtJBBM.Text = dgvJB.Item("病种名称", i).Value.ToString
        dgvJB.Visible = False
        btnGH.Focus()
    End Sub

    Private Sub dgvJB_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvJB.CellDoubleClick
        Try
            ' Double-clicking uses the current row, and needs at least two grid rows.
            If dgvJB.RowCount > 1 Then
                Dim Index As Integer = dgvJB.CurrentCell.RowIndex
                GetJB(Index)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub dgvJB_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dgvJB.KeyPress
        Try
            If e.KeyChar = Chr(13) Then
                If dgvJB.RowCount > 1 Then
                    ' On Enter, the row one above the current cell is taken, unlike the
                    ' double-click path, which uses the current row.
                    Dim Index As Integer = dgvJB.CurrentCell.RowIndex - 1
                    GetJB(Index)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Hides the popup whenever it loses focus, so it disappears once the user moves elsewhere.
    ''' </summary>
    Private Sub dgvJB_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvJB.LostFocus
        dgvJB.Visible = False
    End Sub

    Private Sub txtZD_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtJBBM.KeyPress
        ' Enter in the disease box runs the same search as the button.
        If e.KeyChar = Chr(13) Then
            btnJB_Click(Nothing, Nothing)
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private m_currentPageIndex As Integer
    Private m_streams As IList(Of Stream)
    ' Routine to provide to the report renderer, in order to
    ' save an image for each page of the report.
    Private Function CreateStream(ByVal name As String, _
      ByVal fileNameExtension As String, _
      ByVal encoding As System.Text.Encoding, _
      ByVal mimeType As String, _
      ByVal willSeek As Boolean) As Stream
        ' Each stream the renderer asks for becomes a file, named from the renderer's name and
        ' extension, two directories above the working directory. It is kept open in m_streams so
        ' PrintPage can read it. btnPrint_Click closes them after printing.
        Dim stream As Stream = New FileStream("..\..\" & name & "." & fileNameExtension, FileMode.Create, FileAccess.ReadWrite, FileShare.ReadWrite)
        m_streams.Add(stream)
        Return stream
    End Function

    Private Sub Export(ByVal report As LocalReport)
        ' Page size and the right and bottom margins come from Database values in centimetres, so
        ' dbWidth and dbHeight must be set before this runs.
        Dim deviceInfo As String = "<DeviceInfo>" & _
                "  <OutputFormat>EMF</OutputFormat>" & _
                "  <PageWidth>" & Database.dbWidth.ToString & "cm</PageWidth>" & _
                "  <PageHeight>" & Database.dbHeight.ToString & "cm</PageHeight>" & _
                "  <MarginTop>0cm</MarginTop>" & _
                "  <MarginLeft>0cm</MarginLeft>" & _
                "  <MarginRight>" & Database.dbRight.ToString & "cm</MarginRight>" & _
                "  <MarginBottom>" & Database.dbBottom.ToString & "cm</MarginBottom>" & _
                "</DeviceInfo>"
        Dim warnings As Warning() = Nothing
        m_streams = New List(Of Stream)()
        ' Rendering to "Image" with EMF output produces one stream per page through CreateStream.
        ' The streams are rewound afterwards so each Metafile reads from the start.
        report.Render("Image", deviceInfo, AddressOf CreateStream, warnings)
        For Each stream As Stream In m_streams
            stream.Position = 0
        Next
    End Sub

    ''' <summary>
    ''' Draws one page per call, scaled to the page bounds, and asks for more pages until every
    ''' stream has been used. This relies on m_currentPageIndex starting at 0, which btnPrint_Click
    ''' resets after each print.
    ''' </summary>
    Private Sub PrintPage(ByVal sender As Object, ByVal ev As PrintPageEventArgs)
        Using pageImage As New Metafile(m_streams(m_currentPageIndex))
            ev.Graphics.DrawImage(pageImage, ev.PageBounds)
        End Using
        m_currentPageIndex += 1
        ev.HasMorePages = (m_currentPageIndex < m_streams.Count)
    End Sub
    Private Sub Print()
        Dim ps As New Printing.PrinterSettings
        ' The default printer's name is taken and reused. If it is invalid, the method writes a
        ' console message and returns without printing.
        Dim m_sPrinterName As String = ps.PrinterName
        If m_streams Is Nothing Or m_streams.Count = 0 Then
            Return
        End If
        Dim printDoc As New PrintDocument()

        '设置纸张信息 
        Dim ps_ As New PaperSize

        ' 单位为英寸和厘米的转换:1厘米=0.393701英寸,1英寸=2.54厘米
        Database.IngPaperWidth = Database.dbWidth * 39.37 '1公分
        ' PaperSize is measured in hundredths of an inch, so centimetres are multiplied by 39.37.
        ' For example, 24.1 cm gives about 948.8, roughly 9.49 inches.
        Database.IngPaperHeight = Database.dbHeight * 39.37 '1公分

        ps_.Width = Database.IngPaperWidth
        ps_.Height = Database.IngPaperHeight
        printDoc.DefaultPageSettings.PaperSize = ps_
        '设置上边距
        printDoc.DefaultPageSettings.Margins.Top = Database.dbTop
        '设置左边距
        printDoc.DefaultPageSettings.Margins.Left = Database.dbLeft


        printDoc.PrinterSettings.PrinterName = m_sPrinterName
        printDoc.DocumentName = "打印文档"
        If Not printDoc.PrinterSettings.IsValid Then
            Dim msg = String.Format("Can't find printer ""{0}"".", m_sPrinterName)
            Console.WriteLine(msg)
            Return
        End If
        AddHandler printDoc.PrintPage, AddressOf PrintPage
        ' Print the report pages
        printDoc.Print()
    End Sub

    Private Sub btnPrint_Click(sender As System.Object, e As System.EventArgs) Handles btnPrint.Click
        Dim p1 As ReportParameter
        Try
            ' Only the first unvoided settlement row (zt '0') for this flow number is printed. If
            ' there is none, nothing happens.
            dv = db.RunSelectSQL("SELECT * FROM [yb_jsxx_fx] WHERE c10='" & txtLSH.Text.Replace("'", "''") & "' AND zt='0' ")
            If dv.Count > 0 Then
                Dim localReport As New LocalReport()
                localReport.ReportPath = Application.StartupPath & "\Reports\RptFXJSD.rdlc"

                ' Each parameter is set with its own call, one name per report field. bxje reuses
                ' c6, the same column as tczf.
                p1 = New ReportParameter("jbdw", Database.StrDW)
                localReport.SetParameters(New ReportParameter() {p1})

                p1 = New ReportParameter("xqbm", dv.Item(0)("xqbm").ToString)
                localReport.SetParameters(New ReportParameter() {p1})

                p1 = New ReportParameter("lsh", txtLSH.Text)
                localReport.SetParameters(New ReportParameter() {p1})

                p1 = New ReportParameter("xm", dv.Item(0)("xm").ToString)
                localReport.SetParameters(New ReportParameter() {p1})
                p1 = New ReportParameter("xb", dv.Item(0)("xb").ToString)
                localReport.SetParameters(New ReportParameter() {p1})

                p1 = New ReportParameter("csrq", dv.Item(0)("csrq").ToString)
                localReport.SetParameters(New ReportParameter() {p1})

                p1 = New ReportParameter("sfzh", dv.Item(0)("sfzh").ToString)
                localReport.SetParameters(New ReportParameter() {p1})

                p1 = New ReportParameter("yllb", dv.Item(0)("c12").ToString)
                localReport.SetParameters(New ReportParameter() {p1})

                p1 = New ReportParameter("qfbz", dv.Item(0)("c26").ToString)
                localReport.SetParameters(New ReportParameter() {p1})

                p1 = New ReportParameter("jzyy", dv.Item(0)("c9").ToString)
                localReport.SetParameters(New ReportParameter() {p1})

                p1 = New ReportParameter("zylf", dv.Item(0)("c1").ToString)
                localReport.SetParameters(New ReportParameter() {p1})

                p1 = New ReportParameter("grzfei", dv.Item(0)("c2").ToString)
                localReport.SetParameters(New ReportParameter() {p1})
                p1 = New ReportParameter("ylzl", dv.Item(0)("c3").ToString)
                localReport.SetParameters(New ReportParameter() {p1})

                p1 = New ReportParameter("grzf", dv.Item(0)("c5").ToString)
                localReport.SetParameters(New ReportParameter() {p1})

                p1 = New ReportParameter("tczf", dv.Item(0)("c6").ToString)
                localReport.SetParameters(New ReportParameter() {p1})

                p1 = New ReportParameter("zhzc", dv.Item(0)("c7").ToString)
                localReport.SetParameters(New ReportParameter() {p1})

                p1 = New ReportParameter("xjzf", dv.Item(0)("c8").ToString)
                localReport.SetParameters(New ReportParameter() {p1})
                p1 = New ReportParameter("dbmz", dv.Item(0)("c28").ToString)
                localReport.SetParameters(New ReportParameter() {p1})

                p1 = New ReportParameter("dbec", dv.Item(0)("c29").ToString)
                localReport.SetParameters(New ReportParameter() {p1})

                p1 = New ReportParameter("dbbz", dv.Item(0)("c15").ToString)
                localReport.SetParameters(New ReportParameter() {p1})
                p1 = New ReportParameter("gwybz", dv.Item(0)("c16").ToString)
                localReport.SetParameters(New ReportParameter() {p1})

                p1 = New ReportParameter("yycd", dv.Item(0)("c30").ToString)
                localReport.SetParameters(New ReportParameter() {p1})

                p1 = New ReportParameter("sytc", dv.Item(0)("c37").ToString)
                localReport.SetParameters(New ReportParameter() {p1})

                p1 = New ReportParameter("jmdb", dv.Item(0)("c38").ToString)
                localReport.SetParameters(New ReportParameter() {p1})

                p1 = New ReportParameter("jsrq", dv.Item(0)("rq").ToString)
                localReport.SetParameters(New ReportParameter() {p1})

                p1 = New ReportParameter("bxje", dv.Item(0)("c6").ToString)
                localReport.SetParameters(New ReportParameter() {p1})

                p1 = New ReportParameter("czy", Database.strUser)
                localReport.SetParameters(New ReportParameter() {p1})


                ' The slip size is fixed here before Export, because Export and Print read these
                ' shared values.
                Database.dbWidth = 24.1 '报表宽度
                Database.dbHeight = 9.31 '报表高度

                Export(localReport)
                ' 打印
                Print()
                ' The page index is reset and every page stream is closed, so the next print
                ' starts at page 0 with a fresh list.
                m_currentPageIndex = 0
                For Each stream As Stream In m_streams
                    stream.Close()
                Next

                localReport.Dispose()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Puts the chosen flow number in the box and runs the normal lookup, so all of btnCX_Click's
    ''' checks apply.
    ''' </summary>
    Private Sub GetLSH(i As Integer)
        txtLSH.Text = dgvLSH.Item("流水号", i).Value.ToString
        btnCX_Click(Nothing, Nothing)
    End Sub

    Private Sub dgvLSH_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvLSH.DoubleClick
        Try
            ' Double-clicking uses the current row, and needs at least two grid rows.
            If dgvLSH.RowCount > 1 Then
                Dim Index As Integer = dgvLSH.CurrentCell.RowIndex
                GetLSH(Index)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub dgvLSH_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dgvLSH.KeyPress
        Try
            If e.KeyChar = Chr(13) Then
                If dgvLSH.RowCount > 1 Then
                    ' On Enter, the row one above the current cell is taken, as in the disease
                    ' popup.
                    Dim Index As Integer = dgvLSH.CurrentCell.RowIndex - 1
                    GetLSH(Index)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Hides the flow-number list once it loses focus.
    ''' </summary>
    Private Sub dgvLSH_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvLSH.LostFocus
        dgvLSH.Visible = False
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs)
        Dim saveFileName As String
        saveFileName = Application.StartupPath & "\sfjk\request.txt"
        ' Writes three records to file number 1. Write and WriteLine quote strings and separate
        ' fields with commas, so each line reads like "Name1",1.
        FileOpen(1, saveFileName, OpenMode.Output)

        Dim name As String
        For i As Integer = 1 To 3
            name = "Name" & i
            Write(1, name)
            WriteLine(1, i)
        Next
        FileClose(1)
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs)
        Dim filepath As String = Application.StartupPath & "\sfjk\request.txt"
        If System.IO.File.Exists(filepath) Then
            ' The file is read with the system default code page. It is shown first as a whole and
            ' then one message per line.
            Dim fileString As String = System.IO.File.ReadAllText(filepath, System.Text.Encoding.Default)
            MsgBox(fileString)
            Dim fileStrings() As String = System.IO.File.ReadAllLines(filepath, System.Text.Encoding.Default)
            Using fsIn As FileStream = File.OpenRead(filepath)
                Using sr As New StreamReader(fsIn, System.Text.Encoding.Default)
                    Dim aline As String = ""

                    Do While Not sr.EndOfStream
                        aline = sr.ReadLine()
                        MsgBox(aline)
                    Loop
                End Using
            End Using
        Else
            MessageBox.Show("未找到文件：<" & filepath & ">", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Private Sub txtKH_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtKH.KeyPress
        ' Enter with a card number entered moves on to the disease field.
        If e.KeyChar = Chr(13) And txtKH.Text <> "" Then
            txtJBBM.Focus()
        End If
    End Sub
End Class
