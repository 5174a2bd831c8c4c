' Lists the 农村合作医疗 inpatients who have not been discharged, shows a chosen patient's charge lines
' with 统筹结帐='0', and sends those lines one at a time through the Nh client. The patient grid dgvBR
' drives the form: a cell click, Enter in txtZYH, or btnMX puts the current row's 住院号 and 登记号 into
' txtZYH and txtDJH and has GetMX fill dgvInfo. Uploading reads its values straight from the
' dgvInfo cells, so GetMX must have run for the selected patient first. The fields dv and dt are
' reused by every query. btnAll resets the local upload flags, while btnDel asks Nh to cancel the
' fees.
Imports LysiDll
Public Class FrmAH_FYMX
    Dim db As New Database
    Dim dv As New DataView
    Dim dt As New DataTable
    Dim Nh As New Normerel.InpatientRedeemWebServiceImpPortClient
    ''' <summary>
    ''' Shared query head with one aggregated row per patient. Callers append conditions that start
    ''' with AND. 金额 sums every ward charge of the patient, whatever its 统筹结帐 flag. 人员类别 and 医疗证号
    ''' both come from yblx.
    ''' </summary>
    Dim strCol As String = "SELECT MAX(A.住院号) AS 住院号,MAX(A.姓名) AS 姓名,MAX(A.性别) AS 性别,MAX(A.age) AS 年龄,SUM(B.金额) AS 金额,MAX(yblx) AS 人员类别,MAX(jzbh) AS 登记号,MAX(yblx) AS 医疗证号 FROM 住院病人信息表 AS A,病房收费记录表 AS B WHERE A.住院号=B.住院号 "
    '获取待上报病人信息
    Private Sub GetBR()
        ' Only this caller adds GROUP BY. The lookup in txtZYH_KeyPress filters on a single 住院号,
        ' so its ungrouped aggregate still yields one row.
        dv = db.RunSelectSQL(strCol & " AND A.已出院=0 AND A.brlb='农村合作医疗' GROUP BY A.住院号 ")
        Me.dgvBR.DataSource = dv
    End Sub

    Private Sub FrmAH_FYMX_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Call GetBR()
            dgvBR.AlternatingRowsDefaultCellStyle.BackColor = Color.AliceBlue      '让datagridview中的行显示交替颜色
            dgvInfo.AlternatingRowsDefaultCellStyle.BackColor = Color.AliceBlue      '让datagridview中的行显示交替颜色
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    '获取待上传病人费用明细
    Private Sub GetMX(ByVal strZYH As String)
        ' Empties the table that is still bound to dgvInfo before dt is pointed at a new query
        ' result.
        dt.Clear()
        ' Drug lines (收费类别 '1') are matched to 药典编码表 on 药品类别 + 药品编码. The subqueries read the
        ' department's external code with key '1' + 科室 and the doctor's name with key '2' + 医生.
        ' 项目类别 and 剂型 start empty and are filled in below.
        dv = db.RunSelectSQL("SELECT A.日期,B.药品名称 AS 名称,B.规格,B.产地,B.药房单位 AS 单位,A.付数,A.付数 * A.数量 AS 数量,A.价格 AS 单价,A.金额,A.收费项目 AS 编码,(SELECT 外部编码 FROM [科室医生表] WHERE [类别] + [编码]='1' + A.[科室]) AS 科室,A.医生,(SELECT 名称 FROM [科室医生表] WHERE [类别] + [编码]='2' + A.[医生]) AS 医生名称,A.流水号,'' AS 项目类别,B.农合代码,'' AS 剂型,A.ID FROM [病房收费记录表] AS A,药典编码表 AS B WHERE (A.收费项目)=(B.药品类别 + B.药品编码) AND A.住院号= '" & Replace(strZYH, "'", "''") & "' AND A.统筹结帐='0' AND A.收费类别='1' ORDER BY A.id")
        dt = dv.Table
        ' Item lines (收费类别 '2') are matched to 收费项目表 by 编码. This query has no 产地 column.
        dv = db.RunSelectSQL("SELECT A.日期,B.名称 AS 名称,B.gg AS 规格,B.dw AS 单位,A.付数,A.付数 * A.数量 AS 数量,A.价格 AS 单价,A.金额,A.收费项目 AS 编码,(SELECT 外部编码 FROM [科室医生表] WHERE [类别] + [编码]='1' + A.[科室]) AS 科室,A.医生,(SELECT 名称 FROM [科室医生表] WHERE [类别] + [编码]='2' + A.[医生]) AS 医生名称,A.流水号,'' AS 项目类别,B.农合代码,'' AS 剂型,A.ID FROM [病房收费记录表] AS A,收费项目表 AS B WHERE A.收费项目=B.编码 AND A.住院号= '" & Replace(strZYH, "'", "''") & "' AND A.统筹结帐='0' AND A.收费类别='2' ORDER BY A.id")
        ' Adds the item rows to the drug rows. Merge's default schema handling adds any column
        ' missing from dt, so item rows show an empty 产地.
        dt.Merge(dv.Table)

        If dt.Rows.Count > 0 Then
            Dim maView As New DataView

            For i As Integer = 0 To dt.Rows.Count - 1
                ' Looks up each row's category and dosage form by 农合代码. A row with no match keeps
                ' the empty strings from the query.
                maView = db.RunSelectSQL("SELECT [classNo],[conf] FROM [nh_ah_ypzl] WHERE insureId='" & Replace(dt.Rows(i)("农合代码").ToString, "'", "''") & "'")

                If maView.Count > 0 Then
                    With dt.Rows(i)
                        .BeginEdit()
                        .Item("项目类别") = maView.Item(0)("classNo").ToString
                        .Item("剂型") = maView.Item(0)("conf").ToString
                        .EndEdit()
                    End With
                End If
            Next

            ' Totals 金额 over all rows shown, drugs and items together.
            Me.txtSum.Text = dt.Compute("SUM(金额)", "")
        Else
            Me.txtSum.Text = 0
        End If

        Me.dgvInfo.DataSource = dt
    End Sub
    '上报病人费用
    Private Sub btnSC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSC.Click
        Dim Str1, Str2, Str3 As String
        Dim x As Integer

        Try
            ' Both grids must have rows, and 登记号 must be set, before anything is sent.
            If dgvBR.RowCount > 0 And dgvInfo.RowCount > 0 Then
                If Me.txtDJH.Text = "" Then
                    MessageBox.Show("请先办理农合入院后再上报明细。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
                End If

                If MessageBox.Show("您确认要上传【" & dgvBR.Item("住院号", dgvBR.CurrentCell.RowIndex).Value & " " & dgvBR.Item("姓名", dgvBR.CurrentCell.RowIndex).Value & "】的费用至农合结算系统吗?", Database.strDialog, MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1) = DialogResult.Yes Then
                    Str1 = "以下项目未上报成功：" & vbCrLf
                    Str2 = ""
                    Str3 = ""

                    For x = 0 To dgvInfo.RowCount - 1
                        Try
                            ' Sends one line per call. Every non-empty field goes through
                            ' ToBase64String. Amounts are formatted with "F", so 12.5 is sent as
                            ' "12.50". 金额 is passed twice. The record's ID serves as the line key.
                            Str2 = Nh.inpDetailInput(ToBase64String("1"), ToBase64String(Me.txtDJH.Text), ToBase64String(Database.strCenterNo), ToBase64String(dgvInfo.Item("ID", x).Value.ToString), "", ToBase64String(dgvInfo.Item("编码", x).Value.ToString), ToBase64String(dgvInfo.Item("农合代码", x).Value.ToString), ToBase64String(dgvInfo.Item("项目类别", x).Value.ToString), ToBase64String(dgvInfo.Item("名称", x).Value.ToString), ToBase64String(dgvInfo.Item("规格", x).Value.ToString), ToBase64String(dgvInfo.Item("单位", x).Value.ToString), ToBase64String(dgvInfo.Item("剂型", x).Value.ToString), ToBase64String(Format$(dgvInfo.Item("单价", x).Value, "F").ToString), ToBase64String(Format$(dgvInfo.Item("数量", x).Value, "F").ToString), ToBase64String(Format$(dgvInfo.Item("金额", x).Value, "F").ToString), ToBase64String(Format$(dgvInfo.Item("金额", x).Value, "F").ToString), ToBase64String(GetDateTime(dgvInfo.Item("日期", x).Value).ToString), "", "")
                            ' The decoded reply is kept as the line's jylsh.
                            Str3 = FromBase64String(Str2)

                            ' Setting 统筹结帐 to '2' takes the line out of GetMX's '0' filter, so it
                            ' is not sent again.
                            db.RunDelOrInsSQL("UPDATE 病房收费记录表 SET jylsh='" & Replace(Str3, "'", "''") & "',统筹结帐='2' WHERE ID='" & dgvInfo.Item("ID", x).Value.ToString & "'")
                        Catch ex2 As Exception
                            ' A failed line is recorded and the loop continues with the next row.
                            Str1 += dgvInfo.Item("编码", x).Value.ToString & " " & dgvInfo.Item("名称", x).Value.ToString & vbCr & vbLf & FromBase64String(Str2) & vbCr & vbLf
                        End Try
                    Next

                    ' An unchanged header means no line failed. The list is reloaded either way,
                    ' so a retry sends only the lines that are still not uploaded.
                    If Str1 = "以下项目未上报成功：" & vbCrLf Then
                        Str1 = "明细上报成功。"
                    End If
                    ' Reloads dgvInfo so that it shows only the lines that are still at '0'.
                    Call btnMX_Click(Nothing, Nothing)

                    Me.txtOut.Text = Str1
                End If
            End If
        Catch ex As Exception
            ' Error messages here are passed through FromBase64String before display.
            MsgBox(FromBase64String(ex.Message))
        End Try
    End Sub
    'dgvBR点击事件
    Private Sub dgvBR_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvBR.CellClick
        Try
            If dgvBR.RowCount > 0 Then
                Dim x As Integer = dgvBR.CurrentCell.RowIndex

                Call GetMX(dgvBR.Item("住院号", x).Value.ToString)
                Me.txtZYH.Text = dgvBR.Item("住院号", x).Value.ToString
                Me.txtDJH.Text = dgvBR.Item("登记号", x).Value.ToString
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAll.Click
        Try
            If MessageBox.Show("您确认要重置【" & Me.txtZYH.Text & "】已上传至农合系统费用吗?", Database.strDialog, MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1) = DialogResult.Yes Then
                ' Changes only local rows: every charge of this 住院号 goes back to '0' and will be
                ' listed and sent again. No call is made through Nh.
                db.RunDelOrInsSQL("UPDATE 病房收费记录表 SET 统筹结帐='0' WHERE 住院号='" & Replace(Me.txtZYH.Text, "'", "''") & "'")
                MessageBox.Show("病人费用重置成功。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDel.Click
        Dim Results As String

        '撤销病人费用，当dgvBR有记录时可以进行此操作，主要用于上报模式有误的处理
        Try
            If dgvBR.RowCount > 0 Then
                If Me.txtDJH.Text = "" Then
                    MessageBox.Show("请先办理农合入院后再撤消明细。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
                End If

                If MessageBox.Show("您确认要撤消【" & dgvBR.Item("住院号", dgvBR.CurrentCell.RowIndex).Value & " " & dgvBR.Item("姓名", dgvBR.CurrentCell.RowIndex).Value & "】的已上传费用吗?", Database.strDialog, MessageBoxButtons.YesNo, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1) = DialogResult.Yes Then

                    Try
                        ' Cancels all uploaded lines for the 登记号. Local 统筹结帐 flags are left as
                        ' they are, so btnAll is used to make the lines sendable again.
                        Nh.inpCancelFee(ToBase64String(Me.txtDJH.Text), ToBase64String(Database.strCenterNo))
                        Results = ""
                    Catch ex As Exception
                        Results = ex.Message
                    End Try

                    ' An empty Results means the call raised no exception.
                    If Results = "" Then
                        MessageBox.Show("住院所有明细撤消成功。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Else
                        MsgBox("明细撤消失败:" & Results)
                    End If
                End If
            Else
                MessageBox.Show("请选择需要撤消的病人信息。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Me.txtZYH.Focus()
            End If
        Catch ex As Exception
            MsgBox(FromBase64String(ex.Message))
        End Try
    End Sub

    Private Sub tsbSX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbSX.Click
        Try
            Call GetBR()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub txtZYH_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtZYH.KeyPress
        Try
            ' Chr(13) is Enter. This lookup skips GetBR's 已出院 and brlb filters, so any patient can
            ' be found.
            If e.KeyChar = Chr(13) And Me.txtZYH.Text <> "" Then
                ' Pads a short number to eight characters. The format's two leading year digits
                ' are literals and each 0 is a digit placeholder, so with year digits YY the input
                ' 123 becomes YY000123.
                If Me.txtZYH.Text.Trim.Length <> 8 Then Me.txtZYH.Text = Format(Double.Parse(Me.txtZYH.Text), Microsoft.VisualBasic.Right(Now.Year, 2) & "000000")
                dv = db.RunSelectSQL(strCol & " AND A.住院号='" & Replace(Me.txtZYH.Text, "'", "''") & "' ")
                Me.dgvBR.DataSource = dv
                Me.dt.Clear()
                Me.txtSum.Text = ""
                ' Loads the found patient's details through the same path as the button.
                Call btnMX_Click(Nothing, Nothing)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnMX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMX.Click
        If dgvBR.RowCount > 0 Then
            ' Uses the current cell's row, which the grid sets when a new DataSource is bound.
            Call GetMX(dgvBR.Item("住院号", dgvBR.CurrentCell.RowIndex).Value.ToString)
            Me.txtZYH.Text = dgvBR.Item("住院号", dgvBR.CurrentCell.RowIndex).Value.ToString
            Me.txtDJH.Text = dgvBR.Item("登记号", dgvBR.CurrentCell.RowIndex).Value.ToString
        End If
    End Sub

    Private Sub dgvInfo_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles dgvInfo.RowPostPaint
        Using b As SolidBrush = New SolidBrush(dgvInfo.RowHeadersDefaultCellStyle.ForeColor)
            ' Draws the row's number in its header cell, 15 and 4 pixels in from the row's
            ' top-left corner.
            e.Graphics.DrawString((e.RowIndex + 1.ToString(System.Globalization.CultureInfo.CurrentUICulture)), dgvInfo.DefaultCellStyle.Font, b, e.RowBounds.Location.X + 15, e.RowBounds.Location.Y + 4)
        End Using
    End Sub

    Private Sub dgvBR_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles dgvBR.RowPostPaint
        Using b As SolidBrush = New SolidBrush(dgvBR.RowHeadersDefaultCellStyle.ForeColor)
            ' Same row numbering for the patient grid.
            e.Graphics.DrawString((e.RowIndex + 1.ToString(System.Globalization.CultureInfo.CurrentUICulture)), dgvBR.DefaultCellStyle.Font, b, e.RowBounds.Location.X + 15, e.RowBounds.Location.Y + 4)
        End Using
    End Sub
End Class
