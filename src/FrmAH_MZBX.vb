' Runs an outpatient reimbursement window. It loads the charge lines of one or more 流水号 values
' from the SQL text passed to db.RunSelectSQL into dtMX, and lets the operator pick an insured
' member and a diagnosis. It then drives an InpatientRedeemWebServiceImpPortClient through
' registration, detail upload, trial calculation, settlement, payment and the matching
' cancellations. Arguments sent to that client are mostly wrapped with ToBase64String, and reply
' fields are mostly read back with FromBase64String. txtClinicNo, set by registration, and
' strSettlementNo, set by settlement, are the shared keys that most later calls send, so
' registration has to happen before the other steps.
Imports System.Data.SqlClient
Imports System.Xml.XPath
Imports System.Runtime.InteropServices
Imports LorleZoInterface
Imports LySiDll.BLL
Imports NhInterface.Normerel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmAH_MZBX
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sits in Finally so the base form is disposed even if releasing the designer
            ' component container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Controls declared WithEvents so that the Handles clauses further down can attach their event
    ''' handlers.
    ''' </summary>
    Friend WithEvents txtIdeName As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents txtTel As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents txtFamilyAddress As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtAge As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents cboJZLX As System.Windows.Forms.ComboBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents cboLYZT As System.Windows.Forms.ComboBox
    Friend WithEvents btnHospInfo As System.Windows.Forms.Button
    Friend WithEvents txtCZZJ As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents btnZHYE As System.Windows.Forms.Button
    Friend WithEvents btnMZDF As System.Windows.Forms.Button
    Friend WithEvents btnQXDF As System.Windows.Forms.Button
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents cboBCLX As System.Windows.Forms.ComboBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents txtJCJE As System.Windows.Forms.TextBox
    Friend WithEvents btnDJCX As System.Windows.Forms.Button
    Friend WithEvents btnDJXG As System.Windows.Forms.Button
    Friend WithEvents btnQXDJ As System.Windows.Forms.Button
    Friend WithEvents btnMZFL As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtClinicNo As System.Windows.Forms.TextBox
    Friend WithEvents txtOut As System.Windows.Forms.TextBox
    Friend WithEvents btnBCLB As System.Windows.Forms.Button
    ''' <summary>
    ''' Pop-up list of the members returned by btnRead_Click. It is hidden again when a row is
    ''' picked through GetMember or when it loses focus.
    ''' </summary>
    Friend WithEvents dgvMember As System.Windows.Forms.DataGridView

    Dim db As New Database
    ''' <summary>
    ''' Built from Database.sConn when the form is constructed.
    ''' </summary>
    Dim SqlCon As New SqlConnection(Database.sConn)
    ''' <summary>
    ''' Receives the diagnosis search result in btnJB_Click, which binds its Table to dgvJB.
    ''' </summary>
    Dim dv As New DataView
    ''' <summary>
    ''' Holds the TOP 1 invoice-number lookup made in btnCX_Click.
    ''' </summary>
    Dim dvGH As New DataView
    Dim dt As New DataTable
    ''' <summary>
    ''' Accumulates the charge lines of every 流水号 added so far and is dgvInfo's data source. It
    ''' takes its columns once, from the first loaded batch, through Clone. GetHJ and the total
    ''' boxes sum it, and btnJS_Click scans its distinct 流水号 values.
    ''' </summary>
    Dim dtMX As New DataTable
    ''' <summary>
    ''' Scratch table for one lookup in btnCX_Click. It holds the two query results for the current
    ''' 流水号 before they are copied into dtMX.
    ''' </summary>
    Dim dtTEMP As New DataTable
    ''' <summary>
    ''' Data source of cboBCLX. Its 编码/名称 columns are created in Load and filled from
    ''' redeemTypeDownLoad in btnBCLB_Click.
    ''' </summary>
    Dim dtBCLB As New DataTable
    ''' <summary>
    ''' Data source of dgvMember. Its columns are created in Load, and btnRead_Click replaces it
    ''' with an empty Clone before each fill.
    ''' </summary>
    Dim dtMember As New DataTable
    Dim dvMX As New DataView
    Dim dv1 As New DataView
    Dim dt1 As New DataTable
    ''' <summary>
    ''' Settlement number. btnCX_Click takes it from the 补偿单号 of grid row 0, and a successful
    ''' btnJS_Click replaces it with the number the service returns. btnSHZT_Click and btnMZDF_Click
    ''' refuse to act while it is empty.
    ''' </summary>
    Dim strSettlementNo As String
    ''' <summary>
    ''' Single client created with the form and shared by every instance handler. The Shared
    ''' GetHospitalInfo creates its own instead.
    ''' </summary>
    Dim Nh As New Normerel.InpatientRedeemWebServiceImpPortClient

    Public Sub New()
        InitializeComponent()
    End Sub


    ''' <summary>
    ''' Builds only the in-memory column lists and the default combo selections. Data is fetched in
    ''' Shown, which fires after Load, so dtBCLB already has its columns when btnBCLB_Click adds
    ''' rows.
    ''' </summary>
    Private Sub FrmAH_MZBX_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            '创建补偿类别选择数据源
            dtBCLB.Columns.Add("编码")
            dtBCLB.Columns.Add("名称")
            '创建成员信息数据源
            dtMember.Columns.Add("成员编码")
            ' These column names are the keys btnRead_Click writes and GetMember reads back from
            ' the grid. Renaming one here without the others throws at run time, and the Catch
            ' handlers turn that into a message box.
            dtMember.Columns.Add("姓名")
            dtMember.Columns.Add("辖区编码")
            dtMember.Columns.Add("家庭编码")
            dtMember.Columns.Add("性别")
            dtMember.Columns.Add("身份证")
            dtMember.Columns.Add("年龄")
            dtMember.Columns.Add("出生日期")
            dtMember.Columns.Add("医疗证号")
            dtMember.Columns.Add("医疗卡号")
            dtMember.Columns.Add("家庭住址")
            dtMember.Columns.Add("电话号码")
            dtMember.Columns.Add("身份属性")
            '结算类型
            cboDJLX.SelectedIndex = 0
            '就诊类型
            cboJZLX.SelectedIndex = 0
            '补偿类型
            cboBCLX.SelectedIndex = 0
            '来源状态
            cboLYZT.SelectedIndex = 2

            dgvInfo.AlternatingRowsDefaultCellStyle.BackColor = Color.AliceBlue
            dgvMember.AlternatingRowsDefaultCellStyle.BackColor = Color.AliceBlue

        Catch ex As Exception
            MsgBox(FromBase64String(ex.Message))

        End Try


    End Sub

    ''' <summary>
    ''' 合计
    ''' </summary>
    Private Sub GetHJ()
        ' Recomputes the totals after a row removal. 金额 is summed for txtLSH's 流水号 when the
        ' current grid row belongs to it, otherwise for the current row's 流水号, and txtZFY gets the
        ' sum over all rows. Example: rows A 10.00, A 5.50 and B 3.00, with txtLSH = A and the
        ' cursor on an A row, give txtJE 15.50 and txtZFY 18.50. With dtMX empty both boxes keep
        ' their previous text.
        If dtMX.Rows.Count > 0 Then
            If dgvInfo.Item("流水号", dgvInfo.CurrentCell.RowIndex).Value.ToString = txtLSH.Text.Trim() Then

                txtJE.Text = Format(dtMX.Compute("SUM(金额)", "流水号='" & txtLSH.Text.Trim() & "'"), strDec)

            Else

                txtJE.Text = Format(dtMX.Compute("SUM(金额)", "流水号='" & dgvInfo.Item("流水号", dgvInfo.CurrentCell.RowIndex).Value.ToString() & "'"), strDec)

            End If
            txtZFY.Text = Format(dtMX.Compute("SUM(金额)", ""), strDec)
        End If
    End Sub

#Region "处方"

    ''' <summary>
    ''' 查询处方信息
    ''' </summary>
    Private Sub btnCX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCX.Click
        ' Loads one 流水号 and appends its lines to dtMX. It can be run repeatedly, so several
        ' prescriptions can be settled together, provided they are new 流水号 values carrying the
        ' same patient name.
        Try
            ' An empty box only returns focus; no query runs.
            If txtLSH.Text <> "" Then
                '清空临时数据
                dtTEMP.Clear()

                ''加载中药记录
                dvMX = db.RunSelectSQL("SELECT A.日期,A.交款人 AS 姓名,B.药品名称 AS 名称,B.规格,B.产地,B.药房单位 AS 单位,A.付数,A.付数 * A.数量 AS 数量,A.价格 AS 单价,A.金额,A.收费项目 AS 编码,(SELECT 外部编码 FROM [科室医生表] WHERE [类别] + [编码]='1' + A.[科室]) AS 科室,A.医生,(SELECT 名称 FROM [科室医生表] WHERE [类别] + [编码]='2' + A.[医生]) AS 医生名称,A.流水号,A.jzbh AS 就诊号,A.ybjsh AS 补偿单号,'' AS 项目类别,B.农合代码,'' AS 剂型,A.ID,A.sex AS mxid FROM [门诊收费记录表] AS A,药典编码表 AS B WHERE (A.收费项目)=(B.药品类别 + B.药品编码) AND A.流水号='" & Replace(txtLSH.Text.Trim, "'", "''") & "' AND 收费类别='1' ORDER BY A.id")
                ' dtTEMP now refers to the first query's table. Lines with 收费类别 '2', joined to
                ' 收费项目表, are merged into it next. Both SELECTs use the same aliases, so Merge
                ' lines the columns up. The mxid alias reads back the sex column, which
                ' btnMX_Click fills with each upload reply.
                dtTEMP = dvMX.Table
                ''加载医院项目记录
                dvMX = db.RunSelectSQL("SELECT A.日期,A.交款人 AS 姓名,B.名称 AS 名称,B.gg AS 规格,B.dw AS 单位,A.付数,A.付数 * A.数量 AS 数量,A.价格 AS 单价,A.金额,A.收费项目 AS 编码,(SELECT 外部编码 FROM [科室医生表] WHERE [类别] + [编码]='1' + A.[科室]) AS 科室,A.医生,(SELECT 名称 FROM [科室医生表] WHERE [类别] + [编码]='2' + A.[医生]) AS 医生名称,A.流水号,A.jzbh AS 就诊号,A.ybjsh AS 补偿单号,'' AS 项目类别,B.农合代码,'' AS 剂型,A.ID,A.sex AS mxid FROM [门诊收费记录表] AS A,收费项目表 AS B WHERE A.收费项目=B.编码 AND A.流水号='" & Replace(txtLSH.Text.Trim, "'", "''") & "' AND 收费类别='2' ORDER BY A.id")
                dtTEMP.Merge(dvMX.Table)

                ' Zero rows from both queries leads to the not-found message in the Else branch.
                If dtTEMP.Rows.Count > 0 Then
                    Dim drNew As DataRow
                    Dim dvZL As DataView
                    dvZL = New DataView
                    For i As Integer = 0 To dtTEMP.Rows.Count - 1
                        ' One lookup per line: the row's 农合代码 is matched against
                        ' nh_ah_ypzl.insureId. The first hit fills 项目类别 from classNo and 剂型 from
                        ' conf. Lines without a hit keep the empty strings set in the SELECT, and
                        ' btnMX_Click uploads them that way.
                        dvZL = db.RunSelectSQL("SELECT [classNo],[conf] FROM [nh_ah_ypzl] WHERE insureId='" & Replace(dtTEMP.Rows(i)("农合代码").ToString, "'", "''") & "'")
                        If dvZL.Count > 0 Then              '存在农合代码
                            drNew = dtTEMP.Rows(i)
                            drNew.BeginEdit()               '编辑开始
                            drNew("项目类别") = dvZL(0)("classNo").ToString              '存储数据 项目类别
                            drNew("剂型") = dvZL(0)("conf").ToString
                            drNew.EndEdit()                 '结束编辑

                        End If
                    Next

                    '查找发票号 补
                    dvGH = db.RunSelectSQL("SELECT TOP 1 [发票号] FROM [门诊发票使用表] WHERE [流水号]='" & Replace(txtLSH.Text, "'", "''") & "' ORDER BY 发票号 DESC ")
                    ' TOP 1 with ORDER BY 发票号 DESC yields the highest invoice number recorded for
                    ' this 流水号. No row clears the box.
                    If dvGH.Count > 0 Then
                        txtFPH.Text = dvGH(0)("发票号").ToString
                    Else
                        txtFPH.Text = ""
                    End If

                    ' Only the first row's 补偿单号 is checked. It is non-empty once btnJS_Click has
                    ' stored a settlement number for this 流水号. Button2 (No) is the default, so
                    ' pressing Enter abandons the load.
                    If dtTEMP.Rows(0)("补偿单号").ToString <> "" Then
                        If MessageBox.Show("此处方存在补偿单号，可能已经结算。" & vbCr & vbCr & "是否继续？", strDialog, MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                            '继续，不退出。
                        Else
                            txtLSH.Focus()
                            Exit Sub
                        End If
                    End If
                    ' dtMX takes its schema only once, from the first batch; later batches are
                    ' imported into that same schema.
                    If dtMX.Columns.Count = 0 Then
                        dtMX = dtTEMP.Clone()
                    End If

                    ' The loop stops at RowCount - 2, so the last grid row is not compared. Each
                    ' existing row is checked against the first new row: an equal 流水号 aborts as a
                    ' duplicate, and a different 姓名 aborts as a mismatch. This keeps all
                    ' accumulated lines under one name.
                    For i As Integer = 0 To dgvInfo.RowCount - 2
                        If dgvInfo.Item("流水号", i).Value.ToString = dtTEMP.Rows(0)("流水号").ToString Then
                            MessageBox.Show("此流水号的处方记录已经添加。", strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

                            txtLSH.Focus()
                            Exit Sub
                        Else
                            If dgvInfo.Item("姓名", i).Value.ToString <> dtTEMP.Rows(0)("姓名").ToString Then
                                MessageBox.Show("此流水号的病人姓名与已存在的记录不一致。" & vbCr & vbCr & dgvInfo.Item("姓名", i).Value.ToString & " —— " & dtTEMP.Rows(0)("姓名").ToString, strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                                txtLSH.Focus()
                                Exit Sub
                            End If
                        End If
                    Next

                    ' Select with sort "ID asc" returns a sorted array, and ImportRow copies each
                    ' of those rows with its values into dtMX, whose rows belong to a different
                    ' table.
                    Dim ary() As DataRow = dtTEMP.Select("", "ID asc") '确保处方顺序
                    Dim dr As DataRow
                    Dim dtTemp2 As DataTable = dtTEMP.Clone
                    dtTemp2.Clear()
                    For Each dr In ary
                        dtMX.ImportRow(dr)
                    Next
                    ' The header fields below are read from grid row 0. Because imports append,
                    ' row 0 belongs to the first prescription loaded, not necessarily to the one
                    ' just added.
                    dgvInfo.DataSource = dtMX

                    ' The same two sums as in GetHJ, taken for the freshly added 流水号 and for the
                    ' whole of dtMX.
                    txtJE.Text = Format(dtMX.Compute("SUM(金额)", "流水号='" & txtLSH.Text.Trim() & "'"), strDec)
                    txtZFY.Text = Format(dtMX.Compute("SUM(金额)", ""), strDec)

                    txtClinicNo.Text = dgvInfo.Item("就诊号", 0).Value.ToString()
                    strSettlementNo = dgvInfo.Item("补偿单号", 0).Value.ToString()
                    dtpDate.Value = CDate(dgvInfo.Item("日期", 0).Value)
                    txtKS.Text = dgvInfo.Item("科室", 0).Value.ToString()
                    txtYSXM.Text = dgvInfo.Item("医生名称", 0).Value.ToString()

                    ' Moves the cursor to the diagnosis name, the next input the settlement steps
                    ' need.
                    txtJBMC.Focus()

                Else
                    MessageBox.Show("未找到此流水号相关的处方信息。", strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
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
            ' Enter (character 13) in the 流水号 box runs the same lookup as the query button.
            If e.KeyChar = Chr(13) Then
                btnCX_Click(Nothing, Nothing)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub


    Private Sub dgvMX_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles dgvInfo.RowPostPaint
        ' Draws a 1-based row number into the row header: row index 0 shows 1. The +15 and +4
        ' offsets position the text inside the header cell.
        Using b As New SolidBrush(dgvInfo.RowHeadersDefaultCellStyle.ForeColor)
            '调整行号的显示位置
            e.Graphics.DrawString(e.RowIndex + 1.ToString(System.Globalization.CultureInfo.CurrentUICulture), dgvInfo.DefaultCellStyle.Font, b, e.RowBounds.Location.X + 15, e.RowBounds.Location.Y + 4)
        End Using

    End Sub

#End Region



    ''' <summary>
    ''' Runs once the form is displayed. The value in strLSH seeds txtLSH so the first prescription
    ''' loads without input, and then the compensation types are fetched for cboBCLX.
    ''' </summary>
    Private Sub FrmAH_MZBX_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            '加载处方信息
            txtLSH.Text = strLSH
            btnCX_Click(Nothing, Nothing)
            '加载自负信息
            btnBCLB_Click(Nothing, Nothing)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub tsbDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbDel.Click
        Try
            ' Needs more than one grid row. The row bound to the current cell is reached through
            ' its DataRowView, so removing it from dtMX also removes it from the grid.
            If dgvInfo.RowCount > 1 Then
                Dim i = dgvInfo.CurrentCell.RowIndex
                dtMX.Rows.Remove(CType(dgvInfo.Rows(i).DataBoundItem, DataRowView).Row)
                GetHJ()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub tsbClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClear.Click
        Try
            ' Clears dtMX's rows but keeps its columns, so the next btnCX_Click imports directly
            ' without cloning again.
            If dgvInfo.RowCount > 0 Then
                dtMX.Clear()
                txtJE.Text = "0.00"
                txtZFY.Text = "0.00"
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub


    Private Sub btnRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRegister.Click
        Try
            ' Runs only with a 流水号 typed in and grid rows present; otherwise it does nothing and
            ' shows nothing.
            If txtLSH.Text <> "" And dgvInfo.RowCount > 0 Then
                Dim rt As Normerel.ClinicRegisterResult
                ' Sends member number, family number, diagnosis code strJBBM, department, doctor,
                ' visit date and the operator. Left(…, 1) sends only the first character of the
                ' visit-type and source-state combo texts, so that character is what the service
                ' receives.
                rt = Nh.clinicRegister(ToBase64String(Database.strUSER_CODE), ToBase64String(Database.strUSER_PASS), ToBase64String(Database.strYYBM), ToBase64String(Database.strCenterNo), ToBase64String(txtLSH.Text.Trim), ToBase64String(txtFamilySysno.Text), ToBase64String(txtMemberNo.Text.Trim), ToBase64String(""), ToBase64String(""), ToBase64String(strJBBM), ToBase64String(""), ToBase64String(txtKS.Text), ToBase64String(""), ToBase64String(GetDateTime(Me.dtpDate.Value)), ToBase64String(txtYSXM.Text), ToBase64String(Microsoft.VisualBasic.Left(cboJZLX.Text, 1)), ToBase64String(Microsoft.VisualBasic.Left(cboLYZT.Text, 1)), ToBase64String(Database.strUser), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""))
                txtClinicNo.Text = FromBase64String(rt.clinicNo).ToString.Trim
                ' The returned clinic number is saved as jzbh on the charge rows of the 流水号 in
                ' txtLSH. btnCX_Click reads it back as 就诊号 the next time that 流水号 is loaded.
                db.RunDelOrInsSQL("UPDATE 门诊收费记录表 SET jzbh='" + Replace(txtClinicNo.Text, "'", "''") + "' WHERE 流水号='" + Replace(txtLSH.Text, "'", "''") + "'")
            End If
        Catch ex As Exception
            MsgBox(FromBase64String(ex.Message))
        End Try
    End Sub
    Private Sub btnMX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMX.Click
        Try
            ' Uploads every grid row as one detail line, each inside its own Try so one failing
            ' row does not stop the rest.
            If txtLSH.Text <> "" And dgvInfo.RowCount > 0 Then
                Dim rt As String
                Dim strTemp As String
                Dim result As String
                strTemp = "以下项目未上报成功：" & vbCrLf
                result = txtLSH.Text
                For i As Integer = 0 To dgvInfo.RowCount - 1
                    Try
                        ' 金额 is sent in two positions. 单价, 数量 and 金额 go through Format with "F",
                        ' so 12.5 becomes 12.50 under the usual two-decimal setting. The row's ID
                        ' and 编码 identify the line to the service.
                        rt = Nh.cliDetailInput(ToBase64String("1"), ToBase64String(txtClinicNo.Text), ToBase64String(dgvInfo.Item("ID", i).Value.ToString), ToBase64String(""), ToBase64String(dgvInfo.Item("农合代码", i).Value.ToString), ToBase64String(dgvInfo.Item("项目类别", i).Value.ToString), ToBase64String(dgvInfo.Item("名称", i).Value.ToString), ToBase64String(dgvInfo.Item("规格", i).Value.ToString), ToBase64String(dgvInfo.Item("单位", i).Value.ToString), ToBase64String(dgvInfo.Item("剂型", i).Value.ToString), ToBase64String(Format(dgvInfo.Item("单价", i).Value, "F").ToString), ToBase64String(Format(dgvInfo.Item("数量", i).Value, "F").ToString), ToBase64String(Format(dgvInfo.Item("金额", i).Value, "F").ToString), ToBase64String(Format(dgvInfo.Item("金额", i).Value, "F").ToString), ToBase64String(GetDateTime(dgvInfo.Item("日期", i).Value).ToString), ToBase64String(""), ToBase64String(""), ToBase64String(dgvInfo.Item("编码", i).Value.ToString)).ToString.Trim
                        result = FromBase64String(rt)
                        ' Stores the decoded reply in that charge row's sex column, matched by ID;
                        ' btnCX_Click exposes that column as mxid.
                        db.RunDelOrInsSQL("UPDATE 门诊收费记录表 SET sex='" + Replace(result, "'", "''") + "' WHERE ID='" + Replace(dgvInfo.Item("ID", i).Value.ToString, "'", "''") + "'")
                    Catch ex As Exception
                        ' Failed rows add their 编码, 名称 and the decoded exception text to the
                        ' report.
                        strTemp += dgvInfo.Item("编码", i).Value.ToString & " " & dgvInfo.Item("名称", i).Value.ToString & vbCr & vbLf & FromBase64String(ex.Message) & vbCr & vbLf
                    End Try
                Next
                ' If nothing was appended, strTemp still equals its header text and is replaced by
                ' the success message before being shown in txtOut.
                If strTemp = "以下项目未上报成功：" & vbCrLf Then
                    strTemp = "明细上报成功。"
                End If
                txtOut.Text = strTemp
            End If
        Catch ex As Exception
            MsgBox(FromBase64String(ex.Message))
        End Try
    End Sub
    ''' <summary>
    ''' Resets for a new patient: the tables are emptied, the amounts are set to 0, and txtLSH is
    ''' prefilled with the current yyyyMM (six characters). SelectionStart = 6 puts the caret after
    ''' that prefix. strSettlementNo and most member fields are left as they are.
    ''' </summary>
    Private Sub Clear()
        dt.Clear()
        dtMX.Clear()
        dtTEMP.Clear()
        txtLSH.Text = Format(Now, "yyyyMM")
        txtNHXM.Text = ""
        txtFPH.Text = ""
        txtKS.Text = ""
        txtYSXM.Text = ""
        txtZHYE.Text = 0
        txtJE.Text = 0
        txtZFY.Text = 0
        txtTCFY.Text = 0
        txtBCJE.Text = 0
        txtJTYE.Text = 0
        txtMZJZ.Text = 0
        txtDBBX.Text = 0
        cboDJLX.SelectedIndex = 0
        txtMemberNo.Text = ""
        txtXB.Text = ""
        txtClinicNo.Text = ""
        txtLSH.Focus()
        txtLSH.SelectionStart = 6
    End Sub
    ''' <summary>
    ''' Final settlement for txtClinicNo with the compensation type code selected in cboBCLX (its
    ''' SelectedValue is dtBCLB's 编码). If it succeeds, the method may go straight on to payment.
    ''' </summary>
    Private Sub btnJS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnJS.Click
        Try
            If txtLSH.Text <> "" And dgvInfo.RowCount > 0 Then
                ' txtNHXM is set by GetMember. Comparing it with grid row 0's 姓名 ties the chosen
                ' member to the loaded prescriptions, which btnCX_Click has already forced to
                ' share one name.
                If txtNHXM.Text <> dgvInfo.Item("姓名", 0).Value.ToString Then
                    MessageBox.Show("病人姓名与处方姓名不一致。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    Exit Sub
                End If
                Dim rt As New Normerel.CreareClinicRedeemResult
                Dim msg As String
                rt = Nh.createClinicCalculate(ToBase64String(Database.strUSER_CODE), ToBase64String(Database.strUSER_PASS), ToBase64String(Database.strYYBM), ToBase64String(txtClinicNo.Text), ToBase64String(cboBCLX.SelectedValue.ToString), "", "", "", "", "", "")
                ' Reply codes: "0" failure, "1" success, "9" registration not found; any other
                ' decoded value is shown as it is. Every path through the "1" branch ends in Exit
                ' Sub, so the message after End Select only reports the other codes.
                Select Case FromBase64String(rt.sign)
                    Case "0"
                        msg = "操作失败。"
                    Case "1"
                        msg = "操作成功。"
                        ' From here on, strSettlementNo holds the new number, which btnSHZT_Click
                        ' and btnMZDF_Click use later.
                        strSettlementNo = FromBase64String(rt.clinicRedeemNo)
                        txtOut.Text = strSettlementNo
                        ' The settlement number is saved on each loaded serial so it is linked to
                        ' the billing records.
                        For Each rLSH As DataRow In dtMX.DefaultView.ToTable(True, "流水号").Rows
                            ' ToTable(True, "流水号") keeps distinct values only, so lines A, A, B
                            ' produce two UPDATEs, one for A and one for B.
                            db.RunDelOrInsSQL("UPDATE 门诊收费记录表 SET ybjsh='" + Replace(strSettlementNo, "'", "''") + "' WHERE 流水号='" + Replace(rLSH("流水号").ToString, "'", "''") + "'")
                        Next
                        MessageBox.Show("门诊补偿核算成功。" & vbCrLf & "门诊补偿单号：" & strSettlementNo, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
                        ' Shows the settled amounts: total cost, amount eligible for pooling,
                        ' compensation from checkMoney, personal payment, and the remaining
                        ' fields.
                        txtZFY.Text = FromBase64String(rt.totalCosts)
                        txtTCFY.Text = FromBase64String(rt.enableMoney)
                        txtBCJE.Text = FromBase64String(rt.checkMoney)
                        txtJTYE.Text = rt.familyAccountMoney
                        txtGRZF.Text = FromBase64String(rt.personalPayMoney)
                        txtMZJZ.Text = FromBase64String(rt.civilRedeemMoney)
                        txtDBBX.Text = FromBase64String(rt.obligateOne)
                        txtCZZJ.Text = FromBase64String(rt.obligateTwo)
                        If strSettlementNo <> "" Then
                            Dim yh As String
                            Dim ostr As String
                            ' Checks whether the settlement can be paid at once: "0" pays now with
                            ' clinicPay, "1" only reports that direct payment isn't allowed, and
                            ' any other reply is shown raw.
                            yh = Nh.isCashRedeem(ToBase64String(strSettlementNo)).ToString.Trim
                            Select Case FromBase64String(yh)
                                Case "0"
                                    ostr = "可以直接兑付"
                                    Dim rtZYJF As Normerel.ClinicRedeemResult
                                    Dim zyjf As String
                                    ' Same call and argument order as btnMZDF_Click, with the
                                    ' amount typed in txtJCJE as the sixth argument.
                                    rtZYJF = Nh.clinicPay(ToBase64String(Database.strUSER_CODE), ToBase64String(Database.strUSER_PASS), ToBase64String(Database.strYYBM), ToBase64String(txtClinicNo.Text), ToBase64String(cboBCLX.SelectedValue.ToString), ToBase64String(txtJCJE.Text), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""))
                                    zyjf = FromBase64String(rtZYJF.sign)
                                    Select Case zyjf
                                        Case "0"
                                            msg = "操作失败。"
                                        Case "1"
                                            msg = "操作成功。"
                                            ' A successful payment returns without any message.
                                            ' Every other code falls through to the 门诊兑付返回 box.
                                            Exit Sub
                                        Case "9"
                                            msg = "未找到对应门诊补偿信息。"
                                        Case Else
                                            msg = rt.sign.ToString
                                    End Select
                                    MessageBox.Show("门诊兑付返回：" & msg, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
                                    Exit Sub
                                Case "1"
                                    ostr = "不可直接兑付"
                                Case Else
                                    ostr = yh
                            End Select
                            MessageBox.Show("直接兑付状态为：" & ostr, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Else
                            MessageBox.Show("门诊补偿单号为空。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
                        End If
                        Exit Sub
                    Case "9"
                        msg = "未找到对应门诊登记信息。"
                    Case Else
                        msg = FromBase64String(rt.sign)
                End Select
                MessageBox.Show("门诊补偿核算返回：" & msg, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            MsgBox(FromBase64String(ex.Message))
        End Try
    End Sub
    Private Sub btnJSCX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnJSCX.Click
        Try
            ' Cancels the settlement registered under txtClinicNo. The ybjsh values and
            ' strSettlementNo set by btnJS_Click stay as they are, so btnCX_Click still finds a
            ' 补偿单号 on those rows.
            If txtLSH.Text <> "" And dgvInfo.RowCount > 0 Then
                Dim rt As Normerel.CancelClinicRedeemResult
                Dim msg As String
                rt = Nh.cancelClinicRedeem(ToBase64String(Database.strUSER_CODE), ToBase64String(Database.strUSER_PASS), ToBase64String(Database.strYYBM), ToBase64String(txtClinicNo.Text), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""))
                ' Same code mapping as the other calls: "0" failure, "1" success, anything else
                ' shown as the raw sign.
                Select Case FromBase64String(rt.sign)
                    Case "0"
                        msg = "操作失败。"
                    Case "1"
                        msg = "操作成功。"
                    Case Else
                        msg = rt.sign.ToString
                End Select
                MessageBox.Show("门诊补偿核算撤销返回：" & msg, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            MsgBox(FromBase64String(ex.Message))
        End Try
    End Sub
    Private Sub btnJB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnJB.Click
        Try
            ' Matches the typed text anywhere inside inputcodePy (LIKE '%text%'), so typing ab
            ' also matches xaby. Quotes are doubled before the text is put into the SQL.
            dv = db.RunSelectSQL("SELECT [icdAllno] AS 编码,[icdName] AS 名称 FROM [nh_ah_jbxx] WHERE [inputcodePy] LIKE '%" & Replace(txtJBMC.Text, "'", "''") & "%'")
            ' With matches, the list is shown and focused for picking. With none, strJBBM is
            ' emptied so an earlier pick is not sent alongside a new name.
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
            MsgBox(FromBase64String(ex.Message))
        End Try
    End Sub
    ''' <summary>
    ''' Puts the chosen code into strJBBM, which registration and clinicUpdate send, and the name
    ''' into txtJBMC. It then hides the list and moves to txtYLZH for the member lookup.
    ''' </summary>
    Private Sub GetJB(ByVal i As Integer)
        strJBBM = dgvJB.Item("编码", i).Value.ToString
        txtJBMC.Text = dgvJB.Item("名称", i).Value.ToString
        dgvJB.Visible = False
        txtYLZH.Focus()
    End Sub
    Private Sub dgvJB_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvJB.CellDoubleClick
        Try
            ' Requires more than one grid row before it reads the current cell's row.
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
                ' Enter picks the row above the current cell. On the first row the index is -1,
                ' and the resulting error is caught and shown.
                Dim i As Integer = dgvJB.CurrentCell.RowIndex - 1
                GetJB(i)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub dgvJB_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvJB.LostFocus
        ' Hides the list whenever focus leaves it, including after GetJB moves the focus
        ' elsewhere.
        dgvJB.Visible = False
    End Sub
    Private Sub txtZD_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtJBMC.KeyPress
        ' Keys.Enter has the value 13, so comparing it with Asc of the typed character detects the
        ' Enter key.
        If Asc(e.KeyChar) = Keys.Enter Then
            btnJB_Click(Nothing, Nothing)
        End If
    End Sub
    ''' <summary>
    ''' Trial run of the whole chain: it checks the name and the diagnosis, then registers, uploads
    ''' the details and calls clinicCalculate. btnRegister_Click and btnMX_Click catch their own
    ''' errors, so a failed registration does not stop the trial, which then sends whatever
    ''' txtClinicNo currently holds.
    ''' </summary>
    Private Sub btnYJS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnYJS.Click
        Try
            If txtLSH.Text <> "" And dgvInfo.RowCount > 0 Then
                If txtNHXM.Text <> dgvInfo.Item("姓名", 0).Value.ToString Then
                    MessageBox.Show("农合姓名与处方姓名不一致。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    Exit Sub
                End If
                ' Typing a diagnosis name is required; the code sent is whatever strJBBM was last
                ' set to by GetJB or btnJB_Click.
                If txtJBMC.Text = "" Then
                    MessageBox.Show("请先输入疾病名称。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    txtJBMC.Focus()
                    Exit Sub
                End If
                '门诊补偿登记
                btnRegister_Click(Nothing, Nothing)
                '门诊托管明细信息录入
                btnMX_Click(Nothing, Nothing)
                '门诊补偿试算
                Dim rt As Normerel.ClinicCalculateResult
                rt = Nh.clinicCalculate(ToBase64String(Database.strUSER_CODE), ToBase64String(Database.strUSER_PASS), ToBase64String(Database.strYYBM), ToBase64String(txtClinicNo.Text), ToBase64String(cboBCLX.SelectedValue.ToString), "", "", "", "", "", "")
                Dim msg As String
                ' On "1" the amounts are shown and the method returns without a message. Compared
                ' with btnJS_Click, the compensation amount comes from calculateMoney instead of
                ' checkMoney, and nothing is written to the database.
                Select Case FromBase64String(rt.sign)
                    Case "0"
                        msg = "操作失败。"
                    Case "1"
                        msg = "操作成功。"
                        txtZFY.Text = FromBase64String(rt.totalCosts)
                        txtTCFY.Text = FromBase64String(rt.enableMoney)
                        txtBCJE.Text = FromBase64String(rt.calculateMoney)
                        txtJTYE.Text = rt.familyAccountMoney
                        txtGRZF.Text = FromBase64String(rt.personalPayMoney)
                        txtMZJZ.Text = FromBase64String(rt.civilRedeemMoney)
                        txtDBBX.Text = FromBase64String(rt.obligateOne)
                        txtCZZJ.Text = FromBase64String(rt.obligateTwo)
                        Exit Sub
                    Case "9"
                        msg = "未找到对应门诊补偿信息。"
                    Case Else
                        msg = FromBase64String(rt.sign)
                End Select
                MessageBox.Show("门诊补偿试算返回：" & msg, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            MsgBox(FromBase64String(ex.Message))
        End Try
    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub


    Private Sub btnMXCX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMXCX.Click
        Dim strError, strSIGN As String

        Try
            If txtLSH.Text <> "" Then
                ' A confirmation names the 流水号 and patient. Yes is the default button, so pressing
                ' Enter confirms.
                If MessageBox.Show("您确认要撤消【" & txtLSH.Text & " " & txtNHXM.Text & "】已上传的费用吗?", Database.strDialog, MessageBoxButtons.YesNo, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                    strSIGN = txtLSH.Text
                    Try
                        ' Withdraws every uploaded detail line of txtClinicNo. Success is judged
                        ' only by the absence of an exception, because the return value is not
                        ' read.
                        Nh.cliCancelFee(ToBase64String(txtClinicNo.Text))
                        strError = ""
                    Catch ex As Exception
                        strError = ex.Message
                    End Try

                    If strError = "" Then
                        MessageBox.Show("明细撤消成功。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Else
                        ' The exception text is shown as it is here, not passed through
                        ' FromBase64String.
                        MsgBox("明细撤消失败:" & strError)
                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox(FromBase64String(ex.Message))
        End Try
    End Sub

    Private Sub btnRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead.Click
        Dim r As DataRow
        Dim objMember As NhInterface.Normerel.Member
        Dim objMembers() As NhInterface.Normerel.Member
        Try
            ' A card number is required because it is the lookup key sent to getPersonInfo.
            If txtYLZH.Text = "" Then
                MessageBox.Show("请先输入病人医疗证号.", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)
                txtYLZH.Focus()
                Exit Sub
            End If

            objMembers = Nh.getPersonInfo(ToBase64String(txtYLZH.Text.Trim), ToBase64String(Database.strUser))

            ' A new empty copy is filled and bound, so repeated lookups replace the grid rather than
            ' adding to it.
            dtMember = dtMember.Clone()
            ' One row per returned member, with every field passed through FromBase64String. An
            ' empty array gives UBound -1, so the loop body is skipped and an empty grid is shown.
            For i As Integer = 0 To UBound(objMembers)
                objMember = objMembers(i)
                r = dtMember.NewRow
                r("成员编码") = FromBase64String(objMember.memberNO)
                r("姓名") = FromBase64String(objMember.name)
                r("辖区编码") = FromBase64String(objMember.countryTeamCode)
                r("家庭编码") = FromBase64String(objMember.familySysno)
                r("性别") = FromBase64String(objMember.sexId)
                r("身份证") = FromBase64String(objMember.idcardNo)
                r("年龄") = FromBase64String(objMember.age)
                r("医疗证号") = FromBase64String(objMember.bookNo)
                r("医疗卡号") = FromBase64String(objMember.cardNo)
                r("家庭住址") = FromBase64String(objMember.familyAddress)
                r("电话号码") = FromBase64String(objMember.tel)
                r("身份属性") = FromBase64String(objMember.ideName)
                dtMember.Rows.Add(r)
            Next

            ' The grid pops up and takes focus; the pick happens through double click or Enter,
            ' both of which go to GetMember.
            dgvMember.DataSource = dtMember
            dgvMember.Visible = True
            dgvMember.Focus()

        Catch ex As Exception
            MsgBox(FromBase64String(ex.Message))
        End Try
        Exit Sub

    End Sub

    ''' <summary>
    ''' Shared, so it builds its own client instead of using the form's. It queries only while
    ''' Database.strYYDJ is empty. The first result's hospLevel is cached there, so later calls do
    ''' nothing and show no message.
    ''' </summary>
    Public Shared Sub GetHospitalInfo()
        Dim Nh As NhInterface.Normerel.InpatientRedeemWebServiceImpPortClient
        Dim objhospitalResults As NhInterface.Normerel.hospitalResult()
        Dim objhospitalResult As NhInterface.Normerel.hospitalResult

        '取得定点医院等级
        If Database.strYYDJ = "" Then
            Nh = New NhInterface.Normerel.InpatientRedeemWebServiceImpPortClient
            ' The hospital is looked up by Database.StrDW; only element 0 of the returned array is
            ' used.
            objhospitalResults = Nh.getHospitalInfo(ToBase64String(Database.StrDW))
            objhospitalResult = objhospitalResults(0)
            Database.strYYDJ = FromBase64String(objhospitalResult.hospLevel)

            ' Shows the hospital code, the level just cached and the decoded hospital name.
            MsgBox(Database.strYYBM + vbCrLf + Database.strYYDJ & FromBase64String(objhospitalResult.hospName))
        End If
    End Sub

    Private Sub btnHospInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHospInfo.Click
        GetHospitalInfo()
    End Sub

    '账户余额
    Private Sub btnZHYE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZHYE.Click
        Dim strZHYE As String

        Try
            ' The balance lookup needs txtMemberNo, which is filled only by GetMember after a card
            ' lookup.
            If txtMemberNo.Text = "" Then
                MessageBox.Show("请先查询成员编码。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)
                txtYLZH.Focus()
                Exit Sub
            End If

            ' The reply is trimmed before it is decoded into txtZHYE.
            strZHYE = Nh.cliSeek(ToBase64String(txtMemberNo.Text.Trim)).ToString.Trim
            txtZHYE.Text = FromBase64String(strZHYE)

        Catch ex As Exception
            MsgBox(FromBase64String(ex.Message))
        End Try
        Exit Sub
    End Sub

    '查询审核状态
    Private Sub btnSHZT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSHZT.Click
        Dim strSIGN, strSHZT As String

        Try
            ' The audit status is queried by settlement number, so it needs a prior settlement or
            ' a 补偿单号 loaded with the prescription.
            If strSettlementNo <> "" Then
                strSIGN = Nh.cliAuditingSeek(ToBase64String(strSettlementNo)).ToString.Trim

                ' Maps the decoded two-character status: 01 to 07 and 09 each have a label, and
                ' any other reply is shown raw. For example, "04" displays 已兑付.
                Select Case FromBase64String(strSIGN)
                    Case "01"
                        strSHZT = "已核算"
                    Case "02"
                        strSHZT = "已初审"
                    Case "03"
                        strSHZT = "已复审"
                    Case "04"
                        strSHZT = "已兑付"
                    Case "05"
                        strSHZT = "已申报"
                    Case "06"
                        strSHZT = "已审核"
                    Case "07"
                        strSHZT = "已结算"
                    Case "09"
                        strSHZT = "已作废"
                    Case Else
                        strSHZT = strSIGN
                End Select

                MessageBox.Show("门诊审核状态为：" & strSHZT, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show("门诊补偿单号为空。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Stop)
            End If
        Catch ex As Exception
            MsgBox("查询失败:" & FromBase64String(ex.Message))
        End Try
        Exit Sub
    End Sub

    '门诊兑付
    Private Sub btnMZDF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMZDF.Click
        Dim strSIGN, strDirectRdmc As String
        Dim objParam As Normerel.ClinicRedeemResult

        Try
            ' The amount must be non-empty and accepted by IsNumeric ("12.5" passes, "12,5x" does
            ' not) before any remote call is made.
            If txtJCJE.Text.Trim = "" Then
                MessageBox.Show("减除金额不能为空。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
                txtJCJE.Focus()
                Exit Sub
            End If

            If Not IsNumeric(txtJCJE.Text.Trim) Then
                MessageBox.Show("减除金额必须为数字格式。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
                txtJCJE.Focus()
                Exit Sub
            End If

            '判断是否符合直接兑付条件
            If txtLSH.Text <> "" And dgvInfo.RowCount > 0 Then
                If strSettlementNo <> "" Then
                    strSIGN = Nh.isCashRedeem(ToBase64String(strSettlementNo)).ToString.Trim

                    ' Payment happens only when isCashRedeem answers "0"; "1" and any other reply
                    ' only show the direct-payment status.
                    Select Case FromBase64String(strSIGN)
                        Case "0"
                            strDirectRdmc = "可以直接兑付"

                            objParam = Nh.clinicPay(ToBase64String(Database.strUSER_CODE), ToBase64String(Database.strUSER_PASS), ToBase64String(Database.strYYBM),
                                   ToBase64String(txtClinicNo.Text), ToBase64String(cboBCLX.SelectedValue.ToString), ToBase64String(txtJCJE.Text), ToBase64String(""), ToBase64String(""), ToBase64String(""),
                                   ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""))

                            ' A "9" reply means the service found no compensation record for
                            ' txtClinicNo.
                            Select Case FromBase64String(objParam.sign)
                                Case "0"
                                    strSIGN = "操作失败。"
                                Case "1"
                                    strSIGN = "操作成功。"
                                Case "9"
                                    strSIGN = "未找到对应门诊补偿信息。"
                                Case Else
                                    strSIGN = objParam.sign.ToString
                            End Select
                            MessageBox.Show("门诊兑付返回：" & strSIGN, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
                            Exit Sub
                        Case "1"
                            strDirectRdmc = "不可直接兑付"
                        Case Else
                            strDirectRdmc = strSIGN
                    End Select
                    MessageBox.Show("直接兑付状态为：" & strDirectRdmc, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    MessageBox.Show("门诊补偿单号为空。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Stop)
                End If
            End If
        Catch ex As Exception
            MsgBox(FromBase64String(ex.Message))
        End Try
        Exit Sub
    End Sub

    '门诊取消兑付
    Private Sub btnMZCH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQXDF.Click
        Dim strSIGN As String
        Dim strDirectRdmc As String
        Dim objParam As Normerel.CancelClinicPayResult

        Try
            ' Cancels payment for txtClinicNo. Unlike btnMZDF_Click, this needs no settlement
            ' number, only a loaded prescription.
            If txtLSH.Text <> "" And dgvInfo.RowCount > 0 Then
                strSIGN = txtLSH.Text

                objParam = Nh.cancelClinicPay(ToBase64String(Database.strUSER_CODE), ToBase64String(Database.strUSER_PASS), ToBase64String(Database.strYYBM),
                                                ToBase64String(txtClinicNo.Text), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""),
                                                ToBase64String(""))

                Select Case FromBase64String(objParam.sign)
                    Case "0"
                        strDirectRdmc = "操作失败。"
                    Case "1"
                        strDirectRdmc = "操作成功。"
                    Case "9"
                        strDirectRdmc = "未找到对应门诊补偿信息。"
                    Case Else
                        strDirectRdmc = objParam.sign.ToString
                End Select
                MessageBox.Show("门诊取消兑付返回：" & strDirectRdmc, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            MsgBox(FromBase64String(ex.Message))
        End Try
        Exit Sub
    End Sub

    '门诊登记查询
    Private Sub btnDJCX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDJCX.Click
        Dim objParam As Normerel.ClinicRegisterSeekResult

        Try
            If txtLSH.Text <> "" And dgvInfo.RowCount > 0 Then
                objParam = New Normerel.ClinicRegisterSeekResult
                ' The registration is queried by member number, centre number and clinic number.
                ' The trailing arguments go out as plain empty strings, not wrapped.
                objParam = Nh.clinicRegisterSeek(ToBase64String(Database.strUSER_CODE), ToBase64String(Database.strUSER_PASS), ToBase64String(Database.strYYBM),
                                                ToBase64String(txtMemberNo.Text.Trim), ToBase64String(Database.strCenterNo), ToBase64String(txtClinicNo.Text), "", "", "",
                                                "", "")
                ' Clinic number, date and obligateOne go to txtOut one per line. The box below
                ' adds familySysNo and labels obligateOne as 贫困人口.
                txtOut.Text = FromBase64String(objParam.clinicNo) & vbCrLf
                txtOut.Text += FromBase64String(objParam.clinicDate) & vbCrLf
                txtOut.Text += FromBase64String(objParam.obligateOne) & vbCrLf
                MessageBox.Show("门诊登记信息如下：" & vbCrLf & "门诊登记号：" & FromBase64String(objParam.clinicNo) & vbCrLf & "家庭编号：" _
                        & FromBase64String(objParam.familySysNo) & vbCrLf & "就诊日期：" _
                        & FromBase64String(objParam.clinicDate) & vbCrLf & "贫困人口：" & FromBase64String(objParam.obligateOne),
                                Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            MsgBox(FromBase64String(ex.Message))
        End Try
        Exit Sub
    End Sub

    Private Sub btnDJXG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDJXG.Click
        Dim objParam As Normerel.ClinicRegisterResult

        Try
            If txtLSH.Text <> "" And dgvInfo.RowCount > 0 Then
                ' Same name check as settlement, so a registration is not rewritten for a member
                ' other than the patient on the prescriptions.
                If txtNHXM.Text <> dgvInfo("姓名", 0).Value.ToString Then
                    MessageBox.Show("农合姓名与处方姓名不一致。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)
                    Exit Sub
                End If

                ' Sends the same fields as btnRegister_Click, but with txtClinicNo third, ahead of
                ' the hospital code. The returned number replaces txtClinicNo, and jzbh in the
                ' table is not updated here.
                objParam = Nh.clinicUpdate(ToBase64String(Database.strUSER_CODE), ToBase64String(Database.strUSER_PASS), ToBase64String(txtClinicNo.Text), ToBase64String(Database.strYYBM),
                                           ToBase64String(Database.strCenterNo), ToBase64String(txtLSH.Text.Trim), ToBase64String(txtFamilySysno.Text), ToBase64String(txtMemberNo.Text.Trim), ToBase64String(""),
                                           ToBase64String(""), ToBase64String(strJBBM), ToBase64String(""), ToBase64String(txtKS.Text), ToBase64String(""), ToBase64String(GetDateTime(dtpDate.Value)), ToBase64String(txtYSXM.Text), ToBase64String(Microsoft.VisualBasic.Left(cboJZLX.Text, 1)), ToBase64String(Microsoft.VisualBasic.Left(cboLYZT.Text, 1)), ToBase64String(Database.strUser), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""))

                txtClinicNo.Text = FromBase64String(objParam.clinicNo).ToString.Trim
                MsgBox("门诊登记修改成功，门诊登记号：" & txtClinicNo.Text)
            End If
        Catch ex As Exception
            MsgBox(FromBase64String(ex.Message))
        End Try
    End Sub


    Private Sub btnQXDJ_Click(sender As Object, e As EventArgs) Handles btnQXDJ.Click
        Try
            ' Cancels the registration of txtClinicNo; "9" means no registration was found.
            ' txtClinicNo and the stored jzbh keep their values afterwards.
            If txtLSH.Text <> "" And dgvInfo.RowCount > 0 Then
                Dim res As CancelClinicRegister
                res = Nh.cancelClinicRegister(ToBase64String(strUSER_CODE), ToBase64String(strUSER_PASS), ToBase64String(strYYBM) _
                                              , ToBase64String(txtClinicNo.Text), ToBase64String(""), ToBase64String("") _
                                              , ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""))
                Dim msg As String
                Select Case FromBase64String(res.sign).ToString.Trim
                    Case "0"
                        msg = "操作失败。"
                    Case "1"
                        msg = "操作成功。"
                    Case "9"
                        msg = "未找到对应门诊登记信息。"
                    Case Else
                        msg = res.sign.ToString
                End Select
                MessageBox.Show("取消门诊登记返回：" & msg, strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            MsgBox(FromBase64String(ex.Message))
        End Try
    End Sub
    Private Sub btnMZFL_Click(sender As Object, e As EventArgs) Handles btnMZFL.Click
        Try
            If txtLSH.Text <> "" And dgvInfo.RowCount > 0 Then
                Dim res As ClinicBasicResult
                ' Argument order here is hospital code, user code, clinic number, which differs
                ' from the calls that start with the user code.
                res = Nh.getClinicInfo(ToBase64String(strYYBM), ToBase64String(strUSER_CODE), ToBase64String(txtClinicNo.Text))

                ' totalCosts, enableMoney and redeemMoney are used without FromBase64String; the
                ' last two are formatted with "f".
                txtZFY.Text = res.totalCosts
                txtTCFY.Text = Format(res.enableMoney, "f")
                txtBCJE.Text = Format(res.redeemMoney, "f")
                MessageBox.Show("门诊登记及补偿信息返回：" & vbCrLf & _
                                "成员姓名：" & FromBase64String(res.name) & vbCrLf & _
                                "总费用：" & res.totalCosts & vbCrLf & _
                                "补偿金额：" & txtBCJE.Text, strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            MsgBox(FromBase64String(ex.Message))
        End Try
    End Sub

    Private Sub btnBCLB_Click(sender As Object, e As EventArgs) Handles btnBCLB.Click
        Dim dr As DataRow
        Dim it As redeemTypeDownLoadResult
        Try
            ' Requests the compensation types for the current year (Format(Now, "yyyy")) with the
            ' hospital and user codes. Only the first three arguments are wrapped.
            Dim res As redeemTypeDownLoadResult() = Nh.redeemTypeDownLoad(ToBase64String(strYYBM), ToBase64String(strUSER_CODE), ToBase64String(Format(Now, "yyyy")), "", "", "", "", "")
            For i As Integer = 0 To UBound(res)
                it = res(i)
                dr = dtBCLB.NewRow
                dr("编码") = FromBase64String(it.code)
                dr("名称") = FromBase64String(it.name)
                dtBCLB.Rows.Add(dr)
            Next
            ' After binding, SelectedValue returns the 编码 column, which btnJS_Click, btnYJS_Click
            ' and the payment calls send as the compensation type.
            cboBCLX.DataSource = dtBCLB
            cboBCLX.ValueMember = "编码"
            cboBCLX.DisplayMember = "名称"
            cboBCLX.SelectedIndex = 0
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtYLZH_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtYLZH.KeyPress
        ' Enter in the card number box runs the member lookup.
        If e.KeyChar = ControlChars.Cr Then
            btnRead_Click(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Copies the chosen member into the header boxes. txtMemberNo, txtFamilySysno and txtNHXM are
    ''' what registration sends and what the name checks compare. Focus then moves to txtJBMC for
    ''' the diagnosis step.
    ''' </summary>
    Private Sub GetMember(ByVal i As Integer)
        txtMemberNo.Text = dgvMember.Item("成员编码", i).Value.ToString
        txtNHXM.Text = dgvMember.Item("姓名", i).Value.ToString
        txtTeamCode.Text = dgvMember.Item("辖区编码", i).Value.ToString
        txtFamilySysno.Text = dgvMember.Item("家庭编码", i).Value.ToString
        txtXB.Text = dgvMember.Item("性别", i).Value.ToString
        txtIdCardNo.Text = dgvMember.Item("身份证", i).Value.ToString
        txtAge.Text = dgvMember.Item("年龄", i).Value.ToString
        txtCardNo.Text = dgvMember.Item("医疗卡号", i).Value.ToString
        txtFamilyAddress.Text = dgvMember.Item("家庭住址", i).Value.ToString
        txtTel.Text = dgvMember.Item("电话号码", i).Value.ToString
        txtIdeName.Text = dgvMember.Item("身份属性", i).Value.ToString

        dgvMember.Visible = False
        txtJBMC.Focus()
    End Sub
    Private Sub dgvMember_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvMember.CellDoubleClick
        Try
            ' A double click takes the row of the current cell; an exception from reading the grid
            ' is shown by the Catch.
            GetMember(dgvMember.CurrentCell.RowIndex)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub dgvMember_KeyPress(sender As Object, e As KeyPressEventArgs) Handles dgvMember.KeyPress
        Try
            ' Enter uses the row above the current cell. When the current cell is on row 0 this
            ' passes -1, so Item throws and the Catch shows the message.
            If e.KeyChar = Chr(13) Then GetMember(dgvMember.CurrentCell.RowIndex - 1)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub dgvMember_LostFocus(sender As Object, e As EventArgs) Handles dgvMember.LostFocus
        ' Closes the pop-up as soon as focus moves elsewhere, including right after GetMember
        ' shifts focus to txtJBMC.
        dgvMember.Visible = False
    End Sub
End Class
