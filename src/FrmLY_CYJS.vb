' Settles an inpatient's medical-insurance discharge on a Windows form. A lookup fills patient
' fields from 住院病人信息表 and a card or ID read fills the insured-person fields. Pre-settlement,
' settlement and cancellation each pass a pipe-separated strRC with a transaction code to
' GetIn_Ly, call LySb.LySiDll.BUSINESS_HANDLE, and split the '^' and '|' reply into strSCCS. A
' successful settlement is inserted into yb_ly_jsxx2016 with zt 0, and printing, cancellation and
' the manual card deduction all find that row by lsh. Card deductions and reversals go through
' CardKK to sldll.dll, and their reply is kept in the CardTrans column.
Imports System.Data.SqlClient
Imports System.Text
Partial Public Class FrmLY_CYJS
    Dim db As New Database
    Dim SqlCon As New SqlConnection(Database.sConn)
    ''' <summary>
    ''' dv is reused by btnJB_Click and both print handlers, so each overwrites the others' result;
    ''' the local dv and dvGH declared in btnCX_Click and tsmGZKK_Click shadow these fields.
    ''' </summary>
    Dim dv As New DataView, dvGH As New DataView
    ''' <summary>
    ''' dt and dtMX are emptied by Clear, and dt also by each new lookup in btnCX_Click; dtMZDB gets
    ''' its two columns in the Load handler.
    ''' </summary>
    Dim dt As New DataTable, dtMZDB As New DataTable, dtMX As New DataTable
    Dim dtTEMP As New DataTable, dvMX As New DataView, dvLSH As New DataView
    Dim dv1 As New DataView, dt1 As New DataTable
    ''' <summary>
    ''' strGRBH receives 保险证号 of the patient found by btnCX_Click.
    ''' </summary>
    Dim strGRBH As String
    Dim blnGH As Boolean = False
    ''' <summary>
    ''' strTCQH holds field 14 of the read-card reply and is written to the ssqh column at
    ''' settlement; Clear empties it.
    ''' </summary>
    Dim strSFZ As String, strTCQH As String
    ''' <summary>
    ''' strJSH keeps reply field 33 of a settlement, the same value stored in column c34, and is
    ''' reloaded from c34 before any card reversal or deduction.
    ''' </summary>
    Dim strBZKH As String, strJSH As String
    ''' <summary>
    ''' strKLX is set to P by a successful read and written to the klx column, then emptied after
    ''' settlement; strJYJE holds an amount scaled by 100, as a string, for CardKK.
    ''' </summary>
    Dim strKLX = "", strYHKH = "", strJYJE = ""
    ''' <summary>
    ''' Takes the request bytes and a reply buffer; the callers that check the reply treat one
    ''' starting with 000000 as success.
    ''' </summary>
    Private Declare Function CardTrans Lib "sldll.dll" (ByVal InStr As Byte(), ByVal OutStr As Byte()) As Integer
    ''' <summary>
    ''' Both overloads are Shared, so the print code calls conversion.ConvertToCapsString without
    ''' creating an instance.
    ''' </summary>
    Public Class conversion
        ' <summary>  
        ' 转换金额为中文大写
        ' </summary>  
        ' <param name="Money">需要转换的人民币金额</param>  
        ' <returns>返回中文大写</returns> 
        Private Const M_Tail As String = "整"
        Private Const M_Zero As String = "零"
        ''' <summary>
        ''' Index n of M_Cn is the uppercase digit for n, so M_Cn.Substring(pNum, 1) maps a digit
        ''' straight to its character.
        ''' </summary>
        Private Const M_Cn As String = "零壹贰叁肆伍陆柒捌玖"
        Private Const M_Yuan As String = "元"
        ''' <summary>
        ''' Fifteen place units from the 万 of 万亿 down to 分; the last pLen characters line up with
        ''' the pLen digits of the amount in fen.
        ''' </summary>
        Private Const M_FomatStr As String = "万仟佰拾亿仟佰拾万仟佰拾元角分"
        Private Const M_Start As String = "零元整"
        Private Shared ReadOnly M_MaxLength As Integer = M_FomatStr.Length
        ''' <summary>
        ''' Walks the amount in fen as a digit string from left to right, appending each digit's
        ''' uppercase form and unit, while pCount counts the current run of zeros so a run collapses
        ''' to a single 零 before the next nonzero digit. Example: 1001.50 gives 100150 and the
        ''' result 壹仟零壹元伍角整.
        ''' </summary>
        Public Shared Function ConvertToCapsString(ByVal Money As Decimal) As String
            Dim pStr As String = "", pStr_Num As String = "", pStr_Chs As String = "", pStr_Format As String = "", pStr_FormatAll As String
            Dim pNum As Integer, pPos As Integer   '数字 、位数  
            Dim pCount As Integer = 0     '记录连续的零
            Dim pLen As Integer
            Dim pMoneyStr As String
            ' Math.Round on a Decimal rounds half to even, so 0.125 becomes 0.12; the sign is
            ' dropped before rounding.
            Money = Math.Round(Math.Abs(Money), 2)  '如果传入了负数，直接取绝对值
            ' Scaling by 100 leaves a whole number of fen, e.g. 1234.56 gives 123456 with pLen 6.
            pMoneyStr = (Convert.ToInt64(Money * 100)).ToString()
            pLen = pMoneyStr.Length
            ' More than 15 digits means 10^13 yuan or more, beyond the unit table, so a warning is
            ' shown and an empty string returned.
            If pLen > 15 Then
                MessageBox.Show("太夸张了吧，小心被人砍~", "警告", MessageBoxButtons.OK, MessageBoxIcon.Warning) '截至到万亿~~~亿亿啊~~~  
                Return pStr
            ElseIf Money = 0 Then
                pStr_Chs = M_Start
                Return pStr_Chs
            End If
            ' For pLen 6 this keeps 仟佰拾元角分, so position 3 carries 元.
            pStr_FormatAll = M_FomatStr.Substring(M_MaxLength - pLen)
            For pPos = 0 To pLen - 1
                pStr_Num = pMoneyStr.Substring(pPos, 1)
                pNum = Convert.ToInt32(pStr_Num)
                ' pLen-3, pLen-7 and pLen-15 are the 元, 万 and 万亿 places; every other place takes
                ' this branch.
                If pPos <> pLen - 3 AndAlso pPos <> pLen - 7 AndAlso pPos <> pLen - 15 Then '非万  千  百  十  
                    ' A zero in an ordinary place writes nothing and only lengthens the zero run.
                    If pStr_Num = "0" Then  '为零
                        pStr_Chs = ""
                        pStr_Format = ""
                        pCount = pCount + 1
                    Else
                        If pCount = 0 Then
                            pStr_Chs = M_Cn.Substring(pNum * 1, 1)
                            pStr_Format = pStr_FormatAll.Substring(pPos, 1)
                            pCount = 0
                        Else
                            pStr_Chs = M_Zero + M_Cn.Substring(pNum * 1, 1)
                            pStr_Format = pStr_FormatAll.Substring(pPos, 1)
                            pCount = 0
                        End If
                    End If
                Else '万  千  百  十  
                    ' At a group place a nonzero digit after zeros also gets one leading 零.
                    If pStr_Num <> "0" AndAlso pCount <> 0 Then
                        pStr_Chs = M_Zero + M_Cn.Substring(pNum * 1, 1)
                        pStr_Format = pStr_FormatAll.Substring(pPos, 1)
                        pCount = 0
                    ElseIf pStr_Num <> "0" AndAlso pCount = 0 Then
                        pStr_Chs = M_Cn.Substring(pNum * 1, 1)
                        pStr_Format = pStr_FormatAll.Substring(pPos, 1)
                        pCount = 0
                    ElseIf pStr_Num = "0" AndAlso pCount >= 3 Then
                        pStr_Chs = ""
                        pStr_Format = ""
                        pCount = pCount + 1
                    Else
                        If pLen > 11 Then
                            pStr_Chs = ""
                            pCount = pCount + 1
                        Else
                            pStr_Chs = ""
                            pStr_Format = pStr_FormatAll.Substring(pPos, 1)
                            pCount = pCount + 1
                        End If
                    End If
                End If
                ' The 亿 and 元 units are forced whatever the branch chose, so 1000.00 still reads
                ' 壹仟元 after its zeros.
                If pPos = pLen - 11 OrElse pPos = pLen - 3 Then   '如果该位是亿位或是万位，则必须写上  
                    pStr_Format = pStr_FormatAll.Substring(pPos, 1)
                End If
                pStr = pStr & pStr_Chs & pStr_Format
                ' Only a zero in the 分 place appends 整, so 1000.00 ends 壹仟元整 while 1000.05 ends
                ' 元零伍分.
                If pPos = pLen - 1 AndAlso pStr_Num = "0" Then '最后一位（分）为0时，加上“整”  
                    pStr = pStr + M_Tail
                End If
            Next

            Return pStr
        End Function
        ''' <summary>
        ''' Parses with Convert.ToDecimal under the current culture; text that does not parse shows
        ''' a warning and returns an empty string instead of throwing.
        ''' </summary>
        Public Shared Function ConvertToCapsString(ByVal Money As String) As String
            Dim Result As String = ""
            Dim MyMoney As Decimal = 0D
            Try
                MyMoney = Convert.ToDecimal(Money)
            Catch ex As Exception
                MessageBox.Show("输入金额有误，请重新输入", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                Return Result
            End Try
            Result = ConvertToCapsString(MyMoney)
            Return Result
        End Function
    End Class
#Region "0 函数区"
    ''' <summary>
    ''' 获取银医保交易的时间+序号
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetJYSYH()
        ' The default is today's date as yyyyMMdd followed by sequence 000001.
        Dim strSYH As String = Format(Now, "yyyyMMdd") & "000001"
        Dim dv As New DataView
        ' Counts rows after the start of today that already carry a card reply; the next sequence
        ' is that count plus one, so three such rows give 000004.
        dv = db.RunSelectSQL("SELECT CardTrans FROM [yb_ly_jsxx2016] WHERE [rq] > '" & Now.Date.ToString & "' AND CardTrans <> '' ")
        If dv.Count > 0 Then              ''生成医保交易流水号
            strSYH = Format(Now, "yyyyMMdd") & Format(dv.Count + 1, "000000")
        End If
        Return strSYH
    End Function
    ''' <summary>
    ''' 读卡卡号
    ''' </summary>
    ''' <param name="strJYDM">交易代码</param>
    ''' <param name="strJYJE">交易金额</param>
    ''' <param name="strPOS">POS机交易返回流水号(查询请赋空)</param>
    ''' <param name="strKLX">卡类型(P足迹卡，D银联卡)</param>
    ''' <param name="strJYSYH">交易生成号</param>
    ''' <param name="strYHKH">银行卡号(POS消费不用填写，查会员充值记录时必填。)</param>
    ''' <param name="strYBLSH">医保流水号(医保交易的医保系统中心下发的交易流水号，9位长度，不足补空格。充值时若不填写该字段值，医院住院代收流水号字段就不能为空。医院代收医保住院费用时可以为空格，但该字段值会在转账时自动生成(同普通住院的医院住院当日唯一流水号)，若医院填入该字段值则按照填入的值生成。)</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CardKK(ByVal strJYDM As String, ByVal strJYJE As String, ByVal strPOS As String, ByVal strKLX As String, _
                            ByVal strJYSYH As String, ByVal strYHKH As String, ByVal strYBLSH As String)

        ' Fixed-width request: the amount is zero-padded to 12 (12345 becomes 000000012345), the
        ' POS number is space-padded to 6, and the serial, card number and settlement number are
        ' right-padded to 76, 37 and 104. The other slots are blanks, so a two-character code
        ' gives a 378-character record. PadLeft and PadRight only widen, so a longer value shifts
        ' every later field.
        Dim strData() = {strJYDM, strJYJE.PadLeft(12, "0"), strPOS.PadLeft(6), "".PadLeft(10), "".PadLeft(10), _
                 "".PadLeft(15), "".PadLeft(6), "".PadLeft(8), strKLX.ToString.PadLeft(1), _
                 strJYSYH.ToString.PadRight(76), strYHKH.ToString.PadRight(37), _
                 strYBLSH.ToString.PadRight(104), "".PadLeft(2), "".PadLeft(15), _
                 "".PadLeft(6), "".PadLeft(3), "".PadLeft(20), "".PadLeft(30), "".PadLeft(15)}
        ' InStr is replaced by the GetBytes result below; OutStr is the 513-byte buffer handed to
        ' CardTrans.
        Dim InStr(512), OutStr(512) As Byte
        Dim iOK As Integer
        Dim strRC As String
        Dim strIn As String = ""
        For i As Integer = 0 To strData.GetUpperBound(0)
            strIn += strData(i)

        Next
        ' The assembled request is shown in txtOut before it is sent.
        txtOut.Text = strIn
        ' Encoding.Default is the system ANSI code page, so Chinese text in a field takes more
        ' than one byte and the byte count can exceed the character count.
        InStr = System.Text.Encoding.Default.GetBytes(strIn)   ''密文
        '若strJYDM="00"为查询交易，其它为钱包操作检索
        iOK = CardTrans(InStr, OutStr)
        ' The whole 513-byte buffer is decoded, so bytes after the reply come back as characters
        ' too; callers look only at the leading characters.
        strRC = System.Text.Encoding.Default.GetString(OutStr)   ''明文交易
        Return strRC
    End Function
    ''' <summary>
    ''' Doubles each single quote so a value can sit inside a quoted SQL literal: a'b becomes a''b.
    ''' The queries in this form wrap user text and reply fields with it.
    ''' </summary>
    Private Function SqlEsc(ByVal strValue As String) As String
        Return Replace(strValue, "'", "''")
    End Function
#End Region
    Private Sub FrmLY_CYJS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ''建立明细表格
            dtMZDB.Columns.Add("编码")
            dtMZDB.Columns.Add("名称")
            ' Load runs before Shown, so both combo boxes have their first item selected before
            ' the first lookup fills the form.
            cboYLLB.SelectedIndex = 0
            cboCYYY.SelectedIndex = 0
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub btnCX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCX.Click
        Try
            ' An empty admission number leaves the form as it is.
            If txtZYH.Text.Trim <> String.Empty Then
                ' Earlier detail rows and the total are reset before the new lookup.
                dt.Clear() : txtHJ.Text = "0.00" '清空明细数据
                Dim dv As New DataView
                Dim dvGH As DataView
                Dim dvKS As DataView
                ' A number that is not eight characters long is rewritten as the last two digits
                ' of the current year followed by the number padded to six digits, so 123 becomes
                ' YY000123. Double.Parse throws on text such as a lone '-', and the Catch reports
                ' it.
                If txtZYH.Text.Trim.Length <> 8 Then    ''标准8位数的住院号
                    txtZYH.Text = Format(Double.Parse(txtZYH.Text), Microsoft.VisualBasic.Strings.Right(Now.Year, 2) & "000000")
                End If
                ' Both the admission number and 入院次数 must match; the count box is then refreshed
                ' from the row.
                dv = db.RunSelectSQL("SELECT * FROM 住院病人信息表 WHERE 住院号='" & SqlEsc(txtZYH.Text.Trim) & "' AND 入院次数='" & SqlEsc(txtRYCS.Text) & "' ")
                If dv.Count > 0 Then
                    txtRYCS.Text = dv(0)("入院次数")
                    txtName.Text = dv(0)("姓名").ToString
                    txtSex.Text = dv(0)("性别").ToString
                    txtAge.Text = dv(0)("age").ToString
                    ' A null 入院日期 falls back to the current time.
                    dtpRYRQ.Value = If(IsDBNull(dv(0)("入院日期")), Now, CDate(dv(0)("入院日期")))
                    ' Only a patient whose 已出院 is 1 keeps the stored discharge date; otherwise the
                    ' discharge picker is set to now.
                    If dv(0)("已出院").ToString = "1" Then   ''为1不是护士登记的不变其金额
                        dtpCYRQ.Value = dv(0)("出院日期")
                    Else : dtpCYRQ.Value = Now()
                    End If
                    txtAds.Text = dv(0)("住址").ToString
                    txtHZLB.Text = dv(0)("brlb").ToString
                    strGRBH = dv(0)("保险证号").ToString    ''得到个人编号
                    ' strJBBM comes from the admission record; btnJS_Click refuses to settle while
                    ' it is empty.
                    strJBBM = dv(0)("jbbm").ToString
                    txtJBMC.Text = dv(0)("jbmc").ToString
                    txtSFZH.Text = dv(0)("sfzh").ToString
                    dvKS = New DataView
                    dvKS = db.RunSelectSQL("select 名称 from 科室医生表 where 类别=1 and 编码='" & SqlEsc(dv(0)("科室").ToString) & "'")
                    ' 科室 is a code looked up in 科室医生表 with 类别 1; when no name is found the raw
                    ' code is shown.
                    If dvKS.Count > 0 Then txtKS.Text = dvKS(0)("名称") Else txtKS.Text = dv(0)("科室")
                    dvGH = New DataView
                    dvGH = db.RunSelectSQL("select 名称 from 科室医生表 where 类别=3 and 编码='" & SqlEsc(dv(0)("病房").ToString) & "'") ' 用科室类别3来代替病房
                    If dvGH.Count > 0 Then txtRYBF.Text = dv(0)("病房") & " " & dvGH(0)("名称")
                    ' The invoice number from 病房发票使用表 is used when present, otherwise the
                    ' admission number is used; settlement and cancellation both send txtFPH.Text.
                    dvGH = db.RunSelectSQL("SELECT 发票号 FROM 病房发票使用表 WHERE 住院号='" & SqlEsc(txtZYH.Text) & "'")
                    If dvGH.Count > 0 Then
                        txtFPH.Text = dvGH(0)("发票号")
                    Else : txtFPH.Text = txtZYH.Text
                    End If
                Else
                    ' Clear resets the form, then the box is emptied again and focused for a new
                    ' entry.
                    Clear()
                    MessageBox.Show("无住院号的病人信息。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    txtZYH.Text = "" : txtZYH.Focus() : txtZYH.SelectionStart = 5
                    Exit Sub
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub txtLSH_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtZYH.KeyPress
        ' Only digits, '-', Backspace and Enter get through; any other key beeps twice and is
        ' cancelled by setting KeyChar to Chr(0).
        If e.KeyChar <> ChrW(Keys.Back) And e.KeyChar <> ChrW(Keys.Enter) And e.KeyChar <> "-" And _
(e.KeyChar < ChrW(Keys.D0) Or e.KeyChar > ChrW(Keys.D9)) Then
            Beep() : Beep()
            e.KeyChar = Chr(0)
        End If
        ' Enter on a non-empty box runs the same lookup as the query button.
        If e.KeyChar = ChrW(Keys.Enter) And txtZYH.Text.Trim <> String.Empty Then
            btnCX_Click(Nothing, Nothing)
        End If
    End Sub  ''查询入院登记的信息
    Private Sub FrmYBBX_SD_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            ' The admission number and count held in Database fields are loaded and queried as
            ' soon as the form appears, and sign-in runs if Database.blnQD is still False.
            txtZYH.Text = Database.strZYH : txtRYCS.Text = Database.strRYCS
            btnCX_Click(Nothing, Nothing)
            If Database.blnQD = False Then btnQD_Click(Nothing, Nothing)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub btnQD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQD.Click
        ' Sign-in is attempted only while Database.blnQD is False.
        If Database.blnQD = True Then Exit Sub
        LySb.Sign_Ly()
    End Sub
    ''2002人员信息采集
    Private Sub btnRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead.Click
        Try
            ''生成入参数
            strRC = ""
            If rdbWK.Checked = True Then     ''无卡
                If txtSFZH.Text = "" Then
                    MessageBox.Show("请先输入身份证号或个人编号.", Database.strDialog, MessageBoxButtons.OK, _
MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    txtSFZH.Focus() : Exit Sub
                Else
                    If rdbGRBH.Checked Then  '个人编号
                        ' Three pipe-separated slots: a personal number goes in the first
                        ' (value||) and an ID card number in the second (|value|).
                        strRC = txtSFZH.Text & "||"
                    Else : strRC = "|" & txtSFZH.Text & "|"
                    End If
                    GetIn_Ly("1400", strRC)
                End If
            Else
                GetIn_Ly("2100", strRC)
            End If
            strOut.Clear()
            iReturn = LySb.LySiDll.BUSINESS_HANDLE(strIn, strOut)
            ' The reply is split on ^ and its third part on |; a reply with fewer parts throws
            ' here or below, and the Catch reports it.
            strTemp = Split(strOut.ToString, "^")
            If iReturn = 0 Then   ''读卡成功
                strSCCS = Split(strTemp(2), "|")
                ' The card type P is later stored in the klx column and passed back to CardKK by
                ' cancellation and manual deduction.
                strKLX = "P" : txtGRBH.Text = strSCCS(0)
                txtYBXM.Text = strSCCS(3) : txtXB.Text = strSCCS(4) : txtYBKH.Text = strSCCS(8) : txtRYLB.Text = strSCCS(9)
                txtZHYE.Text = strSCCS(18) : strTCQH = strSCCS(14)
                ' The first eight characters of field 6 are read as yyyyMMdd digits and
                ' reformatted as yyyy-MM-dd for the picker.
                dtpCSRQ.Value = Format(CInt(Microsoft.VisualBasic.Left(strSCCS(6), 8)), "0000-00-00")
            Else : MsgBox("返回值:" & iReturn & vbCr & strOut.ToString)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Clear()
        ' The admission box is reset to the current yyyyMM so only the remaining digits need
        ' typing, and the caret is placed after those six characters.
        dt.Clear() : dtMX.Clear() : dtTEMP.Clear() : txtZYH.Text = Format(Now(), "yyyyMM")
        txtYBXM.Text = "" : txtFPH.Text = "" : txtKS.Text = ""
        txtZHYE.Text = 0 : txtHJ.Text = 0 : txtGWY.Text = 0
        txtTC.Text = 0 : txtJZJ.Text = 0 : txtZH.Text = 0
        txtXJ.Text = 0 : cboYLLB.SelectedIndex = 0 : txtRYLB.Text = 0
        txtYBKH.Text = "" : txtSFZH.Text = "" : txtYLZL.Text = 0
        strTCQH = "" : txtZYH.Focus() : txtZYH.SelectionStart = 6
    End Sub  '生成采集病人页面用
    ''2410参保人员出院结算
    Private Sub btnJS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnJS.Click
        Dim blnZHZF As String, blnZTJS As String
        Dim strLSH As String, strSQL As String
        ' Nothing happens without an admission number, and a diagnosis code in strJBBM is required
        ' before any request is built.
        If txtZYH.Text <> "" Then
            If strJBBM = "" Then
                MessageBox.Show("请先录入出院诊断", Database.strDialog, MessageBoxButtons.OK, _
                                                             MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                txtJBMC.Focus() : Exit Sub
            Else
                If chkZHZF.Checked = True Then blnZHZF = "1" Else blnZHZF = "0"
                If chkZTJS.Checked = True Then blnZTJS = "1" Else blnZTJS = "0"
                strLSH = Me.txtZYH.Text
                ' With chkZSPT ticked the number sent is prefixed YD, but the row saved below
                ' still uses the plain admission number in lsh.
                If chkZSPT.Checked = True Then strLSH = "YD" & txtZYH.Text
                ''似乎用住院号入参住院医保都可以出院结算,房票号为病房的发票号
                strRC = strLSH & "|" & txtFPH.Text & "|" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "|" & Format(Now, "yyyyMMddHHmmss") & _
                "|" & Format(dtpCYRQ.Value, "yyyyMMddHHmmss") & "|" & Microsoft.VisualBasic.Left(cboCYYY.Text, 2) & "|" & strJBBM & "|" & _
                txtJBMC.Text & "|" & blnZHZF & "|0|" & Database.strUser & "|" & "标准软件|"
                If rdbWK.Checked = True Then  '无卡
                    GetIn_Ly("2411", strRC)
                Else : GetIn_Ly("2410", strRC)
                End If
                strOut.Clear()
                iReturn = LySb.LySiDll.BUSINESS_HANDLE(strIn, strOut)
                strTemp = Split(strOut.ToString, "^")
                If iReturn = 0 Then   ''结算成功
                    strSCCS = Split(strTemp(2), "|")
                    ' Field 7 is the total, 9 the pooled-fund payment, 10 the relief payment and
                    ' 13 the cash part, as the pre-settlement message labels them; field 8 is the
                    ' account amount that is later deducted from the card.
                    txtHJ.Text = strSCCS(7) : txtZH.Text = strSCCS(8) : txtTC.Text = strSCCS(9) : txtJZJ.Text = strSCCS(10)
                    txtGWY.Text = strSCCS(11) : txtXJ.Text = strSCCS(13) : txtYLZL.Text = strSCCS(15)

                    ' The account amount is scaled by 100, e.g. 123.45 gives 12345.
                    strJYJE = CDbl(strSCCS(8)) * 100
                    strJSH = strSCCS(33)  ''记录下用于撤消时用
                    ' CTS stays empty, so the new row has no card reply; that empty CardTrans is
                    ' what lets tsmGZKK_Click make the deduction later.
                    Dim CTS As String = "", strCTS1 As String
                    ' Columns c1 to c39 receive reply fields 0 to 38 in order, so c9 is field 8,
                    ' c10 is field 9 and c34 is field 33 (strJSH); lsh is the plain admission
                    ' number and zt starts at 0.
                    strSQL = "INSERT INTO [yb_ly_jsxx2016] ([rylb],[rq],[lb],[xm],[ssqh],[yllb],[lsh],[sfzh],[jbbm],[jbmc],[zyts],[czy],[zt],[c1],[c2],[c3],[c4],[c5],[c6],[c7],[c8],[c9],[c10],[c11],[c12],[c13],[c14],[c15],[c16],[c17],[c18],[c19],[c20],[c21],[c22],[c23],[c24],[c25],[c26],[c27],[c28],[c29],[c30],[c31],[c32],[c33],[c34],[c35],[c36],[c37],[c38],[c39],[CardTrans],[klx])"
                    Try
                        strCTS1 = strSQL & " VALUES ('" & SqlEsc(txtRYLB.Text) & "','" & Now.ToString & "','zy','" & SqlEsc(txtYBXM.Text) & "','" & SqlEsc(strTCQH) & "','" & SqlEsc(Microsoft.VisualBasic.Left(cboYLLB.Text, 2)) & "','" & SqlEsc(txtZYH.Text) & "','" & SqlEsc(txtSFZH.Text) & "','" & SqlEsc(strJBBM) & "','" & SqlEsc(txtJBMC.Text) & "','0','" & SqlEsc(Database.strUser) & "','0','" & SqlEsc(strSCCS(0).ToString) & "','" & SqlEsc(strSCCS(1).ToString) & "','" & SqlEsc(strSCCS(2).ToString) & "','" & SqlEsc(strSCCS(3).ToString) & "','" & SqlEsc(strSCCS(4).ToString) & "','" & SqlEsc(strSCCS(5).ToString) & "','" & SqlEsc(strSCCS(6).ToString) & "','" & SqlEsc(strSCCS(7).ToString) & "','" & SqlEsc(strSCCS(8).ToString) & "','" & SqlEsc(strSCCS(9).ToString) & "','" & SqlEsc(strSCCS(10).ToString) & "','" & SqlEsc(strSCCS(11).ToString) & "','" & SqlEsc(strSCCS(12).ToString) & "','" & SqlEsc(strSCCS(13).ToString) & "','" & SqlEsc(strSCCS(14).ToString) & "','" & SqlEsc(strSCCS(15).ToString) & "','" & SqlEsc(strSCCS(16).ToString) & "','" & SqlEsc(strSCCS(17).ToString) & "','" & SqlEsc(strSCCS(18).ToString) & "','" & SqlEsc(strSCCS(19).ToString) & "','" & SqlEsc(strSCCS(20).ToString) & "','" & SqlEsc(strSCCS(21).ToString) & "','" & SqlEsc(strSCCS(22).ToString) & "','" & SqlEsc(strSCCS(23).ToString) & "','" & SqlEsc(strSCCS(24).ToString) & "','" & SqlEsc(strSCCS(25).ToString) & "','" & SqlEsc(strSCCS(26).ToString) & "','" & SqlEsc(strSCCS(27).ToString) & "','" & SqlEsc(strSCCS(28).ToString) & "','" & SqlEsc(strSCCS(29).ToString) & "','" & SqlEsc(strSCCS(30).ToString) & "','" & SqlEsc(strSCCS(31).ToString) & "','" & SqlEsc(strSCCS(32).ToString) & "','" & SqlEsc(strSCCS(33).ToString) & "','" & SqlEsc(strSCCS(34).ToString) & "','" & SqlEsc(strSCCS(35).ToString) & "','" & SqlEsc(strSCCS(36).ToString) & "','" & SqlEsc(strSCCS(37).ToString) & "','" & SqlEsc(strSCCS(38).ToString) & "','" & SqlEsc(CTS) & "','" & SqlEsc(strKLX) & "')"
                    Catch ex As Exception
                        ' When the reply has fewer than 39 fields the indexing above throws, and
                        ' this version stores fields 0 to 32 with c34 to c39 left empty.
                        strCTS1 = strSQL & " VALUES ('" & SqlEsc(txtRYLB.Text) & "','" & Now.ToString & "','zy','" & SqlEsc(txtYBXM.Text) & "','" & SqlEsc(strTCQH) & "','" & SqlEsc(Microsoft.VisualBasic.Left(cboYLLB.Text, 2)) & "','" & SqlEsc(txtZYH.Text) & "','" & SqlEsc(txtSFZH.Text) & "','" & SqlEsc(strJBBM) & "','" & SqlEsc(txtJBMC.Text) & "','0','" & SqlEsc(Database.strUser) & "','0','" & SqlEsc(strSCCS(0).ToString) & "','" & SqlEsc(strSCCS(1).ToString) & "','" & SqlEsc(strSCCS(2).ToString) & "','" & SqlEsc(strSCCS(3).ToString) & "','" & SqlEsc(strSCCS(4).ToString) & "','" & SqlEsc(strSCCS(5).ToString) & "','" & SqlEsc(strSCCS(6).ToString) & "','" & SqlEsc(strSCCS(7).ToString) & "','" & SqlEsc(strSCCS(8).ToString) & "','" & SqlEsc(strSCCS(9).ToString) & "','" & SqlEsc(strSCCS(10).ToString) & "','" & SqlEsc(strSCCS(11).ToString) & "','" & SqlEsc(strSCCS(12).ToString) & "','" & SqlEsc(strSCCS(13).ToString) & "','" & SqlEsc(strSCCS(14).ToString) & "','" & SqlEsc(strSCCS(15).ToString) & "','" & SqlEsc(strSCCS(16).ToString) & "','" & SqlEsc(strSCCS(17).ToString) & "','" & SqlEsc(strSCCS(18).ToString) & "','" & SqlEsc(strSCCS(19).ToString) & "','" & SqlEsc(strSCCS(20).ToString) & "','" & SqlEsc(strSCCS(21).ToString) & "','" & SqlEsc(strSCCS(22).ToString) & "','" & SqlEsc(strSCCS(23).ToString) & "','" & SqlEsc(strSCCS(24).ToString) & "','" & SqlEsc(strSCCS(25).ToString) & "','" & SqlEsc(strSCCS(26).ToString) & "','" & SqlEsc(strSCCS(27).ToString) & "','" & SqlEsc(strSCCS(28).ToString) & "','" & SqlEsc(strSCCS(29).ToString) & "','" & SqlEsc(strSCCS(30).ToString) & "','" & SqlEsc(strSCCS(31).ToString) & "','" & SqlEsc(strSCCS(32).ToString) & "','','','','','','','" & SqlEsc(CTS) & "','" & SqlEsc(strKLX) & "')"
                    End Try
                    db.RunDelOrInsSQL(strCTS1)
                    MessageBox.Show("医保费用结算成功，点确定后打印结算单。", Database.strDialog, MessageBoxButtons.OK, _
                                                                           MessageBoxIcon.Information)
                    ' Insured-person type 61 prints through btnPrint_JM_Click; any other type
                    ' opens the form from btnPrint_zg_Click.
                    If txtRYLB.Text = "61" Then btnPrint_JM_Click(Nothing, Nothing) Else btnPrint_zg_Click(Nothing, Nothing) '打印结算单
                    ' strKLX is cleared, so a later settlement stores a card type only after a new
                    ' read.
                    strKLX = ""
                Else : MsgBox(iReturn & "返回:" & strOut.ToString)
                End If
            End If
        End If
    End Sub
    ''2430.中途撤消住院结算信息、2431居民住院结算撤销
    Private Sub btnJSCX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnJSCX.Click
        If txtZYH.Text <> "" Then
            Dim strLSH As String = Me.txtZYH.Text, dvBankLSH As DataView
            If chkZSPT.Checked = True Then strLSH = "YD" & txtZYH.Text
            ' Cancellation request: number, invoice, time, operator, a fixed 0, the software name
            ' and six empty trailing fields; code 2431 is sent without a card and 2430 with one.
            strRC = strLSH & "|" & txtFPH.Text & "|" & Format(Now, "yyyyMMddHHmmss") & "|" & Database.strUser & "|0|标准软件||||||"
            If rdbWK.Checked = True Then  '无卡
                GetIn_Ly("2431", strRC)
            Else : GetIn_Ly("2430", strRC)
            End If
            strOut.Clear()
            iReturn = LySb.LySiDll.BUSINESS_HANDLE(strIn, strOut)
            ' The database is touched only after the centre accepts the cancellation.
            If iReturn = 0 Then   ''成功
                dvBankLSH = New DataView
                ' Only the active row (zt 0) of this admission is read; its CardTrans shows
                ' whether a card deduction was made.
                dvBankLSH = db.RunSelectSQL("SELECT [CardTrans],[c9],[c34],[klx] FROM [yb_ly_jsxx2016] WHERE lsh='" & SqlEsc(txtZYH.Text) & "' AND zt='0'")
                Dim CTS As String = ""
                If dvBankLSH.Count > 0 Then   ''是银医保交易
                    If dvBankLSH(0)("CardTrans").ToString <> "" Then
                        ' c9 is the account amount stored at settlement, scaled by 100 for CardKK;
                        ' a zero amount skips the reversal.
                        strJYJE = dvBankLSH(0)("c9") * 100
                        If Double.Parse(strJYJE) <> 0 Then
                            Try
                                ' Mid takes up to 52 characters, starting at the 47th, of the
                                ' stored deduction reply as the POS number for the reversal.
                                Dim strPOS As String = Mid(dvBankLSH(0)("CardTrans").ToString, 47, 52)
                                ' strYHKH comes from a field set earlier in this form session; the
                                ' card type and settlement number are the stored ones the deduction used.
                                strJSH = dvBankLSH(0)("c34").ToString
                                CTS = CardKK("02", strJYJE, strPOS, dvBankLSH(0)("klx").ToString, CStr(GetJYSYH()), strYHKH, strJSH)  ''撤消之前扣款
                                ' Any reply not starting with 000000 is raised as an exception, so
                                ' the Catch shows it and keeps the stored deduction reply.
                                If Strings.Left(CTS, 6) <> "000000" Then Throw New Exception(CTS)
                            Catch ex As Exception
                                MsgBox(ex.Message)
                                CTS = dvBankLSH(0)("CardTrans").ToString
                            End Try
                        End If
                    End If
                End If
                ' The record is marked 撤消 whether or not a refund ran. CardTrans takes the refund
                ' reply, keeps the deduction reply when the refund fails, or is emptied.
                db.RunDelOrInsSQL("UPDATE [yb_ly_jsxx2016] SET zt='撤消',CardTrans='" & SqlEsc(CTS) & "' WHERE lsh='" & SqlEsc(txtZYH.Text) & "' AND zt='0'")
                MessageBox.Show("医保费用结算撤消成功。", Database.strDialog, MessageBoxButtons.OK, _
                                                     MessageBoxIcon.Information)
            Else : MsgBox(iReturn & "返回:" & strOut.ToString)
            End If
        End If
    End Sub
    Private Sub btnJB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnJB.Click
        Try
            ' The typed text is matched anywhere inside 拼音助记码 of yb_ly_bzml2016.
            dv = db.RunSelectSQL("SELECT 病种编码,病种名称 FROM yb_ly_bzml2016 WHERE 拼音助记码 LIKE '%" & SqlEsc(Me.txtJBMC.Text) & "%'")
            ' With matches the grid is shown and focused for picking; with none it is hidden and
            ' strJBBM is cleared, which keeps btnJS_Click refusing until a diagnosis is chosen.
            If dv.Count > 0 Then
                Me.dgvJB.DataSource = dv.Table
                Me.dgvJB.Visible = True : Me.dgvJB.Focus()
            Else : Me.dgvJB.Visible = False : strJBBM = "" : Me.txtJBMC.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Copies the chosen row's code into strJBBM and its name into txtJBMC, then hides the grid;
    ''' both grid handlers pick through here.
    ''' </summary>
    Private Sub GetJB(ByVal i As Integer)
        strJBBM = dgvJB.Item("病种编码", i).Value.ToString
        Me.txtJBMC.Text = dgvJB.Item("病种名称", i).Value.ToString
        Me.dgvJB.Visible = False : Me.txtKS.Focus()
    End Sub
    Private Sub dgvJB_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvJB.CellDoubleClick
        Try
            ' With one row or fewer nothing is picked; otherwise the current row is used.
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
                ' Enter picks the row above the current cell, whereas a double-click uses the
                ' current row.
                Dim i As Integer = dgvJB.CurrentCell.RowIndex - 1
                GetJB(i)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub dgvJB_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvJB.LostFocus
        ' Leaving the grid hides it without changing strJBBM.
        dgvJB.Visible = False
    End Sub
    Private Sub txtZD_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtJBMC.KeyPress
        ' Enter in the diagnosis box runs the search.
        If e.KeyChar = ChrW(Keys.Enter) Then
            btnJB_Click(Nothing, Nothing)
        End If
    End Sub
    Private Sub btnYJS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnYJS.Click
        Dim blnZHZF As String, blnZTJS As String
        Dim strLSH As String
        If txtZYH.Text <> "" Then
            If chkZHZF.Checked = True Then blnZHZF = "1" Else blnZHZF = "0"
            If chkZTJS.Checked = True Then blnZTJS = "1" Else blnZTJS = "0"
            strLSH = txtZYH.Text
            If chkZSPT.Checked = True Then strLSH = "YD" & Me.txtZYH.Text
            ''似乎用住院号入参住院医保都可以出院结算
            strRC = strLSH & "|" & txtFPH.Text & "|" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "|" & Format(Now, "yyyyMMddHHmmss") & _
            "|" & Format(dtpCYRQ.Value, "yyyyMMddHHmmss") & "|" & Microsoft.VisualBasic.Left(cboCYYY.Text, 2) & "|" & strJBBM & "|" & _
            txtJBMC.Text & "|" & blnZHZF & "|0|" & Database.strUser & "|" & "标准软件|"
            ' Pre-settlement always sends 2420 with the settlement field list, whatever the card
            ' mode; it writes nothing to the database and does not check for a diagnosis code.
            GetIn_Ly("2420", strRC)
            strOut.Clear()
            iReturn = LySb.LySiDll.BUSINESS_HANDLE(strIn, strOut)
            strTemp = Split(strOut.ToString, "^")
            If iReturn = 0 Then   ''结算成功
                strSCCS = Split(strTemp(2), "|")
                txtHJ.Text = strSCCS(7) : txtZH.Text = strSCCS(8) : txtTC.Text = strSCCS(9) : txtJZJ.Text = strSCCS(10)
                txtGWY.Text = strSCCS(11) : txtXJ.Text = strSCCS(13) : txtYLZL.Text = strSCCS(15)
                MessageBox.Show("医保费用预结算成功:" & vbCr & vbCr & "医疗费合计:" & strSCCS(7).ToString & vbCr & "统筹支出:" & strSCCS(9).ToString & vbCr & "救助金支付:" & strSCCS(10).ToString & vbCr & "个人现金支付:" & strSCCS(13).ToString, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else : MsgBox(iReturn & "返回:" & strOut.ToString)
            End If
        End If
    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    ''2002
    Private Sub btnPrint_JM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint_JM.Click
        Try
            ' strLSH, with its optional YD prefix, is only printed; the query uses the plain
            ' admission number, as the saved row does.
            Dim strLSH As String = Me.txtZYH.Text, dataDic As Dictionary(Of String, String), dvBR As DataView
            If chkZSPT.Checked = True Then strLSH = "YD" & txtZYH.Text
            ' Reads the active settlement row; without one a message is shown instead of printing.
            dv = db.RunSelectSQL("SELECT * FROM [yb_ly_jsxx2016] WHERE lsh='" & SqlEsc(txtZYH.Text) & "' AND zt='0' ")
            If dv.Count > 0 Then
                dataDic = New Dictionary(Of String, String)
                dataDic.Add("jbdw", Database.StrDW)
                dataDic.Add("cbd", dv(0)("ssqh").ToString)
                dataDic.Add("lsh", strLSH)
                dataDic.Add("jzyy", Database.StrDW)
                dataDic.Add("cyzd", dv(0)("jbmc").ToString) : dataDic.Add("bxjb", Database.strYYDJ)
                If chkZZ.Checked = True Then dataDic.Add("sfzz", "是") Else dataDic.Add("sfzz", "否")
                ' The two-digit yllb code saved from the combo box becomes its label; an unlisted
                ' code is printed as it is.
                Dim strlllb As String = "", strYLLB As String = dv(0)("yllb").ToString
                If strYLLB = "11" Then : strlllb = "普通门诊"
                ElseIf strYLLB = "12" Then : strlllb = "急诊抢救"
                ElseIf strYLLB = "13" Then : strlllb = "门诊慢性病"
                ElseIf strYLLB = "14" Then : strlllb = "药店购药"
                ElseIf strYLLB = "16" Then : strlllb = "转省内门诊大病"
                ElseIf strYLLB = "17" Then : strlllb = "转省外门诊大病"
                ElseIf strYLLB = "18" Then : strlllb = "特殊疾病门诊"
                ElseIf strYLLB = "21" Then : strlllb = "普通住院"
                ElseIf strYLLB = "23" Then : strlllb = "转省平台住院"
                ElseIf strYLLB = "26" Then : strlllb = "转省内住院"
                ElseIf strYLLB = "27" Then : strlllb = "转省外就医"
                ElseIf strYLLB = "28" Then : strlllb = "单病种住院"
                ElseIf strYLLB = "29" Then : strlllb = "无责任人意外伤害"
                ElseIf strYLLB = "52" Then : strlllb = "生育住院"
                ElseIf strYLLB = "99" Then : strlllb = "所有类别"
                Else : strlllb = dv(0)("yllb").ToString
                End If
                dataDic.Add("yllb", strlllb)
                ' Amounts come from the reply columns: c8 is reply field 7, c10 field 9, c15 and
                ' c16 fields 14 and 15, and c26 and c27 fields 25 and 26.
                dataDic.Add("qfbz", dv(0)("c18").ToString) : dataDic.Add("jsrq", dv(0)("rq").ToString)
                dataDic.Add("zylf", dv(0)("c8").ToString) : dataDic.Add("zcfw", dv(0)("c19").ToString) '无合计排外25010元后的金额
                dataDic.Add("grzf", dv(0)("c16").ToString) : dataDic.Add("zfje", dv(0)("c15").ToString) : dataDic.Add("bxe", dv(0)("c10").ToString)
                ' dx is c10 written in uppercase Chinese money text by
                ' conversion.ConvertToCapsString.
                dataDic.Add("dbbc", dv(0)("c26").ToString) : dataDic.Add("dx", conversion.ConvertToCapsString(dv(0)("c10")).ToString) '有合计加转精加低保超金额
                dataDic.Add("bxje", dv(0)("c10").ToString)
                dataDic.Add("czy", Database.strUser)
                dataDic.Add("sfzh", dv(0)("sfzh").ToString) : dataDic.Add("zyts", dv(0)("c25").ToString) : dataDic.Add("dbfy", dv(0)("c26").ToString) : dataDic.Add("dbhg", dv(0)("c27").ToString)
                dvBR = New DataView
                ' Patient details are looked up with the first eight characters of the admission
                ' number; if no row matches, the name, sex, birth date, address and dates are
                ' missing from the dictionary.
                dvBR = db.RunSelectSQL("SELECT * FROM 住院病人信息表 WHERE 住院号='" & SqlEsc(Strings.Left(txtZYH.Text.Trim, 8)) & "' AND 入院次数='" & SqlEsc(txtRYCS.Text) & "'")
                If dvBR.Count > 0 Then
                    dataDic.Add("xm", dvBR(0)("姓名").ToString)
                    dataDic.Add("xb", dvBR(0)("性别").ToString) : dataDic.Add("csrq", Format(dvBR(0)("出生日期"), "yyyy-MM-dd").ToString)
                    dataDic.Add("xxzz", dvBR(0)("住址").ToString)
                    dataDic.Add("ryrq", dvBR(0)("入院日期").ToString) : dataDic.Add("cyrq", dvBR(0)("出院日期").ToString)
                End If
                csPrint.PrintFP(Application.StartupPath & "\Reports\RptLYJMJSD.rdlc", dataDic, 9.31, 24.1, 0, 0, 0, Me.tsbJD, "", Nothing, "", Nothing, "", Nothing, "", Nothing)
            Else : MessageBox.Show("没有当前住院号的信息。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    Private Sub rdbWK_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbWK.CheckedChanged
        ' Choosing no-card mode enables the grbWK group and moves focus to the number box;
        ' choosing card mode disables the group.
        If rdbWK.Checked = True Then grbWK.Enabled = True : txtSFZH.Focus()
    End Sub
    Private Sub rdbYK_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbYK.CheckedChanged
        If rdbYK.Checked = True Then grbWK.Enabled = False
    End Sub
    Private Sub rdbGRBH_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbGRBH.CheckedChanged
        ' Switching between personal number and ID number only refocuses the box; btnRead_Click
        ' reads the choice when it builds the request.
        txtSFZH.Focus()
    End Sub
    Private Sub rdbSFZH_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbSFZH.CheckedChanged
        txtSFZH.Focus()
    End Sub
    Private Sub btnPrint_zg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint_zg.Click
        Try
            ' The print form opens only when an active settlement row exists.
            dv = db.RunSelectSQL("SELECT * FROM [yb_ly_jsxx2016] WHERE lsh='" & SqlEsc(txtZYH.Text) & "' AND zt='0' ")
            If dv.Count > 0 Then
                ' The admission number and count are put into Database fields before
                ' FrmPrintJSD_LYZG is shown as a maximized modal dialog.
                Database.strZYH = txtZYH.Text : Database.strRYCS = txtRYCS.Text
                Dim printSet As New FrmPrintJSD_LYZG
                printSet.WindowState = FormWindowState.Maximized : printSet.ShowDialog()
            Else : MessageBox.Show("未找到相关结算信息。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub tsmGZKK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmGZKK.Click
        Try
            If txtZYH.Text <> "" Then
                Dim dv As New DataView
                ' Same active-row lookup as the cancellation.
                dv = db.RunSelectSQL("SELECT [c9],[c34],[CardTrans],[klx] FROM [yb_ly_jsxx2016] WHERE lsh='" & SqlEsc(txtZYH.Text) & "' AND zt='0'")
                If dv.Count > 0 Then
                    ' An empty CardTrans means only the centre settlement was made; a non-empty
                    ' one blocks a second deduction.
                    If dv(0)("CardTrans").ToString = "" Then  ''原只扣了中心的
                        ' The stored account amount is scaled by 100; zero means there is nothing
                        ' to deduct.
                        strJYJE = dv(0)("c9") * 100
                        If Double.Parse(strJYJE) <> 0 Then
                            Try
                                ' This local strRC hides the form's strRC, so the centre request
                                ' text is left unchanged.
                                Dim strRC As String = ""
                                strJSH = dv(0)("c34").ToString
                                ' "01" deducts the amount stored at settlement, using the stored card
                                ' type and c34 as the settlement number.
                                strRC = CardKK("01", strJYJE, "", dv(0)("klx").ToString, CStr(GetJYSYH()), strYHKH, strJSH)  ''只做了中心的这个金额是正数
                                MessageBox.Show("帐户支出扣款结果：" & vbCrLf & strRC)
                                ' Only a reply starting with 000000 is saved into CardTrans; after
                                ' that a cancellation reverses the deduction and a repeat here is
                                ' refused. A failed reply is shown but not saved.
                                If Strings.Left(strRC, 6) = "000000" Then db.RunDelOrInsSQL("UPDATE [yb_ly_jsxx2016] SET CardTrans='" & SqlEsc(strRC) & "' WHERE lsh='" & SqlEsc(txtZYH.Text) & "' AND zt='0'")
                            Catch ex As Exception
                                MsgBox(ex.Message)
                            End Try
                        Else : MessageBox.Show("个人帐户支付为0无需扣款。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
                        End If
                    Else : MessageBox.Show("此结算信息已经扣款，不能重复扣款。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If
                Else : MessageBox.Show("未找到病人相关结算信息。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            Else : MessageBox.Show("请先录入住院号后再操作。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
