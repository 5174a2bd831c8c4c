Imports LySiDll
Partial Public Class FrmLY_JSCX
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared, so every open instance of this form uses the same print table.
    ''' </summary>
    Public Shared dtPrint As DataTable = New DataTable


    ''' <summary>
    ''' Copies every row of the grid to the clipboard as text, or reports that there is nothing to
    ''' copy when the grid is empty.
    ''' </summary>
    Private Sub dgvCopy(ByVal dgv As DataGridView)
        Try
            If dgv.Rows.Count > 0 Then
                ' Every row is selected first because GetClipboardContent only returns selected
                ' cells. The rows stay selected afterwards.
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

    Private Sub FrmLY_JSCX_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Each of these lists needs at least one item. An empty list throws here, and the
            ' catch then skips the operator list and date setup below.
            cboRYLB.SelectedIndex = 0
            cboLX.SelectedIndex = 0
            cboYLLB.SelectedIndex = 0
            cboQH.SelectedIndex = 0

            '操作员
            Dim dt As DataTable = New DataTable
            ' The operator list only holds users whose group contains 门诊收费, the outpatient billing
            ' operators.
            dv = db.RunSelectSQL("SELECT 编码,姓名 FROM 用户表 WHERE 组别 LIKE '%门诊收费%'")
            dt = dv.Table
            Dim R As DataRow = dt.NewRow
            R("编码") = "0"
            R("姓名") = "全部"
            ' An extra "全部" row with code "0" is put at index 0 so that "all operators" is the
            ' first choice.
            dt.Rows.InsertAt(R, 0)
            cboCZY.DataSource = dt
            cboCZY.ValueMember = "编码"
            cboCZY.DisplayMember = "姓名"
            ' Preselects the signed-in user. This only works after ValueMember is set, because the
            ' lookup is done by 编码.
            cboCZY.SelectedValue = Database.strUserID

            ' Together with the next line, this makes the default range cover all of today, from
            ' midnight to 23:59:59.
            dtpBegin.Value = Format(Now, "yyyy-MM-dd 00:00:00")
            dtpEnd.Value = Format(Now, "yyyy-MM-dd 23:59:59")


            dgvInfo.AlternatingRowsDefaultCellStyle.BackColor = Color.AntiqueWhite
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

End Class
