' Links local drug and charge items to centre catalogue codes and refreshes the local copies of
' those catalogues. The left grid (dgvInfo) lists rows of 药典编码表 or 收费项目表, filtered by whether 农合代码
' is already filled. Selecting a row searches one of nh_med, nh_sw or nh_items by name and shows
' the candidates in dgvZX. btnGL writes the chosen candidate's 中心编码 into the item's 农合代码 and drops
' the item from the list in memory. The three download buttons fetch lists through jk, show them
' in dgvZX, and insert or update each entry in the matching local table.
Imports System.Data.OleDb
Imports System.Windows.Forms

Public Class FrmXMDZ
    ''' <summary>
    ''' Every query and write in this form goes through this one instance, via RunSelectSQL (which
    ''' returns a DataView) or RunDelOrInsSQL.
    ''' </summary>
    Dim db As New Database
    ''' <summary>
    ''' dv is the view behind the left grid, and btnGL removes linked rows from dv.Table. dvZX holds
    ''' the centre candidates shown in dgvZX. dvZD holds the snapshot of a local catalogue that the
    ''' download buttons use to look up existing rows.
    ''' </summary>
    Dim dv As New DataView, dvZX As New DataView, dvZD As New DataView
    ''' <summary>
    ''' dtMed, dtSW and dtItem are form fields, so their columns are created only on the first
    ''' download and they stay bound to dgvZX between clicks.
    ''' </summary>
    Dim dt As New DataTable, dtMed As New DataTable, dtSW As New DataTable, dtItem As New DataTable
    ''' <summary>
    ''' Shared row variable that the download loops fill before adding each row to its table.
    ''' </summary>
    Dim dr As DataRow
    ''' <summary>
    ''' Drug listing query. 编码 is the concatenation 药品类别 + 药品编码, so a category "X" and code "001"
    ''' give "X001". The LEFT JOIN keeps drugs with no matching nh_med row, and those rows get a
    ''' null 中心项目名称.
    ''' </summary>
    Dim strYP As String = "SELECT A.药品类别 + A.药品编码 AS 编码,A.药品名称 AS 名称,A.药房单位 AS 单位,A.规格,A.药房售价 AS 单价,A.农合代码 AS 中心项目编码,B.commodityname AS 中心项目名称,A.助记码 " & _
        "FROM 药典编码表 AS A " & _
        "LEFT JOIN [nh_med] AS B ON A.农合代码=B.medid "
    ''' <summary>
    ''' Charge-item listing query with the same column aliases as strYP, so dgvInfo, btnGL and
    ''' dgvInfo_SelectionChanged can read 编码 and 名称 whichever source is shown.
    ''' </summary>
    Dim strZL As String = "SELECT A.编码,A.名称,A.dw AS 单位,A.gg AS 规格,A.价格 AS 单价,A.农合代码 AS 中心项目编码,B.xmmc AS 中心项目名称,A.助记码 " & _
        "FROM 收费项目表 AS A " & _
        "LEFT JOIN [nh_items] AS B ON A.农合代码=B.id "
    ''' <summary>
    ''' Each of these three centre catalogue queries exposes 中心编码. btnGL reads that column from the
    ''' selected dgvZX row as the value to store in 农合代码.
    ''' </summary>
    Dim strColYP_yb As String = "SELECT [medid] AS 中心编码,[commodityname] AS 名称,guige AS 规格,[outprice] AS 售价,[bl] AS 补偿比例,[jixing] AS 剂型 " & _
        "FROM [nh_med] "
    Dim strColWC_yb As String = "SELECT [ID] AS 中心编码,[NAME] AS 名称,[dw] AS 单位,[outprice] AS 售价,[bl] AS 补偿比例 " & _
        "FROM [nh_sw] "
    Dim strColZL_yb As String = "SELECT [ID] AS 中心编码,[xmmc] AS 名称,[jjdw] AS 单位,[price] AS 售价,[codes] AS 收费编码,[bl] AS 补偿比例,[lb] AS 收费类别 " & _
        "FROM [nh_items] "

    ''' <summary>
    ''' Doubles single quotes so a value can sit inside a quoted SQL literal: O'Neil becomes
    ''' O''Neil. Nothing is returned unchanged.
    ''' </summary>
    Private Function SqlText(ByVal value As String) As String
        If value Is Nothing Then Return value
        Return value.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Searches the local tables with txtPY. A row matches when 助记码 contains the text or when the
    ''' full code equals it exactly. Rows whose 助记码 is '0' are always excluded, and drugs must also
    ''' have 暂停使用 = '0'.
    ''' </summary>
    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        Try
            Dim strWhere As String
            ' With rdbWGL checked, only items whose 农合代码 is empty (not yet linked) are listed.
            ' Otherwise only linked items are listed.
            If rdbWGL.Checked = True Then
                If rdbYP.Checked = True Then
                    strWhere = strYP & " WHERE (A.助记码 LIKE '%" & SqlText(txtPY.Text) & "%' OR A.药品类别 + A.药品编码='" & SqlText(txtPY.Text) & "') AND A.暂停使用='" & 0 & "' AND A.农合代码='' AND A.助记码 <> '0' ORDER BY A.药品类别,A.药品编码"
                Else
                    strWhere = strZL & " WHERE (A.助记码 LIKE '%" & SqlText(txtPY.Text) & "%' OR A.编码='" & SqlText(txtPY.Text) & "') AND A.农合代码='' AND A.助记码 <> '0' ORDER BY 编码"
                End If
            Else
                If rdbYP.Checked = True Then
                    strWhere = strYP & " WHERE (A.助记码 LIKE '%" & SqlText(txtPY.Text) & "%' OR A.药品类别 + A.药品编码='" & SqlText(txtPY.Text) & "') AND A.暂停使用='" & 0 & "' AND A.农合代码 <> '' AND A.助记码 <> '0' ORDER BY A.药品类别,A.药品编码"
                Else
                    strWhere = strZL & " WHERE (A.助记码 LIKE '%" & SqlText(txtPY.Text) & "%' OR A.编码='" & SqlText(txtPY.Text) & "') AND A.农合代码 <> '' AND A.助记码 <> '0' ORDER BY 编码"
                End If
            End If
            ' dv is replaced here, so a later btnGL removes rows from this result's table.
            dv = db.RunSelectSQL(strWhere)
            dgvInfo.DataSource = dv
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub FrmXMDZ_YLZ_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub txtPY_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPY.KeyPress
        ' Enter (character 13) runs the same search as the button. btnFind_Click ignores its
        ' arguments, so passing Nothing is harmless.
        If e.KeyChar = Chr(13) Then
            Call btnFind_Click(Nothing, Nothing)
        End If
    End Sub

    Private Sub rdbYP_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbYP.CheckedChanged
        ' Switches the candidate search to the drug catalogue whenever local drugs are chosen.
        ' Choosing charge items does the same for nh_items in rdbXM_CheckedChanged, while the
        ' nh_sw choice is only ever set by hand.
        If rdbYP.Checked = True Then
            rdbYP_zx.Checked = True
        End If
        txtPY.Focus()
    End Sub

    Private Sub rdbXM_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbXM.CheckedChanged
        If rdbXM.Checked = True Then
            rdbZL_zx.Checked = True
        End If
        txtPY.Focus()
    End Sub

    Private Sub FrmXMSC_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        txtPY.Focus()
    End Sub

    ''' <summary>
    ''' Runs a fresh substring search of the selected centre catalogue on every key release. If no
    ''' catalogue option is checked, dvZX keeps its previous contents.
    ''' </summary>
    Private Sub txtZXXM_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtZXXM.KeyUp
        Try
            If rdbYP_zx.Checked = True Then
                dvZX = db.RunSelectSQL(strColYP_yb & " WHERE [commodityname] LIKE '%" & SqlText(txtZXXM.Text) & "%'")
            End If
            If rdbWC_zx.Checked = True Then
                dvZX = db.RunSelectSQL(strColWC_yb & " WHERE [NAME] LIKE '%" & SqlText(txtZXXM.Text) & "%'")
            End If
            If rdbZL_zx.Checked = True Then
                dvZX = db.RunSelectSQL(strColZL_yb & " WHERE [xmmc] LIKE '%" & SqlText(txtZXXM.Text) & "%'")
            End If
            dgvZX.DataSource = dvZX
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Whenever the highlighted local row changes, copies its 名称 into txtZXXM and runs the same
    ''' catalogue search as txtZXXM_KeyUp. Setting Text from code raises no KeyUp event, so the
    ''' search has to be repeated here.
    ''' </summary>
    Private Sub dgvInfo_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgvInfo.SelectionChanged
        Try
            ' Leaves when there is no current cell or its value is Nothing, which can happen while
            ' the grid is being rebound or emptied.
            If dgvInfo.CurrentCell?.Value Is Nothing Then Exit Sub
            ' 名称 is read from the current row whatever column the current cell is in.
            txtZXXM.Text = dgvInfo.Item("名称", dgvInfo.CurrentCell.RowIndex).Value.ToString
            If rdbYP_zx.Checked = True Then
                dvZX = db.RunSelectSQL(strColYP_yb & " WHERE [commodityname] LIKE '%" & SqlText(dgvInfo.Item("名称", dgvInfo.CurrentCell.RowIndex).Value.ToString) & "%'")
            End If
            If rdbWC_zx.Checked = True Then
                dvZX = db.RunSelectSQL(strColWC_yb & " WHERE [NAME] LIKE '%" & SqlText(dgvInfo.Item("名称", dgvInfo.CurrentCell.RowIndex).Value.ToString) & "%'")
            End If
            If rdbZL_zx.Checked = True Then
                dvZX = db.RunSelectSQL(strColZL_yb & " WHERE [xmmc] LIKE '%" & SqlText(dgvInfo.Item("名称", dgvInfo.CurrentCell.RowIndex).Value.ToString) & "%'")
            End If
            dgvZX.DataSource = dvZX
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Links the highlighted local item to the highlighted centre entry. Both grids must have at
    ''' least one row, and the current cell of each grid decides which rows are used.
    ''' </summary>
    Private Sub btnGL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGL.Click
        Try
            If dgvInfo.RowCount > 0 And dgvZX.RowCount > 0 Then
                ' The code text decides the target table. A numeric 编码 such as "12345" updates
                ' 药典编码表, matched on 药品类别 + 药品编码. A code such as "A01" fails IsNumeric and updates
                ' 收费项目表. send is cleared together with the new 农合代码.
                If IsNumeric(dgvInfo.Item("编码", dgvInfo.CurrentCell.RowIndex).Value.ToString) Then
                    db.RunDelOrInsSQL("UPDATE 药典编码表 SET 农合代码='" & SqlText(dgvZX.Item("中心编码", dgvZX.CurrentCell.RowIndex).Value.ToString) & "',send=null WHERE 药品类别 + 药品编码='" & SqlText(dgvInfo.Item("编码", dgvInfo.CurrentCell.RowIndex).Value.ToString) & "'")
                Else
                    db.RunDelOrInsSQL("UPDATE 收费项目表 SET 农合代码='" & SqlText(dgvZX.Item("中心编码", dgvZX.CurrentCell.RowIndex).Value.ToString) & "',send=null WHERE 编码='" & SqlText(dgvInfo.Item("编码", dgvInfo.CurrentCell.RowIndex).Value.ToString) & "'")
                End If
                txtZXXM.Text = ""
                ' Only the in-memory row is removed, so the linked item leaves the list without a
                ' re-query.
                dv.Table.Rows.Remove(CType(dgvInfo.CurrentRow.DataBoundItem, DataRowView).Row)
                ' The search box and the centre list then follow the row now highlighted.
                dgvInfo_SelectionChanged(dgvInfo, EventArgs.Empty)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    '根据项院项目关联状态查询
    Private Sub btnSBCX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSBCX.Click
        ' Shows either linked items (rdbYGL checked) or unlinked items, with the same text, 暂停使用
        ' and 助记码 filters as btnFind_Click.
        Try
            Dim strWhere As String
            If rdbYP.Checked = True Then   '查询药品
                If rdbYGL.Checked = True Then
                    strWhere = strYP & " WHERE (A.助记码 LIKE '%" & SqlText(txtPY.Text) & "%' OR A.药品类别 + A.药品编码='" & SqlText(txtPY.Text) & "') AND A.暂停使用='" & 0 & "' AND A.农合代码 <> '' AND A.助记码 <> '0' ORDER BY A.药品类别,A.药品编码"
                Else
                    strWhere = strYP & " WHERE (A.助记码 LIKE '%" & SqlText(txtPY.Text) & "%' OR A.药品类别 + A.药品编码='" & SqlText(txtPY.Text) & "') AND A.暂停使用='" & 0 & "' AND A.农合代码 = '' AND A.助记码 <> '0' ORDER BY A.药品类别,A.药品编码"
                End If
            Else
                If rdbYGL.Checked = True Then
                    strWhere = strZL & " WHERE (A.助记码 LIKE '%" & SqlText(txtPY.Text) & "%' OR A.编码='" & SqlText(txtPY.Text) & "') AND A.农合代码 <> '' AND A.助记码 <> '0' ORDER BY 编码"
                Else
                    strWhere = strZL & " WHERE (A.助记码 LIKE '%" & SqlText(txtPY.Text) & "%' OR A.编码='" & SqlText(txtPY.Text) & "') AND A.农合代码 = '' AND A.助记码 <> '0' ORDER BY 编码"
                End If
            End If
            dv = db.RunSelectSQL(strWhere)
            ' The grid is bound to the table rather than the view. dv still refers to the same
            ' table, so row removal in btnGL still applies.
            dt = dv.Table
            dgvInfo.DataSource = dt

            ' Only linked drugs are post-processed. A linked drug whose 中心项目名称 came back empty had
            ' no nh_med row for its 农合代码, so its name is looked up in nh_sw by ID instead.
            If rdbYGL.Checked = True Then
                Dim dvZD As New DataView
                If rdbYP.Checked = True Then
                    Dim dr As DataRow
                    For i As Integer = 0 To dt.Rows.Count - 1
                        ' A null joined value turns into "" through ToString, so this test also
                        ' catches missing join rows.
                        If dt.Rows(i).Item("中心项目名称").ToString = "" Then
                            dvZD = db.RunSelectSQL("SELECT [NAME] FROM [nh_sw] WHERE [ID]='" & SqlText(dt.Rows(i).Item("中心项目编码").ToString) & "'")
                            If dvZD.Count > 0 Then
                                ' The name is filled in the in-memory row only and is never
                                ' written back to the database.
                                dr = dt.Rows(i)
                                dr.BeginEdit()
                                dr.Item("中心项目名称") = dvZD(0).Item("NAME").ToString
                                dr.EndEdit()
                            Else
                                ' Shows one message box for each linked drug whose code is found
                                ' in neither nh_med nor nh_sw.
                                MsgBox("未找到诊疗中心编码:" & dt.Rows(i).Item("中心项目编码").ToString)
                            End If
                        End If
                    Next
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs jk.CheckHosAccredit1 at most until it succeeds once: an empty falsemessage sets blnCSH,
    ''' and later calls then skip the check. A failure only shows the message, and blnCSH stays
    ''' False so the next call retries.
    ''' </summary>
    Private Sub NhCSH()
        If blnCSH = False Then
            Result = jk.CheckHosAccredit1(Database.strYYBM)
            If Result.falsemessage = "" Then
                blnCSH = True
                MsgBox("农合系统初始化成功。")
            Else
                MessageBox.Show(Result.falsemessage, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Else

        End If
    End Sub

    ''' <summary>
    ''' Downloads the drug list via jk.QueryMed, shows it in dgvZX, then inserts or updates each
    ''' entry in nh_med, keyed on medid.
    ''' </summary>
    Private Sub btnMed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMed.Click
        Dim strSql As String
        Try
            NhCSH()

            Dim inS As New NhService.InfosM
            inS = jk.QueryMed(Database.strYYBM)
            If inS.falsemessage = "" Then
                ' Columns are created only on the first click, because dtMed is a form field.
                If dtMed.Columns.Count = 0 Then
                    With dtMed
                        .Columns.Add("commodityname")
                        .Columns.Add("medid")
                        .Columns.Add("usualname")
                        .Columns.Add("jixing")
                        .Columns.Add("guige")
                        .Columns.Add("inprice")
                        .Columns.Add("outprice")
                        .Columns.Add("producer")
                        .Columns.Add("batchnum")
                        .Columns.Add("sellertel")
                        .Columns.Add("remark")
                        .Columns.Add("bl")
                    End With
                End If
                ' An empty info array has UBound -1, so the loop adds nothing and the empty-list
                ' message is shown later. Entries with a null or empty medid are skipped, and
                ' every kept field is trimmed.
                For i As Integer = 0 To UBound(inS.info)
                    If Not String.IsNullOrEmpty(inS.info(i).medid) Then
                        dr = dtMed.NewRow
                        dr("commodityname") = inS.info(i).commodityname.Trim
                        dr("medid") = inS.info(i).medid.Trim
                        dr("usualname") = inS.info(i).usualname.Trim
                        dr("jixing") = inS.info(i).jixing.Trim
                        dr("guige") = inS.info(i).guige.Trim
                        dr("inprice") = inS.info(i).inprice.Trim
                        dr("outprice") = inS.info(i).outprice.Trim
                        dr("producer") = inS.info(i).producer.Trim
                        dr("batchnum") = inS.info(i).batchnum.Trim
                        dr("sellertel") = inS.info(i).sellertel.Trim
                        dr("remark") = inS.info(i).remark.Trim
                        dr("bl") = inS.info(i).bl.Trim
                        dtMed.Rows.Add(dr)
                    End If
                Next
                dgvZX.DataSource = dtMed
                ' Takes one snapshot of nh_med before the loop. The existence check below runs
                ' against this snapshot, not against rows written during the loop.
                dvZD = db.RunSelectSQL("SELECT * FROM [nh_med]")
                If dtMed.Rows.Count > 0 Then
                    ' The bar runs from 0 to count - 1 and follows the loop index. For 3 rows,
                    ' Maximum is 2 and Value steps 0, 1, 2, then returns to 0 when the loop ends.
                    prbJD.Maximum = dtMed.Rows.Count - 1
                    For i As Integer = 0 To dtMed.Rows.Count - 1
                        ' Compute returns DBNull when no snapshot row has this medid, which
                        ' triggers an INSERT. Otherwise the UPDATE targets the row with the
                        ' largest bm for that medid, so only one local row per medid is refreshed.
                        If dvZD.Table.Compute("MAX(bm)", "medid='" & dtMed.Rows(i).Item("medid").ToString & "'") Is System.DBNull.Value Then '不存在
                            strSql = "INSERT INTO [nh_med] ([commodityname],[medid],[usualname],[jixing],[guige],[inprice],[outprice],[producer],[batchnum],[sellertel],[remark],[bl]) " & _
                                "VALUES ('" & SqlText(dtMed.Rows(i).Item("commodityname").ToString) & "','" & SqlText(dtMed.Rows(i).Item("medid").ToString) & "','" & SqlText(dtMed.Rows(i).Item("usualname").ToString) & "','" & SqlText(dtMed.Rows(i).Item("jixing").ToString) & "','" & SqlText(dtMed.Rows(i).Item("guige").ToString) & "','" & SqlText(dtMed.Rows(i).Item("inprice").ToString) & "','" & SqlText(dtMed.Rows(i).Item("outprice").ToString) & "','" & SqlText(dtMed.Rows(i).Item("producer").ToString) & "','" & SqlText(dtMed.Rows(i).Item("batchnum").ToString) & "','" & SqlText(dtMed.Rows(i).Item("sellertel").ToString) & "','" & SqlText(dtMed.Rows(i).Item("remark").ToString) & "','" & SqlText(dtMed.Rows(i).Item("bl").ToString) & "')"
                        Else
                            strSql = "UPDATE [nh_med] SET [commodityname]='" & SqlText(dtMed.Rows(i).Item("commodityname").ToString) & "',[medid]='" & SqlText(dtMed.Rows(i).Item("medid").ToString) & "',[usualname]='" & SqlText(dtMed.Rows(i).Item("usualname").ToString) & "',[jixing]='" & SqlText(dtMed.Rows(i).Item("jixing").ToString) & "',[guige]='" & SqlText(dtMed.Rows(i).Item("guige").ToString) & "',[inprice]='" & SqlText(dtMed.Rows(i).Item("inprice").ToString) & "',[outprice]='" & SqlText(dtMed.Rows(i).Item("outprice").ToString) & "',[producer]='" & SqlText(dtMed.Rows(i).Item("producer").ToString) & "',[batchnum]='" & SqlText(dtMed.Rows(i).Item("batchnum").ToString) & "',[sellertel]='" & SqlText(dtMed.Rows(i).Item("sellertel").ToString) & "',[remark]='" & SqlText(dtMed.Rows(i).Item("remark").ToString) & "',[bl]='" & SqlText(dtMed.Rows(i).Item("bl").ToString) & "' WHERE bm='" & SqlText(dvZD.Table.Compute("MAX(bm)", "medid='" & dtMed.Rows(i).Item("medid").ToString & "'").ToString) & "'"
                        End If
                        db.RunDelOrInsSQL(strSql)
                        prbJD.Value = i
                    Next
                    prbJD.Value = 0
                    MessageBox.Show("农合药品信息更新成功。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Else
                    MessageBox.Show("没有需要更新的药品信息.", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                End If
            Else
                MessageBox.Show(inS.falsemessage, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as btnMed_Click for the nh_sw catalogue from jk.QuerySW, keyed on ID.
    ''' </summary>
    Private Sub btnSW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSW.Click
        Dim strSql As String
        Try
            NhCSH()

            Dim inS As New NhService.InfosSW
            inS = jk.QuerySW(Database.strYYBM)
            If inS.falsemessage = "" Then
                If dtSW.Columns.Count = 0 Then
                    With dtSW
                        .Columns.Add("NAME")
                        .Columns.Add("ID")
                        .Columns.Add("mlname")
                        .Columns.Add("dw")
                        .Columns.Add("inprice")
                        .Columns.Add("outprice")
                        .Columns.Add("productor")
                        .Columns.Add("bl")
                    End With
                End If
                For i As Integer = 0 To UBound(inS.info)
                    ' Entries without an ID are skipped, and every kept field is trimmed.
                    If Not String.IsNullOrEmpty(inS.info(i).ID) Then
                        dr = dtSW.NewRow
                        dr("NAME") = inS.info(i).NAME.Trim
                        dr("ID") = inS.info(i).ID.Trim
                        dr("mlname") = inS.info(i).mlname.Trim
                        dr("dw") = inS.info(i).dw.Trim
                        dr("inprice") = inS.info(i).inprice.Trim
                        dr("outprice") = inS.info(i).outprice.Trim
                        dr("productor") = inS.info(i).productor.Trim
                        dr("bl") = inS.info(i).bl.Trim
                        dtSW.Rows.Add(dr)
                    End If
                Next
                dgvZX.DataSource = dtSW
                dvZD = db.RunSelectSQL("SELECT * FROM [nh_sw]")
                If dtSW.Rows.Count > 0 Then
                    prbJD.Maximum = dtSW.Rows.Count - 1
                    For i As Integer = 0 To dtSW.Rows.Count - 1
                        ' DBNull means the ID is not in the nh_sw snapshot, so a row is inserted.
                        ' Otherwise the row with the highest bm for that ID is updated.
                        If dvZD.Table.Compute("MAX(bm)", "ID='" & dtSW.Rows(i).Item("ID").ToString & "'") Is System.DBNull.Value Then '不存在
                            strSql = "INSERT INTO [nh_sw] ([NAME],[ID],[mlname],[dw],[inprice],[outprice],[productor],[bl]) " & _
                                "VALUES ('" & SqlText(dtSW.Rows(i).Item("NAME").ToString) & "','" & SqlText(dtSW.Rows(i).Item("ID").ToString) & "','" & SqlText(dtSW.Rows(i).Item("mlname").ToString) & "','" & SqlText(dtSW.Rows(i).Item("dw").ToString) & "','" & SqlText(dtSW.Rows(i).Item("inprice").ToString) & "','" & SqlText(dtSW.Rows(i).Item("outprice").ToString) & "','" & SqlText(dtSW.Rows(i).Item("productor").ToString) & "','" & SqlText(dtSW.Rows(i).Item("bl").ToString) & "')"
                        Else
                            strSql = "UPDATE [nh_sw] SET [NAME]='" & SqlText(dtSW.Rows(i).Item("NAME").ToString) & "',[ID]='" & SqlText(dtSW.Rows(i).Item("ID").ToString) & "',[mlname]='" & SqlText(dtSW.Rows(i).Item("mlname").ToString) & "',[dw]='" & SqlText(dtSW.Rows(i).Item("dw").ToString) & "',[inprice]='" & SqlText(dtSW.Rows(i).Item("inprice").ToString) & "',[outprice]='" & SqlText(dtSW.Rows(i).Item("outprice").ToString) & "',[productor]='" & SqlText(dtSW.Rows(i).Item("productor").ToString) & "',[bl]='" & SqlText(dtSW.Rows(i).Item("bl").ToString) & "' WHERE bm='" & SqlText(dvZD.Table.Compute("MAX(bm)", "ID='" & dtSW.Rows(i).Item("ID").ToString & "'").ToString) & "'"
                        End If
                        db.RunDelOrInsSQL(strSql)
                        prbJD.Value = i
                    Next
                    prbJD.Value = 0
                    MessageBox.Show("农合卫材信息更新成功。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Else
                    MessageBox.Show("没有需要更新的卫材信息.", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                End If
            Else
                MessageBox.Show(inS.falsemessage, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as btnMed_Click for the nh_items catalogue from jk.QueryItem, keyed on ID.
    ''' </summary>
    Private Sub btnItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnItem.Click
        Dim strSql As String
        Try
            NhCSH()

            Dim inS As New NhService.InfosI
            inS = jk.QueryItem(Database.strYYBM)
            If inS.falsemessage = "" Then
                If dtItem.Columns.Count = 0 Then
                    With dtItem
                        .Columns.Add("xmmc")
                        .Columns.Add("ID")
                        .Columns.Add("codes")
                        .Columns.Add("xmnh")
                        .Columns.Add("cwnr")
                        .Columns.Add("jjdw")
                        .Columns.Add("remark")
                        .Columns.Add("lb")
                        .Columns.Add("price")
                        .Columns.Add("canmodify")
                        .Columns.Add("bl")
                    End With
                End If
                For i As Integer = 0 To UBound(inS.info)
                    If Not String.IsNullOrEmpty(inS.info(i).ID) Then
                        dr = dtItem.NewRow
                        ' Apostrophes are removed from xmmc entirely, so the stored name never
                        ' contains one. The other fields keep theirs and rely on SqlText.
                        dr("xmmc") = inS.info(i).xmmc.Trim.Replace("'", "")
                        dr("ID") = inS.info(i).ID.Trim
                        dr("codes") = inS.info(i).codes.Trim
                        dr("xmnh") = inS.info(i).xmnh.Trim
                        dr("cwnr") = inS.info(i).cwnr.Trim
                        dr("jjdw") = inS.info(i).jjdw.Trim
                        dr("remark") = inS.info(i).remark.Trim
                        dr("lb") = inS.info(i).lb.Trim
                        dr("price") = inS.info(i).price.Trim
                        dr("canmodify") = inS.info(i).canmodify.Trim
                        dr("bl") = inS.info(i).bl.Trim
                        dtItem.Rows.Add(dr)
                    End If
                Next
                dgvZX.DataSource = dtItem
                dvZD = db.RunSelectSQL("SELECT * FROM [nh_items]")
                If dtItem.Rows.Count > 0 Then
                    prbJD.Maximum = dtItem.Rows.Count - 1
                    For i As Integer = 0 To dtItem.Rows.Count - 1
                        ' DBNull means the ID is absent from the snapshot and a row is inserted.
                        ' Otherwise the existing row with the highest bm for that ID is updated.
                        If dvZD.Table.Compute("MAX(bm)", "ID='" & dtItem.Rows(i).Item("ID").ToString & "'") Is System.DBNull.Value Then '不存在
                            strSql = "INSERT INTO [nh_items] ([xmmc],[ID],[codes],[xmnh],[cwnr],[jjdw],[remark],[lb],[price],[canmodify],[bl]) " & _
                                "VALUES ('" & SqlText(dtItem.Rows(i).Item("xmmc").ToString) & "','" & SqlText(dtItem.Rows(i).Item("ID").ToString) & "','" & SqlText(dtItem.Rows(i).Item("codes").ToString) & "','" & SqlText(dtItem.Rows(i).Item("xmnh").ToString) & "','" & SqlText(dtItem.Rows(i).Item("cwnr").ToString) & "','" & SqlText(dtItem.Rows(i).Item("jjdw").ToString) & "','" & SqlText(dtItem.Rows(i).Item("remark").ToString) & "','" & SqlText(dtItem.Rows(i).Item("lb").ToString) & "','" & SqlText(dtItem.Rows(i).Item("price").ToString) & "','" & SqlText(dtItem.Rows(i).Item("canmodify").ToString) & "','" & SqlText(dtItem.Rows(i).Item("bl").ToString) & "')"
                        Else
                            strSql = "UPDATE [nh_items] SET [xmmc]='" & SqlText(dtItem.Rows(i).Item("xmmc").ToString) & "',[ID]='" & SqlText(dtItem.Rows(i).Item("ID").ToString) & "',[codes]='" & SqlText(dtItem.Rows(i).Item("codes").ToString) & "',[xmnh]='" & SqlText(dtItem.Rows(i).Item("xmnh").ToString) & "',[cwnr]='" & SqlText(dtItem.Rows(i).Item("cwnr").ToString) & "',[jjdw]='" & SqlText(dtItem.Rows(i).Item("jjdw").ToString) & "',[remark]='" & SqlText(dtItem.Rows(i).Item("remark").ToString) & "',[lb]='" & SqlText(dtItem.Rows(i).Item("lb").ToString) & "',[price]='" & SqlText(dtItem.Rows(i).Item("price").ToString) & "',[canmodify]='" & SqlText(dtItem.Rows(i).Item("canmodify").ToString) & "',[bl]='" & SqlText(dtItem.Rows(i).Item("bl").ToString) & "' WHERE bm='" & SqlText(dvZD.Table.Compute("MAX(bm)", "ID='" & dtItem.Rows(i).Item("ID").ToString & "'").ToString) & "'"
                        End If
                        db.RunDelOrInsSQL(strSql)
                        prbJD.Value = i
                    Next
                    prbJD.Value = 0
                    MessageBox.Show("农合诊疗项目信息更新成功。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Else
                    MessageBox.Show("没有需要更新的诊疗项目信息.", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                End If
            Else
                MessageBox.Show(inS.falsemessage, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Draws a 1-based row number in each dgvZX row header: row index 4 shows 5. The brush colour
    ''' and font come from dgvInfo's styles, and the number is drawn 15 pixels right of and 4 pixels
    ''' below the row's top-left corner.
    ''' </summary>
    Private Sub dgvZX_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles dgvZX.RowPostPaint
        Using grid_brush As New SolidBrush(dgvInfo.RowHeadersDefaultCellStyle.ForeColor)
            e.Graphics.DrawString(e.RowIndex + 1.ToString(System.Globalization.CultureInfo.CurrentUICulture), dgvInfo.DefaultCellStyle.Font, grid_brush, e.RowBounds.Location.X + 15, e.RowBounds.Location.Y + 4)
        End Using
    End Sub

End Class
