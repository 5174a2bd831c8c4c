' Drives an inpatient's discharge and redeem work against a web-service client. It loads the
' patient's hospital record from the local database by admission number and admission count. The
' user then picks the matching member from a person lookup, a diagnosis, a treatment mode and a
' redeem category. The service is then called to register or cancel discharge, trial-calculate,
' redeem, pay, cancel payment and print a settlement sheet. Most outgoing strings pass through
' ToBase64String and most returned fields through FromBase64String. Most service actions first
' require the member name chosen in GetMember to equal the patient name from the record, so a
' member must be picked before they run.
Imports LySiDll
Imports NhInterface.Normerel
Imports System.Windows.Forms
Imports System.Collections.Generic
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmAH_CYDJ
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Releases the designer's component container only on an explicit dispose. The base form
        ' is disposed in Finally, so it runs even if releasing the components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnZYDF As System.Windows.Forms.Button
    Friend WithEvents btnBCSS As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnQXDF As System.Windows.Forms.Button
    Friend WithEvents dgvMember As System.Windows.Forms.DataGridView
    Friend WithEvents btnBCLB As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtCZZJ As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents txtGRZF As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents txtDBBX As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents txtMZJZ As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents txtJTYE As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents txtBCJE As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents txtTCFY As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents txtZFY As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    ''' <summary>
    ''' tsbJD is handed to csPrint.PrintFP by btnPrint_Click along with the report table.
    ''' </summary>
    Friend WithEvents tsbJD As System.Windows.Forms.ProgressBar
    Friend WithEvents btnZLFS As System.Windows.Forms.Button
    Friend WithEvents txtZLFS As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents dgvZLFS As System.Windows.Forms.DataGridView

    ''' <summary>
    ''' db runs the local SQL queries. dv holds the latest result and is overwritten by both
    ''' btnCX_Click and btnJB_Click, so it reflects only whichever ran last.
    ''' </summary>
    Dim db As New Database
    Dim dv As New DataView
    Dim dr As DataRow
    ''' <summary>
    ''' These three tables get their columns in the Load handler. Each is replaced by an empty clone
    ''' with the same columns before it is refilled, so the bound grids and combo box show only the
    ''' latest download.
    ''' </summary>
    Dim dtBCLB As New DataTable
    Dim dtMember As New DataTable
    Dim dtZLFS As New DataTable
    ''' <summary>
    ''' Shared status text reused by several service handlers; each one sets it before showing it.
    ''' </summary>
    Dim strResult As String '返回值

    Dim strXM As String
    Dim strRow() As String
    Dim strBCBM, strBCMC, strYLZH As String '编码 名称 医疗证号
    ''' <summary>
    ''' Set only by btnZYBC_Click and read by btnPrint_Click, so printing expects a redeem to have
    ''' run in this form instance. Until then it is Nothing, and the print handler's catch reports
    ''' the failure.
    ''' </summary>
    Dim Result_ZYBC As Normerel.creareInpatientRedeemResult
    ''' <summary>
    ''' One service client is shared by every handler for the life of the form.
    ''' </summary>
    Dim Nh As New Normerel.InpatientRedeemWebServiceImpPortClient

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub FrmAH_CYDJ_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' These preset selections need each combo box to already hold enough items for the
            ' chosen index. They run first in the same Try, so an out-of-range index would skip
            ' the column setup below. cboBCLX is later rebound and reselected by btnBCLB_Click.
            cboLYZT.SelectedIndex = 2
            cboCYZT.SelectedIndex = 0
            cboDJLX.SelectedIndex = 3
            cboBCLX.SelectedIndex = 0
            ' These column names must match the names used when rows are built and read in
            ' btnRead_Click, GetMember, btnBCLB_Click, btnZLFS_Click and GetZLFS.
            dtBCLB.Columns.Add("编码")
            dtBCLB.Columns.Add("名称")
            dtMember.Columns.Add("成员编码")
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
            dtZLFS.Columns.Add("编码")
            dtZLFS.Columns.Add("名称")
            dtZLFS.Columns.Add("农合疾病")
            dtZLFS.Columns.Add("说明")
            Me.dgvMember.AlternatingRowsDefaultCellStyle.BackColor = Color.AliceBlue
            Me.dgvJB.AlternatingRowsDefaultCellStyle.BackColor = Color.AliceBlue
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub txtZYH_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtZYH.KeyPress
        Try
            ' Enter on a non-empty admission number runs the same lookup as the query button.
            If e.KeyChar = Chr(13) And txtZYH.Text <> "" Then
                btnCX_Click(Nothing, Nothing)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnCX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCX.Click
        Try
            If txtZYH.Text <> "" Then
                ' Any entry whose trimmed length is not 8 is parsed as a number and formatted with
                ' the two-digit year followed by six zero placeholders. For example, entering 123
                ' yields the year digits then 000123. Non-numeric text makes Double.Parse throw,
                ' and the catch reports it.
                If txtZYH.Text.Trim.Length <> 8 Then
                    txtZYH.Text = Format(Double.Parse(txtZYH.Text), Strings.Right(Now.Year, 2) & "000000")
                End If
                ' Admission number and admission count together select the record. Single quotes
                ' are doubled so the text stays inside the SQL literals. With no match, every
                ' field keeps its previous value.
                dv = db.RunSelectSQL("SELECT * FROM 住院病人信息表 WHERE 住院号='" & Replace(txtZYH.Text.Trim, "'", "''") & "' AND 入院次数='" & Replace(txtRYCS.Text, "'", "''") & "'")
                If dv.Count > 0 Then
                    ' A null admission date falls back to the current time; the birth date below
                    ' is handled the same way.
                    dtpRYRQ.Value = If(IsDBNull(dv(0)("入院日期")), Now, CDate(dv(0)("入院日期")))
                    txtName.Text = dv(0)("姓名").ToString
                    txtSex.Text = dv(0)("性别").ToString
                    txtAge.Text = dv(0)("age").ToString
                    ' txtJBBM starts with the record's jbbm value and also serves as the search
                    ' text for btnJB_Click.
                    txtJBBM.Text = dv(0)("jbbm").ToString
                    txtRYZD.Text = dv(0)("jbmc").ToString
                    txtTel.Text = dv(0)("tel").ToString
                    dtpCSRQ.Value = If(IsDBNull(dv(0)("出生日期")), Now, CDate(dv(0)("出生日期")))
                    ' jzbh becomes txtNHDJH, the registration number sent by the discharge,
                    ' redeem, payment, grade and print calls.
                    txtNHDJH.Text = dv(0)("jzbh").ToString
                    ' strJBBM keeps the diagnosis code for the discharge call, separate from
                    ' txtJBBM, which GetJB later overwrites with a diagnosis name.
                    strJBBM = dv(0)("jbbm").ToString
                    ' For a discharged record (已出院 = "1") the stored discharge date is used;
                    ' otherwise the current time.
                    If dv(0)("已出院").ToString = "1" Then
                        dtpCYRQ.Value = dv(0)("出院日期")
                    Else
                        dtpCYRQ.Value = Now()
                    End If
                    Dim dv1 As New DataView
                    ' 类别 1 rows give the department's external code, which the discharge call
                    ' sends as the department. 类别 2 rows give the attending doctor's name.
                    dv1 = db.RunSelectSQL("SELECT 外部编码 FROM 科室医生表 WHERE 类别='1' AND 编码='" & Replace(dv(0)("科室").ToString, "'", "''") & "'")
                    If dv1.Count > 0 Then txtKS.Text = dv1(0)("外部编码").ToString
                    dv1 = db.RunSelectSQL("select 名称 from 科室医生表 where 类别=2 and 编码='" & Replace(dv(0)("zzys").ToString, "'", "''") & "'")
                    If dv1.Count > 0 Then txtYSXM.Text = dv1(0)("名称").ToString
                    ' The same discharged flag picks the bed number: the ycw column when
                    ' discharged, otherwise 床位号.
                    If dv(0)("已出院").ToString = "1" Then
                        txtCWH.Text = dv(0)("ycw").ToString
                    Else
                        txtCWH.Text = dv(0)("床位号").ToString
                    End If
                    ' The record's ylzh fills the certificate number that btnRead_Click looks up.
                    txtYLZH.Text = dv(0)("ylzh").ToString
                    txtJBBM.Focus()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnJB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnJB.Click
        Try
            ' Matches diagnoses whose inputcodePy contains the typed text anywhere. The result
            ' columns are aliased 编码 and 名称, which GetJB reads by name.
            dv = db.RunSelectSQL("SELECT [icdAllno] AS 编码,[icdName] AS 名称 FROM [nh_ah_jbxx] WHERE [inputcodePy] LIKE '%" & Replace(txtJBBM.Text, "'", "''") & "%'")
            If dv.Count > 0 Then
                dgvJB.DataSource = dv.Table
                dgvJB.Visible = True
                dgvJB.Focus()
            Else
                ' With no match the grid is hidden and strJBBM cleared, so the earlier diagnosis
                ' code is not sent by the discharge call.
                dgvJB.Visible = False
                strJBBM = ""
                txtJBBM.Focus()
            End If
        Catch ex As Exception
            ' The exception message is passed through FromBase64String before display, as in most
            ' handlers below.
            MsgBox(FromBase64String(ex.Message))
        End Try
    End Sub

    ''' <summary>
    ''' Takes row i of dgvJB: its code goes to strJBBM and its name to txtJBBM, then focus moves to
    ''' the certificate number box.
    ''' </summary>
    Private Sub GetJB(ByVal i As Integer)
        strJBBM = dgvJB("编码", i).Value.ToString
        txtJBBM.Text = dgvJB("名称", i).Value.ToString
        dgvJB.Visible = False
        txtYLZH.Focus()
    End Sub

    Private Sub dgvJB_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvJB.CellDoubleClick
        Try
            ' A row is taken only when the grid has more than one row.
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
                ' Enter picks the row above the current cell.
                Dim i As Integer = dgvJB.CurrentCell.RowIndex - 1
                GetJB(i)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub dgvJB_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvJB.LostFocus
        ' Hiding on focus loss closes the popup when the user moves elsewhere without choosing.
        dgvJB.Visible = False
    End Sub

    Private Sub btnCYDJ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCYDJ.Click
        Try
            ' The member name picked in GetMember must equal the patient name from the hospital
            ' record, otherwise nothing is sent. txtNHXM holds no name until a member is chosen,
            ' so a non-empty patient name blocks the call until then.
            If txtNHXM.Text <> txtName.Text Then
                MessageBox.Show("病人姓名与农合姓名不一致。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
            Dim nhresult As Normerel.leaveInpatientRegisterResult
            ' Arguments in order: operator code, password, hospital code, registration number,
            ' discharge time, department external code, first character of the discharge status
            ' text, diagnosis code and treatment mode code. Then come a literal "0" and seven
            ' empty strings, all passed through ToBase64String.
            nhresult = Nh.leaveInpatientRegister(ToBase64String(Database.strUSER_CODE), _
                                                 ToBase64String(Database.strUSER_PASS), _
                                                 ToBase64String(Database.strYYBM), _
                                                 ToBase64String(txtNHDJH.Text.Trim), _
                                                 ToBase64String(CStr(GetDateTime(dtpCYRQ.Value))), _
                                                 ToBase64String(txtKS.Text), _
                                                 ToBase64String(Strings.Left(cboCYZT.Text, 1)), _
                                                 ToBase64String(strJBBM), _
                                                 ToBase64String(txtZLFS.Text), _
                                                 ToBase64String("0"), _
                                                 ToBase64String(""), _
                                                 ToBase64String(""), _
                                                 ToBase64String(""), _
                                                 ToBase64String(""), _
                                                 ToBase64String(""), _
                                                 ToBase64String(""), _
                                                 ToBase64String(""))
            ' The sign after FromBase64String selects the message. "1" shows success with total
            ' costs and returns early; "0" and "9" map to fixed texts.
            Dim Result As String = FromBase64String(nhresult.sign)
            Select Case Result
                Case "0"
                    strResult = "操作失败"
                Case "1"
                    strResult = "操作成功"
                    MessageBox.Show("出院登记状态为：" & strResult & vbCrLf & "住院总费用：" & FromBase64String(nhresult.totalCosts), Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                    Exit Sub
                Case "9"
                    strResult = "未找到对应住院登记信息"
                Case Else
                    ' Any other sign is shown as returned, without FromBase64String.
                    strResult = nhresult.sign
            End Select
            MessageBox.Show("出院登记状态为：" & strResult, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        Catch ex As Exception
            MsgBox("出院登记失败:" & vbCrLf & FromBase64String(ex.Message))
        End Try
    End Sub

    Private Sub btnBCCX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBCCX.Click
        Try
            If txtZYH.Text <> "" Then
                ' This handler and btnDel_Click also do nothing when the admission number is
                ' empty.
                If txtNHXM.Text <> txtName.Text Then
                    MessageBox.Show("病人姓名与农合姓名不一致。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    Exit Sub
                End If
                Dim nhresult As Normerel.cancelInpatientRedeemResult
                ' Cancels the redeem for the registration number; the trailing five arguments are
                ' empty strings.
                nhresult = Nh.cancelInpatientRedeem(ToBase64String(Database.strUSER_CODE), _
                                         ToBase64String(Database.strUSER_PASS), _
                                         ToBase64String(Database.strYYBM), _
                                         ToBase64String(txtNHDJH.Text.Trim), _
                                         ToBase64String(""), _
                                         ToBase64String(""), _
                                         ToBase64String(""), _
                                         ToBase64String(""), _
                                         ToBase64String(""))

                Dim result As String
                Dim s As Object = FromBase64String(nhresult.sign)
                ' s is an Object, so the comparisons with "0" and "1" are late-bound. Any other
                ' value is shown after passing the sign through FromBase64String again.
                If s = "0" Then
                    result = "操作失败。"
                ElseIf s = "1" Then
                    result = "操作成功。"
                Else
                    result = FromBase64String(nhresult.sign)
                End If
                MessageBox.Show("住院补偿核算撤销返回：" & result, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End If
        Catch ex As Exception
            MsgBox(FromBase64String(ex.Message))
        End Try
    End Sub


    Private Sub btnDel_Click(sender As System.Object, e As System.EventArgs) Handles btnDel.Click
        Try
            If txtZYH.Text = "" Then

            Else
                If txtNHXM.Text <> txtName.Text Then
                    MessageBox.Show("病人姓名与农合姓名不一致。", strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    Exit Sub
                End If
                Dim ResultCancelCYDJ As cancelLeaveInpatientRegisterResult
                ' Cancels the discharge registration for the registration number in txtNHDJH.
                ResultCancelCYDJ = Nh.cancelLeaveInpatientRegister(ToBase64String(strUSER_CODE), ToBase64String(strUSER_PASS), ToBase64String(strYYBM), ToBase64String(txtNHDJH.Text.Trim), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""))
                Dim strTemp As String

                ' Same sign mapping as the discharge call, except any other value is shown from
                ' the sign's ToString without FromBase64String.
                Select Case FromBase64String(ResultCancelCYDJ.sign)

                    Case "0"
                        strTemp = "操作失败。"
                    Case "1"
                        strTemp = "操作成功。"
                    Case "9"
                        strTemp = "未找到对应住院登记信息。"
                    Case Else
                        strTemp = ResultCancelCYDJ.sign.ToString
                End Select
                MessageBox.Show("取消出院登记返回：" & strTemp, strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)

            End If
        Catch ex As Exception
            MsgBox(FromBase64String(ex.Message))
        End Try
    End Sub

    Private Sub btnRead_Click(sender As System.Object, e As System.EventArgs) Handles btnRead.Click
        Try
            ' The certificate number is required, because the member lookup is keyed on it
            ' together with strUser.
            If txtYLZH.Text = "" Then
                MessageBox.Show("请先输入病人医疗证号.", strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                txtYLZH.Focus()
                Exit Sub
            End If
            Dim ResultMember() As Normerel.Member
            ResultMember = Nh.getPersonInfo(ToBase64String(txtYLZH.Text.Trim), ToBase64String(strUser))
            ' A new empty copy of the table is filled and bound, so a lookup that returns no members
            ' leaves an empty grid rather than the previous family.
            dtMember = dtMember.Clone()
            Dim dr As DataRow
            Dim Member As Normerel.Member

            ' Each returned member becomes one row. Every field passes through FromBase64String
            ' into its column; 出生日期 is not filled here.
            For i As Integer = 0 To UBound(ResultMember)

                Member = ResultMember(i)
                dr = dtMember.NewRow
                dr("成员编码") = FromBase64String(Member.memberNO)
                dr("姓名") = FromBase64String(Member.name)
                dr("辖区编码") = FromBase64String(Member.countryTeamCode)
                dr("家庭编码") = FromBase64String(Member.familySysno)
                dr("性别") = FromBase64String(Member.sexId)
                dr("身份证") = FromBase64String(Member.idcardNo)
                dr("年龄") = FromBase64String(Member.age)
                dr("医疗证号") = FromBase64String(Member.bookNo)
                dr("医疗卡号") = FromBase64String(Member.cardNo)
                dr("家庭住址") = FromBase64String(Member.familyAddress)
                dr("电话号码") = FromBase64String(Member.tel)
                dr("身份属性") = FromBase64String(Member.ideName)
                dtMember.Rows.Add(dr)
            Next
            ' The grid is shown and focused so Enter or a double-click can choose a member through
            ' GetMember.
            dgvMember.DataSource = dtMember
            dgvMember.Visible = True
            dgvMember.Focus()

        Catch ex As Exception
            MsgBox(FromBase64String(ex.Message))
        End Try
    End Sub


    Private Sub btnZYBC_Click(sender As System.Object, e As System.EventArgs) Handles btnZYBC.Click
        Try

            ' Redeem and pay in one step. The payment call is made only when the redeem sign is
            ' "1", and only a payment sign of "1" goes on to print.
            If txtNHXM.Text <> txtName.Text Then
                MessageBox.Show("病人姓名与农合姓名不一致。", strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
            ' SelectedValue is the 编码 column only after btnBCLB_Click binds cboBCLX. If it is
            ' Nothing, ToString throws and the catch reports it.
            Result_ZYBC = Nh.creareInpatientRedeem(ToBase64String(strUSER_CODE), ToBase64String(strUSER_PASS), ToBase64String(strYYBM), ToBase64String(txtNHDJH.Text.Trim), ToBase64String(cboBCLX.SelectedValue.ToString), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""))
            Dim strTemp As String

            Select Case FromBase64String(Result_ZYBC.sign)
                Case "0"
                    strTemp = "操作失败。"
                Case "1"
                    strTemp = "操作成功。"
                    Dim Result_ZYDF As inpatientRedeemResult

                    ' The payment call takes the first two characters of the category's display
                    ' text, not its SelectedValue as the redeem call does.
                    Result_ZYDF = Nh.inpatientPay(ToBase64String(strUSER_CODE), ToBase64String(strUSER_PASS), ToBase64String(strYYBM), ToBase64String(txtNHDJH.Text.Trim), ToBase64String(Microsoft.VisualBasic.Left(cboBCLX.Text, 2)), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""))
                    ' strTemp is reused here to hold the payment sign; the result text goes to
                    ' strResult.
                    strTemp = FromBase64String(Result_ZYDF.sign).ToString.Trim
                    Select Case strTemp
                        Case "0"
                            strResult = "操作失败"
                        Case "1"
                            strResult = "操作成功"
                            MessageBox.Show("住院补偿兑付成功，点确定后打印结算单。" & vbCrLf & "补偿单号：" & FromBase64String(Result_ZYBC.redeemno), strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
                            ' Printing right after a successful payment uses Result_ZYBC, which
                            ' was just set above.
                            btnPrint_Click(Nothing, Nothing)
                            Exit Sub
                        Case "9"
                            strResult = "未找到对应住院补偿信息"
                        Case Else
                            strResult = Result_ZYDF.sign
                    End Select
                    MessageBox.Show("住院兑付状态为：" & strResult, strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    ' Exiting here keeps the redeem message at the end from showing once the
                    ' payment result has been shown.
                    Exit Sub
                Case "9"
                    strTemp = "未找到对应住院登记信息。"
                Case Else
                    strTemp = Result_ZYBC.sign.ToString
            End Select
            ' Reached for redeem signs other than "1"; the redeem number is shown even then.
            MessageBox.Show("住院补偿核算返回：" & strTemp & "补偿单号：" & FromBase64String(Result_ZYBC.redeemno), strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MsgBox("查询失败:" & vbCrLf & FromBase64String(ex.Message))
        End Try
    End Sub


    Private Sub btnZYDF_Click(sender As System.Object, e As System.EventArgs) Handles btnZYDF.Click
        Try
            If txtNHXM.Text <> txtName.Text Then
                MessageBox.Show("病人姓名与农合姓名不一致。", strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
            ' Payment alone, for a redeem already made, with the same argument layout as the
            ' payment inside btnZYBC_Click. On success it shows the redeem number returned by the
            ' payment call.
            Dim Result_ZYDF As inpatientRedeemResult

            Result_ZYDF = Nh.inpatientPay(ToBase64String(strUSER_CODE), ToBase64String(strUSER_PASS), ToBase64String(strYYBM), ToBase64String(txtNHDJH.Text.Trim), ToBase64String(Microsoft.VisualBasic.Left(cboBCLX.Text, 2)), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""))
            ' The sign is trimmed after FromBase64String, so surrounding spaces still match "0",
            ' "1" or "9".
            strResult = FromBase64String(Result_ZYDF.sign).ToString.Trim
            Select Case strResult
                Case "0"
                    strResult = "操作失败"
                Case "1"
                    strResult = "操作成功"
                    MessageBox.Show("住院兑付状态为：" & strResult & vbCrLf & "补偿单号：" & FromBase64String(Result_ZYDF.redeemno), strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                Case "9"
                    strResult = "未找到对应住院补偿信息"
                Case Else
                    strResult = Result_ZYDF.sign
            End Select
            MessageBox.Show("住院兑付状态为：" & strResult, strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MsgBox("出院登记失败:" & vbCrLf & FromBase64String(ex.Message))
        End Try
    End Sub

    Private Sub btnQXDF_Click(sender As System.Object, e As System.EventArgs) Handles btnQXDF.Click
        Try
            If txtNHXM.Text <> txtName.Text Then
                MessageBox.Show("病人姓名与农合姓名不一致。", strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
            Dim Result_QXDF As cancelInpatientPayResult

            ' Cancels the payment for the registration number. Unlike payment, success shows only
            ' the status text.
            Result_QXDF = Nh.cancelInpatientPay(ToBase64String(strUSER_CODE), ToBase64String(strUSER_PASS), ToBase64String(strYYBM), ToBase64String(txtNHDJH.Text.Trim), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""))
            strResult = FromBase64String(Result_QXDF.sign).ToString.Trim
            Select Case strResult
                Case "0"
                    strResult = "操作失败"
                Case "1"
                    strResult = "操作成功"
                Case "9"
                    strResult = "未找到对应住院补偿信息"
                Case Else
                    strResult = Result_QXDF.sign
            End Select
            MessageBox.Show("住院取消兑付状态为：" & strResult, strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MsgBox("取消兑付失败:" & vbCrLf & FromBase64String(ex.Message))
        End Try
    End Sub


    Private Sub btnBCSS_Click(sender As System.Object, e As System.EventArgs) Handles btnBCSS.Click
        Try
            If txtNHXM.Text <> txtName.Text Then
                MessageBox.Show("病人姓名与农合姓名不一致。", strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
            ' Trial calculation for the selected category code. With sign "1" the seven amount
            ' boxes are filled from the result and no message is shown. Any other sign shows a
            ' message and leaves the boxes unchanged.
            Dim Result_SS As inpatientCalculateResult = Nh.inpatientCalculate(ToBase64String(strUSER_CODE), ToBase64String(strUSER_PASS), ToBase64String(strYYBM), ToBase64String(txtNHDJH.Text.Trim), ToBase64String(cboBCLX.SelectedValue.ToString), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""), ToBase64String(""))
            Dim strTemp As String
            Select Case FromBase64String(Result_SS.sign)
                Case "0"
                    strTemp = "操作失败。"
                Case "1"
                    strTemp = "操作成功。"
                    txtZFY.Text = FromBase64String(Result_SS.totalCosts)
                    txtTCFY.Text = FromBase64String(Result_SS.enableMoney)
                    txtBCJE.Text = FromBase64String(Result_SS.calculateMoney)
                    txtGRZF.Text = FromBase64String(Result_SS.personalPayMoney)
                    txtMZJZ.Text = FromBase64String(Result_SS.civilRedeemMoney)
                    txtDBBX.Text = FromBase64String(Result_SS.obligateOne)
                    txtCZZJ.Text = FromBase64String(Result_SS.obligateTwo)
                    Exit Sub
                Case "9"
                    strTemp = "未找到对应住院补偿信息。"
                Case Else
                    strTemp = FromBase64String(Result_SS.sign)
            End Select
            MessageBox.Show("住院补偿试算返回：" & strTemp, strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MsgBox("查询失败:" & vbCrLf & FromBase64String(ex.Message))
        End Try
    End Sub

    Private Sub btnFDXX_Click(sender As System.Object, e As System.EventArgs) Handles btnFDXX.Click
        Try
            If txtNHXM.Text <> txtName.Text Then
                MessageBox.Show("病人姓名与农合姓名不一致。", strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
            ' Fetches the grade segments by registration number alone. Each segment adds four
            ' lines (start, end, ratio and actual amount) to one message. An empty array gives
            ' UBound -1, so only the heading is shown.
            Dim Result_FD As inpatientGradeResult() = Nh.getInpatientGradeList(ToBase64String(txtNHDJH.Text.Trim))
            strResult = ""
            For i As Integer = 0 To UBound(Result_FD)
                strResult = strResult & "分段起始值：" & FromBase64String(Result_FD(i).startMoney) & vbCrLf & "分段截止值：" & FromBase64String(Result_FD(i).endMoney) & vbCrLf & "本段补偿比例：" & FromBase64String(Result_FD(i).ratio) & vbCrLf & "本段实际补偿：" & FromBase64String(Result_FD(i).redeemMoney) & vbCrLf
            Next
            MessageBox.Show("住院补偿分段信息获取成功：" & vbCrLf & strResult, strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MsgBox("查询失败:" & vbCrLf & FromBase64String(ex.Message))
        End Try
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Try

            If txtNHXM.Text <> txtName.Text Then
                MessageBox.Show("病人姓名与农合姓名不一致。", strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If

            ' Builds the key-to-value table for the settlement report from Result_ZYBC (the last
            ' redeem), Result_ZYSJ (fetched here) and form fields. Note the argument order:
            ' hospital code before operator code, then the registration number.
            Dim Result_ZYSJ As InpatientBasicResult = Nh.getInpatientInfo(ToBase64String(strYYBM), ToBase64String(strUSER_CODE), ToBase64String(txtNHDJH.Text.Trim()))

            ' Dictionary.Add throws on a duplicate key, so each report key is added at most once.
            ' Optional keys are skipped when the returned field is empty.
            Dim myTable As Dictionary(Of String, String) = New Dictionary(Of String, String)

            ' bcjg, jyjg and czy all take strDW, while fph and zlfs are always empty strings.
            myTable.Add("bcjg", strDW)
            ' Result_ZYBC is Nothing unless btnZYBC_Click ran in this form; in that case this line
            ' throws and the catch shows the failure.
            If Result_ZYBC.name.ToString <> "" Then
                myTable.Add("xm", FromBase64String(Result_ZYBC.name))
            End If

            myTable.Add("xb", txtSex.Text)
            myTable.Add("age", txtAge.Text)
            If Result_ZYBC.joinPropName.ToString <> "" Then
                myTable.Add("grsx", FromBase64String(Result_ZYBC.joinPropName))
            End If
            If Result_ZYSJ.phonecode.ToString <> "" Then
                myTable.Add("lxdh", FromBase64String(Result_ZYSJ.phonecode))
            End If
            myTable.Add("jyjg", strDW)
            myTable.Add("fph", "")
            myTable.Add("zyh", txtZYH.Text)
            If Result_ZYSJ.masterName.ToString <> "" Then
                myTable.Add("hzxm", FromBase64String(Result_ZYSJ.masterName))
            End If
            If Result_ZYSJ.address.ToString <> "" Then
                myTable.Add("jtzz", FromBase64String(Result_ZYSJ.address))
            End If
            If Result_ZYSJ.bookNo.ToString <> "" Then
                myTable.Add("ylzh", FromBase64String(Result_ZYSJ.bookNo))
            End If
            myTable.Add("ryrq", GetDateTime(dtpRYRQ.Value))

            ' isSpecial here and isPaul below map "0" to 否 and any other non-empty value to 是.
            If Result_ZYSJ.isSpecial.ToString <> "" Then
                If FromBase64String(Result_ZYSJ.isSpecial) = "0" Then
                    myTable.Add("bzbc", "否")
                Else
                    myTable.Add("bzbc", "是")
                End If
            End If
            If Result_ZYSJ.RedeemTypeName.ToString <> "" Then
                myTable.Add("bclx", FromBase64String(Result_ZYSJ.RedeemTypeName))
            End If

            myTable.Add("cyrq", GetDateTime(dtpCYRQ.Value))

            If Result_ZYBC.fundPayMoney.ToString.Trim <> "" Then
                myTable.Add("bzjj", FromBase64String(Result_ZYBC.fundPayMoney))
            End If

            ' Several Result_ZYSJ amounts go into the table as returned, without FromBase64String,
            ' while the Result_ZYBC amounts are passed through it.
            If Result_ZYSJ.anlagernMoney.ToString.Trim <> "" Then
                myTable.Add("tbtg", Result_ZYSJ.anlagernMoney)
            End If

            If Result_ZYSJ.startMoney.ToString.Trim <> "" Then
                myTable.Add("qfx", Result_ZYSJ.startMoney)
            End If

            If Result_ZYBC.hospAssumeMoney.ToString.Trim <> "" Then
                myTable.Add("yycd", FromBase64String(Result_ZYBC.hospAssumeMoney))
            End If

            If Result_ZYSJ.isPaul.ToString.Trim <> "" Then
                If FromBase64String(Result_ZYSJ.isPaul) = "0" Then
                    myTable.Add("sfbd", "否")
                Else
                    myTable.Add("sfbd", "是")
                End If
            End If

            If Result_ZYSJ.totalCosts.ToString.Trim <> "" Then
                myTable.Add("zfy", Result_ZYSJ.totalCosts)
            End If

            If Result_ZYBC.personalPayMoney.ToString.Trim <> "" Then
                myTable.Add("grzf", FromBase64String(Result_ZYBC.personalPayMoney))
            End If

            If Result_ZYSJ.currYearRedeemCount.ToString.Trim <> "" Then
                myTable.Add("zycs", Result_ZYSJ.currYearRedeemCount)
            End If

            If Result_ZYSJ.enableMoney.ToString.Trim <> "" Then
                myTable.Add("kbfy", Result_ZYSJ.enableMoney)
            End If

            If Result_ZYBC.materialMoney.ToString.Trim <> "" Then
                myTable.Add("clzf", FromBase64String(Result_ZYBC.materialMoney))
            End If

            If Result_ZYSJ.currFamilyEnableMoney.ToString.Trim <> "" Then
                myTable.Add("yyfy", Result_ZYSJ.currFamilyEnableMoney)
            End If

            If Result_ZYSJ.enableMoney.ToString.Trim <> "" Then
                ' bkb is totalCosts minus enableMoney on the raw returned values, using late-bound
                ' conversion. It is added only when enableMoney is non-empty.
                myTable.Add("bkb", Result_ZYSJ.totalCosts - Result_ZYSJ.enableMoney)
            End If

            If Result_ZYBC.civilRedeemMoney.ToString.Trim <> "" Then
                myTable.Add("mzjz", FromBase64String(Result_ZYBC.civilRedeemMoney))
            End If

            If Result_ZYSJ.currFamilyReddemMoney.ToString.Trim <> "" Then
                myTable.Add("bcje", Result_ZYSJ.currFamilyReddemMoney)
            End If

            ' cyzd prints whatever txtJBBM holds: the record's jbbm value, or the diagnosis name
            ' chosen through GetJB.
            myTable.Add("cyzd", txtJBBM.Text)
            myTable.Add("zlfs", "")

            If Result_ZYSJ.redeemMoney.ToString.Trim <> "" Then
                myTable.Add("sjbc", Result_ZYSJ.redeemMoney)
            End If

            ' dx is redeemMoney converted by FrmLY_CYJS.conversion.ConvertToCapsString. Unlike
            ' sjbc above, it is added even when redeemMoney is empty.
            myTable.Add("dx", FrmLY_CYJS.conversion.ConvertToCapsString(Result_ZYSJ.redeemMoney.ToString))
            myTable.Add("czy", strDW)

            myTable.Add("jsrq", GetDateTime(Now))

            ' The report file is taken from the Reports folder under the application's startup
            ' path.
            csPrint.PrintFP(Application.StartupPath & "\Reports\RptAHJSD.rdlc", myTable, 29.7, 21, 0, 0, 0, tsbJD, "", Nothing, "", Nothing, "", Nothing, "", Nothing)

        Catch ex As Exception
            MsgBox("查询失败:" & vbCrLf & FromBase64String(ex.Message) & vbCrLf & If(ex.InnerException Is Nothing, "", ex.InnerException.ToString))
        End Try

    End Sub

    ''' <summary>
    ''' Copies row i of dgvMember into the member fields. txtNHXM set here is what the service
    ''' handlers compare with the patient name. Sex "1" shows 男 and any other value 女, overwriting
    ''' the sex, age and phone loaded from the record.
    ''' </summary>
    Private Sub GetMember(ByVal i As Integer)
        txtMemberNo.Text = dgvMember("成员编码", i).Value.ToString
        txtNHXM.Text = dgvMember("姓名", i).Value.ToString
        txtTeamCode.Text = dgvMember("辖区编码", i).Value.ToString
        txtFamilySysno.Text = dgvMember("家庭编码", i).Value.ToString
        If dgvMember("性别", i).Value.ToString = "1" Then
            txtSex.Text = "男"
        Else
            txtSex.Text = "女"
        End If
        txtIdCardNo.Text = dgvMember("身份证", i).Value.ToString
        txtAge.Text = dgvMember("年龄", i).Value.ToString
        txtCardNo.Text = dgvMember("医疗卡号", i).Value.ToString
        txtFamilyAddress.Text = dgvMember("家庭住址", i).Value.ToString
        txtTel.Text = dgvMember("电话号码", i).Value.ToString
        txtIdeName.Text = dgvMember("身份属性", i).Value.ToString

        dgvMember.Visible = False
        txtJBBM.Focus()
    End Sub
    Private Sub dgvMember_CellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgvMember.CellDoubleClick
        Try
            ' Double-click takes the current row directly, with none of the row-count check that
            ' dgvJB uses.
            GetMember(dgvMember.CurrentCell.RowIndex)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub dgvMember_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles dgvMember.KeyPress
        Try
            ' Enter takes the row one above the current cell, as dgvJB does. On the first row that
            ' index is -1, the indexer throws, and the catch reports it.
            If e.KeyChar = Chr(13) Then GetMember(dgvMember.CurrentCell.RowIndex - 1)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub dgvMember_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles dgvMember.LostFocus
        dgvMember.Visible = False
    End Sub

    Private Sub txtJBBM_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtJBBM.KeyPress
        ' Enter with text re-runs the diagnosis search.
        If e.KeyChar = Chr(13) And txtJBBM.Text <> "" Then
            btnJB_Click(Nothing, Nothing)
        End If
    End Sub

    Private Sub txtYLZH_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtYLZH.KeyPress
        ' Enter with a non-blank certificate number runs the member lookup.
        If e.KeyChar = Chr(13) And txtYLZH.Text.Trim <> "" Then
            btnRead_Click(Nothing, Nothing)
        End If
    End Sub

    Private Sub btnBCLB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBCLB.Click
        Try
            Dim jz As redeemTypeDownLoadResult
            Dim jzs() As redeemTypeDownLoadResult
            ' The category list is requested for the current calendar year. An empty array gives
            ' UBound -1, so the loop adds no rows. A new empty copy of the table replaces the list.
            dtBCLB = dtBCLB.Clone()
            ' Only the first three arguments pass through ToBase64String; the remaining five are
            ' plain empty strings.
            jzs = Nh.redeemTypeDownLoad(ToBase64String(strYYBM), ToBase64String(strUSER_CODE), ToBase64String(Format(Now, "yyyy")), "", "", "", "", "")
            For i = 0 To UBound(jzs)
                jz = jzs(i)

                Dim drNew As DataRow = dtBCLB.NewRow
                drNew("编码") = FromBase64String(jz.code)
                drNew("名称") = FromBase64String(jz.name)
                dtBCLB.Rows.Add(drNew)
            Next
            ' After binding, SelectedValue yields the 编码 column used by the redeem and trial
            ' calls, while the text shows 名称.
            cboBCLX.DataSource = dtBCLB
            cboBCLX.ValueMember = "编码"
            cboBCLX.DisplayMember = "名称"
            ' Selecting index 1 needs at least two categories. With fewer the setter throws and
            ' the catch shows the message, leaving the list bound.
            cboBCLX.SelectedIndex = 1
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Runs once the form is first displayed. It takes the admission number and count from strZYH
    ''' and strRYCS, runs the record query, and then downloads the categories. Focus goes to the
    ''' certificate number so Enter starts the member lookup.
    ''' </summary>
    Private Sub FrmAH_CYDJ_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            txtZYH.Text = strZYH
            txtRYCS.Text = strRYCS
            btnCX_Click(Nothing, Nothing)
            btnBCLB_Click(Nothing, Nothing)
            txtYLZH.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub btnZLFS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZLFS.Click
        Try
            ' A new empty copy of the table is filled and bound, so that repeated lookups replace the
            ' list instead of appending to it.
            dtZLFS = dtZLFS.Clone()

            Dim LB As treatmentModeResult
            Dim LBS As treatmentModeResult()
            ' Treatment modes are requested for the current year. Operator, password and hospital
            ' code pass through ToBase64String, while the trailing five arguments are plain empty
            ' strings.
            LBS = Nh.treatmentModeUpdate(ToBase64String(strUSER_CODE), ToBase64String(strUSER_PASS), ToBase64String(strYYBM), ToBase64String(Format(Now, "yyyy")), "", "", "", "", "")
            For i = 0 To UBound(LBS)
                LB = LBS(i)
                Dim drNew As DataRow = dtZLFS.NewRow
                drNew("编码") = FromBase64String(LB.code)
                drNew("名称") = FromBase64String(LB.name)
                drNew("农合疾病") = FromBase64String(LB.isDiseaseAppointed)
                drNew("说明") = FromBase64String(LB.remark)
                dtZLFS.Rows.Add(drNew)
            Next
            ' The grid appears only when at least one mode was returned.
            If dtZLFS.Rows.Count > 0 Then
                dgvZLFS.DataSource = dtZLFS
                dgvZLFS.Visible = True
                dgvZLFS.Focus()
            Else
                dgvZLFS.Visible = False
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Only the mode's 编码 is kept, in txtZLFS, which the discharge call sends as the treatment
    ''' mode.
    ''' </summary>
    Private Sub GetZLFS(ByVal i As Integer)
        txtZLFS.Text = dgvZLFS("编码", i).Value.ToString
        dgvZLFS.Visible = False
    End Sub

    Private Sub dgvZLFS_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvZLFS.CellDoubleClick
        Try
            ' Same more-than-one-row rule as dgvJB.
            If dgvZLFS.RowCount > 1 Then
                Dim currentRow As Integer = dgvZLFS.CurrentCell.RowIndex
                GetZLFS(currentRow)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub dgvZLFS_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dgvZLFS.KeyPress
        Try
            ' Any key, not only Enter, selects here, and it takes the current row itself rather
            ' than the row above.
            If dgvZLFS.RowCount > 1 Then
                Dim currentRow As Integer = dgvZLFS.CurrentCell.RowIndex
                GetZLFS(currentRow)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub dgvZLFS_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvZLFS.LostFocus
        dgvZLFS.Visible = False

    End Sub
    Private Sub txtZLFS_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtZLFS.KeyPress
        ' Enter opens the mode list whether or not the box has text, since the lookup does not use
        ' the typed text.
        If e.KeyChar = Chr(13) Then
            btnZLFS_Click(Nothing, Nothing)
        End If
    End Sub
End Class
