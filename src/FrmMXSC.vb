' Lists in-hospital patients whose brlb is 农村合作医疗 and loads a chosen patient's charge rows still
' flagged 统筹结帐='0'. Each row is matched against the nh_med, nh_sw and nh_items tables to fill 大类别,
' and doctor codes are replaced by names. The rows are then sent through WriteQD1, and 统筹结帐 is set
' to '2' on success. The fields dv and dt are shared and replaced by each query. dt is the table
' bound to dgvInfo, so GetMX must run before upload, delete or cancel, which read its columns by
' name. vicPerson gets its hospital code and UID at load, and PERSONCODE is set from txtGRBM
' before each remote call.
Imports System.Data.SqlClient
Imports System.Text.RegularExpressions

Public Class FrmMXSC
    Dim db As New Database
    Dim dv As New DataView
    Dim dt As New DataTable
    Dim vicPerson As New NhService.ValidateInfoClass
    ''' <summary>
    ''' Callers append extra AND conditions and a GROUP BY A.住院号. The join also matches 入院次数, but
    ''' grouping is only by 住院号, so several matching admissions of one number add into one SUM(金额)
    ''' row and MAX(入院次数) shows the highest. A patient with no charge rows never appears, because
    ''' the join is an inner join.
    ''' </summary>
    Dim strCol_br As String = "SELECT MAX(A.住院号) AS 住院号,MAX(A.姓名) AS 姓名,MAX(A.入院次数) AS 入院次数,MAX(A.性别) AS 性别,MAX(A.age) AS 年龄,SUM(B.金额) AS 金额,MAX(ylzh) AS 医疗证号 FROM 住院病人信息表 AS A,病房收费记录表 AS B WHERE A.住院号=B.住院号 AND A.入院次数=B.入院次数 "

    ''' <summary>
    ''' Doubles each single quote so the value can sit inside a quoted SQL literal, e.g. O'Neil
    ''' becomes O''Neil.
    ''' </summary>
    Private Function SqlText(ByVal strValue As String) As String
        Return Replace(strValue, "'", "''")
    End Function

    ''' <summary>
    ''' Rebinds dgvBR to a new result and replaces the shared dv field.
    ''' </summary>
    Private Sub GetBR()
        dv = db.RunSelectSQL(strCol_br & " AND A.已出院='0' AND A.brlb='" & "农村合作医疗" & "' GROUP BY A.住院号 ")
        dgvBR.DataSource = dv
    End Sub

    ''' <summary>
    ''' GetBR runs first in the same Try, so if it throws, vicPerson never gets its hospital code
    ''' and UID.
    ''' </summary>
    Private Sub FrmMXSC_YLZ_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            GetBR()
            vicPerson.HACCCODE = Database.strYYBM
            vicPerson.UID = Database.strUID
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub dgvInfo_RowPostPaint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles dgvInfo.RowPostPaint
        '增加明细行号
        Using b As New SolidBrush(Me.dgvInfo.RowHeadersDefaultCellStyle.ForeColor)
            ' Draws the 1-based number inside the row header, 15 and 4 pixels from the row's
            ' top-left corner, so row index 0 shows "1".
            e.Graphics.DrawString(CStr(e.RowIndex + 1.ToString(System.Globalization.CultureInfo.CurrentUICulture)), Me.dgvInfo.DefaultCellStyle.Font, b, e.RowBounds.Location.X + 15, e.RowBounds.Location.Y + 4)
        End Using
    End Sub

    ''' <summary>
    ''' Loads the charge rows of one admission that are still flagged '0'. Drug rows come from
    ''' 药典编码表, matched where 收费项目 equals 药品类别 joined to 药品编码, and their 数量 is 付数 times 数量. Item rows
    ''' come from 收费项目表, matched by 编码. The item rows are merged after the drug rows, so the grid
    ''' shows all drugs by 日期, then all items by 日期, not one overall date order.
    ''' </summary>
    Private Sub GetMX(ByVal strZYH As String, ByVal strRYCS As String)
        ' Empties the table currently bound to dgvInfo before dt is replaced by the new query's
        ' table.
        dt.Clear()
        dv = db.RunSelectSQL("SELECT A.住院号,A.日期,A.收费类别,A.收费项目,B.药品名称 AS 项目名称,B.规格 AS 规格,B.药房单位 AS 单位,A.付数 * A.数量 AS 数量,A.价格 AS 单价,A.金额,A.统筹结帐 AS 上传标志,A.医生,B.农合代码,'' AS 大类别,'' AS 备注,A.ID FROM 病房收费记录表 AS A,药典编码表 AS B WHERE A.收费项目= (B.药品类别 + B.药品编码) AND A.住院号= '" & SqlText(strZYH) & "' AND A.入院次数= '" & SqlText(strRYCS) & "' AND A.统筹结帐='0' ORDER BY A.日期")
        dt = dv.Table
        dv = db.RunSelectSQL("SELECT A.住院号,A.日期,A.收费类别,A.收费项目,B.名称 AS 项目名称,B.gg AS 规格,A.数量,A.价格 AS 单价,A.金额,A.统筹结帐 AS 上传标志,A.医生,B.农合代码,'' AS 大类别,'' AS 备注,A.ID FROM 病房收费记录表 AS A,收费项目表 AS B WHERE A.收费项目=B.编码 AND A.住院号= '" & SqlText(strZYH) & "' AND A.入院次数= '" & SqlText(strRYCS) & "' AND A.统筹结帐='0' ORDER BY A.日期")
        ' The item query has no 单位 column, so the merged item rows hold DBNull there.
        dt.Merge(dv.Table)
        '加大类别列 0 药品 1 项目 2 手术
        Dim dvTemp As New DataView
        Dim dvDoctor As New DataView
        ' Loaded once per call and searched in memory per row, instead of querying once for each
        ' doctor.
        dvDoctor = db.RunSelectSQL("SELECT 编码,名称 FROM [科室医生表] WHERE [类别]='2' ")
        Dim blnNotFind As Boolean = False '是否匹配不到中心编码
        Dim strFlg As String = "下列项目未找到中心编码:" & vbCrLf
        Dim strDoctor As String
        Dim row As DataRow
        ' Each row costs one or two lookup queries. A drug (收费类别 "1") is tried in nh_med, then
        ' nh_sw. Any other row is tried in nh_items. A row found nowhere keeps 大类别 '' and is added
        ' to the warning text.
        For i As Integer = 0 To dt.Rows.Count - 1
            If dt.Rows(i).Item("收费类别").ToString() = "1" Then '为药品
                dvTemp = db.RunSelectSQL("SELECT [commodityname] FROM [nh_med] WHERE [medid]='" & SqlText(dt.Rows(i).Item("农合代码").ToString()) & "'")
                If dvTemp.Count > 0 Then
                    row = dt.Rows(i)
                    row.BeginEdit()
                    row.Item("大类别") = "0"
                    row.EndEdit()
                Else
                    dvTemp = db.RunSelectSQL("SELECT [NAME] FROM [nh_sw] WHERE [ID]='" & SqlText(dt.Rows(i).Item("农合代码").ToString()) & "'")
                    If dvTemp.Count > 0 Then
                        row = dt.Rows(i)
                        row.BeginEdit()
                        row.Item("大类别") = "2"
                        row.EndEdit()
                    Else
                        blnNotFind = True
                        strFlg = strFlg & dt.Rows(i).Item("收费项目").ToString() & dt.Rows(i).Item("项目名称").ToString() & vbCrLf
                    End If
                End If
            Else '为项目
                dvTemp = db.RunSelectSQL("SELECT [xmmc] FROM [nh_items] WHERE [ID]='" & SqlText(dt.Rows(i).Item("农合代码").ToString()) & "'")
                If dvTemp.Count > 0 Then
                    row = dt.Rows(i)
                    row.BeginEdit()
                    row.Item("大类别") = "1"
                    row.EndEdit()
                Else
                    blnNotFind = True
                    strFlg = strFlg & dt.Rows(i).Item("收费项目").ToString() & dt.Rows(i).Item("项目名称").ToString() & vbCrLf
                End If
            End If
            '查找医生姓名
            strDoctor = dvDoctor.Table.Compute("MAX(名称)", "编码='" & SqlText(dt.Rows(i).Item("医生").ToString()) & "'").ToString()
            If strDoctor <> "" Then
                row = dt.Rows(i)
                row.BeginEdit()
                row.Item("医生") = strDoctor
                row.EndEdit()
            End If
        Next
        ' The named columns below exist only after this binding, so the formatting has to follow
        ' it.
        dgvInfo.DataSource = dt
        If dt.Rows.Count > 0 Then
            ' Sums only the loaded rows, that is, those still flagged '0'. An empty table shows 0
            ' instead of the empty Compute result.
            txtSum.Text = dt.Compute("SUM(金额)", "")
        Else
            txtSum.Text = 0
        End If
        dgvInfo.Columns("数量").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        dgvInfo.Columns("单价").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        dgvInfo.Columns("金额").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        dgvInfo.Columns("日期").SortMode = DataGridViewColumnSortMode.NotSortable
        ' All unmatched rows are reported in one message and also kept in txtZT, which a CellClick
        ' clears.
        If blnNotFind Then
            MessageBox.Show(strFlg, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txtZT.Text = strFlg
        End If
    End Sub

    ''' <summary>
    ''' Uploads every row shown in dgvInfo for the patient. The remote call's reply decides whether
    ''' the local rows are flagged '2' or its per-row errors are listed.
    ''' </summary>
    Private Sub btnSC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSC.Click
        Try
            If dgvBR.RowCount > 0 And dgvInfo.RowCount > 0 Then
                If txtGRBM.Text = "" Then
                    MessageBox.Show("请先输入个人编码再上传明细。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    txtGRBM.Focus()
                    Exit Sub
                End If
                ' The prompt names the patient from dgvBR's current row.
                If MessageBox.Show("您确认要上传【" & dgvBR.Item("住院号", dgvBR.CurrentCell.RowIndex).Value & " " & dgvBR.Item("姓名", dgvBR.CurrentCell.RowIndex).Value & "】的费用至农合系统吗?", Database.strDialog, MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                    Dim QDReturn1 As New NhService.QDReturn1
                    Dim strNum As Integer = dgvInfo.RowCount - 1
                    ' strNum is the upper bound, so the array holds dgvInfo.RowCount elements, one
                    ' per grid row in grid order.
                    Dim QDInfoClass(strNum) As NhService.QDInfoClass
                    For i As Integer = 0 To strNum
                        QDInfoClass(i) = New NhService.QDInfoClass
                        QDInfoClass(i).DLB = dgvInfo.Item("大类别", i).Value.ToString()
                        QDInfoClass(i).hqdid = dgvInfo.Item("ID", i).Value
                        QDInfoClass(i).xmid = dgvInfo.Item("农合代码", i).Value
                        QDInfoClass(i).count = dgvInfo.Item("数量", i).Value
                        QDInfoClass(i).zfund = dgvInfo.Item("金额", i).Value
                        QDInfoClass(i).reason = dgvInfo.Item("备注", i).Value.ToString()
                        QDInfoClass(i).doctor = dgvInfo.Item("医生", i).Value.ToString()
                        ' Formatting to whole seconds and converting back drops any fractional
                        ' seconds from 日期.
                        QDInfoClass(i).happentime = CDate(Format(dgvInfo.Item("日期", i).Value, "yyyy-MM-dd HH:mm:ss"))
                    Next
                    ' Taken from the text box as it stands, which may have been edited after
                    ' CellClick filled it from 医疗证号.
                    vicPerson.PERSONCODE = txtGRBM.Text
                    QDReturn1 = jk.WriteQD1(vicPerson, QDInfoClass)
                    If QDReturn1.truemessage.ToLower() = "true" Then
                        If QDReturn1.qderror Is Nothing Then
                            ' A maximum of RowCount-1 matches the 0-based values i that the loop
                            ' assigns.
                            pgbJD.Maximum = dgvInfo.RowCount - 1
                            For i As Integer = 0 To dgvInfo.RowCount - 1
                                ' One UPDATE per ID. Flagged rows drop out of the reload below,
                                ' because GetMX loads only '0' rows.
                                db.RunDelOrInsSQL("UPDATE 病房收费记录表 SET 统筹结帐='2' WHERE ID='" & SqlText(dgvInfo.Item("ID", i).Value.ToString()) & "'")
                                pgbJD.Value = i
                            Next
                            pgbJD.Value = 0
                            btnMX_Click(Nothing, Nothing)
                            MessageBox.Show("农合系统费用上传成功。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                        Else
                            ' The freshly sized array is replaced by a reference to qderror, and
                            ' each entry is shown as HQDID followed by its error text.
                            Dim error1(UBound(QDReturn1.qderror)) As NhService.QDError
                            error1 = QDReturn1.qderror
                            For j As Integer = 0 To UBound(error1)
                                MsgBox(error1(j).HQDID & " " & error1(j).Error)
                            Next
                        End If
                    Else
                        ' When the reply is not "true" and carries no qderror, nothing is shown.
                        If QDReturn1.qderror Is Nothing Then
                        Else
                            Dim error1(UBound(QDReturn1.qderror)) As NhService.QDError
                            error1 = QDReturn1.qderror
                            For j As Integer = 0 To UBound(error1)
                                MsgBox(error1(j).HQDID & " " & error1(j).Error)
                            Next
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' GetMX runs before the text boxes are filled, so if it throws, the boxes keep the previous
    ''' patient's values.
    ''' </summary>
    Private Sub dgvBR_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvBR.CellClick
        Try
            If dgvBR.RowCount > 0 Then
                Dim n As Integer = dgvBR.CurrentCell.RowIndex
                GetMX(dgvBR.Item("住院号", n).Value.ToString(), dgvBR.Item("入院次数", n).Value.ToString())
                txtZYH.Text = dgvBR.Item("住院号", n).Value.ToString()
                ' 医疗证号 fills txtGRBM, which upload and delete send as PERSONCODE.
                txtGRBM.Text = dgvBR.Item("医疗证号", n).Value.ToString()
                txtRYCS.Text = dgvBR.Item("入院次数", n).Value.ToString()
                txtZT.Text = ""
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sets every row of the admission in txtZYH/txtRYCS back to '0', so rows flagged '2' reappear
    ''' in the detail list.
    ''' </summary>
    Private Sub btnAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAll.Click
        Try
            If MessageBox.Show("您确认要重置【" & txtZYH.Text & "】已上传的费用吗?", Database.strDialog, MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                db.RunDelOrInsSQL("UPDATE 病房收费记录表 SET 统筹结帐='0' WHERE 住院号='" & SqlText(txtZYH.Text) & "' AND 入院次数='" & SqlText(txtRYCS.Text) & "'")
                GetMX(txtZYH.Text, txtRYCS.Text)
                MessageBox.Show("病人费用重置成功。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDel.Click
        Try
            ' Uses the same guard as upload: both grids must have rows and txtGRBM must not be
            ' empty.
            If dgvBR.RowCount > 0 And dgvInfo.RowCount > 0 Then
                If txtGRBM.Text = "" Then
                    MessageBox.Show("请先输入个人编码再删除明细。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    Exit Sub
                End If
                If MessageBox.Show("您确认要删除所选中的记录吗?", Database.strDialog, MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                    Dim n As Integer = dgvInfo.CurrentCell.RowIndex
                    vicPerson.PERSONCODE = txtGRBM.Text
                    ' Sends only the current detail row's ID. The local 统筹结帐 flag and the grid are
                    ' left unchanged whatever the reply.
                    Result = jk.DeleteQD1(dgvInfo.Item("ID", n).Value, vicPerson)
                    If Result.truemessage.ToLower() = "true" Then
                        MessageBox.Show("农合系统费用删除成功。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                    Else
                        MessageBox.Show(Result.falsemessage, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    End If
                Else
                    Exit Sub
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reloads the patient list with the default filter, replacing any search made through txtZYH.
    ''' </summary>
    Private Sub tsbSX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbSX.Click
        Try
            GetBR()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub txtZYH_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtZYH.KeyPress
        Try
            ' Chr(13) is the Enter key.
            If e.KeyChar = Chr(13) And txtZYH.Text <> "" Then
                If Not txtZYH.Text.Trim().Length = 8 Then
                    ' Any trimmed length other than 8 is parsed as a number, and a non-numeric
                    ' entry throws into the Catch. The pattern is the year's two last digits
                    ' followed by six zero placeholders, so with year digits 2 and 5, "123"
                    ' becomes "25000123".
                    txtZYH.Text = Format(Double.Parse(txtZYH.Text), Microsoft.VisualBasic.Right(Now.Year, 2) & "000000")
                End If
                ' Searches by 住院号 alone, without the 已出院 and brlb filters, so any matching patient
                ' with charges is listed.
                dv = db.RunSelectSQL(strCol_br & " AND A.住院号='" & SqlText(txtZYH.Text) & "' " & " GROUP BY A.住院号 ")
                dgvBR.DataSource = dv
                dt.Clear()
                txtSum.Text = ""
                ' Loads details for dgvBR's current row after rebinding, which is normally the
                ' first match.
                btnMX_Click(Nothing, Nothing)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the current patient row's keys into the text boxes first, so that the reset, cancel
    ''' and single-row actions work on the same admission.
    ''' </summary>
    Private Sub btnMX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMX.Click
        Try
            If dgvBR.RowCount > 0 Then
                Dim n As Integer = dgvBR.CurrentCell.RowIndex
                txtZYH.Text = dgvBR.Item("住院号", n).Value.ToString()
                txtRYCS.Text = dgvBR.Item("入院次数", n).Value.ToString()
                GetMX(txtZYH.Text, txtRYCS.Text)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            If MessageBox.Show("您确认要取消重置【" & txtZYH.Text & "】的费用吗?", Database.strDialog, MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                ' Flags every row of the admission '2', so all of them vanish from the '0'-only
                ' detail list.
                db.RunDelOrInsSQL("UPDATE 病房收费记录表 SET 统筹结帐='2' WHERE 住院号='" & SqlText(txtZYH.Text) & "' AND 入院次数='" & SqlText(txtRYCS.Text) & "'")
                GetMX(txtZYH.Text, txtRYCS.Text)
                MessageBox.Show("病人费用取消重置成功。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Has no Try, so a failure in CheckUser is not caught here, unlike the other handlers.
    ''' </summary>
    Private Sub btnMed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUser.Click
        Result = jk.CheckUser(Database.strUID, Database.strYYBM)
        If Result.truemessage.ToLower() = "true" Then
            MessageBox.Show("验证成功。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
        Else
            MessageBox.Show(Result.falsemessage, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Private Sub btnQX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQX.Click
        Try
            If MessageBox.Show("您确认要取消所选中的记录吗?", Database.strDialog, MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                ' Flags only the current detail row '2' by its ID, and the reload then removes it
                ' from the list.
                db.RunDelOrInsSQL("UPDATE 病房收费记录表 SET 统筹结帐='2' WHERE id='" & SqlText(dgvInfo.Item("ID", dgvInfo.CurrentCell.RowIndex).Value.ToString()) & "' ")
                GetMX(txtZYH.Text, txtRYCS.Text)
                MessageBox.Show("取消一条记录重置成功。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnCSH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCSH.Click
        ' Success is judged by an empty falsemessage rather than by truemessage as elsewhere.
        Result = jk.CheckHosAccredit1(Database.strYYBM)
        If Result.falsemessage = "" Then
            blnCSH = True
            MsgBox("农合系统初始化成功。")
        Else
            MessageBox.Show(Result.falsemessage, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Private Sub btnXMDZ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnXMDZ.Click
        ' Modal: this form waits until it closes and reloads nothing afterward.
        Dim frm As New FrmXMDZ
        frm.ShowDialog()
    End Sub
End Class
