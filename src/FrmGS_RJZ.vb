''' <summary>
''' Lists inpatients of the rural cooperative scheme with their charge lines not yet uploaded. It
''' sends those lines to the cooperative settlement system through GsExecute, and it can cancel
''' uploads in full or line by line. GetBR fills the patient grid and GetMX fills the detail grid
''' from two charge lookups. Selecting a patient or entering an inpatient number feeds GetMX and
''' copies the inpatient and registration numbers into the text boxes that the upload and cancel
''' handlers read. The local 统筹结帐 flag carries the state: GetMX shows only '0' rows, a successful
''' upload sets the patient's rows to '2', and the reset and single-cancel paths set rows to '0'.
''' The upload and cancel handlers first call btnQD_Click so that a login exists, and a reply counts
''' as success only when it begins with "0".
''' </summary>
Public Class FrmGS_RJZ

#Region "初始化数据"
    ''' <summary>
    ''' These fields are shared by every handler: dv receives each query result in turn, dt holds
    ''' the merged detail table bound to dgvInfo, and strResult keeps the latest reply from
    ''' GsExecute.
    ''' </summary>
    Dim db As New Database
    Dim dv As New DataView
    Dim dt As New DataTable
    Dim strResult As String
    ''' <summary>
    ''' Aggregating base query. The inner join with the charge table means a patient appears only
    ''' with at least one charge row, and 金额 sums all of that patient's charges whatever their
    ''' upload flag. Callers append further AND conditions and, where they want one row per patient,
    ''' their own GROUP BY.
    ''' </summary>
    Dim strCol As String = "SELECT MAX(A.住院号) AS 住院号,MAX(A.姓名) AS 姓名,MAX(A.性别) AS 性别,MAX(A.age) AS 年龄,SUM(B.金额) AS 金额,MAX(yblx) AS 人员类别,MAX(jzbh) AS 登记号,MAX(yblx) AS 医疗证号 FROM 住院病人信息表 AS A,病房收费记录表 AS B WHERE A.住院号=B.住院号 "
