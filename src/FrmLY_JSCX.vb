' Queries settlement records in yb_ly_jsxx2016 and prints them, and runs lookups against the
' insurance interface through LySiDll.BUSINESS_HANDLE. On the main tab, five combo boxes and a
' date range become a WHERE clause appended to strCol. The result is bound to dgvInfo with a
' totals row added, and the print buttons pass that table, or a fresh query, to print forms
' through shared fields. The other tabs share one call order: btnSign_Click signs in if needed,
' strOut is cleared, strRC is built as pipe-separated fields, GetIn_Ly combines a transaction code
' with strRC into strIn, and BUSINESS_HANDLE fills strOut. Its reply is split on "^", and the
' third segment is split on "|" or "$" into the rows of a new dtTemp. Deleting from the context
' menu checks a permission row, writes a log entry, marks the record 撤消 and drops it from the
' bound table.
Imports LySiDll
Imports LySiDll.Business
Imports Microsoft.Reporting.WinForms
Imports LySiDll.Common
Imports System.Data.SqlClient
Imports NhInterface.LySb
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmLY_JSCX
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txtJZH As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtYBDJ As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtYYMC As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtYYBH As System.Windows.Forms.TextBox
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents dgvKK As System.Windows.Forms.DataGridView
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents btnClose_kk As System.Windows.Forms.Button
    Friend WithEvents dtpRQ_kk As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents btnFind_kk As System.Windows.Forms.Button
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents btnKKMX As System.Windows.Forms.Button
    Friend WithEvents dgvWTG As System.Windows.Forms.DataGridView
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents btnClose_wtg As System.Windows.Forms.Button
    Friend WithEvents btnFind_wtg As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnPrintXQ As System.Windows.Forms.Button
    Friend WithEvents btnBFD As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents cboQH As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cboYLLB As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cboLX As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnDC As System.Windows.Forms.Button
    Friend WithEvents btnFind As System.Windows.Forms.Button
    Friend WithEvents cboRYLB As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cboCZY As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dtpEnd As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dtpBegin As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents ctmDel As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmDel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmClose As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Public shared so other forms can read them: the print handlers below set strName, strID and
    ''' strSK just before they show a print form with ShowDialog.
    ''' </summary>
    Public Shared strName As String
    Public Shared strID As String
    Public Shared strSK As String
    ''' <summary>
    ''' db runs every SQL statement in this form. dv is one view shared by btnFind, btnXXDZ, btnJB,
    ''' btnPrintXQ and tsmDel, so it always holds whichever of those queries ran last.
    ''' </summary>
    Dim db As New Database
    Dim dv As New DataView
    ''' <summary>
    ''' Scratch table for the interface lookups; each handler replaces it with a new two-column
    ''' table before it fills and binds it.
    ''' </summary>
    Dim dtTemp As New DataTable
    Dim dtTCQH As New DataTable
    ''' <summary>
    ''' Row variable shared by the interface handlers while they build dtTemp. btnFind_Click
    ''' declares its own local dr, which hides this one inside that method.
    ''' </summary>
    Dim dr As DataRow
    ''' <summary>
    ''' Column list for every settlement query, with a trailing space so callers can append " WHERE
    ''' ..." directly. CASE expressions turn ssqh and yllb codes into display names, and the
    ''' c-columns are converted to DECIMAL(18,4) under Chinese aliases. 基本医保报销额 and 实际报销额 are both
    ''' computed as c10 + c11 + c12, and 大额分段自理 is the constant 0. btnFind_Click's totals loop and
    ''' the print forms use these aliases, so renaming one here breaks them.
    ''' </summary>
    Dim strCol As String = "SELECT CASE [ssqh] WHEN '371301' THEN '市辖区' WHEN '371302' THEN '兰山区' WHEN '371311' THEN '罗庄区' WHEN '371312' THEN '河东区' WHEN '371321' THEN '沂南县' WHEN '371322' THEN '郯城县' WHEN '371323' THEN '沂水县' WHEN '371324' THEN '苍山县' WHEN '371325' THEN '费县' WHEN '371326' THEN '平邑县' WHEN '371327' THEN '莒南县' WHEN '371328' THEN '蒙阴县' WHEN '371329' THEN '临沭县' WHEN '371330' THEN '经济开发区' WHEN '371331' THEN '高新开发区' WHEN '371333' THEN '临港产业区' WHEN '371336' THEN '蒙山旅游区' END AS 县区编码,lb AS 参保类别,rylb AS 人员类别,rq AS 日期,lsh AS 流水号,xm AS 姓名,sfzh AS 身份证号,CASE yllb WHEN '11' THEN '普通门诊' WHEN '12' THEN '急诊抢救' WHEN '13' THEN '门诊慢性病' WHEN '14' THEN '药店购药' WHEN '16' THEN '转省内门诊大病' WHEN '17' THEN '转省外门诊大病' WHEN '18' THEN '特殊疾病门诊' WHEN '21' THEN '普通住院' WHEN '23' THEN '转省平台住院' WHEN '26' THEN '转省内住院' WHEN '27' THEN '转省外就医' WHEN '28' THEN '单病种住院' WHEN '29' THEN '无责任人意外伤害' WHEN '52' THEN '生育住院' WHEN '99' THEN '所有类别' END AS 医疗类别,jbmc AS 疾病诊断,zyts AS 住院天数,c2 AS 个人编号,c4 AS 单据号,CONVERT(DECIMAL(18,4),c8) AS 总医疗费用,CONVERT(DECIMAL(18,4),c24) AS 政策范围内费用,CONVERT(DECIMAL(18,4),c17) AS 个人自付,CONVERT(DECIMAL(18,4),c15) AS 个人自费,CONVERT(DECIMAL(18,4),c10) + CONVERT(DECIMAL(18,4),c11 ) + CONVERT(DECIMAL(18,4),c12 ) AS 基本医保报销额,CONVERT(DECIMAL(18,4),c26 ) AS 大病补偿额,CONVERT(DECIMAL(18,4),c10 ) + CONVERT(DECIMAL(18,4),c11 ) + CONVERT(DECIMAL(18,4),c12 ) AS 实际报销额,CONVERT(DECIMAL(18,4),c9 ) AS 个人帐户支出金额,CONVERT(DECIMAL(18,4),c14) AS 个人现金支付金额,CONVERT(DECIMAL(18,4),c12) AS 公务员补助支出金额,CONVERT(DECIMAL(18,4),c11) AS 救助金,CONVERT(DECIMAL(18,4),c18) AS 起付线,CONVERT(DECIMAL(18,4),c20) AS 分段自理,0 AS 大额分段自理,CONVERT(DECIMAL(18,4),c16) AS 自理金额,CONVERT(DECIMAL(18,4),c15) AS 自费金额,zt AS 状态,[ssqh] AS 行政区划代码,CASE klx WHEN 'O' THEN '旧卡' WHEN 'P' THEN '新卡' ELSE '' END AS 卡类型,czy AS 操作员,ID FROM [yb_ly_jsxx2016] "

    ''' <summary>
    ''' InitializeComponent must run before anything touches the controls; the Load handler depends
    ''' on the combo boxes and grids it creates.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The base Dispose sits in Finally, so it still runs if disposing the component container
        ' throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub


    ''' <summary>
    ''' Table handed to the print forms. btnPrint_Click and btnPrintXQ_Click point it at dv.Table
    ''' just before they open a print dialog.
    ''' </summary>
    Public Shared dtPrint As DataTable = New DataTable


    ''' <summary>
    ''' Copies the whole grid to the clipboard as text: it selects every row, then asks the grid for
    ''' clipboard content of the selected cells. An empty grid gets an information message instead,
    ''' and any exception is shown in a message box.
    ''' </summary>
    Private Sub dgvCopy(ByVal dgv As DataGridView)
        Try
            If dgv.Rows.Count > 0 Then
                ' Selecting each row first is what makes GetClipboardContent cover the whole grid
                ' rather than only the cells the user highlighted.
                For Each dgvR As DataGridViewRow In dgv.Rows
                    dgvR.Selected = True
                Next
                Clipboard.SetText(dgv.GetClipboardContent().GetData(DataFormats.Text).ToString)
            Else
                MessageBox.Show("没有需要复制的数据。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Sets up the query tab. Each filter combo starts on its first item, the operator list is
    ''' loaded from the user table, and the date range is set to cover today. A failure at any step
    ''' is shown in a message box, and the steps after it are skipped.
    ''' </summary>
    Private Sub FrmLY_JSCX_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            cboRYLB.SelectedIndex = 0
            cboLX.SelectedIndex = 0
            cboYLLB.SelectedIndex = 0
            cboQH.SelectedIndex = 0

            '操作员
            Dim dt As DataTable = New DataTable
            ' Operators are users whose 组别 contains 门诊收费. The LIKE pattern has wildcards on both
            ' sides, so group strings that contain other text as well still match.
            dv = db.RunSelectSQL("SELECT 编码,姓名 FROM 用户表 WHERE 组别 LIKE '%门诊收费%'")
            dt = dv.Table
            ' A "全部" row with 编码 "0" is inserted at index 0 before binding, so the first entry
            ' means no operator filter; btnFind_Click checks for that display text.
            Dim R As DataRow = dt.NewRow
            R("编码") = "0"
            R("姓名") = "全部"
            dt.Rows.InsertAt(R, 0)
            cboCZY.DataSource = dt
            cboCZY.ValueMember = "编码"
            cboCZY.DisplayMember = "姓名"
            ' Preselects the signed-in user by 编码. The filters in btnFind_Click compare czy
            ' against the displayed 姓名, not against this value.
            cboCZY.SelectedValue = Database.strUserID

            ' The formatted strings are converted back to dates, so the range runs from 00:00:00
            ' to 23:59:59 today. Because BETWEEN includes both ends, the whole day is covered.
            dtpBegin.Value = Format(Now, "yyyy-MM-dd 00:00:00")
            dtpEnd.Value = Format(Now, "yyyy-MM-dd 23:59:59")


            dgvInfo.AlternatingRowsDefaultCellStyle.BackColor = Color.AntiqueWhite
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' Builds one WHERE clause from five independent filters and runs it. cboLX picks the lb value,
    ''' cboQH the region, cboYLLB the medical category, cboCZY the operator and cboRYLB the person
    ''' category; each is skipped when its text is "全部". Every branch also requires rq within the
    ''' picked range and zt='0'. Each of the sixteen filter combinations under each cboLX case is
    ''' written out as its own string, so adding a filter means editing every leaf.
    ''' </summary>
    Private Sub btnFind_Click(sender As Object, e As EventArgs) Handles btnFind.Click
        Try
            Dim strSql As String
            ' "门诊" adds lb='mz', "住院" adds lb='zy', and "全部" as well as any other text (Case Else)
            ' adds no lb condition, so those two cases build identical SQL.
            Select Case cboLX.Text
                Case "全部"
                    If cboQH.Text = "全部" Then
                        If cboYLLB.Text = "全部" Then
                            If cboCZY.Text = "全部" Then
                                If cboRYLB.Text = "全部" Then
                                    ' The date bounds are inserted as the DateTimePicker values'
                                    ' ToString text, so the database must accept the current
                                    ' culture's date format. Every other branch follows the same
                                    ' pattern.
                                    strSql = strCol & " WHERE rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND zt='0'"
                                Else
                                    ' The person category is the first two characters of the combo
                                    ' text, so the items are expected to begin with a
                                    ' two-character code; an item that starts "61…" filters
                                    ' rylb='61'.
                                    strSql = strCol & " WHERE rylb='" & Microsoft.VisualBasic.Left(cboRYLB.Text, 2) & "' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND zt='0'"
                                End If
                            Else
                                If cboRYLB.Text = "全部" Then
                                    ' The operator filter uses cboCZY.Text, the display name from
                                    ' 用户表.姓名, so it only matches if czy stores names rather than
                                    ' 编码 values.
                                    strSql = strCol & " WHERE czy='" & cboCZY.Text & "' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND zt='0'"
                                Else
                                    strSql = strCol & " WHERE czy='" & cboCZY.Text & "' AND rylb='" & Microsoft.VisualBasic.Left(cboRYLB.Text, 2) & "' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND zt='0'"
                                End If
                            End If

                        Else
                            If cboCZY.Text = "全部" Then
                                If cboRYLB.Text = "全部" Then
                                    ' The medical category filters column c50 on the first two
                                    ' characters of cboYLLB.Text, while strCol displays yllb; the
                                    ' two columns must agree for the filter to match what the grid
                                    ' shows.
                                    strSql = strCol & " WHERE rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c50='" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "' AND zt='0'"
                                Else
                                    strSql = strCol & " WHERE rylb='" & Microsoft.VisualBasic.Left(cboRYLB.Text, 2) & "' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c50='" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "' AND zt='0'"
                                End If
                            Else
                                If cboRYLB.Text = "全部" Then
                                    strSql = strCol & " WHERE czy='" & cboCZY.Text & "' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c50='" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "' AND zt='0'"
                                Else
                                    strSql = strCol & " WHERE czy='" & cboCZY.Text & "' AND rylb='" & Microsoft.VisualBasic.Left(cboRYLB.Text, 2) & "' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c50='" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "' AND zt='0'"
                                End If
                            End If

                        End If
                    Else
                        If cboYLLB.Text = "全部" Then
                            If cboCZY.Text = "全部" Then
                                If cboRYLB.Text = "全部" Then
                                    ' The region filters column c58 on the first six characters of
                                    ' cboQH.Text, matching the six-character ssqh codes that
                                    ' strCol maps to district names.
                                    strSql = strCol & " WHERE rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c58='" & Microsoft.VisualBasic.Left(cboQH.Text, 6) & "' AND zt='0'"
                                Else
                                    strSql = strCol & " WHERE rylb='" & Microsoft.VisualBasic.Left(cboRYLB.Text, 2) & "' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c58='" & Microsoft.VisualBasic.Left(cboQH.Text, 6) & "' AND zt='0'"
                                End If
                            Else
                                If cboRYLB.Text = "全部" Then
                                    strSql = strCol & " WHERE czy='" & cboCZY.Text & "' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c58='" & Microsoft.VisualBasic.Left(cboQH.Text, 6) & "' AND zt='0'"
                                Else
                                    strSql = strCol & " WHERE czy='" & cboCZY.Text & "' AND rylb='" & Microsoft.VisualBasic.Left(cboRYLB.Text, 2) & "' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c58='" & Microsoft.VisualBasic.Left(cboQH.Text, 6) & "' AND zt='0'"
                                End If
                            End If

                        Else
                            If cboCZY.Text = "全部" Then
                                If cboRYLB.Text = "全部" Then
                                    strSql = strCol & " WHERE rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c50='" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "' AND c58='" & Microsoft.VisualBasic.Left(cboQH.Text, 6) & "' AND zt='0'"

                                Else
                                    strSql = strCol & " WHERE rylb='" & Microsoft.VisualBasic.Left(cboRYLB.Text, 2) & "' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c50='" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "' AND c58='" & Microsoft.VisualBasic.Left(cboQH.Text, 6) & "' AND zt='0'"
                                End If
                            Else
                                If cboRYLB.Text = "全部" Then
                                    strSql = strCol & " WHERE czy='" & cboCZY.Text & "' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c50='" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "' AND c58='" & Microsoft.VisualBasic.Left(cboQH.Text, 6) & "' AND zt='0'"
                                Else
                                    strSql = strCol & " WHERE czy='" & cboCZY.Text & "' AND rylb='" & Microsoft.VisualBasic.Left(cboRYLB.Text, 2) & "' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c50='" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "' AND c58='" & Microsoft.VisualBasic.Left(cboQH.Text, 6) & "' AND zt='0'"
                                End If
                            End If
                        End If
                    End If
                ' Same sixteen combinations as above, each with lb='mz' added.
                Case "门诊"
                    If cboQH.Text = "全部" Then
                        If cboYLLB.Text = "全部" Then
                            If cboCZY.Text = "全部" Then
                                If cboRYLB.Text = "全部" Then
                                    strSql = strCol & " WHERE lb='mz' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND zt='0'"
                                Else

                                    strSql = strCol & " WHERE rylb='" & Microsoft.VisualBasic.Left(cboRYLB.Text, 2) & "' AND lb='mz' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND zt='0'"
                                End If
                            Else
                                If cboRYLB.Text = "全部" Then
                                    strSql = strCol & " WHERE czy='" & cboCZY.Text & "' AND lb='mz' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND zt='0'"
                                Else
                                    strSql = strCol & " WHERE czy='" & cboCZY.Text & "' AND rylb='" & Microsoft.VisualBasic.Left(cboRYLB.Text, 2) & "' AND lb='mz' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND zt='0'"
                                End If
                            End If

                        Else
                            If cboCZY.Text = "全部" Then
                                If cboRYLB.Text = "全部" Then
                                    strSql = strCol & " WHERE lb='mz' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c50='" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "' AND zt='0'"

                                Else
                                    strSql = strCol & " WHERE rylb='" & Microsoft.VisualBasic.Left(cboRYLB.Text, 2) & "' AND lb='mz' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c50='" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "' AND zt='0'"
                                End If
                            Else
                                If cboRYLB.Text = "全部" Then
                                    strSql = strCol & " WHERE czy='" & cboCZY.Text & "' AND lb='mz' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c50='" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "' AND zt='0'"
                                Else
                                    strSql = strCol & " WHERE czy='" & cboCZY.Text & "' AND rylb='" & Microsoft.VisualBasic.Left(cboRYLB.Text, 2) & "' AND lb='mz' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c50='" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "' AND zt='0'"
                                End If
                            End If

                        End If
                    Else
                        If cboYLLB.Text = "全部" Then
                            If cboCZY.Text = "全部" Then
                                If cboRYLB.Text = "全部" Then
                                    strSql = strCol & " WHERE lb='mz' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c58='" & Microsoft.VisualBasic.Left(cboQH.Text, 6) & "' AND zt='0'"
                                Else
                                    strSql = strCol & " WHERE rylb='" & Microsoft.VisualBasic.Left(cboRYLB.Text, 2) & "' AND lb='mz' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c58='" & Microsoft.VisualBasic.Left(cboQH.Text, 6) & "' AND zt='0'"
                                End If
                            Else
                                If cboRYLB.Text = "全部" Then
                                    strSql = strCol & " WHERE czy='" & cboCZY.Text & "' AND lb='mz' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c58='" & Microsoft.VisualBasic.Left(cboQH.Text, 6) & "' AND zt='0'"
                                Else
                                    strSql = strCol & " WHERE czy='" & cboCZY.Text & "' AND rylb='" & Microsoft.VisualBasic.Left(cboRYLB.Text, 2) & "' AND lb='mz' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c58='" & Microsoft.VisualBasic.Left(cboQH.Text, 6) & "' AND zt='0'"
                                End If
                            End If

                        Else
                            If cboCZY.Text = "全部" Then
                                If cboRYLB.Text = "全部" Then
                                    strSql = strCol & " WHERE lb='mz' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c50='" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "' AND c58='" & Microsoft.VisualBasic.Left(cboQH.Text, 6) & "' AND zt='0'"
                                Else
                                    strSql = strCol & " WHERE rylb='" & Microsoft.VisualBasic.Left(cboRYLB.Text, 2) & "' AND lb='mz' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c50='" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "' AND c58='" & Microsoft.VisualBasic.Left(cboQH.Text, 6) & "' AND zt='0'"
                                End If
                            Else
                                If cboRYLB.Text = "全部" Then
                                    strSql = strCol & " WHERE czy='" & cboCZY.Text & "' AND lb='mz' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c50='" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "' AND c58='" & Microsoft.VisualBasic.Left(cboQH.Text, 6) & "' AND zt='0'"
                                Else
                                    strSql = strCol & " WHERE czy='" & cboCZY.Text & "' AND rylb='" & Microsoft.VisualBasic.Left(cboRYLB.Text, 2) & "' AND lb='mz' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c50='" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "' AND c58='" & Microsoft.VisualBasic.Left(cboQH.Text, 6) & "' AND zt='0'"
                                End If
                            End If

                        End If
                    End If
                ' Same sixteen combinations as above, each with lb='zy' added.
                Case "住院"
                    If cboQH.Text = "全部" Then
                        If cboYLLB.Text = "全部" Then
                            If cboCZY.Text = "全部" Then
                                If cboRYLB.Text = "全部" Then
                                    strSql = strCol & " WHERE lb='zy' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND zt='0'"
                                Else
                                    strSql = strCol & " WHERE rylb='" & Microsoft.VisualBasic.Left(cboRYLB.Text, 2) & "' AND lb='zy' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND zt='0'"
                                End If
                            Else

                                If cboRYLB.Text = "全部" Then
                                    strSql = strCol & " WHERE czy='" & cboCZY.Text & "' AND lb='zy' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND zt='0'"
                                Else
                                    strSql = strCol & " WHERE czy='" & cboCZY.Text & "' AND rylb='" & Microsoft.VisualBasic.Left(cboRYLB.Text, 2) & "' AND lb='zy' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND zt='0'"
                                End If
                            End If

                        Else
                            If cboCZY.Text = "全部" Then
                                If cboRYLB.Text = "全部" Then
                                    strSql = strCol & " WHERE lb='zy' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c50='" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "' AND zt='0'"

                                Else
                                    strSql = strCol & " WHERE rylb='" & Microsoft.VisualBasic.Left(cboRYLB.Text, 2) & "' AND lb='zy' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c50='" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "' AND zt='0'"
                                End If
                            Else
                                If cboRYLB.Text = "全部" Then
                                    strSql = strCol & " WHERE czy='" & cboCZY.Text & "' AND lb='zy' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c50='" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "' AND zt='0'"
                                Else
                                    strSql = strCol & " WHERE czy='" & cboCZY.Text & "' AND rylb='" & Microsoft.VisualBasic.Left(cboRYLB.Text, 2) & "' AND lb='zy' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c50='" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "' AND zt='0'"
                                End If
                            End If

                        End If
                    Else
                        If cboYLLB.Text = "全部" Then
                            If cboCZY.Text = "全部" Then
                                If cboRYLB.Text = "全部" Then
                                    strSql = strCol & " WHERE lb='zy' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c58='" & Microsoft.VisualBasic.Left(cboQH.Text, 6) & "' AND zt='0'"

                                Else
                                    strSql = strCol & " WHERE rylb='" & Microsoft.VisualBasic.Left(cboRYLB.Text, 2) & "' AND lb='zy' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c58='" & Microsoft.VisualBasic.Left(cboQH.Text, 6) & "' AND zt='0'"
                                End If
                            Else
                                If cboRYLB.Text = "全部" Then
                                    strSql = strCol & " WHERE czy='" & cboCZY.Text & "' AND lb='zy' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c58='" & Microsoft.VisualBasic.Left(cboQH.Text, 6) & "' AND zt='0'"
                                Else
                                    strSql = strCol & " WHERE czy='" & cboCZY.Text & "' AND rylb='" & Microsoft.VisualBasic.Left(cboRYLB.Text, 2) & "' AND lb='zy' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c58='" & Microsoft.VisualBasic.Left(cboQH.Text, 6) & "' AND zt='0'"
                                End If
                            End If

                        Else
                            If cboCZY.Text = "全部" Then
                                If cboRYLB.Text = "全部" Then
                                    strSql = strCol & " WHERE lb='zy' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c50='" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "' AND c58='" & Microsoft.VisualBasic.Left(cboQH.Text, 6) & "' AND zt='0'"
                                Else
                                    strSql = strCol & " WHERE rylb='" & Microsoft.VisualBasic.Left(cboRYLB.Text, 2) & "' AND lb='zy' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c50='" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "' AND c58='" & Microsoft.VisualBasic.Left(cboQH.Text, 6) & "' AND zt='0'"
                                End If
                            Else
                                If cboRYLB.Text = "全部" Then
                                    strSql = strCol & " WHERE czy='" & cboCZY.Text & "' AND lb='zy' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c50='" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "' AND c58='" & Microsoft.VisualBasic.Left(cboQH.Text, 6) & "' AND zt='0'"
                                Else
                                    strSql = strCol & " WHERE czy='" & cboCZY.Text & "' AND rylb='" & Microsoft.VisualBasic.Left(cboRYLB.Text, 2) & "' AND lb='zy' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c50='" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "' AND c58='" & Microsoft.VisualBasic.Left(cboQH.Text, 6) & "' AND zt='0'"
                                End If
                            End If
                        End If
                    End If
                ' Reached for any cboLX text other than the three listed cases; it builds the same
                ' strings as the "全部" case.
                Case Else
                    If cboQH.Text = "全部" Then
                        If cboYLLB.Text = "全部" Then
                            If cboCZY.Text = "全部" Then
                                If cboRYLB.Text = "全部" Then
                                    strSql = strCol & " WHERE rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND zt='0'"
                                Else
                                    strSql = strCol & " WHERE rylb='" & Microsoft.VisualBasic.Left(cboRYLB.Text, 2) & "' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND zt='0'"
                                End If
                            Else
                                If cboRYLB.Text = "全部" Then
                                    strSql = strCol & " WHERE czy='" & cboCZY.Text & "' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND zt='0'"
                                Else
                                    strSql = strCol & " WHERE czy='" & cboCZY.Text & "' AND rylb='" & Microsoft.VisualBasic.Left(cboRYLB.Text, 2) & "' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND zt='0'"
                                End If
                            End If

                        Else
                            If cboCZY.Text = "全部" Then
                                If cboRYLB.Text = "全部" Then
                                    strSql = strCol & " WHERE rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c50='" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "' AND zt='0'"

                                Else
                                    strSql = strCol & " WHERE rylb='" & Microsoft.VisualBasic.Left(cboRYLB.Text, 2) & "' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c50='" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "' AND zt='0'"
                                End If
                            Else
                                If cboRYLB.Text = "全部" Then
                                    strSql = strCol & " WHERE czy='" & cboCZY.Text & "' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c50='" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "' AND zt='0'"
                                Else
                                    strSql = strCol & " WHERE czy='" & cboCZY.Text & "' AND rylb='" & Microsoft.VisualBasic.Left(cboRYLB.Text, 2) & "' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c50='" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "' AND zt='0'"
                                End If
                            End If

                        End If
                    Else
                        If cboYLLB.Text = "全部" Then
                            If cboCZY.Text = "全部" Then
                                If cboRYLB.Text = "全部" Then
                                    strSql = strCol & " WHERE rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c58='" & Microsoft.VisualBasic.Left(cboQH.Text, 6) & "' AND zt='0'"
                                Else
                                    strSql = strCol & " WHERE rylb='" & Microsoft.VisualBasic.Left(cboRYLB.Text, 2) & "' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c58='" & Microsoft.VisualBasic.Left(cboQH.Text, 6) & "' AND zt='0'"
                                End If
                            Else
                                If cboRYLB.Text = "全部" Then
                                    strSql = strCol & " WHERE czy='" & cboCZY.Text & "' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c58='" & Microsoft.VisualBasic.Left(cboQH.Text, 6) & "' AND zt='0'"
                                Else
                                    strSql = strCol & " WHERE czy='" & cboCZY.Text & "' AND rylb='" & Microsoft.VisualBasic.Left(cboRYLB.Text, 2) & "' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c58='" & Microsoft.VisualBasic.Left(cboQH.Text, 6) & "' AND zt='0'"
                                End If
                            End If

                        Else
                            If cboCZY.Text = "全部" Then
                                If cboRYLB.Text = "全部" Then
                                    strSql = strCol & " WHERE rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c50='" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "' AND c58='" & Microsoft.VisualBasic.Left(cboQH.Text, 6) & "' AND zt='0'"
                                Else
                                    strSql = strCol & " WHERE rylb='" & Microsoft.VisualBasic.Left(cboRYLB.Text, 2) & "' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c50='" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "' AND c58='" & Microsoft.VisualBasic.Left(cboQH.Text, 6) & "' AND zt='0'"
                                End If
                            Else
                                If cboRYLB.Text = "全部" Then
                                    strSql = strCol & " WHERE czy='" & cboCZY.Text & "' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c50='" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "' AND c58='" & Microsoft.VisualBasic.Left(cboQH.Text, 6) & "' AND zt='0'"
                                Else
                                    strSql = strCol & " WHERE czy='" & cboCZY.Text & "' AND rylb='" & Microsoft.VisualBasic.Left(cboRYLB.Text, 2) & "' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c50='" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "' AND c58='" & Microsoft.VisualBasic.Left(cboQH.Text, 6) & "' AND zt='0'"
                                End If
                            End If
                        End If
                    End If

            End Select

            ' Replaces the shared dv, so the print and delete handlers afterwards work on this
            ' result, including the totals row added below.
            dv = db.RunSelectSQL(strSql)


            ' The totals row is created from the result table's own schema, so it has the same
            ' columns and can be added to the same table for display.
            Dim dr As DataRow = dv.Table.NewRow
            ' Counts outpatient and inpatient rows by lb value and joins both counts into one
            ' text, for example "门诊份数:3住院份数:2" for three mz and two zy rows. This is stored in the
            ' 参保类别 column because that column holds text.
            dr("参保类别") = "门诊份数:" & dv.Table.Compute("COUNT(参保类别)", "参保类别='mz' AND 状态='0'") & "住院份数:" & dv.Table.Compute("COUNT(参保类别)", "参保类别='zy' AND 状态='0'")
            dr("姓名") = "合计："

            ' Double accumulators for the six money columns summed below; the query returns them
            ' as DECIMAL(18,4), and each one is converted when it is added.
            Dim zylfy As Double

            Dim zcfwnfy As Double

            Dim grzf As Double

            Dim bzygy As Double

            Dim zgfe As Double
            Dim grzfk As Double

            ' Only rows whose 状态 is "0" count toward the totals. The WHERE clause already requires
            ' zt='0', so in practice every fetched row counts. A DBNull amount cannot be added and
            ' ends the handler through the Catch.
            For i As Integer = 0 To dv.Table.Rows.Count - 1

                If dv.Table.Rows(i)("状态").ToString = "0" Then

                    ' Example: two rows with 总医疗费用 100.5 and 200 leave zylfy at 300.5, and that
                    ' value is written to the totals row below.
                    zylfy += dv.Table.Rows(i)("总医疗费用")

                    zcfwnfy += dv.Table.Rows(i)("政策范围内费用")
                    grzf += dv.Table.Rows(i)("个人自付")
                    grzfk += dv.Table.Rows(i)("个人自费")
                    bzygy += dv.Table.Rows(i)("基本医保报销额")
                    zgfe += dv.Table.Rows(i)("实际报销额")

                End If

            Next
            dr("总医疗费用") = zylfy
            dr("政策范围内费用") = zcfwnfy
            dr("个人自付") = grzf
            dr("个人自费") = grzfk
            dr("基本医保报销额") = bzygy
            dr("实际报销额") = zgfe

            ' The totals row becomes part of dv.Table itself, so btnPrint_Click passes it to the
            ' print form along with the data rows.
            dv.Table.Rows.Add(dr)

            ' Binding the DataView, not the table, lets tsmDel_Click remove rows from dv.Table and
            ' have the grid update at once.
            dgvInfo.DataSource = dv

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try


    End Sub

    '数据库

    '对帐
    Private Sub btnDC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDC.Click
        ' Copies the result grid, including the totals row, to the clipboard through dgvCopy.
        dgvCopy(dgvInfo)
    End Sub

    ''' <summary>
    ''' Reconciliation (transaction 1120). It sums c1 over the rows in yb_jsxx_fx2016 whose bz
    ''' equals the period number typed in txtYWZQH and whose zt is '0'. It sends that sum to the
    ''' interface and shows the nine fields of the reply as item/amount rows in dgvDZ.
    ''' </summary>
    Private Sub btnXXDZ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnXXDZ.Click
        btnSign_Click(Nothing, Nothing)
        If txtYWZQH.Text = "" Then
            MessageBox.Show("业务周期号不能为空。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtYWZQH.Focus()
        Else
            ' The period number has its single quotes doubled before it is placed in the SQL
            ' literal, so a quote in the text cannot end the string early.
            dv = db.RunSelectSQL("SELECT c1 FROM [yb_jsxx_fx2016] WHERE bz='" & Replace(txtYWZQH.Text, "'", "''") & "' AND zt='0'")
            If dv.Count > 0 Then
                strOut.Clear()
                ' The total is formatted as fixed-point text and followed by nine pipes, so strRC
                ' carries the amount in its first field and nine empty fields after it. For
                ' example, c1 values of 120.5 and 79.5 give "200.00|||||||||".
                strRC = Format(dv.Table.Compute("SUM(c1)", ""), "F").ToString & "|||||||||"
                GetIn_Ly("1120", strRC)
                ' BUSINESS_HANDLE reads the request from strIn, which GetIn_Ly has just built from
                ' strRC, and writes the reply into strOut. That is why strOut is cleared before
                ' the call and read only after it returns.
                iReturn = LySb.LySiDll.BUSINESS_HANDLE(strIn, strOut)
                ' The reply is "^"-separated, and the payload is the third segment. A reply with
                ' fewer than three segments makes strTemp(2) throw, and this handler has no Try
                ' block around it.
                strTemp = Split(strOut.ToString, "^")
                If iReturn = 0 Then
                    ' The payload's "|" fields come in a fixed order: field 0 is the
                    ' reconciliation result text and fields 1–8 are amounts. Double.Parse throws
                    ' if any amount is empty or not a number.
                    strSCCS = Split(strTemp(2), "|")
                    ' Each query builds dtTemp afresh, so a grid bound to an earlier table keeps it.
                    dtTemp = New DataTable
                    dtTemp.Columns.Add("项目")
                    dtTemp.Columns.Add("金额")

                    dr = dtTemp.NewRow
                    dr("项目") = "对帐结果"
                    dr("金额") = strSCCS(0)
                    dtTemp.Rows.Add(dr)

                    dr = dtTemp.NewRow
                    dr("项目") = "医疗费总额"
                    ' Database.strDec is the shared number format applied to every amount in these
                    ' lookup tables.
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
                    MsgBox(iReturn & "查询失败！返回:" & strOut.ToString.Trim, MsgBoxStyle.OkOnly)
                End If
            Else
                MessageBox.Show("未找到相关记录。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End If

    End Sub

    '汇总
    Private Sub btnQT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQT.Click
        ' Signs out of the interface session through LySb.SignOut_Ly.
        LySb.SignOut_Ly()
    End Sub

    ''' <summary>
    ''' Summary query (transaction 1110) over the range in dtpBegin_hz and dtpEnd_hz, both sent as
    ''' yyyyMMddHHmmss. The reply must have at least thirteen "|" fields; fields 0–12 become one
    ''' item/amount row each in dgvHZ.
    ''' </summary>
    Private Sub btnHZCX_hz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHZCX_hz.Click
        btnSign_Click(Nothing, Nothing)

        strOut.Clear()
        ' Each bound is followed by a pipe, so strRC ends with an empty field; the other handlers
        ' build their requests the same way.
        strRC = Format(dtpBegin_hz.Value, "yyyyMMddHHmmss").ToString & "|" & _
                Format(dtpEnd_hz.Value, "yyyyMMddHHmmss").ToString & "|"
        GetIn_Ly("1110", strRC)
        iReturn = LySb.LySiDll.BUSINESS_HANDLE(strIn, strOut)
        strTemp = Split(strOut.ToString, "^")
        If iReturn = 0 Then
            strSCCS = Split(strTemp(2), "|")

            ' A new table is built for each call instead of clearing the old one, so an earlier
            ' result that is still bound elsewhere is not changed.
            dtTemp = New DataTable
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
        strRC = Format(dtpBegin_hz.Value, "yyyyMMddHHmmss").ToString & "|" & _
                Format(dtpEnd_hz.Value, "yyyyMMddHHmmss").ToString & "|"
        GetIn_Ly("1100", strRC)
        iReturn = LySb.LySiDll.BUSINESS_HANDLE(strIn, strOut)

        If iReturn = 0 Then
            ' Clearing dgvHZ keeps an older summary from staying on screen next to a reply that
            ' was not parsed into it.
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
        strRC = txtLSH_mx.Text & "|"
        GetIn_Ly("1200", strRC)
        iReturn = LySb.LySiDll.BUSINESS_HANDLE(strIn, strOut)
        If iReturn = 0 Then
            MsgBox(iReturn & "返回:" & strOut.ToString.Trim, MsgBoxStyle.OkOnly)
        Else
            MsgBox(iReturn & "查询失败！返回:" & strOut.ToString.Trim, MsgBoxStyle.OkOnly)
        End If
    End Sub

    ''' <summary>
    ''' Blocking-status check (transaction 1500) for the personal number in txtGRBH_dy. It sends the
    ''' number, an empty field and today's date as yyyyMMdd.
    ''' </summary>
    Private Sub btnCX_dy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCX_dy.Click
        btnSign_Click(Nothing, Nothing)
        If txtGRBH_dy.Text = "" Then
            MessageBox.Show("个人编号不能为空。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            strOut.Clear()
            strRC = txtGRBH_dy.Text & "||" & Format(Now, "yyyyMMdd") & "|"
            GetIn_Ly("1500", strRC)
            iReturn = LySb.LySiDll.BUSINESS_HANDLE(strIn, strOut)
            strTemp = Split(strOut.ToString, "^")
            If iReturn = 0 Then
                ' An empty reply with a zero return code is reported as not blocked. Otherwise the
                ' first character of the third "^" segment selects the message: 0 not blocked, 1
                ' fully blocked, 2 partly blocked, 3 card blocked. Any other character shows
                ' nothing.
                If strOut.ToString.Trim = "" Then
                    MessageBox.Show("状态：没有封锁")
                Else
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
            strRC = txtGRBH_dy.Text & "|" & Microsoft.VisualBasic.Left(cboSPLB.Text, 2) & "|" & Database.strYYBM & "||" & Format(Now, "yyyyMMdd") & "|"
            GetIn_Ly("1600", strRC)
            ' Only the interface call is guarded here: an exception from it is shown, and the
            ' handler returns before strOut is parsed.
            Try
                iReturn = LySb.LySiDll.BUSINESS_HANDLE(strIn, strOut)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly)
                Exit Sub
            End Try
            strTemp = Split(strOut.ToString, "^")
            If iReturn = 0 Then
                strSCCS = Split(strTemp(2), "|")
                ' Fields 0, 3, 1, 4, 5, 7, 8, 11 and 12 of the payload are shown in that order, so
                ' the reply must have at least thirteen "|" fields or the indexing throws.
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
        strRC = Format(dtpRQ_tz.Value, "yyyyMMddHHmmss").ToString & "|"
        GetIn_Ly("8106", strRC)
        iReturn = LySb.LySiDll.BUSINESS_HANDLE(strIn, strOut)
        strTemp = Split(strOut.ToString, "^")

        If iReturn = 0 Then
            strSCCS = Split(strTemp(2), "$")

            dtTemp = New DataTable
            dtTemp.Columns.Add("项目")
            dtTemp.Columns.Add("内容")
            Dim strTemp2() As String
            ' Each record adds six rows, so a payload with two records fills twelve rows. A record
            ' with fewer than six fields throws on the missing index.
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
                strRC = txtLSH_js.Text & "|" & txtDJH_js.Text & "|"
                GetIn_Ly("1101", strRC)
                iReturn = LySb.LySiDll.BUSINESS_HANDLE(strIn, strOut)
                strTemp = Split(strOut.ToString, "^")
                If iReturn = 0 Then
                    strSCCS = Split(strTemp(2), "|")

                    dtTemp = New DataTable
                    dtTemp.Columns.Add("项目")
                    dtTemp.Columns.Add("金额")

                    dr = dtTemp.NewRow
                    dr("项目") = "医疗费总额"
                    ' The reply's fields are not read in order: 0 is the total, 10 account, 12
                    ' cash, 11 pooled fund, 13 relief, 14 civil-servant subsidy, 24 low-income and
                    ' 23 hospital discount. So the reply needs at least twenty-five fields.
                    dr("金额") = Format(Double.Parse(strSCCS(0)), Database.strDec)
                    dtTemp.Rows.Add(dr)

                    dr = dtTemp.NewRow
                    dr("项目") = "帐户支付合计"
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

    ''' <summary>
    ''' Each tab has its own close button, and each one closes the whole form, not just its tab.
    ''' </summary>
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

    ''' <summary>
    ''' Disease search on the pinyin code in yb_ly_bzml2016 with a LIKE on both sides. Matches
    ''' appear in the pop-up grid dgvJB, which gets focus so the user can pick one. With no match,
    ''' the grid is hidden and strJBBM is cleared, so no earlier pick stays selected.
    ''' </summary>
    Private Sub btnJB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnJB.Click
        Try
            dv = db.RunSelectSQL("SELECT 疾病编码,病种名称 FROM yb_ly_bzml2016 WHERE 拼音助记码 LIKE '%" & Replace(txtJBMC.Text, "'", "''") & "%'")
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
            MsgBox(ex.Message, MsgBoxStyle.OkOnly)
        End Try

    End Sub

    ''' <summary>
    ''' Copies the disease code into strJBBM and the name into txtJBMC from row i of dgvJB, then
    ''' hides the list. btnSPSB_Click sends both values.
    ''' </summary>
    Private Sub GetJB(ByVal i As Integer)
        strJBBM = dgvJB.Item("疾病编码", i).Value.ToString
        txtJBMC.Text = dgvJB.Item("病种名称", i).Value.ToString
        dgvJB.Visible = False
    End Sub

    Private Sub dgvJB_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvJB.CellDoubleClick
        Try
            ' A pick is only made when the grid has more than one row; with a single row, a
            ' double-click does nothing.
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
            ' Enter on the list picks a row, using the row one above the current cell. When the
            ' current cell is on row 0, the index becomes -1, and the resulting exception is shown
            ' through the Catch.
            If e.KeyChar = Chr(13) And dgvJB.RowCount > 1 Then
                '得到当前单元格行索引
                Dim iRowIndex As Integer = dgvJB.CurrentCell.RowIndex - 1
                GetJB(iRowIndex)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly)
        End Try
    End Sub

    ''' <summary>
    ''' Hiding the list when it loses focus keeps it from covering the form after the user moves on.
    ''' </summary>
    Private Sub dgvJB_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgvJB.LostFocus
        dgvJB.Visible = False
    End Sub


    '上报审批信息
    Private Sub btnSPSB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSPSB.Click
        btnSign_Click(Nothing, Nothing)
        If txtGRBH_dy.Text = "" Then
            MessageBox.Show("个人编号不能为空。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtGRBH_dy.Focus()
            Exit Sub
        End If
        If txtJBMC.Text = "" Then
            MessageBox.Show("疾病编码不能为空。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtJBMC.Focus()
            Exit Sub
        End If
        strOut.Clear()
        ' The two-character approval type is followed directly by strJBBM, with no pipe between
        ' them. strJBBM is set only by GetJB or cleared by btnJB_Click, so a disease name typed
        ' without picking from the list is sent with whatever code was set or cleared last.
        strRC = txtGRBH_dy.Text & "|" & Microsoft.VisualBasic.Left(cboSPLB.Text, 2) & strJBBM & "|" & txtJBMC.Text & "|||" & Format(Now, "yyyyMMddHHmmss") & "|" & Format(dtpBegin_sb.Value, "yyyyMMddHHmmss") & "|" & _
                Format(dtpEnd_sb.Value, "yyyyMMddHHmmss") & "|" & Database.strUser & "||" & txtYYBH.Text & "|" & txtYYMC.Text & "|" & txtYBDJ.Text & "|" & txtSBLY.Text & "|" & txtJZH.Text & "||||"
        '生产入参
        GetIn_Ly("3110", strRC)
        Try
            iReturn = LySiDll.BUSINESS_HANDLE(strIn, strOut)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        If iReturn = 0 Then
            MessageBox.Show("医院审批信息上报成功。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            MsgBox(iReturn & "返回:" + strOut.ToString.Trim)
        End If
    End Sub
    '回车查询
    Private Sub txtJBMC_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtJBMC.KeyPress
        If e.KeyChar = Chr(13) And txtJBMC.Text <> "" Then Call btnJB_Click(Nothing, Nothing)
    End Sub
    '签到
    Private Sub btnSign_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSign.Click
        If Database.blnQD = False Then
            Call Sign_Ly()
        End If
    End Sub
    '关闭扣款信息
    Private Sub btnClose_kk_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClose_kk.Click
        Me.Close()
    End Sub
    '查询扣款信息
    Private Sub btnFind_kk_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnFind_kk.Click
        btnSign_Click(Nothing, Nothing)
        strOut.Clear()
        strRC = Format(dtpRQ_kk.Value, "yyyyMM").ToString & "|"
        GetIn_Ly("8120", strRC)
        iReturn = LySiDll.BUSINESS_HANDLE(strIn, strOut)
        strTemp = Split(strOut.ToString(), "^")
        If iReturn = 0 Then
            strSCCS = Split(strTemp(2), "|")
            ' Each of the three lookups builds dtTemp afresh with its own column names.
            dtTemp = New DataTable
            dtTemp.Columns.Add("项目")
            dtTemp.Columns.Add("结果")
            dr = dtTemp.NewRow()
            dr.Item("项目") = "审核扣款类型"
            dr.Item("结果") = strSCCS(0)
            dtTemp.Rows.Add(dr)
            dr = dtTemp.NewRow()
            dr.Item("项目") = "审核日期"
            dr.Item("结果") = strSCCS(1)
            dtTemp.Rows.Add(dr)
            dr = dtTemp.NewRow()
            dr.Item("项目") = "审核扣款总额"
            dr.Item("结果") = Format(Double.Parse(strSCCS(2)), Database.strDec)
            dtTemp.Rows.Add(dr)
            dr = dtTemp.NewRow()
            dr.Item("项目") = "审核扣款原因"
            dr.Item("结果") = strSCCS(3)
            dtTemp.Rows.Add(dr)
            dr = dtTemp.NewRow()
            dr.Item("项目") = "定点编号"
            dr.Item("结果") = strSCCS(4)
            dtTemp.Rows.Add(dr)
            dgvKK.DataSource = dtTemp
        Else
            MsgBox(iReturn & "查询失败！返回:" + strOut.ToString.Trim)
        End If
    End Sub
    '扣款明细
    Private Sub btnKKMX_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnKKMX.Click
        btnSign_Click(Nothing, Nothing)
        If txtLSH_js.Text = "" Then
            MessageBox.Show("就诊流水号不能为空。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtLSH_js.Focus()
            Exit Sub
        End If
        If txtDJH_js.Text = "" Then
            MessageBox.Show("单据号不能为空。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtDJH_js.Focus()
            Exit Sub
        End If
        strOut.Clear()
        strRC = txtLSH_js.Text & "|" & txtDJH_js.Text & "|"

        GetIn_Ly("8121", strRC)
        iReturn = LySiDll.BUSINESS_HANDLE(strIn, strOut)

        strTemp = Split(strOut.ToString(), "^")
        If iReturn = 0 Then
            strSCCS = Split(strTemp(2), "|")
            dtTemp = New DataTable
            dtTemp.Columns.Add("项目")
            dtTemp.Columns.Add("结果")
            dr = dtTemp.NewRow()
            dr.Item("项目") = "处方号"
            dr.Item("结果") = strSCCS(0)
            dtTemp.Rows.Add(dr)
            dr = dtTemp.NewRow()
            dr.Item("项目") = "医院收费项目内码"
            dr.Item("结果") = strSCCS(1)
            dtTemp.Rows.Add(dr)
            dr = dtTemp.NewRow()
            dr.Item("项目") = "审核日期"
            dr.Item("结果") = strSCCS(2)
            dtTemp.Rows.Add(dr)
            dr = dtTemp.NewRow()
            dr.Item("项目") = "扣款类型"
            dr.Item("结果") = strSCCS(3)
            dtTemp.Rows.Add(dr)
            dr = dtTemp.NewRow()
            dr.Item("项目") = "审核扣款金额"
            dr.Item("结果") = strSCCS(4)
            dtTemp.Rows.Add(dr)
            dr = dtTemp.NewRow()
            dr.Item("项目") = "审核扣款原因"
            dr.Item("结果") = strSCCS(5)
            dtTemp.Rows.Add(dr)
            dgvJS.DataSource = dtTemp
        Else
            MsgBox(iReturn & "查询失败！返回:" + strOut.ToString.Trim)
        End If
    End Sub
    '关闭未通过信息
    Private Sub btnClose_wtg_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClose_wtg.Click
        Me.Close()
    End Sub
    '查询未通过信息
    Private Sub btnFind_wtg_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnFind_wtg.Click
        btnSign_Click(Nothing, Nothing)
        strOut.Clear()
        strRC = ""
        GetIn_Ly("8130", strRC)
        iReturn = LySiDll.BUSINESS_HANDLE(strIn, strOut)
        strTemp = Split(strOut.ToString(), "^")
        If iReturn = 0 Then
            strSCCS = Split(strTemp(2), "$")
            dtTemp = New DataTable
            dtTemp.Columns.Add("项目")
            dtTemp.Columns.Add("内容")
            Dim strMX() As String
            For i = 0 To UBound(strSCCS)
                strMX = Split(strSCCS(i), "|")
                dr = dtTemp.NewRow()
                dr.Item("项目") = "定点医疗机构编码"
                dr.Item("内容") = strMX(0)
                dtTemp.Rows.Add(dr)
                dr = dtTemp.NewRow()
                dr.Item("项目") = "项目编码"
                dr.Item("内容") = strMX(1)
                dtTemp.Rows.Add(dr)
                dr = dtTemp.NewRow()
                dr.Item("项目") = "社保三大目录名称"
                dr.Item("内容") = strMX(2)
                dtTemp.Rows.Add(dr)
                dr = dtTemp.NewRow()
                dr.Item("项目") = "医院收费项目内码"
                dr.Item("内容") = strMX(3)
                dtTemp.Rows.Add(dr)
                dr = dtTemp.NewRow()
                dr.Item("项目") = "医院收费项目名称"
                dr.Item("内容") = strMX(4)
                dtTemp.Rows.Add(dr)
                dr = dtTemp.NewRow()
                dr.Item("项目") = "收费项目种类"
                dr.Item("内容") = strMX(5)
                dtTemp.Rows.Add(dr)
            Next
            dgvWTG.DataSource = dtTemp
        Else
            MsgBox(iReturn & "查询失败！返回:" + strOut.ToString.Trim)
        End If
    End Sub
    '打印汇总单
    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPrint.Click
        Try

            ' dv is shared, so the table handed over is the result of whichever query set dv last.
            ' After btnFind_Click, that is the grid data together with its totals row.
            dtPrint = dv.Table      '设置全局数据集等于当前数据集
            strName = cboQH.Text     '设置双击传递名
            ' strID carries the printed date range as two yyyy-MM-dd dates joined by 至, from the
            ' start and end pickers.
            strID = Format(dtpBegin.Value, "yyyy-MM-dd") & "至" & Format(dtpEnd.Value, "yyyy-MM-dd")  '设置双击传递ID
            Dim frm As New FrmPrintJSHZD
            frm.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    '打印费用表
    Private Sub btnBFD_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBFD.Click
        Try
            strID = Format(dtpBegin.Value, "yyyy-MM-dd") & "至" & Format(dtpEnd.Value, "yyyy-MM-dd")  '设置双击传递ID
            ' The shared date fields of FrmPrintJSBFD are set before the instance is created, so
            ' they are already in place when the form loads.
            FrmPrintJSBFD.dtBegin = dtpBegin.Value
            FrmPrintJSBFD.dtEnd = dtpEnd.Value
            strSK = cboRYLB.Text
            Dim f As New FrmPrintJSBFD
            f.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    '打印医保结算分配表(早晚期)
    Private Sub btnPrintXQ_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPrintXQ.Click
        ' Runs its own query rather than reusing the grid's. It filters only by date range, zt='0'
        ' and person category, ignoring the type, region, category and operator combos. No totals
        ' row is added.
        Try
            Dim rylx As String = cboRYLB.Text
            Dim strSQL As String
            ' "全部" adds no category filter, "职工" takes every rylb except '61', and any other text
            ' uses its first two characters as an exact rylb code with quotes doubled.
            If rylx = "全部" Then
                strSQL = strCol & " WHERE rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND zt='0'"
            ElseIf rylx = "职工" Then
                strSQL = strCol & " WHERE rylb <> '61' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND zt='0'"
            Else
                strSQL = strCol & " WHERE rylb='" & Replace(Microsoft.VisualBasic.Left(Me.cboRYLB.Text, 2), "'", "''") & "' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND zt='0'"
            End If
            ' Replaces the shared dv, so a later btnPrint_Click or tsmDel_Click works on this
            ' table and no longer on the one bound to dgvInfo.
            dv = db.RunSelectSQL(strSQL)
            dtPrint = dv.Table      '设置全局数据集等于当前数据集
            strName = cboQH.Text     '设置双击传递名
            strID = Format(dtpBegin.Value, "yyyy-MM-dd") & "至" & Format(dtpEnd.Value, "yyyy-MM-dd")  '设置双击传递ID
            Dim frm As New FrmPrintLYXQHZ
            frm.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    '删除疗养
    Private Sub tsmDel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmDel.Click
        Try
            If dgvInfo.RowCount > 0 Then
                Dim dva As DataView
                If MessageBox.Show("您确认要删除此条结算信息吗?", Database.strDialog, MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                    dva = New DataView
                    ' The user may delete only when 门诊权限表 has a row for their 编码 with 权限名称
                    ' '结算信息删除'; with no such row the handler stops before anything is written.
                    dva = db.RunSelectSQL("SELECT * FROM 门诊权限表 WHERE 编码='" & Replace(Database.strUserID, "'", "''") & "' AND 权限名称='结算信息删除'")
                    If dva.Table.Rows.Count = 0 Then
                        MessageBox.Show("抱歉，您没有删除的权限。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Exit Sub
                    End If
                    Dim num As Integer = dgvInfo.CurrentCell.RowIndex
                    ' The log entry is written before the status change and records the serial
                    ' number with the user's name under the module 门诊收费.
                    db.RunDelOrInsSQL("INSERT INTO sys_czrz(rq,nr,czy,mk,bz) VALUES ('" & Now.ToString & "','删除结算信息:" & Replace(dgvInfo.Item("流水号", num).Value.ToString, "'", "''") & "','" & Replace(Database.strUser, "'", "''") & "','门诊收费','')") '记录操作日志
                    ' Setting zt to '撤消' removes the record from later searches, since every query
                    ' above requires zt='0'.
                    db.RunDelOrInsSQL("UPDATE [yb_ly_jsxx2016] SET [zt]='撤消' WHERE id='" & Replace(dgvInfo.Item("ID", num).Value.ToString, "'", "''") & "'")
                    ' The DataRow is reached through the grid row's DataRowView, so the row
                    ' removed is the one shown even if the grid has been sorted. Removing it from
                    ' dv.Table only works while dv is still the view bound to dgvInfo.
                    dv.Table.Rows.Remove(CType(dgvInfo.Rows(num).DataBoundItem, DataRowView).Row)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
