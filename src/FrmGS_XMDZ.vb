''' <summary>
''' Lets a user link local drug entries (药典编码表) or charge items (收费项目表) to rows of NH_gs_ypzl by
''' writing the chosen 唯一代码 into the entry's 农合代码 column, or clear that link. btnFind_Click or
''' btnSBCX_Click fills the left grid through the shared view dv. Selecting a row there runs
''' dgvInfo_SelectionChanged, which copies its 助记码 into txtZXXM and lists NH_gs_ypzl rows whose 拼音码
''' contains it. btnGL_Click links and btnCX_Click unlinks the current row, then remove it from dv's
''' table. Both rely on dv having been filled by a search first.
''' </summary>
Public Class FrmGS_XMDZ
    Private db As New Database
    '定义DataView，向DataView中添加数据
    Dim dv, dvZX As New DataView
    Dim dt As New DataTable
    ''' <summary>
    ''' 农合名称 is returned as an empty column so btnSBCX_Click can fill it in memory. The code is 药品类别
    ''' and 药品编码 joined, the same expression the UPDATE statements match on.
    ''' </summary>
    Dim strYP As String = "SELECT 药品类别 + 药品编码 AS 编码,药品名称 AS 名称,药房单位 AS 单位,规格,药房售价 AS 单价,农合代码,'' AS 农合名称,助记码 FROM 药典编码表 "
    Dim strZL As String = "SELECT 编码,名称,dw AS 单位,gg AS 规格,价格 AS 单价,农合代码,'' AS 农合名称,助记码 FROM 收费项目表 "
    Dim strCol_ZX As String = "SELECT [唯一代码],[药品名称],[规格],[单位],[拼音码],[药品分类],[单价],[报销比例],[保内保外],[甲乙类],[基药非基药] FROM [NH_gs_ypzl]  "

    ''' <summary>
    ''' Doubles every single quote so the text stays inside its SQL string literal, e.g. a'b becomes
    ''' a''b.
    ''' </summary>
    Private Function EscapeSql(ByVal value As String) As String
        Return Replace(value, "'", "''")
    End Function

    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        Try
            Dim strSQL As String

            '根据选项，查找相应的数据
            If rdbWGL.Checked = True Then
                '未关联
                If rdbYP.Checked = True Then
                    ' An empty search box gives LIKE '%%', which matches every non-null 助记码. An
                    ' exact code match is also accepted. 农合代码='' keeps only entries not yet
                    ' linked, and paused drugs are skipped.
                    strSQL = strYP & " WHERE (助记码 LIKE '%" & EscapeSql(txtPY.Text) & "%' OR 药品类别 + 药品编码='" & EscapeSql(txtPY.Text) & "') AND 暂停使用='0' AND 农合代码='' AND 助记码 <> '0' ORDER BY 药品类别,药品编码"
                Else
                    strSQL = strZL & " WHERE (助记码 LIKE '%" & EscapeSql(txtPY.Text) & "%' OR 编码='" & EscapeSql(txtPY.Text) & "') AND 农合代码='' AND 助记码 <> '0' ORDER BY 编码"
                End If
            Else
                '已关联
                If rdbYP.Checked = True Then
                    strSQL = strYP & " WHERE (助记码 LIKE '%" & EscapeSql(txtPY.Text) & "%' OR 药品类别 + 药品编码='" & EscapeSql(txtPY.Text) & "') AND 暂停使用='0' AND 农合代码 <> '' AND 助记码 <> '0' ORDER BY 药品类别,药品编码"
                Else
                    strSQL = strZL & " WHERE (助记码 LIKE '%" & EscapeSql(txtPY.Text) & "%' OR 编码='" & EscapeSql(txtPY.Text) & "') AND 农合代码 <> '' AND 助记码 <> '0' ORDER BY 编码"
                End If
            End If

            ' Replacing dv here changes the table that btnGL_Click and btnCX_Click later remove
            ' rows from.
            dv = db.RunSelectSQL(strSQL)

            dgvInfo.DataSource = dv
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub txtPY_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPY.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.Chr(13) Then
            ' Enter in the search box runs the same search as the button. Nothing is passed
            ' because the handler never reads its arguments.
            btnFind_Click(Nothing, Nothing)
        End If
    End Sub

    Private Sub rdbYP_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbYP.CheckedChanged
        txtPY.Focus()
    End Sub

    Private Sub rdbXM_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbXM.CheckedChanged
        txtPY.Focus()
    End Sub

    Private Sub FrmXMSC_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        txtPY.Focus()
    End Sub

    Private Sub btnCX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCX.Click
        Try
            Dim Rowsnum As Integer

            If dgvInfo.RowCount > 0 Then
                ' A grid with rows is assumed to have a current cell. If it has none, the
                ' exception is shown by the Catch.
                Rowsnum = dgvInfo.CurrentCell.RowIndex

                '更新当前项目的对应关系
                If IsNumeric(dgvInfo.Item("编码", Rowsnum).Value.ToString) = True Then
                    db.RunDelOrInsSQL("UPDATE 药典编码表 SET 农合代码='' WHERE 药品类别 + 药品编码='" & EscapeSql(dgvInfo.Item("编码", Rowsnum).Value.ToString) & "'")
                Else
                    db.RunDelOrInsSQL("UPDATE 收费项目表 SET 农合代码='' WHERE 编码='" & EscapeSql(dgvInfo.Item("编码", Rowsnum).Value.ToString) & "'")
                End If

                txtZXXM.Text = ""

                ' Removing the underlying DataRow drops it from the bound grid. This works whether
                ' the grid is bound to dv or, after btnSBCX_Click, to dt.
                dv.Table.Rows.Remove(CType(dgvInfo.Rows(Rowsnum).DataBoundItem, DataRowView).Row)
                ' The search box and the centre list then follow the row now highlighted.
                dgvInfo_SelectionChanged(dgvInfo, EventArgs.Empty)
                MessageBox.Show("关联撤消成功。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtZXXM_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtZXXM.KeyUp
        Try
            ' Runs on every key release, so each keystroke queries NH_gs_ypzl again with the typed
            ' text.
            dvZX = db.RunSelectSQL(strCol_ZX & " WHERE [拼音码] LIKE '%" & EscapeSql(txtZXXM.Text) & "%'")

            dgvZX.DataSource = dvZX
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub dgvInfo_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgvInfo.SelectionChanged
        Try
            ' The null-conditional skips the lookup when there is no current cell or its value is
            ' Nothing, as happens while the grid is being rebound or emptied.
            If dgvInfo.CurrentCell?.Value IsNot Nothing Then
                Dim Rowsnum As Integer

                Rowsnum = dgvInfo.CurrentCell.RowIndex

                txtZXXM.Text = dgvInfo.Item("助记码", Rowsnum).Value.ToString
                ' Setting txtZXXM.Text does not raise KeyUp, so the candidate query is run here
                ' explicitly.
                dvZX = db.RunSelectSQL(strCol_ZX & " WHERE [拼音码] LIKE '%" & EscapeSql(dgvInfo.Item("助记码", Rowsnum).Value.ToString) & "%'")

                dgvZX.DataSource = dvZX
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnGL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGL.Click
        Try
            Dim Rowsnum As Integer

            ' Both grids need rows: one to update and one to supply the 唯一代码.
            If dgvInfo.RowCount > 0 And dgvZX.RowCount > 0 Then
                Rowsnum = dgvInfo.CurrentCell.RowIndex

                '更新当前项目的对应关系
                If IsNumeric(dgvInfo.Item("编码", Rowsnum).Value.ToString) = True Then
                    ' Trim removes padding from 唯一代码, so the stored 农合代码 is matched exactly by
                    ' btnSBCX_Click's later lookup.
                    db.RunDelOrInsSQL("UPDATE 药典编码表 SET 农合代码='" & EscapeSql(dgvZX.Item("唯一代码", dgvZX.CurrentCell.RowIndex).Value.ToString.Trim) & "' WHERE 药品类别 + 药品编码='" & EscapeSql(dgvInfo.Item("编码", Rowsnum).Value.ToString) & "'")
                Else
                    db.RunDelOrInsSQL("UPDATE 收费项目表 SET 农合代码='" & EscapeSql(dgvZX.Item("唯一代码", dgvZX.CurrentCell.RowIndex).Value.ToString.Trim) & "' WHERE 编码='" & EscapeSql(dgvInfo.Item("编码", Rowsnum).Value.ToString) & "'")
                End If

                txtZXXM.Text = ""

                dv.Table.Rows.Remove(CType(dgvInfo.Rows(Rowsnum).DataBoundItem, DataRowView).Row)
                ' The search box and the centre list then follow the row now highlighted.
                dgvInfo_SelectionChanged(dgvInfo, EventArgs.Empty)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnSBCX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSBCX.Click
        Try
            Dim exp As System.Data.DataView
            Dim dr As DataRow
            Dim strSql As String

            '根据选项，查找相应的数据
            If rdbYP.Checked = True Then
                ' Unlike btnFind_Click, this always lists linked entries (农合代码 <> ''), whichever
                ' list option is checked.
                strSql = strYP & " WHERE (助记码 LIKE '%" & EscapeSql(txtPY.Text) & "%' OR 药品类别 + 药品编码='" & EscapeSql(txtPY.Text) & "') AND 暂停使用='0' AND 农合代码 <> '' AND 助记码 <> '0' ORDER BY 药品类别,药品编码"
            Else
                strSql = strZL & " WHERE (助记码 LIKE '%" & EscapeSql(txtPY.Text) & "%' OR 编码='" & EscapeSql(txtPY.Text) & "') AND 农合代码 <> '' AND 助记码 <> '0' ORDER BY 编码"
            End If

            dv = db.RunSelectSQL(strSql)

            ' dv is kept with dt as its Table, so Remove in the other handlers still works after
            ' this grid is bound to dt.
            dt = dv.Table

            exp = New DataView

            For i = 0 To dt.Rows.Count - 1
                ' 农合名称 comes back empty from the query, so every row is looked up, one query per
                ' row.
                If dt.Rows(i)("农合名称").ToString = "" Then
                    exp = db.RunSelectSQL("SELECT [药品名称] FROM [NH_gs_ypzl] WHERE [唯一代码]='" & EscapeSql(dt.Rows(i)("农合代码").ToString) & "'")

                    If exp.Count > 0 Then
                        dr = dt.Rows(i)
                        dr.BeginEdit()
                        dr("农合名称") = exp(0)("药品名称").ToString
                        dr.EndEdit()
                    Else
                        ' A code with no NH_gs_ypzl row raises one message for each affected
                        ' entry, and its name stays blank.
                        MsgBox("未找到诊疗农合编码:" & dt.Rows(i)("农合代码").ToString)
                    End If
                End If
            Next

            ' The grid is bound to dt, so each row shows its filled-in 农合名称.
            dgvInfo.DataSource = dt
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