#End Region

    Private Sub GetBR()
        ' Lists only patients still in hospital (已出院=0) in the 农村合作医疗 category, one row per
        ' inpatient number.
        dv = db.RunSelectSQL(strCol & " AND A.已出院=0 AND A.brlb='农村合作医疗' GROUP BY A.住院号 ")
        Me.dgvBR.DataSource = dv
    End Sub

    Private Sub FrmGS_RJZ_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Call GetBR()
            ' The stored 行政区划 value becomes the default region, and every remote call sends its
            ' first six characters as the region code.
            dv = db.RunSelectSQL("SELECT [内容] FROM [系统表] WHERE [项目]='行政区划'")
            If dv.Count > 0 Then
                If dv(0)("内容").ToString <> "" Then Me.cboDQ.Text = dv(0)("内容").ToString
            End If
            Me.dgvBR.AlternatingRowsDefaultCellStyle.BackColor = Color.AliceBlue '改变datagridview的交替行背景色
            Me.dgvInfo.AlternatingRowsDefaultCellStyle.BackColor = Color.AliceBlue '改变datagridview的交替行背景色
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub GetMX(ByVal strZYH As String)
        ' Empties the table currently bound to dgvInfo before the field is replaced, so the grid
        ' stops showing the previous patient's lines.
        dt.Clear()

        ' Drug charges match when the charge item code equals a drug's category plus code.
        ' Quantity is doses times amount, and only rows with 统筹结帐='0' are taken, in date order.
        dv = db.RunSelectSQL("SELECT A.住院号,A.日期,B.农合代码,B.药品名称 AS 名称,B.规格 AS 规格,B.药房单位 AS 单位,A.付数 * A.数量 AS 数量,A.价格 AS 单价,A.金额,A.收费项目,A.统筹结帐 AS 上传标志,A.id FROM 病房收费记录表 AS A,药典编码表 AS B WHERE A.收费项目= (B.药品类别 + B.药品编码) AND A.住院号= '" & strZYH.Replace("'", "''") & "' AND A.统筹结帐='0' ORDER BY A.日期")
        dt = dv.Table
        ' Non-drug charges match 收费项目表 by code. This result has no 单位 column, so after Merge those
        ' rows show an empty unit. The merged table lists drugs first and then other items, each
        ' part ordered by date.
        dv = db.RunSelectSQL("SELECT A.住院号,A.日期,B.农合代码,B.名称,B.gg AS 规格,A.数量,A.价格 AS 单价,A.金额,A.收费项目,A.统筹结帐 AS 上传标志,A.id FROM 病房收费记录表 AS A,收费项目表 AS B WHERE A.收费项目=B.编码 AND A.住院号= '" & strZYH.Replace("'", "''") & "' AND A.统筹结帐='0' ORDER BY A.日期")
        dt.Merge(dv.Table)

        Me.dgvInfo.DataSource = dt
        If dt.Rows.Count > 0 Then
            ' Totals the listed, not yet uploaded lines; with no rows the box shows 0 rather than
            ' the empty result of Compute.
            Me.txtSum.Text = dt.Compute("SUM(金额)", "")
        Else
            Me.txtSum.Text = 0
        End If

        ' This column styling must follow the DataSource assignment, because the named columns
        ' exist only once the grid is bound.
        Me.dgvInfo.Columns("数量").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        Me.dgvInfo.Columns("单价").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        Me.dgvInfo.Columns("金额").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        Me.dgvInfo.Columns("日期").SortMode = DataGridViewColumnSortMode.NotSortable

    End Sub

    Private Sub btnSC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSC.Click
        Try
            Call btnQD_Click(Nothing, Nothing)
            ' Both grids must have rows, otherwise the click does nothing.
            If Me.dgvBR.RowCount > 0 And Me.dgvInfo.RowCount > 0 Then
                ' An empty registration number (登记号 copied from the patient row) stops the upload
                ' before anything is sent.
                If Me.txtDJH.Text = "" Then
                    MessageBox.Show("请先办理农合入院后再上报明细。", Database.strDialog, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Warning)
                    Exit Sub
                End If

                ' The confirmation names the patient at the current row of dgvBR, while the rows
                ' sent are those dgvInfo holds.
                If MessageBox.Show("您确认要上传【" & dgvBR("住院号", dgvBR.CurrentCell.RowIndex).Value & " " & dgvBR("姓名", dgvBR.CurrentCell.RowIndex).Value & "】的费用至农合结算系统吗?", Database.strDialog, MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                    Dim strSend, strNHDM, strNHDJ, strNHSL, strHPC, strID As String
                    Dim intZX, intZS, intQS, n As Integer
                    ' Batches cover row indices 0 to RowCount-1. With 251 rows, ceiling(250/100) =
                    ' 3 batches: batch 1 sends indices 0–100 (101 rows), batch 2 sends 101–200,
                    ' and batch 3 caps intZX at 250 and sends 201–250. With one row the count is
                    ' 0, so it is raised to 1.
                    intZS = Math.Ceiling((Me.dgvInfo.RowCount - 1) / 100) : intZX = 100
                    If intZS < 1 Then intZS = 1
                    For i As Integer = 1 To intZS
                        intZX = i * 100 : If i = 1 Then intQS = 0 Else intQS = intZX - 100 + 1
                        If intZX > Me.dgvInfo.RowCount - 1 Then intZX = Me.dgvInfo.RowCount - 1  '防止最后一页数据不足100条的
                        strSend = "" : strNHDM = "" : strNHDJ = "" : strNHSL = "" : strHPC = "" : strID = ""
                        For n = intQS To intZX
                            ' Values in a batch are joined with ';' and the last one gets no
                            ' trailing separator. Each row adds a fixed "1" to strHPC.
                            If n = intZX Then
                                strNHDM = strNHDM & Me.dgvInfo("农合代码", n).Value.ToString
                                strNHSL = strNHSL & Me.dgvInfo("数量", n).Value.ToString
                                strNHDJ = strNHDJ & Me.dgvInfo("单价", n).Value.ToString
                                strHPC = strHPC & "1"
                                strID = strID & Me.dgvInfo("id", n).Value.ToString
                            Else
                                strNHDM = strNHDM & Me.dgvInfo("农合代码", n).Value.ToString & ";"
                                strNHSL = strNHSL & Me.dgvInfo("数量", n).Value.ToString & ";"
                                strNHDJ = strNHDJ & Me.dgvInfo("单价", n).Value.ToString & ";"
                                strHPC = strHPC & "1" & ";"
                                strID = strID & Me.dgvInfo("id", n).Value.ToString & ";"
                            End If
                        Next
                        ' The payload is joined with '&': registration number, department area,
                        ' six-character region code, the codes, quantities, prices, the "1" list
                        ' and the row ids, then user and department details.
                        strSend = Me.txtDJH.Text.Trim & "&" & GsExecute.strDEP_AREA & "&" & Microsoft.VisualBasic.Left(Me.cboDQ.Text, 6) & "&" & strNHDM & "&" & strNHSL & "&" & strNHDJ & "&" & strHPC & "&" & strID & "&" & GsExecute.strUSER_ID & "&" & GsExecute.strDEP_ID & "&" & GsExecute.strUSER_NAME & "&" & GsExecute.strDEP_LEVEL
                        strResult = GsExecute.Update_Data_String("Save_Row", strSend)
                        ' A reply starting with "0" means the batch was saved. Any other reply
                        ' ends the upload; batches already sent stay sent and no local row is
                        ' flagged.
                        If Microsoft.VisualBasic.Left(strResult, 1).ToString = "0" Then
                        Else
                            MessageBox.Show("保存失败:" & vbCrLf & strResult, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Exit Sub
                        End If
                    Next
                    If Microsoft.VisualBasic.Left(strResult, 1).ToString = "0" Then
                        ' Only the last batch's reply is parsed. It is split on ';' and elements 1
                        ' to 4 are shown, so the reply needs at least five parts.
                        Module1.strSCCS = strResult.Split(";")
                        ' Every charge row of the patient whose rows were sent is marked '2', not only the
                        ' rows just sent. GetMX lists only '0' rows, so these rows disappear from
                        ' the detail grid.
                        db.RunDelOrInsSQL("UPDATE 病房收费记录表 SET 统筹结帐='2' WHERE 住院号='" & Me.dgvInfo("住院号", 0).Value.ToString.Replace("'", "''") & "'")
                        MessageBox.Show("日记账保存成功。" & vbCr & vbCr & "住院处方流水号:" & Module1.strSCCS(1).ToString & vbCr & "住院总费用:" & Module1.strSCCS(2).ToString & vbCr & "住院可补偿金额:" & Module1.strSCCS(3).ToString & vbCr & "住院自费费用:" & Module1.strSCCS(4).ToString, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
                        ' Reloads only the patient list; the detail grid keeps its old contents
                        ' until a patient is selected again.
                        Call GetBR()
                    Else
                        MessageBox.Show("保存失败:" & vbCrLf & strResult, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub dgvBR_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvBR.CellClick
        Try
            If dgvBR.RowCount > 0 Then
                ' The current row's inpatient and registration numbers drive GetMX and fill the
                ' text boxes that the upload and cancel buttons read.
                Dim intCur As Integer = dgvBR.CurrentCell.RowIndex
                Call GetMX(dgvBR("住院号", intCur).Value.ToString)
                Me.txtZYH.Text = dgvBR("住院号", intCur).Value.ToString
                Me.txtDJH.Text = dgvBR("登记号", intCur).Value.ToString
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAll.Click
        Try
            If MessageBox.Show("您确认要重置【" & Me.txtZYH.Text & "】已上传至农合系统费用吗?", Database.strDialog, MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                ' Changes only local flags: every charge row of the entered inpatient number goes
                ' back to '0', so GetMX lists them again. Nothing is sent remotely and neither
                ' grid is refreshed.
                db.RunDelOrInsSQL("UPDATE 病房收费记录表 SET 统筹结帐='0' WHERE 住院号='" & Me.txtZYH.Text.Replace("'", "''") & "'")
                MessageBox.Show("病人费用重置成功。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDel.Click
        Try
            Call btnQD_Click(Nothing, Nothing)
            ' Needs only a patient row; unlike the upload, the detail grid may be empty.
            If Me.dgvBR.RowCount > 0 Then
                If Me.txtDJH.Text = "" Then
                    MessageBox.Show("请先办理农合入院后再撤消明细。", Database.strDialog, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Warning)
                    Exit Sub
                End If

                If MessageBox.Show("您确认要撤消【" & dgvBR("住院号", dgvBR.CurrentCell.RowIndex).Value & " " & dgvBR("姓名", dgvBR.CurrentCell.RowIndex).Value & "】的已上传费用吗?", Database.strDialog, MessageBoxButtons.YesNo, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                    ' Cancels all uploaded lines for the registration number remotely, passing the
                    ' literal text NULL in the last two fields. Local 统筹结帐 values are not changed
                    ' here; btnAll_Click is what sets them back to '0'.
                    strResult = GsExecute.Update_Data_String("PROC_DELETE_PRICE_LIST", Microsoft.VisualBasic.Left(Me.cboDQ.Text, 6) & "&" & Me.txtDJH.Text.Trim & "&NULL&NULL")
                    If Microsoft.VisualBasic.Left(strResult, 1).ToString = "0" Then
                        Module1.strSCCS = strResult.Split(";")
                        MessageBox.Show("项目全部撤消成功。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Call GetBR()
                    Else
                        MessageBox.Show("撤消失败:" & vbCrLf & strResult, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If
                End If
            Else
                MessageBox.Show("请选择需要撤消的病人信息。", Database.strDialog, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
                txtZYH.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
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
            If e.KeyChar = Chr(13) And Me.txtZYH.Text <> "" Then
                ' An entry that is not exactly eight characters is treated as a short serial. It
                ' is padded to six digits behind the last two digits of the current year, so 123
                ' becomes those two digits followed by 000123. Non-numeric input makes
                ' Double.Parse throw, and the Catch reports it.
                If Me.txtZYH.Text.Trim.Length <> 8 Then Me.txtZYH.Text = Format(Double.Parse(Me.txtZYH.Text), Microsoft.VisualBasic.Right(Now.Year, 2) & "000000")
                ' No GROUP BY is appended, so all charge rows for this number collapse into one
                ' aggregate row, and GetBR's discharge and category filters do not apply.
                dv = db.RunSelectSQL(strCol & " AND A.住院号='" & Me.txtZYH.Text.Replace("'", "''") & "' ")
                Me.dgvBR.DataSource = dv
                ' Clears the old details and total before btnMX_Click reloads them for the patient
                ' found.
                dt.Clear()
                Me.txtSum.Text = ""
                Call btnMX_Click(Nothing, Nothing)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnMX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMX.Click
        If Me.dgvBR.RowCount > 0 Then
            ' Loads the same way as dgvBR_CellClick, for the current patient row.
            Call GetMX(Me.dgvBR("住院号", dgvBR.CurrentCell.RowIndex).Value.ToString)
            Me.txtZYH.Text = Me.dgvBR("住院号", Me.dgvBR.CurrentCell.RowIndex).Value.ToString
            Me.txtDJH.Text = Me.dgvBR("登记号", Me.dgvBR.CurrentCell.RowIndex).Value.ToString
        End If

    End Sub

    Private Sub btnQD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQD.Click
        ' Each upload and cancel handler calls this first with Nothing arguments, so sender and e
        ' go unused.
        If GsExecute.blnLogin = False Then GsExecute.Login()
    End Sub

    Private Sub FrmLY_CFSB_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
    End Sub

    Private Sub dgvInfo_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles dgvInfo.RowPostPaint
        Using b As SolidBrush = New SolidBrush(Me.dgvInfo.RowHeadersDefaultCellStyle.ForeColor)
            ' With late-bound conversion, e.RowIndex + "1" is a numeric addition, so the header
            ' shows the 1-based row number. It is drawn 15 pixels right of and 4 pixels below the
            ' row's top-left corner.
            e.Graphics.DrawString(e.RowIndex + 1.ToString(System.Globalization.CultureInfo.CurrentUICulture), Me.dgvInfo.DefaultCellStyle.Font, b, e.RowBounds.Location.X + 15, e.RowBounds.Location.Y + 4)
        End Using
    End Sub

    Private Sub btnOne_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOne.Click
        Try
            Call btnQD_Click(Nothing, Nothing)
            If Me.dgvBR.RowCount > 0 Then
                If Me.txtDJH.Text = "" Then
                    MessageBox.Show("请先办理农合入院后再撤消明细。", Database.strDialog, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Warning)
                    Exit Sub
                End If
                If Me.dgvInfo.RowCount > 0 Then
                    If MessageBox.Show("您确认要撤消【" & dgvBR("住院号", dgvBR.CurrentCell.RowIndex).Value & " " & dgvBR("姓名", dgvBR.CurrentCell.RowIndex).Value & "】的所选中费用吗?", Database.strDialog, MessageBoxButtons.YesNo, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                        ' Cancels only the line selected in dgvInfo, identified by its id. On
                        ' success the local row with that id is set to '0', and the detail grid is
                        ' not reloaded.
                        strResult = GsExecute.Update_Data_String("PROC_DELETE_PRICE_LIST_PER", Microsoft.VisualBasic.Left(Me.cboDQ.Text, 6) & "&" & Me.txtDJH.Text.Trim & "&" & Me.dgvInfo("id", dgvInfo.CurrentCell.RowIndex).Value.ToString)
                        If Microsoft.VisualBasic.Left(strResult, 1).ToString = "0" Then
                            db.RunDelOrInsSQL("UPDATE 病房收费记录表 SET 统筹结帐='0' WHERE id='" & Me.dgvInfo("id", dgvInfo.CurrentCell.RowIndex).Value.ToString.Replace("'", "''") & "'")
                            MessageBox.Show("单个作废成功。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Else
                            MessageBox.Show("撤消失败:" & vbCrLf & strResult, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
                        End If
                    End If
                Else
                    MessageBox.Show("没有需要撤消的项目信息。", Database.strDialog, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
                End If
            Else
                MessageBox.Show("请选择需要撤消的病人信息。", Database.strDialog, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
                txtZYH.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub dgvBR_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles dgvBR.RowPostPaint
        Using b As SolidBrush = New SolidBrush(Me.dgvBR.RowHeadersDefaultCellStyle.ForeColor)
            ' Numbers the rows the same way as dgvInfo_RowPostPaint.
            e.Graphics.DrawString(e.RowIndex + 1.ToString(System.Globalization.CultureInfo.CurrentUICulture), Me.dgvBR.DefaultCellStyle.Font, b, e.RowBounds.Location.X + 15, e.RowBounds.Location.Y + 4)
        End Using
    End Sub

    ''' <summary>
    ''' Builds the same batched payloads as btnSC_Click and shows each in a message box instead of
    ''' sending it, with no login or confirmation. Without the floor of one batch, a detail grid of
    ''' one row yields no batches and nothing is shown.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTest.Click
        Dim strSend, strNHDM, strNHDJ, strNHSL, strHPC, strID As String
        Dim intZX, intZS, intQS, n As Integer
        intZS = Math.Ceiling((Me.dgvInfo.RowCount - 1) / 100) : intZX = 100
        For i As Integer = 1 To intZS
            intZX = i * 100 : If i = 1 Then intQS = 0 Else intQS = intZX - 100 + 1
            If intZX > Me.dgvInfo.RowCount - 1 Then intZX = Me.dgvInfo.RowCount - 1  '防止最后一页数据不足100条的
            strSend = "" : strNHDM = "" : strNHDJ = "" : strNHSL = "" : strHPC = "" : strID = ""
            For n = intQS To intZX
                If n = intZX Then
                    strNHDM = strNHDM & Me.dgvInfo("农合代码", n).Value.ToString
                    strNHSL = strNHSL & Me.dgvInfo("数量", n).Value.ToString
                    strNHDJ = strNHDJ & Me.dgvInfo("单价", n).Value.ToString
                    strHPC = strHPC & "1"
                    strID = strID & Me.dgvInfo("id", n).Value.ToString
                Else
                    strNHDM = strNHDM & Me.dgvInfo("农合代码", n).Value.ToString & ";"
                    strNHSL = strNHSL & Me.dgvInfo("数量", n).Value.ToString & ";"
                    strNHDJ = strNHDJ & Me.dgvInfo("单价", n).Value.ToString & ";"
                    strHPC = strHPC & "1" & ";"
                    strID = strID & Me.dgvInfo("id", n).Value.ToString & ";"
                End If
            Next
            strSend = Me.txtDJH.Text.Trim & "&" & GsExecute.strDEP_AREA & "&" & Microsoft.VisualBasic.Left(Me.cboDQ.Text, 6) & "&" & strNHDM & "&" & strNHSL & "&" & strNHDJ & "&" & strHPC & "&" & strID & "&" & GsExecute.strUSER_ID & "&" & GsExecute.strDEP_ID & "&" & GsExecute.strUSER_NAME & "&" & GsExecute.strDEP_LEVEL
            MsgBox(strSend)
        Next
    End Sub

End Class
