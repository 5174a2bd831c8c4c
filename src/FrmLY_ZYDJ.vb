' Registers an inpatient with the LySb interface, and can also change or cancel that registration.
' The form loads the hospital record from 住院病人信息表 and reads the insured person's data through
' BUSINESS_HANDLE. Every interface call runs in the same order: build a pipe-delimited strRC, pass
' it with a four-digit code to GetIn_Ly, clear strOut, call BUSINESS_HANDLE with strIn and strOut,
' and treat a return of 0 as success. Registration refuses to go on while txtName differs from
' txtYBXM, and in this form only the read step fills txtYBXM. Successful registration or
' cancellation writes jzbh and yblx back to the hospital record.
Imports System.Threading.Thread
Imports System.Runtime.InteropServices.Marshal

Public Class FrmLY_ZYDJ

    Private db As New Database
    ''' <summary>
    ''' Shared by the patient lookup and the diagnosis search, and each overwrites it with its own
    ''' query result.
    ''' </summary>
    Private dv As New DataView
    Dim strGRBH As String
    ''' <summary>
    ''' Set from field 8 of the read reply and appended near the end of the registration string.
    ''' </summary>
    Dim strBZKH As String

    ''' <summary>
    ''' Doubles single quotes so a value placed inside a quoted SQL literal cannot end it early,
    ''' e.g. O'Neil becomes O''Neil.
    ''' </summary>
    Private Function SqlText(ByVal s As String) As String
        Return Replace(s, "'", "''")
    End Function

    ''' <summary>
    ''' Takes the admission number and count from Database and runs the lookup at once. The index of
    ''' cboYLLB is set afterwards, and its first two characters are later sent when registering.
    ''' </summary>
    Private Sub FrmYBRY_LY_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            txtZYH.Text = Database.strZYH
            txtRYCS.Text = Database.strRYCS
            btnCX_Click(Nothing, Nothing)
            cboYLLB.SelectedIndex = 0
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub txtZYH_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtZYH.KeyPress
        Try
            ' Enter re-runs the lookup. An empty box is ignored.
            If e.KeyChar = ChrW(13) And txtZYH.Text <> "" Then btnCX_Click(Nothing, Nothing)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Loads the patient matching both the admission number and the admission count, then
    ''' translates the stored department and doctor codes into names.
    ''' </summary>
    Private Sub btnCX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCX.Click
        Try
            If txtZYH.Text <> "" Then
                ' Eight-character numbers are used as typed. Other input is parsed as a number and
                ' padded under the pattern yy000000, where yy is the last two digits of the
                ' current year, so 123 becomes yy000123.
                If txtZYH.Text.Trim.Length = 8 Then
                Else
                    txtZYH.Text = Format(Double.Parse(txtZYH.Text), Microsoft.VisualBasic.Right(Now.Year, 2) & "000000")
                End If
                dv = db.RunSelectSQL("SELECT * FROM 住院病人信息表 WHERE 住院号='" & SqlText(txtZYH.Text.Trim) & "' AND 入院次数='" & SqlText(txtRYCS.Text) & "'")
                If dv.Count > 0 Then
                    ' A null admission or birth date falls back to the current time, so the
                    ' pickers always get a value.
                    dtpRYRQ.Value = If(IsDBNull(dv(0)("入院日期")), Now, CDate(dv(0)("入院日期")))
                    txtName.Text = dv(0)("姓名").ToString
                    txtSex.Text = dv(0)("性别").ToString
                    txtAge.Text = dv(0)("age").ToString
                    txtJBBM.Text = dv(0)("jbbm").ToString
                    txtJBMC.Text = dv(0)("jbmc").ToString
                    txtCWH.Text = dv(0)("床位号").ToString
                    dtpCSRQ.Value = If(IsDBNull(dv(0)("出生日期")), Now, CDate(dv(0)("出生日期")))
                    Dim dv2 As New DataView
                    ' 类别=1 rows hold departments. If no name is found, the raw code is shown
                    ' instead.
                    dv2 = db.RunSelectSQL("select 名称 from 科室医生表 where 类别=1 and 编码='" + SqlText(dv(0)("科室").ToString) + "'")
                    If dv2.Count > 0 Then
                        txtKS.Text = dv2(0)("名称")
                    Else
                        txtKS.Text = dv(0)("科室")
                    End If
                    txtYSDM.Text = dv(0)("zzys").ToString
                    ' 类别=2 rows hold doctors. An unknown code leaves the doctor name blank, while
                    ' the code itself stays in txtYSDM.
                    dv2 = db.RunSelectSQL("select 名称 from 科室医生表 where 类别=2 and 编码='" + SqlText(dv(0)("zzys").ToString) + "'")
                    If dv2.Count > 0 Then
                        txtYSXM.Text = dv2(0)("名称").ToString
                    Else
                        txtYSXM.Text = ""
                    End If
                    txtSFZH.Text = dv(0)("sfzh").ToString
                Else
                    ' When no record matches, every field is cleared so that a previous patient's
                    ' data is not carried into a registration.
                    dtpRYRQ.Value = Now
                    txtName.Text = ""
                    txtSex.Text = ""
                    txtAge.Text = ""
                    txtJBBM.Text = ""
                    txtJBMC.Text = ""
                    txtCWH.Text = ""
                    dtpCSRQ.Value = Now
                    txtKS.Text = ""
                    txtYSDM.Text = ""
                    txtYSXM.Text = ""
                    txtSFZH.Text = ""
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnZYDJ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZYDJ.Click
        Try


            If txtZYH.Text <> "" Then

                ' txtYBXM is filled only by the read step, so registration stops until the card or
                ' ID has been read and its name matches the hospital name.
                If Not (txtName.Text = txtYBXM.Text) Then
                    MessageBox.Show("病人住院姓名与医保姓名不一致。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                    Exit Sub
                End If

                ' strJBBM is set only by GetJB, so a diagnosis must be picked from the grid.
                ' Typing a code into txtJBBM does not set it.
                If strJBBM = "" Then
                    MessageBox.Show("请先录入疾病诊断", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    txtJBBM.Focus()
                    Exit Sub
                End If

                Dim strZYHN As String
                strZYHN = txtZYH.Text
                ' With chkZSPT checked, the number sent is prefixed with "YD", e.g. 12345678
                ' becomes YD12345678.
                If chkZSPT.Checked Then
                    strZYHN = "YD" & txtZYH.Text
                End If

                ' Field order: number, two-character category, admission time as yyyyMMddHHmmss,
                ' diagnosis code and name, department, bed, doctor code and name, two fixed zeros,
                ' operator, strBZKH, personal number, and a trailing pipe.
                strRC = strZYHN _
                        & "|" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) _
                        & "|" & Format(dtpRYRQ.Value, "yyyyMMddHHmmss") _
                        & "|" & strJBBM _
                        & "|" & txtJBMC.Text _
                        & "|" & txtKS.Text _
                        & "|" & txtCWH.Text _
                        & "|" & txtYSDM.Text _
                        & "|" & txtYSXM.Text _
                        & "|0|0|" _
                        & Database.strUser _
                        & "|" & strBZKH & "|" + txtGRBH.Text & "|"
                ' The code passed depends only on rdbWK: 2211 when it is checked, 2210 otherwise.
                If rdbWK.Checked Then
                    GetIn_Ly("2211", strRC)
                Else
                    GetIn_Ly("2210", strRC)
                End If
                strOut.Clear()
                iReturn = LySb.LySiDll.BUSINESS_HANDLE(strIn, strOut)
                strTemp = Split(strOut.ToString, "^")
                If iReturn = 0 Then
                    strSCCS = Split(txtOut.Text, "|")
                    ' The number actually sent, including any "YD" prefix, is stored in jzbh. The
                    ' WHERE clause uses the first eight characters of the typed number, which
                    ' match the number stored in 住院号.
                    strJYLSH = strZYHN
                    db.RunDelOrInsSQL("UPDATE 住院病人信息表 SET jzbh='" + SqlText(strJYLSH) + "',yblx='" + SqlText(txtRYLB.Text) + "' WHERE 住院号='" & SqlText(Microsoft.VisualBasic.Left(txtZYH.Text, 8)) + "' AND 入院次数='" + SqlText(txtRYCS.Text) + "'")
                    MsgBox("医保入院成功。", MsgBoxStyle.Information)
                    Me.Close()
                Else
                    MsgBox(iReturn & "返回:" & strOut.ToString)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Cancels the registration with code 2240, sending only the number (with the same "YD" rule)
    ''' and the operator.
    ''' </summary>
    Private Sub btnDJCX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDJCX.Click
        If txtZYH.Text <> "" Then
            Dim strZYHN As String
            strZYHN = txtZYH.Text
            If chkZSPT.Checked Then
                strZYHN = "YD" & txtZYH.Text
            End If
            strRC = strZYHN & "|" & Database.strUser & "|"
            GetIn_Ly("2240", strRC)
            strOut.Clear()
            iReturn = LySb.LySiDll.BUSINESS_HANDLE(strIn, strOut)
            If iReturn = 0 Then
                ' On success, jzbh is emptied and yblx is rewritten from txtRYLB.
                db.RunDelOrInsSQL("UPDATE 住院病人信息表 SET jzbh='',yblx='" + SqlText(txtRYLB.Text) + "' WHERE 住院号='" & SqlText(Microsoft.VisualBasic.Left(txtZYH.Text, 8)) + "' AND 入院次数='" + SqlText(txtRYCS.Text) + "'")
                MsgBox("登记撤消成功。", MsgBoxStyle.Information)
            Else
                MsgBox(iReturn & "返回:" & strOut.ToString)
            End If
        Else
            txtZYH.Focus()
            ' With no number entered, focus returns to the number box and no call is made.
            MsgBox("住院号为空，不能撤消。")
        End If
    End Sub

    Private Sub btnJB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnJB.Click
        Try
            ' Searches the disease catalogue by a substring of the pinyin mnemonic typed into
            ' txtJBBM.
            dv = db.RunSelectSQL("SELECT 病种编码,病种名称 FROM yb_ly_bzml2016 WHERE 拼音助记码 LIKE '%" + SqlText(txtJBBM.Text) + "%'")
            If dv.Count > 0 Then
                dgvJB.DataSource = dv.Table
                dgvJB.Visible = True
                dgvJB.Focus()
            Else
                ' With no match, the grid is hidden and the search text is cleared so a new
                ' mnemonic can be typed.
                dgvJB.Visible = False
                txtJBBM.Text = ""
                txtJBBM.Focus()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Copies code and name from grid row i into strJBBM and the text boxes, hides the grid, and
    ''' moves focus on to the bed number.
    ''' </summary>
    Private Sub GetJB(ByVal i As Integer)
        strJBBM = dgvJB.Item("病种编码", i).Value.ToString
        txtJBBM.Text = dgvJB.Item("病种编码", i).Value.ToString
        txtJBMC.Text = dgvJB.Item("病种名称", i).Value.ToString
        dgvJB.Visible = False
        txtCWH.Focus()
    End Sub
    Private Sub dgvJB_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvJB.CellDoubleClick
        Try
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
            If e.KeyChar = ChrW(13) AndAlso dgvJB.RowCount > 1 Then
                Dim i As Integer = dgvJB.CurrentCell.RowIndex - 1
                GetJB(i)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Hides the grid whenever focus leaves it, so an abandoned search does not stay on screen.
    ''' </summary>
    Private Sub dgvJB_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvJB.LostFocus
        dgvJB.Visible = False
    End Sub

    Private Sub txtJBBM_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtJBBM.KeyPress
        ' Enter in the diagnosis box runs the catalogue search.
        If e.KeyChar = ChrW(13) Then btnJB_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Reads the insured person. With rdbWK checked, the value in txtSFZH is sent under code 1400.
    ''' Otherwise code 2100 is sent with an empty strRC.
    ''' </summary>
    Private Sub btnRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead.Click
        Try
            strRC = ""

            If rdbWK.Checked Then
                If txtSFZH.Text = "" Then
                    MessageBox.Show("请先输入身份证号或个人编号.", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    txtSFZH.Focus()
                    Exit Sub
                End If
                ' The value goes in the first field for a personal number and in the second for an
                ' ID number, e.g. "X||" versus "|X|".
                If rdbGRBH.Checked Then
                    strRC = txtSFZH.Text + "||"
                Else
                    strRC = "|" + txtSFZH.Text + "|"
                End If
                GetIn_Ly("1400", strRC)
            Else
                GetIn_Ly("2100", strRC)
            End If

            strOut.Clear()
            iReturn = LySb.LySiDll.BUSINESS_HANDLE(strIn, strOut)
            strTemp = Split(strOut.ToString, "^")
            If iReturn = 0 Then
                ' The reply's data is the third "^" segment, split on "|". Fields 0, 3, 4, 8, 9
                ' and 18 hold the personal number, name, sex, strBZKH, category and balance.
                strSCCS = Split(strTemp(2), "|")
                txtGRBH.Text = strSCCS(0)
                txtYBXM.Text = strSCCS(3)
                txtSex.Text = strSCCS(4)
                strBZKH = strSCCS(8)
                txtRYLB.Text = strSCCS(9)
                txtZHYE.Text = strSCCS(18)
                ' The first eight characters of field 6 are taken as digits yyyyMMdd and formatted
                ' as yyyy-MM-dd, which is then converted to the date.
                dtpCSRQ.Value = Format(CInt(Microsoft.VisualBasic.Left(strSCCS(6), 8)), "0000-00-00")
            Else
                MsgBox("返回值:" & iReturn & vbCr & strOut.ToString)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub rdbYK_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbYK.CheckedChanged
        If rdbYK.Checked Then
            ' grbWK holds the manual identity input and is disabled when rdbYK is checked.
            grbWK.Enabled = False
        End If
    End Sub

    Private Sub rdbWK_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbWK.CheckedChanged
        If rdbWK.Checked Then
            ' Enabling manual entry also moves focus to the ID box so it can be typed at once.
            grbWK.Enabled = True
            txtSFZH.Focus()
        End If
    End Sub

    Private Sub rdbGRBH_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbGRBH.CheckedChanged
        txtSFZH.Focus()
    End Sub

    Private Sub rdbSFZH_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbSFZH.CheckedChanged
        txtSFZH.Focus()
    End Sub

    Private Sub FrmLY_ZYDJ_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Signs in automatically when the form first appears if Database.blnQD is still false.
        If Not Database.blnQD Then
            Call btnQD_Click(Nothing, Nothing)
        End If

    End Sub

    Private Sub btnQD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQD.Click
        If Not Database.blnQD Then
            ' Sign_Ly is called only while Database.blnQD is false.
            LySb.Sign_Ly()
        End If
    End Sub

    ''' <summary>
    ''' Sends changes to an existing registration under code 2230, with the same name check as
    ''' registration.
    ''' </summary>
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        Try


            If txtZYH.Text <> "" Then

                If Not (txtName.Text = txtYBXM.Text) Then
                    MessageBox.Show("病人住院姓名与医保姓名不一致。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                    Exit Sub
                End If

                Dim strZYHN As String
                strZYHN = txtZYH.Text
                If chkZSPT.Checked Then
                    strZYHN = "YD" & txtZYH.Text
                End If

                ' Field order differs from registration: number, department, bed, doctor code and
                ' name, operator, then diagnosis code and name.
                strRC = strZYHN _
                        & "|" & txtKS.Text _
                        & "|" & txtCWH.Text _
                        & "|" & txtYSDM.Text _
                        & "|" & txtYSXM.Text _
                        & "|" & Database.strUser _
                        & "|" & strJBBM _
                        & "|" & txtJBMC.Text _
                        & "|"
                GetIn_Ly("2230", strRC)
                strOut.Clear()
                iReturn = LySb.LySiDll.BUSINESS_HANDLE(strIn, strOut)
                ' No local table is updated on success. Only a message is shown.
                If iReturn = 0 Then
                    MsgBox("住院登记修改成功。", MsgBoxStyle.Information)
                Else
                    MsgBox(iReturn & "返回:" & strOut.ToString)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
End Class
