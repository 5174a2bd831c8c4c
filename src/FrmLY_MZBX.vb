Imports System.Runtime.InteropServices
Imports System.Text

''' <summary>
''' Form for outpatient medical-insurance billing of charge records grouped by serial number (流水号).
''' Lookups fill dtMX and the dgvInfo grid, and card or ID reads fill the patient fields. The
''' insurance calls (registration, detail upload, pre-settlement, settlement and their
''' cancellations) all go through GetIn_Ly and LySb.LySiDll.BUSINESS_HANDLE. Account deductions and
''' refunds are sent as fixed-width requests through CardTrans.
''' </summary>
Public Class FrmLY_MZBX
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' When this equals "即时报销", the Shown handler loads the serial from Database.strLSH and queries
    ''' at once. btnCX_Click then copies the serial into the invoice box instead of reading 门诊发票使用表.
    ''' </summary>
    Public Shared strFrom As String = "即时报销"

    Dim db As New Database
    Dim SqlCon As New SqlClient.SqlConnection(Database.sConn)

    Dim dv As New DataView
    Dim dvGH As New DataView
    Dim dt As New DataTable
    Dim dtMZDB As New DataTable
    ''' <summary>
    ''' Accumulates the rows of every serial added so far and is the data source of dgvInfo. Its
    ''' columns are cloned from dtTEMP on the first successful query and kept by tsbClear_Click and
    ''' Clear, which only remove rows.
    ''' </summary>
    Dim dtMX As New DataTable
    ''' <summary>
    ''' Holds the latest query result. Each lookup replaces it with the table returned by
    ''' RunSelectSQL, so rows already imported into dtMX are not affected.
    ''' </summary>
    Dim dtTEMP As New DataTable
    Dim dvMX As New DataView
    Dim dv1 As New DataView
    Dim dt1 As New DataTable

    Public Shared strLSH As String
    Dim strJZBH, strGRBH, strCYZD, strBZKH, strJSH, strTCQH As String
    ''' <summary>
    ''' strKLX is set to "P" by btnRead_Click and Clear and is passed to CardKK as the card type.
    ''' strJYJE carries an account amount in units of 1/100, as CardKK expects.
    ''' </summary>
    Dim strKLX As Object = "", strYHKH As Object = "", strJYJE As Object = ""

    ''' <summary>
    ''' Doubles every single quote so the value can sit inside a quoted SQL literal. For example,
    ''' ab'c becomes ab''c.
    ''' </summary>
    Private Function SqlText(ByVal strValue As String) As String
        Return Replace(strValue, "'", "''")
    End Function

    ''' <summary>
    ''' Counts rows in yb_ly_jsxx2016 with rq after today's midnight and a non-empty CardTrans. It
    ''' appends count + 1, zero-padded to six digits, after today's yyyyMMdd. Three matching rows
    ''' give the date followed by 000004, and zero rows keep the default 000001. The date bound is
    ''' Now.Date in the current culture's string form.
    ''' </summary>
    Private Function GetJYSYH() As Object
        '交易顺序号 
        '当天日期+(当天数据库中交易顺序号数量+1) 
        Dim strJYH As String = Format(Now, "yyyyMMdd") & "000001"
        Dim dvJY As New DataView
        dvJY = db.RunSelectSQL("SELECT CardTrans FROM [yb_ly_jsxx2016] WHERE [rq] > '" & Now.Date.ToString & "' AND CardTrans <> '' ")
        If dvJY.Count > 0 Then
            strJYH = Format(Now, "yyyyMMdd") & Format(dvJY.Count + 1, "000000")
        End If
        Return strJYH
    End Function

    ''' <summary>
    ''' Native entry point in sldll.dll that takes an ANSI request buffer and fills an output
    ''' buffer. ExactSpelling makes the runtime bind to the name CardTrans exactly.
    ''' </summary>
    <DllImport("sldll.dll", EntryPoint:="CardTrans", CharSet:=CharSet.Ansi, SetLastError:=True, ExactSpelling:=True)> _
Private Shared Function CardTrans(ByVal InStr() As Byte, ByVal OutStr() As Byte) As Integer
    End Function
    ''' <summary>
    ''' Builds one request from 19 fixed-width fields, sends it through CardTrans and returns the
    ''' whole output buffer decoded as text. Callers treat the call as successful only when the
    ''' first six characters are "000000". The integer result of CardTrans is not inspected here.
    ''' </summary>
    Private Function CardKK(ByVal strJYDM As String, ByVal strJYJE As String, ByVal strPOS As String, ByVal strKLX As String, ByVal strJYSYH As String, ByVal strYHKH As String, ByVal strYBLSH As String) As Object
        '交易代码	C2	2 0 “01”－联网提示 4 “02”－消费确认
        '交易金额	C12	12 0 以分为单位，不足12位前面补零。
        'Pos流水号	C6	6 " " Pos刷卡交易机的流水号
        '商户编码	C10	10 " "
        '商户名称	C10	10  " " 要求10个字节，需64个空格
        '终端编码	C15	15" " 保留
        '操作员编码	c6	6" " " " 保留
        '授权码	c8	8" " 保留
        'KLX	C1	" " 医保卡类型 p个人帐户，k专项帐
        'JYSYH	c76		交易顺序号  生成规则：当天日期+交易流水号，交易流水号可以用生成的社保序号来定制。
        'YHKH	C37		银行卡号（专项帐户卡时填入，其他为空） 需37个空格
        'YBLSH	C104	 交易为 非结算 和多次消费交易的人工输入8个空格 ，交易为结算时填入医保流水号 交易为退费时输入原来的消费医保流水号
        Dim strErr As String
        ' Indexes 0 to 18 give 19 fields. When every argument fits its width, the widths add up to
        ' 378 characters. PadLeft and PadRight never truncate, so a longer argument lengthens the
        ' request and shifts every later field.
        Dim strCMD(18) As String
        strCMD(0) = strJYDM
        ' The amount is right-aligned with leading zeros. For example, 1250 becomes 000000001250.
        strCMD(1) = strJYJE.PadLeft(12, "0"c)
        strCMD(2) = strPOS.PadLeft(6)
        strCMD(3) = "".PadLeft(10)
        strCMD(4) = "".PadLeft(10)
        strCMD(5) = "".PadLeft(15)
        strCMD(6) = "".PadLeft(6)
        strCMD(7) = "".PadLeft(8)
        strCMD(8) = strKLX.ToString.PadLeft(1)
        ' The sequence number, bank card number and settlement number are left-aligned and padded
        ' with trailing spaces to 76, 37 and 104 characters.
        strCMD(9) = strJYSYH.ToString.PadRight(76)
        strCMD(10) = strYHKH.ToString.PadRight(37)
        strCMD(11) = strYBLSH.ToString.PadRight(104)
        strCMD(12) = "".PadLeft(2)
        strCMD(13) = "".PadLeft(15)
        strCMD(14) = "".PadLeft(6)
        strCMD(15) = "".PadLeft(3)
        strCMD(16) = "".PadLeft(20)
        strCMD(17) = "".PadLeft(30)
        strCMD(18) = "".PadLeft(15)
        Dim InStr(512) As Byte
        ' OutStr is a fixed 513-byte buffer that the native call writes into. InStr is replaced by
        ' the encoded request two lines below, so its initial size does not limit the request.
        Dim OutStr(512) As Byte
        Dim InString As String = ""
        Dim i As Integer
        For i = 0 To strCMD.GetUpperBound(0)
            InString = InString & strCMD(i)
        Next
        ' Shows the raw request text for inspection before it is sent.
        txtOut.Text = InString
        ' Encoding.Default is the system ANSI code page, matching CharSet.Ansi on the import.
        InStr = System.Text.Encoding.Default.GetBytes(InString)
        i = CardTrans(InStr, OutStr)
        ' The whole 513-byte buffer is decoded, so the result includes any unused trailing bytes
        ' written as zero.
        strErr = System.Text.Encoding.Default.GetString(OutStr)
        Return strErr
    End Function
    ''' <summary>
    ''' Adds the two columns of dtMZDB and selects the first entry of both combo boxes. Any
    ''' exception is only shown in a message box.
    ''' </summary>
    Private Sub FrmYBBX_LY_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            dtMZDB.Columns.Add("编码")
            dtMZDB.Columns.Add("名称")

            cboYLLB.SelectedIndex = 0
            cboCYYY.SelectedIndex = 0

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Recomputes the per-serial and overall totals after a row is removed. If the current grid row
    ''' belongs to the serial in txtLSH, that serial is summed; otherwise the current row's own
    ''' serial is. Nothing changes when dtMX is empty.
    ''' </summary>
    Private Sub GetHJ()
        If dtMX.Rows.Count > 0 Then
            If dgvInfo.Item("流水号", dgvInfo.CurrentCell.RowIndex).Value.ToString = txtLSH.Text.Trim Then
                txtJE.Text = Format(dtMX.Compute("SUM(金额)", "流水号='" & txtLSH.Text.Trim & "'"), Database.strDec)
            Else
                txtJE.Text = Format(dtMX.Compute("SUM(金额)", "流水号='" & dgvInfo.Item("流水号", dgvInfo.CurrentCell.RowIndex).Value.ToString & "'"), Database.strDec)
            End If
            txtZJE.Text = Format(dtMX.Compute("SUM(金额)", ""), Database.strDec)
        End If
    End Sub

    ''' <summary>
    ''' Loads one serial's charges and appends them to dtMX. Category '1' rows are joined to 药典编码表
    ''' and category '2' rows to 收费项目表, using matching column aliases so Merge appends them. Each
    ''' row is then classified against the insurance catalogues. The batch is rejected if its serial
    ''' is already listed or its patient name differs from the rows present.
    ''' </summary>
    Private Sub btnCX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCX.Click
        Try
            If txtLSH.Text <> "" Then
                dtTEMP.Clear()
                ' 项目类别 starts as '1', and 费用类别 and 剂型 start as placeholders that the
                ' classification loop below overwrites. The second query sends '999' as 剂型 for
                ' non-drug items.
                dvMX = db.RunSelectSQL("SELECT A.日期,A.交款人 AS 姓名,B.药品名称 AS 名称,B.规格,B.产地,B.药房单位 AS 单位,A.付数,A.付数 * A.数量 AS 数量,A.价格 AS 单价,A.金额,A.收费项目 AS 编码,A.科室,(SELECT 名称 FROM [科室医生表] WHERE [类别] + [编码]='1' + A.[科室]) AS 科室名称,A.医生,(SELECT 名称 FROM [科室医生表] WHERE [类别] + [编码]='2' + A.[医生]) AS 医生名称,A.流水号,A.ybjsh AS 结算号,A.ghno,'1' AS 项目类别,'' AS 费用类别,B.医保代码,'' AS 剂型,A.ID,A.jzbh,A.icno,A.sex AS mxid FROM [门诊收费记录表] AS A,药典编码表 AS B WHERE (A.收费项目)=(B.药品类别 + B.药品编码) AND A.流水号='" & SqlText(txtLSH.Text.Trim) & "' AND 收费类别='1' ORDER BY A.id")
                dtTEMP = dvMX.Table
                dvMX = db.RunSelectSQL("SELECT A.日期,A.交款人 AS 姓名,B.名称 AS 名称,B.gg AS 规格,B.dw AS 单位,A.付数,A.付数 * A.数量 AS 数量,A.价格 AS 单价,A.金额,A.收费项目 AS 编码,A.科室,(SELECT 名称 FROM [科室医生表] WHERE [类别] + [编码]='1' + A.[科室]) AS 科室名称,A.医生,(SELECT 名称 FROM [科室医生表] WHERE [类别] + [编码]='2' + A.[医生]) AS 医生名称,A.流水号,A.ybjsh AS 结算号,A.ghno,'2' AS 项目类别,'' AS 费用类别,B.医保代码,'999' AS 剂型,A.ID,A.jzbh,A.icno,A.sex AS mxid FROM [门诊收费记录表] AS A,收费项目表 AS B WHERE A.收费项目=B.编码 AND A.流水号='" & SqlText(txtLSH.Text.Trim) & "' AND 收费类别='2' ORDER BY A.id")
                ' Merge matches columns by name. The second query has no 产地 column, so its merged
                ' rows carry null there.
                dtTEMP.Merge(dvMX.Table)
                If dtTEMP.Rows.Count > 0 Then
                    Dim dvTEMP As New DataView
                    Dim dr As DataRow

                    Dim i As Integer
                    For i = 0 To dtTEMP.Rows.Count - 1
                        ' A drug row is looked up in yb_ly_ypml2016 by 医保代码. If found, it keeps
                        ' category 1 and takes the catalogue's 收费类别 and 剂型. Otherwise it falls
                        ' back to yb_ly_zlxm2016 as category 2 with 剂型 999. If neither matches, a
                        ' message names the code and the row stays with an empty 费用类别.
                        If dtTEMP.Rows(i).Item("项目类别").ToString = "1" Then
                            dvTEMP = db.RunSelectSQL("SELECT 收费类别,[剂型] FROM [yb_ly_ypml2016] WHERE 药品编码='" & dtTEMP.Rows(i).Item("医保代码").ToString & "'")
                            If dvTEMP.Count > 0 Then
                                dr = dtTEMP.Rows(i)
                                dr.BeginEdit()
                                dr.Item("项目类别") = "1"
                                dr.Item("费用类别") = dvTEMP(0).Item("收费类别").ToString
                                dr.Item("剂型") = dvTEMP(0).Item("剂型").ToString
                                dr.EndEdit()
                            Else
                                dvTEMP = db.RunSelectSQL("SELECT 收费类别 FROM [yb_ly_zlxm2016] WHERE 诊疗项目编码='" & dtTEMP.Rows(i).Item("医保代码").ToString & "'")
                                If dvTEMP.Count > 0 Then
                                    dr = dtTEMP.Rows(i)
                                    dr.BeginEdit()
                                    dr.Item("项目类别") = "2"
                                    dr.Item("费用类别") = dvTEMP(0).Item("收费类别").ToString
                                    dr.Item("剂型") = "999"
                                    ' An empty 规格 becomes "." so that btnMX_Click sends "." in
                                    ' that position of the upload record.
                                    If dr.Item("规格").ToString = "" Then
                                        dr.Item("规格") = "."
                                    End If
                                    dr.EndEdit()
                                Else
                                    MsgBox("未找到药品中心编码:" & dtTEMP.Rows(i).Item("医保代码").ToString)
                                End If
                            End If
                        Else
                            ' A non-drug row is tried in yb_ly_zlxm2016 as category 2, then in
                            ' yb_ly_fwss2016 as category 3. Rows matching neither are reported and
                            ' left unclassified.
                            dvTEMP = db.RunSelectSQL("SELECT 收费类别 FROM [yb_ly_zlxm2016] WHERE 诊疗项目编码='" & dtTEMP.Rows(i).Item("医保代码").ToString & "'")
                            If dvTEMP.Count > 0 Then
                                dr = dtTEMP.Rows(i)
                                dr.BeginEdit()
                                dr.Item("项目类别") = "2"
                                dr.Item("费用类别") = dvTEMP(0).Item("收费类别").ToString
                                If dr.Item("规格").ToString = "" Then
                                    dr.Item("规格") = "."
                                End If
                                dr.EndEdit()
                            Else
                                dvTEMP = db.RunSelectSQL("SELECT 收费类别 FROM [yb_ly_fwss2016] WHERE 医疗服务设施编码='" & dtTEMP.Rows(i).Item("医保代码").ToString & "'")
                                If dvTEMP.Count > 0 Then
                                    dr = dtTEMP.Rows(i)
                                    dr.BeginEdit()
                                    dr.Item("项目类别") = "3"
                                    dr.Item("费用类别") = dvTEMP(0).Item("收费类别").ToString
                                    If dr.Item("规格").ToString = "" Then
                                        dr.Item("规格") = "."
                                    End If
                                    dr.EndEdit()
                                Else
                                    MsgBox("未找到诊疗中心编码:" & dtTEMP.Rows(i).Item("医保代码").ToString)
                                End If
                            End If
                        End If
                    Next

                    If strFrom = "即时报销" Then
                        txtFPH.Text = txtLSH.Text
                    Else
                        ' The latest invoice number for the serial is taken by sorting 发票号 in
                        ' descending order. The box is emptied when none exists.
                        dvGH = db.RunSelectSQL("SELECT TOP 1 [发票号] FROM [门诊发票使用表] WHERE [流水号]='" & SqlText(txtLSH.Text) & "' ORDER BY 发票号 DESC ")
                        If dvGH.Count > 0 Then
                            txtFPH.Text = dvGH(0).Item("发票号").ToString
                        Else
                            txtFPH.Text = ""
                        End If
                    End If

                    ' Only the first row's 结算号 is checked. The dialog's default button is No, so
                    ' pressing Enter abandons the lookup.
                    If dtTEMP.Rows(0).Item("结算号").ToString <> "" Then
                        Dim rst As Boolean = MessageBox.Show("此处方存在医保结算号，可能已经报销。" & vbCr & vbCr & "是否继续？", Database.strDialog, MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes
                        If rst Then
                            '继续
                        Else
                            txtLSH.Focus()
                            Exit Sub
                            '停止
                        End If
                    End If
                    ' On the first lookup dtMX has no columns and takes dtTEMP's schema. Later
                    ' lookups reuse that schema, so rows from several serials share one table.
                    If dtMX.Columns.Count = 0 Then
                        dtMX = dtTEMP.Clone
                    End If
                    Dim j As Integer
                    ' Every row already in the grid is compared with the first row of the new
                    ' batch. A matching serial or a different patient name aborts before anything
                    ' is imported, so dtMX only ever holds one patient.
                    For j = 0 To dgvInfo.RowCount - 1
                        If dgvInfo.Item("流水号", j).Value.ToString = dtTEMP.Rows(0).Item("流水号").ToString Then
                            MessageBox.Show("此流水号的处方记录已经添加。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                            txtLSH.Focus()
                            Exit Sub
                        End If

                        If dgvInfo.Item("姓名", j).Value.ToString <> dtTEMP.Rows(0).Item("姓名").ToString Then
                            MessageBox.Show("此流水号的病人姓名与已存在的记录不一致。" & vbCr & vbCr & dgvInfo.Item("姓名", j).Value.ToString & " —— " & dtTEMP.Rows(0).Item("姓名").ToString, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                            txtLSH.Focus()
                            Exit Sub
                        End If
                    Next

                    ' Rows are imported in ascending ID order. ImportRow copies the values, so
                    ' later changes to dtTEMP do not reach dtMX.
                    Dim foundRows() As DataRow = dtTEMP.Select("", "ID asc")
                    Dim dt As DataTable = dtTEMP.Clone
                    dt.Clear()
                    For Each row As DataRow In foundRows
                        dtMX.ImportRow(row)
                    Next

                    dgvInfo.DataSource = dtMX

                    ' The serial total comes from txtLSH, and the overall total covers every
                    ' serial in dtMX.
                    txtJE.Text = Format(dtMX.Compute("SUM(金额)", "流水号='" & txtLSH.Text.Trim & "'"), Database.strDec)
                    txtZJE.Text = Format(dtMX.Compute("SUM(金额)", ""), Database.strDec)

                    ' The header fields always come from grid row 0, which is the first row of the
                    ' first serial added.
                    dtpDate.Value = CDate(dgvInfo.Item("日期", 0).Value)
                    txtYSDM.Text = dgvInfo.Item("医生", 0).Value.ToString
                    txtKS.Text = dgvInfo.Item("科室", 0).Value.ToString

                    txtYSXM.Text = dgvInfo.Item("医生名称", 0).Value.ToString

                    ' Takes the most recent registration (by ghrq) for the card number icno whose
                    ' ghbm is not '0'. Its id goes into txtSFZH, which btnRead_Click then sends as
                    ' the identity value.
                    dvGH = db.RunSelectSQL("SELECT TOP 1 id FROM [gh_ghjl] WHERE [icno]='" & dtMX.Rows(0).Item("icno").ToString & "' AND ghbm <> '0' ORDER BY ghrq DESC  ")
                    If dvGH.Count > 0 Then
                        txtSFZH.Text = dvGH(0).Item("id").ToString
                    End If
                    txtSFZH.Focus()
                Else
                    MessageBox.Show("未找到此流水号相关的处方信息。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
                    txtLSH.Focus()
                End If
            Else
                txtLSH.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Enter in the serial box runs the same lookup as the query button.
    ''' </summary>
    Private Sub txtLSH_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLSH.KeyPress
        Try
            If e.KeyChar = Chr(13) Then
                btnCX_Click(Nothing, Nothing)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub dgvMX_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles dgvInfo.RowPostPaint
        Using b As SolidBrush = New SolidBrush(Me.dgvInfo.RowHeadersDefaultCellStyle.ForeColor)
            ' VB turns the Integer plus the string "1" into a numeric sum, so row index 0 is drawn
            ' as 1 in the row header.
            e.Graphics.DrawString((e.RowIndex + 1.ToString(System.Globalization.CultureInfo.CurrentUICulture)), Me.dgvInfo.DefaultCellStyle.Font, b, e.RowBounds.Location.X + 15, e.RowBounds.Location.Y + 4)
        End Using
    End Sub

    ''' <summary>
    ''' In immediate mode the serial arrives from Database.strLSH and is queried at once. Otherwise
    ''' the box is prefilled with the current yyyyMM for the user to complete. Sign-in runs when
    ''' Database.blnQD is not yet set.
    ''' </summary>
    Private Sub FrmYBBX_SD_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            If strFrom = "即时报销" Then
                txtLSH.Text = Database.strLSH
                btnCX_Click(Nothing, Nothing)
            Else
                txtLSH.Text = Format(Now, "yyyyMM")
                txtLSH.SelectionStart = 7
            End If
            If Not Database.blnQD Then
                btnQD_Click(Nothing, Nothing)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub tsbDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbDel.Click
        Try
            ' Removal needs at least two grid rows. It deletes the DataRow behind the current grid
            ' row, and GetHJ then recomputes the totals.
            If dgvInfo.RowCount > 1 Then
                Dim Index As Integer = dgvInfo.CurrentCell.RowIndex
                dtMX.Rows.Remove(CType(dgvInfo.Rows(Index).DataBoundItem, DataRowView).Row)
                GetHJ()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub tsbClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClear.Click
        Try
            ' Only rows are cleared; the totals are reset to 0.00 and dtMX keeps its columns.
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
    ''' Registration call. It refuses when the name read from the insurance card differs from the
    ''' prescription's first row. On success the sent serial, including any "YD" prefix, is written
    ''' to jzbh for the serial's charge rows. A failure only shows iReturn and strOut.
    ''' </summary>
    Private Sub btnGH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDJ.Click
        Try
            If txtLSH.Text <> "" And dgvInfo.RowCount > 0 Then
                If txtYBXM.Text <> dgvInfo.Item("姓名", 0).Value.ToString Then
                    MessageBox.Show("病人姓名与处方姓名不一致。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    Exit Sub
                End If

                ' With chkZSPT checked, every call in this form sends "YD" before the serial,
                ' while local tables are still keyed by the bare serial.
                Dim strLSH As String = txtLSH.Text
                If chkZSPT.Checked Then
                    strLSH = "YD" & txtLSH.Text
                End If

                ' Pipe-delimited fields in a fixed order. Strings.Left takes the first two
                ' characters of the combo text, so an entry beginning "11" sends 11. The visit
                ' time is formatted yyyyMMddHHmmss.
                strRC = strLSH & "|" & Strings.Left(cboYLLB.Text, 2) & "|" & Format(dtpDate.Value, "yyyyMMddHHmmss") & "|" & strJBBM & "|" & txtJBMC.Text & "|" & txtKS.Text & "||" & txtYSDM.Text & "|" & txtYSXM.Text & "|0|0|" & Database.strUser & "|" & strBZKH & "|" & txtGRBH.Text & "|"
                If rdbWK.Checked Then
                    ' Code 2211 is used when rdbWK is checked and 2210 otherwise, as in the
                    ' settlement and cancellation handlers.
                    GetIn_Ly("2211", strRC)
                Else
                    GetIn_Ly("2210", strRC)
                End If
                strOut.Clear()
                iReturn = LySb.LySiDll.BUSINESS_HANDLE(strIn, strOut)

                ' strOut is split on "^". Other handlers read the third piece, index 2, as the
                ' pipe-separated result fields.
                strTemp = Split(strOut.ToString, "^")
                If iReturn = 0 Then
                    db.RunDelOrInsSQL("UPDATE 门诊收费记录表 SET jzbh='" & SqlText(strLSH) & "' WHERE 流水号='" & SqlText(txtLSH.Text) & "'")
                Else
                    MsgBox(iReturn & "返回:" & strOut.ToString)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Uploads each grid row as its own 2310 call, so one failed row does not stop the rest. Each
    ''' success stores the first ten result fields in yb_ly_cfsb under the serial and row ID, and
    ''' copies some of them back into 门诊收费记录表. Failures are collected with their response and shown
    ''' in txtOut.
    ''' </summary>
    Private Sub btnMX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMX.Click
        Try
            If txtLSH.Text <> "" And dgvInfo.RowCount > 0 Then
                Dim strErr As String = "以下项目未上报成功：" & vbCrLf
                Dim strLSH As String = txtLSH.Text
                If chkZSPT.Checked Then
                    strLSH = "YD" & txtLSH.Text
                End If

                Dim i As Integer
                For i = 0 To dgvInfo.RowCount - 1
                    strRC = ""

                    ' Price, quantity and amount use format "F", which gives two decimals in the
                    ' current culture, so 12.5 is sent as 12.50. Date and time use yyyyMMddHHmmss.
                    strRC = strLSH & "|" & dgvInfo.Item("项目类别", i).Value.ToString & "|" & dgvInfo.Item("费用类别", i).Value.ToString & "|" & dgvInfo.Item("ID", i).Value.ToString & "|" & Format(dgvInfo.Item("日期", i).Value, "yyyyMMddHHmmss").ToString & "|" & dgvInfo.Item("编码", i).Value.ToString & "|" & dgvInfo.Item("医保代码", i).Value.ToString & "|" & dgvInfo.Item("名称", i).Value.ToString & "|" & Format(dgvInfo.Item("单价", i).Value, "F").ToString & "|" & Format(dgvInfo.Item("数量", i).Value, "F").ToString & "|" & Format(dgvInfo.Item("金额", i).Value, "F").ToString & "|" & dgvInfo.Item("剂型", i).Value.ToString & "|" & dgvInfo.Item("规格", i).Value.ToString & "|1|1|" & dgvInfo.Item("医生", i).Value.ToString & "|" & dgvInfo.Item("医生名称", i).Value.ToString & "||" & dgvInfo.Item("单位", i).Value.ToString & "|" & dgvInfo.Item("科室", i).Value.ToString & "|" & dgvInfo.Item("科室名称", i).Value.ToString & "|0|" & Database.strUser & "|" & dgvInfo.Item("单位", i).Value.ToString & "|"
                    GetIn_Ly("2310", strRC)
                    strOut.Clear()

                    iReturn = LySb.LySiDll.BUSINESS_HANDLE(strIn, strOut)
                    txtOut.Text = strOut.ToString.Trim

                    strTemp = Split(strOut.ToString, "^")
                    If iReturn = 0 Then
                        strSCCS = Split(strTemp(2), "|")
                        ' Indexing up to strSCCS(9) needs at least ten result fields. With fewer,
                        ' the exception reaches the outer Catch and ends the loop for the
                        ' remaining rows.
                        db.RunDelOrInsSQL("INSERT INTO [yb_ly_cfsb] ([zyh],[cfid],[c1],[c2],[c3],[c4],[c5],[c6],[c7],[c8],[c9],[c10],[status]) VALUES ('" & SqlText(txtLSH.Text.Trim) & "','" & dgvInfo.Item("ID", i).Value.ToString & "','" & strSCCS(0) & "','" & strSCCS(1) & "','" & strSCCS(2) & "','" & strSCCS(3) & "','" & strSCCS(4) & "','" & strSCCS(5) & "','" & strSCCS(6) & "','" & strSCCS(7) & "','" & strSCCS(8) & "','" & strSCCS(9) & "','0')")
                        db.RunDelOrInsSQL("UPDATE 门诊收费记录表 SET age='" & strSCCS(1) & "',gh='" & strSCCS(2) & "',sex='" & strSCCS(2) & "' WHERE ID='" & dgvInfo.Item("ID", i).Value.ToString & "'")
                    Else
                        strErr = strErr & dgvInfo.Item("编码", i).Value.ToString & " " & dgvInfo.Item("名称", i).Value.ToString & vbCrLf & strOut.ToString.Trim & vbCrLf
                    End If
                Next

                ' The success text replaces the header only when no failure line was appended.
                If strErr = "以下项目未上报成功：" & vbCrLf Then
                    strErr = "明细上报成功。"
                End If
                txtOut.Text = strErr
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Cancels the registration with code 2240, sending the possibly prefixed serial and the
    ''' operator. Local tables are not changed.
    ''' </summary>
    Private Sub btnGHCX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDJCX.Click
        If txtLSH.Text <> "" Then
            Dim strLSH As String = txtLSH.Text
            If chkZSPT.Checked Then
                strLSH = "YD" & txtLSH.Text
            End If
            strRC = strLSH & "|" & Database.strUser & "|"
            GetIn_Ly("2240", strRC)
            strOut.Clear()
            iReturn = LySb.LySiDll.BUSINESS_HANDLE(strIn, strOut)

            If iReturn = 0 Then
                MsgBox("登记撤消成功。", MsgBoxStyle.Information)
            Else
                MsgBox(iReturn & "返回:" & strOut.ToString)
            End If
        Else
            txtLSH.Focus()
            MsgBox("流水号不能为空。")
        End If
    End Sub

    ''' <summary>
    ''' Resets the form after a settlement. Tables keep their columns, the numeric boxes show 0,
    ''' rdbWK is selected, strKLX returns to "P", and the caret goes after the yyyyMM prefix.
    ''' </summary>
    Private Sub Clear()
        dt.Clear()
        dtMX.Clear()
        dtTEMP.Clear()

        txtLSH.Text = Format(Now, "yyyyMM")
        txtYBXM.Text = ""
        txtFPH.Text = ""
        txtKS.Text = ""
        txtYSDM.Text = ""
        txtYSXM.Text = ""

        txtZHYE.Text = 0
        txtJE.Text = 0
        txtZJE.Text = 0
        txtGWY.Text = 0
        txtTC.Text = 0
        txtJZJ.Text = 0
        txtZH.Text = 0
        txtXJ.Text = 0
        cboYLLB.SelectedIndex = 0
        rdbWK.Checked = True
        strKLX = "P"

        txtGRBH.Text = ""
        txtXB.Text = ""
        strBZKH = ""
        txtRYLB.Text = ""
        strTCQH = ""

        txtLSH.Focus()
        txtLSH.SelectionStart = 6
    End Sub

    ''' <summary>
    ''' Settlement. It reruns registration and the detail upload first; each reports its own result
    ''' and settlement proceeds regardless. It then sends 2411 or 2410. On success it fills the
    ''' totals, stamps the settlement number on every serial in dtMX, stores all result fields in
    ''' yb_ly_jsxx2016, prints and clears the form.
    ''' </summary>
    Private Sub btnJS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnJS.Click
        Try
            If txtLSH.Text <> "" And dgvInfo.RowCount > 0 Then

                If txtYBXM.Text <> dgvInfo.Item("姓名", 0).Value.ToString Then
                    MessageBox.Show("病人姓名与处方姓名不一致。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    Exit Sub
                End If

                btnGH_Click(Nothing, Nothing)
                btnMX_Click(Nothing, Nothing)

                ' Account payment flag: "1" when chkZHZF is checked, "0" otherwise.
                Dim strZHZF As String = "1"
                If chkZHZF.Checked Then
                    strZHZF = "1"
                Else
                    strZHZF = "0"
                End If

                Dim strLSH As String = txtLSH.Text
                If chkZSPT.Checked Then
                    strLSH = "YD" & txtLSH.Text
                End If

                ' Sends the current time and the visit date separately, plus the first two
                ' characters of each combo box, the disease code and name, and the flag above.
                strRC = strLSH & "|" & txtFPH.Text & "|" & Strings.Left(cboYLLB.Text, 2) & "|" & Format(DateTime.Now, "yyyyMMddHHmmss") & "|" & Format(dtpDate.Value, "yyyyMMddHHmmss") & "|" & Strings.Left(cboCYYY.Text, 2) & "|" & strJBBM & "|" & txtJBMC.Text & "|" & strZHZF & "|0|" & Database.strUser & "|标准软件|"
                If rdbWK.Checked Then
                    GetIn_Ly("2411", strRC)
                Else
                    GetIn_Ly("2410", strRC)
                End If
                strOut.Clear()

                iReturn = LySb.LySiDll.BUSINESS_HANDLE(strIn, strOut)

                strTemp = Split(strOut.ToString, "^")
                If iReturn = 0 Then
                    ' Result fields are read by position: 7 is the total, 8 the account payment, 9
                    ' pooled funds, 10 relief fund, 11 civil-servant subsidy, 13 cash and 33 the
                    ' settlement number.
                    strSCCS = Split(strTemp(2), "|")

                    txtZJE.Text = strSCCS(7)
                    txtZH.Text = strSCCS(8)
                    txtTC.Text = strSCCS(9)
                    txtJZJ.Text = strSCCS(10)
                    txtGWY.Text = strSCCS(11)
                    txtXJ.Text = strSCCS(13)
                    txtYLZL.Text = strSCCS(15)
                    strJYJE = CDbl(strSCCS(8)) * 100
                    strJSH = strSCCS(33)

                    Dim strKLXZL As String = ""
                    ' Balance after payment is the read balance minus the account payment, floored
                    ' at 0. For example, 100 minus 12.5 gives 87.5, and 50 minus 62.3 gives 0. An
                    ' empty balance also gives 0.
                    Dim dblZH As Decimal
                    If txtZHYE.Text.Trim <> "" Then
                        dblZH = CDec(txtZHYE.Text) - CDec(txtZH.Text)
                        If dblZH < 0 Then
                            dblZH = 0
                        End If
                    Else
                        dblZH = 0
                    End If

                    ' Every distinct serial in dtMX gets the same settlement number, so several
                    ' prescriptions settled together share one ybjsh.
                    For Each rLSH As DataRow In dtMX.DefaultView.ToTable(True, "流水号").Rows
                        db.RunDelOrInsSQL("UPDATE [门诊收费记录表] SET [ybjsh]='" & strJSH & "' WHERE [流水号]='" & SqlText(rLSH("流水号").ToString) & "'")
                    Next
                    ' Result field i is stored in column c(i+1): c8 holds the total, c9 the
                    ' account payment and c10 the pooled amount. btnGZKK_Click later reads c38,
                    ' expecting "-1" until a deduction is made.
                    Dim strSQL As String = "INSERT INTO [yb_ly_jsxx2016] ([rylb],[rq],[lb],[xm],[ssqh],[yllb],[lsh],[sfzh],[jbbm],[jbmc],[zyts],[czy],[zt],[c1],[c2],[c3],[c4],[c5],[c6],[c7],[c8],[c9],[c10],[c11],[c12],[c13],[c14],[c15],[c16],[c17],[c18],[c19],[c20],[c21],[c22],[c23],[c24],[c25],[c26],[c27],[c28],[c29],[c30],[c31],[c32],[c33],[c34],[c35],[c36],[c37],[c38],[c39],[CardTrans],[klx],[xfq],[xfh])"
                    ' Indexing up to strSCCS(38) throws when the result has fewer fields. The
                    ' Catch then builds the value list with blanks in place of the last fields.
                    Try
                        strSQL = strSQL & " VALUES ('" & txtRYLB.Text & "','" & Now.ToString & "','mz','" & SqlText(txtYBXM.Text) & "','" & strTCQH & "','" & Strings.Left(cboYLLB.Text, 2) & "','" & SqlText(txtLSH.Text) & "','" & SqlText(txtSFZH.Text) & "','" & strJBBM & "','" & SqlText(txtJBMC.Text) & "','0','" & Database.strUser & "','0','" & strSCCS(0).ToString & "','" & strSCCS(1).ToString & "','" & strSCCS(2).ToString & "','" & strSCCS(3).ToString & "','" & strSCCS(4).ToString & "','" & strSCCS(5).ToString & "','" & strSCCS(6).ToString & "','" & strSCCS(7).ToString & "','" & strSCCS(8).ToString & "','" & strSCCS(9).ToString & "','" & strSCCS(10).ToString & "','" & strSCCS(11).ToString & "','" & strSCCS(12).ToString & "','" & strSCCS(13).ToString & "','" & strSCCS(14).ToString & "','" & strSCCS(15).ToString & "','" & strSCCS(16).ToString & "','" & strSCCS(17).ToString & "','" & strSCCS(18).ToString & "','" & strSCCS(19).ToString & "','" & strSCCS(20).ToString & "','" & strSCCS(21).ToString & "','" & strSCCS(22).ToString & "','" & strSCCS(23).ToString & "','" & strSCCS(24).ToString & "','" & strSCCS(25).ToString & "','" & strSCCS(26).ToString & "','" & strSCCS(27).ToString & "','" & strSCCS(28).ToString & "','" & strSCCS(29).ToString & "','" & strSCCS(30).ToString & "','" & strSCCS(31).ToString & "','" & strSCCS(32).ToString & "','" & strSCCS(33).ToString & "','" & strSCCS(34).ToString & "','" & strSCCS(35).ToString & "','" & strSCCS(36).ToString & "','" & strSCCS(37).ToString & "','" & strSCCS(38).ToString & "','" & strKLXZL & "','" & strKLX & "','" & txtZHYE.Text & "','" & dblZH.ToString & "')"
                    Catch
                        strSQL = strSQL & " VALUES ('" & txtRYLB.Text & "','" & Now.ToString & "','mz','" & SqlText(txtYBXM.Text) & "','" & strTCQH & "','" & Strings.Left(cboYLLB.Text, 2) & "','" & SqlText(txtLSH.Text) & "','" & SqlText(txtSFZH.Text) & "','" & strJBBM & "','" & SqlText(txtJBMC.Text) & "','0','" & Database.strUser & "','0','" & strSCCS(0).ToString & "','" & strSCCS(1).ToString & "','" & strSCCS(2).ToString & "','" & strSCCS(3).ToString & "','" & strSCCS(4).ToString & "','" & strSCCS(5).ToString & "','" & strSCCS(6).ToString & "','" & strSCCS(7).ToString & "','" & strSCCS(8).ToString & "','" & strSCCS(9).ToString & "','" & strSCCS(10).ToString & "','" & strSCCS(11).ToString & "','" & strSCCS(12).ToString & "','" & strSCCS(13).ToString & "','" & strSCCS(14).ToString & "','" & strSCCS(15).ToString & "','" & strSCCS(16).ToString & "','" & strSCCS(17).ToString & "','" & strSCCS(18).ToString & "','" & strSCCS(19).ToString & "','" & strSCCS(20).ToString & "','" & strSCCS(21).ToString & "','" & strSCCS(22).ToString & "','" & strSCCS(23).ToString & "','" & strSCCS(24).ToString & "','" & strSCCS(25).ToString & "','" & strSCCS(26).ToString & "','" & strSCCS(27).ToString & "','" & strSCCS(28).ToString & "','" & strSCCS(29).ToString & "','" & strSCCS(30).ToString & "','" & strSCCS(31).ToString & "','" & strSCCS(32).ToString & "','','','','','','','" & strKLXZL & "','" & strKLX & "','" & txtZHYE.Text & "','" & dblZH.ToString & "')"
                    End Try
                    db.RunDelOrInsSQL(strSQL)

                    MessageBox.Show("医保费用结算成功，点确定后打印结算单。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    ' Printing happens before Clear because btnPrint_Click reads txtRYLB and
                    ' txtLSH, which Clear resets.
                    btnPrint_Click(Nothing, Nothing)

                    strKLX = "" '有卡标记

                    Clear()
                Else
                    MsgBox(iReturn & "返回:" & strOut.ToString)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Cancels the settlement with 2431 or 2430. If the active record has a stored CardTrans
    ''' response and a nonzero c9, the account amount is refunded through CardKK with code "02". The
    ''' record is then marked 撤消, ybjsh is cleared for the serial and its yb_ly_cfsb rows are
    ''' deleted.
    ''' </summary>
    Private Sub btnJSCX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnJSCX.Click
        If txtLSH.Text <> "" And dgvInfo.RowCount > 0 Then
            Dim strLSH As String = txtLSH.Text
            If chkZSPT.Checked Then strLSH = "YD" & txtLSH.Text
            strRC = strLSH & "|" & txtFPH.Text & "|" & Format(DateTime.Now, "yyyyMMddHHmmss") & "|" & Database.strUser & "|0|标准软件||||||"
            If rdbWK.Checked Then
                GetIn_Ly("2431", strRC)
            Else
                GetIn_Ly("2430", strRC)
            End If
            strOut.Clear()

            iReturn = LySb.LySiDll.BUSINESS_HANDLE(strIn, strOut)

            If iReturn = 0 Then
                Dim dv As New DataView
                dv = db.RunSelectSQL("SELECT [CardTrans],[c7],[c9],[klx] FROM [yb_ly_jsxx2016] WHERE lsh='" & SqlText(txtLSH.Text) & "' AND zt='0'")
                Dim strCardTrans As String = ""
                If dv.Count > 0 Then
                    If dv(0).Item("CardTrans").ToString <> "" Then
                        ' c9 is the account payment, multiplied by 100 for CardKK. For example,
                        ' 12.5 becomes 1250.
                        strJYJE = dv(0).Item("c9") * 100
                        If CDbl(strJYJE) <> 0 Then
                            '扣除帐户消费
                            Try
                                ' Mid is 1-based, so this takes 52 characters starting at position
                                ' 47 of the stored response. They are passed as the POS field.
                                Dim strCardNo As String = Strings.Mid(dv(0).Item("CardTrans").ToString, 35 + 12, 52)
                                strJSH = dv(0).Item("c7").ToString
                                strCardTrans = CardKK("02", strJYJE, strCardNo, dv(0).Item("klx").ToString, GetJYSYH, strYHKH, strJSH)
                                ' Any response not starting "000000" is raised and shown.
                                ' strCardTrans then falls back to the stored response, so the
                                ' update below keeps it.
                                If Strings.Left(strCardTrans, 6) <> "000000" Then Throw New Exception(strCardTrans)
                            Catch ex As Exception
                                MsgBox(ex.Message)
                                strCardTrans = dv(0).Item("CardTrans").ToString
                            End Try
                        End If
                    End If
                End If

                ' Only rows with zt='0' are changed, and every lookup in this form filters on
                ' zt='0', so a cancelled record is no longer found.
                db.RunDelOrInsSQL("UPDATE [yb_ly_jsxx2016] SET zt='撤消',CardTrans='" & SqlText(strCardTrans) & "' WHERE lsh='" & SqlText(txtLSH.Text) & "' AND zt='0'")
                db.RunDelOrInsSQL("UPDATE 门诊收费记录表 SET ybjsh='' WHERE 流水号='" & SqlText(txtLSH.Text) & "'")
                db.RunDelOrInsSQL("DELETE FROM [yb_ly_cfsb] WHERE [zyh]='" & SqlText(txtLSH.Text) & "'")

                MessageBox.Show("医保费用结算撤消成功。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MsgBox(iReturn & "返回:" & strOut.ToString)
            End If
        End If
    End Sub

    Private Sub btnJB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnJB.Click
        Try
            ' Searches the disease catalogue for pinyin codes containing the typed text. With no
            ' match the list is hidden and strJBBM is emptied, so no stale disease code is sent.
            dv = db.RunSelectSQL("SELECT 病种编码,病种名称 FROM yb_ly_bzml2016 WHERE 拼音助记码 LIKE '%" & SqlText(txtJBMC.Text) & "%'")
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
    ''' Copies the code and name of row i, hides the list and moves on to the department box.
    ''' </summary>
    Private Sub GetJB(ByVal i As Integer)
        strJBBM = dgvJB.Item("病种编码", i).Value.ToString
        txtJBMC.Text = dgvJB.Item("病种名称", i).Value.ToString
        dgvJB.Visible = False
        txtKS.Focus()
    End Sub

    Private Sub dgvJB_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvJB.CellDoubleClick
        Try
            ' A double-click selects the current row only when the grid has more than one row.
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
            If e.KeyChar = Chr(13) And dgvJB.RowCount > 1 Then
                Dim Index As Integer = dgvJB.CurrentCell.RowIndex - 1
                GetJB(Index)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The list hides whenever it loses focus.
    ''' </summary>
    Private Sub dgvJB_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvJB.LostFocus
        dgvJB.Visible = False
    End Sub

    ''' <summary>
    ''' Enter in the disease box runs the catalogue search.
    ''' </summary>
    Private Sub txtZD_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtJBMC.KeyPress
        If e.KeyChar = Chr(13) Then
            btnJB_Click(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Pre-settlement with code 2420, sending the same fields as btnJS_Click. It shows the returned
    ''' amounts, reading the same positions as settlement, but writes nothing to the database and
    ''' touches no card.
    ''' </summary>
    Private Sub btnYJS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnYJS.Click
        If txtLSH.Text <> "" And dgvInfo.RowCount > 0 Then
            Dim strZHZF As String = "1"
            If chkZHZF.Checked Then
                strZHZF = "1"
            Else
                strZHZF = "0"
            End If

            Dim strLSH As String = txtLSH.Text
            If chkZSPT.Checked Then
                strLSH = "YD" & txtLSH.Text
            End If

            strRC = strLSH & "|" & txtFPH.Text & "|" & Strings.Left(cboYLLB.Text, 2) & "|" & Format(DateTime.Now, "yyyyMMddHHmmss") & "|" & Format(dtpDate.Value, "yyyyMMddHHmmss") & "|" & Strings.Left(cboCYYY.Text, 2) & "|" & strJBBM & "|" & txtJBMC.Text & "|" & strZHZF & "|0|" & Database.strUser & "|标准软件|"
            GetIn_Ly("2420", strRC)
            strOut.Clear()

            iReturn = LySb.LySiDll.BUSINESS_HANDLE(strIn, strOut)

            strTemp = Split(strOut.ToString, "^")
            If iReturn = 0 Then
                strSCCS = Split(strTemp(2), "|")
                txtZJE.Text = strSCCS(7)
                txtZH.Text = strSCCS(8)
                txtTC.Text = strSCCS(9)
                txtJZJ.Text = strSCCS(10)
                txtGWY.Text = strSCCS(11)
                txtXJ.Text = strSCCS(13)
                txtYLZL.Text = strSCCS(15)
                MessageBox.Show("医保费用预结算成功:" & vbCr & vbCr & "医疗费合计:" & strSCCS(7).ToString & vbCr & "统筹支出:" & strSCCS(9).ToString & vbCr & "救助金支付:" & strSCCS(10).ToString & vbCr & "个人现金支付:" & strSCCS(13).ToString, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MsgBox(iReturn & "返回:" & strOut.ToString)
            End If
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub PrintGZKK(ByVal strLSH As String)
        Try
            ' Matches on the first 16 characters of the serial. A longer value is cut, and the
            ' settlement record is found with LEFT(lsh,16).
            strLSH = Strings.Left(strLSH, 16)
            dv = db.RunSelectSQL("SELECT * FROM [yb_ly_jsxx2016] WHERE LEFT(lsh,16)='" & SqlText(strLSH) & "' AND zt='0' ")
            If dv.Count > 0 Then
                Dim Params As New Dictionary(Of String, String)

                Params.Add("bt", Database.StrDW & "医保门诊刷卡收据")
                Params.Add("xfq", dv(0).Item("xfq").ToString)
                ' When c38 is "0" the stored post-deduction balance is printed. Otherwise the
                ' pre-deduction balance is printed in both places.
                If dv(0).Item("c38").ToString = "0" Then
                    Params.Add("xfh", dv(0).Item("xfh").ToString)
                Else
                    Params.Add("xfh", dv(0).Item("xfq").ToString)
                End If

                Params.Add("name", dv(0).Item("xm").ToString)
                Params.Add("grbh", dv(0).Item("c2").ToString)
                Params.Add("id", strLSH)
                ' c8 is the total, c9 the account payment and c14 the cash part. The amount in
                ' words is built from c8.
                Params.Add("hj", dv(0).Item("c8").ToString)
                Params.Add("zhzf", dv(0).Item("c9").ToString)
                Params.Add("xjzf", dv(0).Item("c14").ToString)
                Params.Add("dx", FrmLY_CYJS.conversion.ConvertToCapsString(dv(0).Item("c8")).ToString)
                Params.Add("czy", dv(0).Item("czy").ToString)
                Params.Add("rq", dv(0).Item("rq").ToString)

                ' Charge lines are reloaded without classification for the receipt's "cfxd"
                ' dataset. dtMX keeps its own copies.
                dtTEMP.Clear()
                dvMX = db.RunSelectSQL("SELECT B.药品名称 AS 名称,B.规格,B.产地,B.药房单位 AS 单位,A.付数 * A.数量 AS 数量,A.价格 AS 单价,A.金额,A.收费项目 AS 编码 FROM [门诊收费记录表] AS A,药典编码表 AS B WHERE (A.收费项目)=(B.药品类别 + B.药品编码) AND A.流水号='" & SqlText(strLSH) & "' AND 收费类别='1' ORDER BY A.id")
                dtTEMP = dvMX.Table
                dvMX = db.RunSelectSQL("SELECT B.名称 AS 名称,B.gg AS 规格,B.dw AS 单位,A.付数 * A.数量 AS 数量,A.价格 AS 单价,A.金额,A.收费项目 AS 编码 FROM [门诊收费记录表] AS A,收费项目表 AS B WHERE A.收费项目=B.编码 AND A.流水号='" & SqlText(strLSH) & "' AND 收费类别='2' ORDER BY A.id")
                dtTEMP.Merge(dvMX.Table)

                csPrint.PrintFP(Application.StartupPath & "\Reports\RptLYGZKK.rdlc", Params, 9.31, 24.1, 0, 0, 0, tsbJD, "cfxd", dtTEMP, "", Nothing, "", Nothing, "", Nothing)

            Else
                MessageBox.Show("没有当前流水号的结算信息。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Try
            ' Any person category other than "61" gets the card receipt from PrintGZKK and returns
            ' here.
            If txtRYLB.Text <> "61" Then
                PrintGZKK(txtLSH.Text)
                Exit Sub
            End If

            Dim strLSH As String = txtLSH.Text
            If chkZSPT.Checked Then
                strLSH = "YD" & txtLSH.Text
            End If
            ' The lookup uses the bare serial, while the printed lsh carries the "YD" prefix when
            ' chkZSPT is checked.
            dv = db.RunSelectSQL("SELECT * FROM [yb_ly_jsxx2016] WHERE lsh='" & SqlText(txtLSH.Text) & "' AND zt='0' ")
            If dv.Count > 0 Then
                Dim Params As New Dictionary(Of String, String)

                Params.Add("jbdw", Database.StrDW)   '就诊医院名称(机构名称)
                Params.Add("cbd", dv(0).Item("ssqh").ToString)  '参保地(参合地、统筹区、行政区划名称)
                Params.Add("lsh", strLSH)
                Params.Add("jzyy", Database.StrDW)   '就诊医院名称(机构名称)
                Params.Add("cyzd", dv(0).Item("jbmc").ToString)
                Params.Add("bxjb", Database.strYYDJ) '险种
                Params.Add("sfzz", "否") '是否转诊

                '普通门诊、急诊抢救、门诊慢性病、药店购药、转省内门诊大病、转省外门诊大病、特殊疾病门诊、普通住院、转省平台住院（省内异地门诊慢性病）、转省平台住院（省内异地住院）、转省内住院、转省外就医 单病种住院 无责任人意外伤害 所有类别
                Dim strYLLB As String = ""
                ' Maps the stored two-digit medical category to its name. Codes not listed are
                ' printed as they are.
                Select Case dv(0).Item("yllb").ToString
                    Case "11"
                        strYLLB = "普通门诊"
                    Case "12"
                        strYLLB = "急诊抢救"
                    Case "13"
                        strYLLB = "门诊慢性病"
                    Case "14"
                        strYLLB = "药店购药"
                    Case "16"
                        strYLLB = "转省内门诊大病"
                    Case "17"
                        strYLLB = "转省外门诊大病"
                    Case "18"
                        strYLLB = "特殊疾病门诊"
                    Case "21"
                        strYLLB = "普通住院"
                    Case "23"
                        strYLLB = "转省平台住院"
                    Case "26"
                        strYLLB = "转省内住院"
                    Case "27"
                        strYLLB = "转省外就医"
                    Case "28"
                        strYLLB = "单病种住院"
                    Case "29"
                        strYLLB = "无责任人意外伤害"
                    Case "52"
                        strYLLB = "生育住院"
                    Case "99"
                        strYLLB = "所有类别"
                    Case Else
                        strYLLB = dv(0).Item("yllb").ToString
                End Select
                Params.Add("yllb", strYLLB)    '医疗类别

                ' These read the stored result columns. For example, c10 is the pooled payment,
                ' printed both as an amount and in words.
                Params.Add("qfbz", dv(0).Item("c18").ToString)
                Params.Add("jsrq", dv(0).Item("rq").ToString)
                Params.Add("zylf", dv(0).Item("c8").ToString)
                Params.Add("zcfw", dv(0).Item("c19").ToString)
                Params.Add("grzf", dv(0).Item("c16").ToString)  '本人承担部分
                Params.Add("zfje", dv(0).Item("c15").ToString)  '自费部分
                Params.Add("bxe", dv(0).Item("c10").ToString)
                Params.Add("dbbc", dv(0).Item("c26").ToString)
                Params.Add("dx", FrmLY_CYJS.conversion.ConvertToCapsString(dv(0).Item("c10")).ToString)
                Params.Add("bxje", dv(0).Item("c10").ToString)
                Params.Add("czy", Database.strUser)
                Params.Add("sfzh", dv(0).Item("sfzh").ToString)
                Params.Add("zyts", dv(0).Item("zyts").ToString)
                Params.Add("dbfy", dv(0).Item("c26").ToString)
                Params.Add("dbhg", dv(0).Item("c27").ToString)
                Params.Add("xm", dv(0).Item("xm").ToString)

                ' Sex, birth date and address come from a registration record for the serial's
                ' card number. A birth date equal to 1900-01-01 is left off the sheet.
                dv = db.RunSelectSQL("SELECT icno FROM [门诊收费记录表] WHERE [流水号]='" & SqlText(Strings.Left(txtLSH.Text, 16)) & "'")
                If dv.Count > 0 Then
                    dvGH = db.RunSelectSQL("SELECT TOP 1 [sex],[csrq],[address] FROM [gh_ghjl] WHERE [icno]='" & dv(0).Item("icno").ToString & "' AND ghbm <> '0' ")
                    If dvGH.Count > 0 Then
                        Params.Add("xb", dvGH(0).Item("sex").ToString)
                        If Format(dvGH(0).Item("csrq"), "yyyy-MM-dd").ToString <> "1900-01-01" Then
                            Params.Add("csrq", Format(dvGH(0).Item("csrq"), "yyyy-MM-dd").ToString)
                        End If
                        Params.Add("xxzz", dvGH(0).Item("address").ToString)
                    End If
                End If

                csPrint.PrintFP(Application.StartupPath & "\Reports\RptLYJMJSD.rdlc", Params, 9.31, 24.1, 0, 0, 0, tsbJD, "", Nothing, "", Nothing, "", Nothing, "", Nothing)
            Else
                MessageBox.Show("没有当前流水号的信息。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Cancels all uploaded detail for the serial with code 2320 after a Yes/No confirmation whose
    ''' default is Yes. Local tables are not changed here.
    ''' </summary>
    Private Sub btnMXCX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMXCX.Click
        Try
            If txtLSH.Text <> "" Then
                If MessageBox.Show("您确认要撤消【" & txtLSH.Text & " " & txtYBXM.Text & "】已上传的费用吗?", Database.strDialog, MessageBoxButtons.YesNo, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                    Dim strLSH As String = txtLSH.Text
                    If chkZSPT.Checked Then
                        strLSH = "YD" & txtLSH.Text
                    End If
                    strRC = strLSH & "||" & Database.strUser & "|"
                    GetIn_Ly("2320", strRC)
                    strOut.Clear()

                    iReturn = LySb.LySiDll.BUSINESS_HANDLE(strIn, strOut)

                    If iReturn = 0 Then
                        MessageBox.Show("明细撤消成功。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Else
                        MsgBox(iReturn & "返回:" & strOut.ToString)
                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead.Click
        Try
            strRC = ""
            ' With rdbWK checked, an ID value is required and sent with code 1400. rdbGRBH puts it
            ' in the first slot and otherwise it goes in the second. Without rdbWK, code 2100 is
            ' sent with no fields.
            If rdbWK.Checked Then
                If txtSFZH.Text = "" Then
                    MessageBox.Show("请先输入身份证号或个人编号.", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    txtSFZH.Focus()
                    Exit Sub
                End If
                If rdbGRBH.Checked Then
                    strRC = txtSFZH.Text & "||"
                Else
                    strRC = "|" & txtSFZH.Text & "|"
                End If
                GetIn_Ly("1400", strRC)
            Else
                GetIn_Ly("2100", strRC)
            End If
            strOut.Clear()

            iReturn = LySb.LySiDll.BUSINESS_HANDLE(strIn, strOut)

            strTemp = Split(strOut.ToString, "^")

            If iReturn = 0 Then
                ' Patient fields are read by position: 0 personal number, 3 name, 4 sex, 8 card
                ' number, 9 person category, 14 region and 18 account balance.
                strSCCS = Split(strTemp(2), "|")
                strKLX = "P"

                txtGRBH.Text = strSCCS(0)
                txtYBXM.Text = strSCCS(3)
                txtXB.Text = strSCCS(4)
                strBZKH = strSCCS(8)
                txtRYLB.Text = strSCCS(9)
                txtZHYE.Text = strSCCS(18)
                strTCQH = strSCCS(14)

                ' The first eight digits are grouped 4-2-2 with dashes, and the resulting text is
                ' converted to a date when assigned.
                dtpCSRQ.Value = Format(CInt(Strings.Left(strSCCS(6), 8)), "0000-00-00")

            Else
                MsgBox("返回值:" & iReturn & vbCr & strOut.ToString)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnQD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQD.Click
        ' Sign-in is attempted only while Database.blnQD is false.
        If Not Database.blnQD Then
            LySb.Sign_Ly()
        End If
    End Sub

    Private Sub rdbWK_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbWK.CheckedChanged
        ' The ID entry group is enabled only in rdbWK mode; rdbYK disables it.
        If rdbWK.Checked = True Then
            grbWK.Enabled = True
            txtSFZH.Focus()
        End If
    End Sub

    Private Sub rdbYK_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbYK.CheckedChanged
        If rdbYK.Checked = True Then
            grbWK.Enabled = False
        End If
    End Sub

    Private Sub rdbGRBH_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbGRBH.CheckedChanged
        txtSFZH.Focus()
    End Sub

    Private Sub rdbSFZH_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbSFZH.CheckedChanged
        txtSFZH.Focus()
    End Sub

    ''' <summary>
    ''' Account deduction after settlement. It first rereads the card to refresh the balance and
    ''' strKLX. It then deducts c9 through CardKK with code "01" only when c38 is "-1" and c9 is not
    ''' zero. A "000000" response records the balances before and after, sets c38 to '0' and stores
    ''' the response, which blocks a second deduction.
    ''' </summary>
    Private Sub btnGZKK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGZKK.Click
        Try
            If txtLSH.Text <> "" Then
                btnRead_Click(Nothing, Nothing)

                Dim dv As New DataView
                dv = db.RunSelectSQL("SELECT [c7],[c9],[c34],[c38] FROM [yb_ly_jsxx2016] WHERE lsh='" & SqlText(txtLSH.Text) & "' AND zt='0'")
                If dv.Count > 0 Then
                    If dv(0).Item("c38").ToString = "-1" Then
                        strJYJE = dv(0).Item("c9")
                        If CDbl(strJYJE) <> 0 Then
                            '扣除帐户消费
                            Try
                                Dim strErr As String = ""
                                strJSH = dv(0).Item("c7").ToString
                                ' strJYJE holds the amount in yuan here, so 12.5 becomes 1250 and
                                ' is padded to 000000001250.
                                strErr = CardKK("01", strJYJE * 100, "", strKLX, GetJYSYH, strYHKH, strJSH)
                                MessageBox.Show("帐户支出扣款结果：" & vbCrLf & strErr)
                                If Strings.Left(strErr, 6) = "000000" Then
                                    Dim dblZH As Decimal
                                    If txtZHYE.Text.Trim <> "" Then
                                        ' Balance after deduction is the freshly read balance
                                        ' minus c9, floored at 0. An empty balance gives 0.
                                        dblZH = CDec(txtZHYE.Text) - CDec(strJYJE)
                                        If dblZH < 0 Then
                                            dblZH = 0
                                        End If
                                    Else
                                        dblZH = 0
                                    End If
                                    db.RunDelOrInsSQL("UPDATE [yb_ly_jsxx2016] SET [xfq]='" & SqlText(txtZHYE.Text) & "',[xfh]='" & dblZH.ToString & "',[c38]='0',CardTrans='" & SqlText(strErr) & "' WHERE lsh='" & SqlText(txtLSH.Text) & "' AND zt='0'")
                                End If
                            Catch ex As Exception
                                MsgBox(ex.Message)
                            End Try
                        Else
                            MessageBox.Show("个人帐户支付为0无需扣款。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                        End If
                    Else
                        MessageBox.Show("此结算信息已经扣款，不能重复扣款。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    End If
                Else
                    MessageBox.Show("未找到相关结算信息。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                End If
            Else
                MessageBox.Show("请先录入流水号后再操作。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                txtLSH.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
