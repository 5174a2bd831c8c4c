''' <summary>
''' Lets the user map local medicine and charge items to centre catalogue entries, save each mapping
''' on the local row, and upload or download catalogue data. A search fills dgvInfo from either
''' 药典编码表 or 收费项目表, left-joined to the nh_ah_ypzl centre table. Selecting a row in dgvInfo fills
''' dgvZX with centre entries whose inputPyCode contains the row's 助记码. btnGL writes the chosen
''' centre code back to the local row. btnDown replaces nh_ah_ypzl or nh_ah_jbxx with rows returned
''' from Nh. btnDG and btnAll send mapped rows through ItemUpdate, which reads cells by the column
''' aliases that strYP and strZL share.
''' </summary>
Public Class FrmAH_YPPP
    Dim db As New Database()
    ''' <summary>
    ''' dv is the view behind dgvInfo, and btnGL removes rows from its Table; dvZX is the view
    ''' behind dgvZX.
    ''' </summary>
    Dim dv, dvZX As New DataView
    Dim dt As New DataTable

    ''' <summary>
    ''' The aliases match strZL, so dgvInfo has the same column names whichever table is searched.
    ''' The left join keeps items with no centre match, and their 中心项目名称 is then empty, which
    ''' ItemUpdate tests. Each item's code is 药品类别 joined to 药品编码.
    ''' </summary>
    Dim strYP As String = "SELECT A.药品类别 + A.药品编码 AS 编码,A.药品名称 AS 名称,B.conf AS 剂型,A.药房单位 AS 单位,A.规格,A.药房售价 AS 单价,A.农合代码 AS 中心项目编码,B.name AS 中心项目名称,B.classNo AS 中心收费类别,助记码 FROM 药典编码表 AS A LEFT JOIN nh_ah_ypzl AS B ON A.农合代码=B.insureId "
    Dim strZL As String = "SELECT A.编码,A.名称,B.conf AS 剂型,A.dw AS 单位,A.gg AS 规格,A.价格 AS 单价,A.农合代码 AS 中心项目编码,B.name AS 中心项目名称,B.classNo AS 中心收费类别,助记码 FROM 收费项目表 AS A LEFT JOIN nh_ah_ypzl AS B ON A.农合代码=B.insureId "

    Dim Nh As New Normerel.InpatientRedeemWebServiceImpPortClient
    ''' <summary>
    ''' conf feeds both 规格 and 剂型, so both columns in dgvZX show the same value. btnGL reads 中心编码
    ''' from this list.
    ''' </summary>
    Dim strCol_yb As String = "SELECT [insureId] AS 中心编码,[name] AS 名称,[conf] AS 规格,[conf] AS 剂型,[unit] AS 单位,[price] AS 基准价格,[grade] AS 用药级别,[remark] AS 备注 FROM [nh_ah_ypzl] "

    ''' <summary>
    ''' Doubles each single quote so typed text stays inside its SQL literal, e.g. O'Neil becomes
    ''' O''Neil.
    ''' </summary>
    Private Function SqlText(ByVal s As String) As String
        Return Replace(s, "'", "''")
    End Function

    ''查询
    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        Dim sql As String
        Try

            ' With rdbWGL checked, only items with an empty 农合代码 (not yet mapped) are listed;
            ' otherwise only mapped ones are. Text matches anywhere in 助记码 or equals the whole
            ' code, e.g. "10001" for 药品类别 "1" plus 药品编码 "0001". Medicines must also have 暂停使用='0',
            ' and rows with 助记码 '0' are always left out.
            If rdbWGL.Checked Then
                If rdbYP.Checked Then
                    sql = strYP & " WHERE (A.助记码 LIKE '%" & SqlText(txtPY.Text) & "%' OR A.药品类别 + A.药品编码='" & SqlText(txtPY.Text) & "') AND A.暂停使用='0' AND A.农合代码='' AND A.助记码 <> '0' ORDER BY A.药品类别,A.药品编码"
                Else
                    sql = strZL & " WHERE (A.助记码 LIKE '%" & SqlText(txtPY.Text) & "%' OR A.编码='" & SqlText(txtPY.Text) & "') AND A.农合代码='' AND A.助记码 <> '0' ORDER BY 编码"
                End If
            Else
                If rdbYP.Checked Then
                    sql = strYP & " WHERE (A.助记码 LIKE '%" & SqlText(txtPY.Text) & "%' OR A.药品类别 + A.药品编码='" & SqlText(txtPY.Text) & "') AND A.暂停使用='0' AND A.农合代码 <> '' AND A.助记码 <> '0' ORDER BY A.药品类别,A.药品编码"
                Else
                    sql = strZL & " WHERE (A.助记码 LIKE '%" & SqlText(txtPY.Text) & "%' OR A.编码='" & SqlText(txtPY.Text) & "') AND A.农合代码 <> '' AND A.助记码 <> '0' ORDER BY 编码"
                End If
            End If

            dv = db.RunSelectSQL(sql)
            dgvInfo.DataSource = dv
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    Private Sub FrmAH_YPPP_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Index 0 makes btnDown fetch the medicine catalogue; any other index fetches diseases.
        cboXM.SelectedIndex = 0
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub txtPY_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPY.KeyPress
        ' Enter (character 13) runs the same search as the button. The handler ignores its
        ' arguments, so Nothing is passed.
        If e.KeyChar = Chr(13) Then
            btnFind_Click(Nothing, Nothing)
        End If
    End Sub

    Private Sub rdbYP_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdbYP.CheckedChanged
        txtPY.Focus()
    End Sub

    Private Sub rdbXM_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdbXM.CheckedChanged
        txtPY.Focus()
    End Sub

    Private Sub FrmXMSC_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        txtPY.Focus()
    End Sub

    Private Sub txtZXXM_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtZXXM.KeyUp
        Try
            ' Runs a new query on each key release, arrows included, matching the box text
            ' anywhere in inputPyCode.
            dvZX = db.RunSelectSQL(strCol_yb & " WHERE [inputPyCode] LIKE '%" & SqlText(txtZXXM.Text) & "%'")
            dgvZX.DataSource = dvZX
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub dgvInfo_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvInfo.SelectionChanged
        Try

            ' The null-conditional check skips the lookup when no cell is current, as happens
            ' while the grid is rebound or emptied. Setting txtZXXM.Text here raises no KeyUp, so
            ' the centre query is also run here.
            If dgvInfo.CurrentCell?.Value IsNot Nothing Then
                txtZXXM.Text = dgvInfo.Item("助记码", dgvInfo.CurrentCell.RowIndex).Value.ToString
                dvZX = db.RunSelectSQL(strCol_yb & " WHERE [inputPyCode] LIKE '%" & SqlText(dgvInfo.Item("助记码", dgvInfo.CurrentCell.RowIndex).Value.ToString) & "%'")
                dgvZX.DataSource = dvZX
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    '关联
    Private Sub btnGL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGL.Click
        Try
            ' Both grids must have rows. A missing current cell in either grid throws, and the
            ' Catch shows the message.
            If dgvInfo.RowCount > 0 And dgvZX.RowCount > 0 Then
                ' The target table depends only on whether the code parses as a number: a code
                ' such as 10001 updates 药典编码表, and a code that does not parse updates 收费项目表.
                ' Clearing send with the new 农合代码 lets the mapping be picked up again.
                If IsNumeric(dgvInfo.Item("编码", dgvInfo.CurrentCell.RowIndex).Value.ToString) Then
                    db.RunDelOrInsSQL("UPDATE 药典编码表 SET 农合代码='" & SqlText(dgvZX.Item("中心编码", dgvZX.CurrentCell.RowIndex).Value.ToString) & "',send=null WHERE 药品类别 + 药品编码='" & SqlText(dgvInfo.Item("编码", dgvInfo.CurrentCell.RowIndex).Value.ToString) & "'")
                Else
                    db.RunDelOrInsSQL("UPDATE 收费项目表 SET 农合代码='" & SqlText(dgvZX.Item("中心编码", dgvZX.CurrentCell.RowIndex).Value.ToString) & "',send=null WHERE 编码='" & SqlText(dgvInfo.Item("编码", dgvInfo.CurrentCell.RowIndex).Value.ToString) & "'")
                End If
                txtZXXM.Text = ""
                ' The data row bound to the current grid row is removed from dv.Table, so the grid's
                ' sort order does not matter. Removing the row drops the newly linked item from the
                ' list without querying again.
                dv.Table.Rows.Remove(CType(dgvInfo.CurrentRow.DataBoundItem, DataRowView).Row)
                ' The search box and the centre list then follow the row now highlighted.
                dgvInfo_SelectionChanged(dgvInfo, EventArgs.Empty)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    '刷新查询
    Private Sub btnSBCX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSBCX.Click
        Dim sql As String
        Try
            ' Always lists mapped items, whatever rdbWGL says. The grid is bound to the table
            ' itself rather than the view, and dv.Table stays that same table, so btnGL can still
            ' remove rows.
            If rdbYP.Checked Then
                sql = strYP & " WHERE (A.助记码 LIKE '%" & SqlText(txtPY.Text) & "%' OR A.药品类别 + A.药品编码='" & SqlText(txtPY.Text) & "') AND A.暂停使用='0' AND A.农合代码 <> '' AND A.助记码 <> '0' ORDER BY A.药品类别,A.药品编码"
            Else
                sql = strZL & " WHERE (A.助记码 LIKE '%" & SqlText(txtPY.Text) & "%' OR A.编码='" & SqlText(txtPY.Text) & "') AND A.农合代码 <> '' AND A.助记码 <> '0' ORDER BY 编码"
            End If
            dv = db.RunSelectSQL(sql)
            dt = dv.Table
            dgvInfo.DataSource = dt
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''下载
    Private Sub btnDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDown.Click
        Try
            '{"success":true,"message":"操作成功","Detail":
            '[{"insureId":"1","classNo":"1",
            '"grade":"0","name":"苯妥英钠片",
            '"spec":"100mg","conf":"片剂","unit":"片",
            '"price":"0","everyMoney":0.05,"ratio":1.0,
            '"adminLevel":"1","isClinic":"0",
            '"remark":"抗癫痫","inputPyCode":"",
            '"inputWbCode":"","approveMaxPrice":1.00,"approveMinPrice":9999}]}
            If cboXM.SelectedIndex = 0 Then
                ' Every argument goes through ToBase64String and every returned field through
                ' FromBase64String. The local dt hides the form's dt field, which this handler
                ' leaves untouched.
                Dim res() As Normerel.leechdomDetailResult = Nh.updateLeechdom(ToBase64String(""), ToBase64String(Database.strCenterNo), ToBase64String(Database.strYYBM))
                Dim dt As New DataTable
                dt.Columns.Add("insureId")
                dt.Columns.Add("classNo")
                dt.Columns.Add("grade")
                dt.Columns.Add("name")
                dt.Columns.Add("spec")
                dt.Columns.Add("conf")
                dt.Columns.Add("unit")
                dt.Columns.Add("price")
                ' Typed columns force the decoded text to be converted. A value that does not
                ' convert throws inside the loop, before the truncate runs, so nh_ah_ypzl keeps
                ' its old rows.
                dt.Columns.Add("everyMoney", Type.GetType("System.Decimal"))
                dt.Columns.Add("ratio", Type.GetType("System.Decimal"))
                dt.Columns.Add("adminLevel")
                dt.Columns.Add("isClinic")
                dt.Columns.Add("remark")
                dt.Columns.Add("inputPyCode")
                dt.Columns.Add("UPDATE_TIME")
                dt.Columns.Add("inputWbCode")
                dt.Columns.Add("approveMaxPrice", Type.GetType("System.Decimal"))
                dt.Columns.Add("approveMinPrice", Type.GetType("System.Decimal"))
                ' UBound of an empty array is -1, so no rows are added. The table is still
                ' truncated, and 0 is reported.
                For i As Integer = 0 To UBound(res)
                    Dim r As Normerel.leechdomDetailResult = res(i)
                    Dim dr As DataRow = dt.NewRow()
                    dr("insureId") = FromBase64String(r.insureId)
                    dr("classNo") = FromBase64String(r.classNo)
                    dr("grade") = FromBase64String(r.grade)
                    dr("name") = FromBase64String(r.name)
                    dr("spec") = FromBase64String(r.spec)
                    dr("conf") = FromBase64String(r.conf)
                    dr("unit") = FromBase64String(r.unit)
                    dr("price") = FromBase64String(r.price)
                    dr("everyMoney") = FromBase64String(r.everyMoney)
                    dr("ratio") = FromBase64String(r.ratio)
                    dr("adminLevel") = FromBase64String(r.adminLevel)
                    dr("isClinic") = FromBase64String(r.isClinic)
                    dr("remark") = FromBase64String(r.remark)
                    dr("inputPyCode") = FromBase64String(r.inputPyCode)
                    dr("UPDATE_TIME") = FromBase64String(r.updateTime)
                    dr("inputWbCode") = FromBase64String(r.inputWbCode)
                    dr("approveMaxPrice") = FromBase64String(r.approveMaxPrice)
                    dr("approveMinPrice") = FromBase64String(r.approveMinPrice)

                    dt.Rows.Add(dr)
                Next
                ' The table is emptied before the bulk load, so an exception in BulkToDB leaves
                ' nh_ah_ypzl empty until a later download succeeds.
                db.RunDelOrInsSQL("TRUNCATE TABLE nh_ah_ypzl")
                db.BulkToDB("nh_ah_ypzl", dt)
                MessageBox.Show("药品及诊疗项目下载成功，合计行数：" & dt.Rows.Count, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                '{"success":true,"message":"操作成功","Detail":
                '[{
                '"icdAllno":"A000","icdName":"霍乱",
                '"scienceName":"","enName":"","description":"霍乱弧菌所致的肠道传染病（中毒型除外）",
                '"icdType":"1","icdFlag":"1","sexLimited":"0",
                '"createTime":"2010-7-8 13:8:51","updateTime":"2011-3-5 10:52:11","inputcodePy":"hl",
                '"inputcodeWb":"","chronicFlag":"0","state":"0",
                '"remark":"","useFrequency":"0"}]
                Dim res() As Normerel.diseaseResult = Nh.updateDisease(ToBase64String(""), ToBase64String(Database.strCenterNo))
                Dim dt As New DataTable
                dt.Columns.Add("icdAllno")
                dt.Columns.Add("icdName")
                dt.Columns.Add("scienceName")
                dt.Columns.Add("enName")
                dt.Columns.Add("description")
                dt.Columns.Add("icdType")
                dt.Columns.Add("icdFlag")
                dt.Columns.Add("sexLimited")
                dt.Columns.Add("createTime")
                dt.Columns.Add("updateTime")
                dt.Columns.Add("inputcodePy")
                dt.Columns.Add("inputcodeWb")
                dt.Columns.Add("chronicFlag")
                dt.Columns.Add("state")
                dt.Columns.Add("remark")
                dt.Columns.Add("useFrequency")
                For i As Integer = 0 To UBound(res)
                    Dim r As Normerel.diseaseResult = res(i)
                    Dim dr As DataRow = dt.NewRow()
                    dr("icdAllno") = FromBase64String(r.icdAllno)
                    dr("icdName") = FromBase64String(r.icdName)
                    dr("scienceName") = FromBase64String(r.scienceName)
                    dr("enName") = FromBase64String(r.enName)
                    dr("description") = FromBase64String(r.description)
                    dr("icdType") = FromBase64String(r.icdType)
                    dr("icdFlag") = FromBase64String(r.icdFlag)
                    dr("sexLimited") = FromBase64String(r.sexLimited)
                    dr("createTime") = FromBase64String(r.createTime)
                    dr("updateTime") = FromBase64String(r.updateTime)
                    dr("inputcodePy") = FromBase64String(r.inputcodePy)
                    dr("inputcodeWb") = FromBase64String(r.inputcodeWb)
                    dr("chronicFlag") = FromBase64String(r.chronicFlag)
                    dr("state") = FromBase64String(r.state)
                    dr("remark") = FromBase64String(r.remark)
                    dr("useFrequency") = FromBase64String(r.useFrequency)
                    dt.Rows.Add(dr)
                Next
                ' Truncate-then-load has the same ordering here: a failed load leaves nh_ah_jbxx
                ' empty.
                db.RunDelOrInsSQL("TRUNCATE TABLE nh_ah_jbxx")
                db.BulkToDB("nh_ah_jbxx", dt)
                MessageBox.Show("疾病信息下载成功，合计行数：" & dt.Rows.Count, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)

            End If

        Catch ex As Exception
            ' The exception text is passed through FromBase64String before it is shown, in this
            ' handler and in both upload handlers.
            MsgBox(FromBase64String(ex.Message))
        End Try
    End Sub

    ''' <summary>
    ''' Reads grid row i by display index, so it follows the grid's current sort. It returns "0"
    ''' after calling Nh.matchUpdate and "1" when the row has no centre name and nothing is sent. An
    ''' exception from the call reaches the caller.
    ''' </summary>
    Private Function ItemUpdate(ByVal i As Integer) As String
        Dim str As String = "-1"
        '若需要上传为中心未对应的项目
        If dgvInfo.Item("中心项目名称", i).Value.ToString <> "" Then
            Dim dj, gg, dw As String
            ' Empty 规格, 单位 and 剂型 are each sent as "无".
            If dgvInfo.Item("规格", i).Value.ToString = "" Then
                gg = "无"
            Else
                gg = dgvInfo.Item("规格", i).Value.ToString
            End If
            If dgvInfo.Item("单位", i).Value.ToString = "" Then
                dw = "无"
            Else
                dw = dgvInfo.Item("单位", i).Value.ToString
            End If
            If dgvInfo.Item("剂型", i).Value.ToString = "" Then
                dj = "无"
            Else
                dj = dgvInfo.Item("剂型", i).Value.ToString
            End If
            ' Format with "F" gives the price with two decimals in the current culture, e.g. 12.5
            ' becomes "12.50".
            Nh.matchUpdate(ToBase64String(Database.strCenterNo), ToBase64String(Database.strYYBM), ToBase64String(dgvInfo.Item("中心项目编码", i).Value.ToString), ToBase64String(dgvInfo.Item("编码", i).Value.ToString), ToBase64String(dgvInfo.Item("名称", i).Value.ToString), ToBase64String(gg), ToBase64String(dw), ToBase64String(dj), ToBase64String(Format(dgvInfo.Item("单价", i).Value, "F").ToString))
            str = "0"
        Else
            str = "1"
        End If
        Return str
    End Function

    '单条上传
    Private Sub btnDG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDG.Click
        Try
            Dim str As String
            If dgvInfo.RowCount > 0 Then
                str = ItemUpdate(dgvInfo.CurrentCell.RowIndex)
                ' A "1" result (row not mapped) shows no message.
                If str = "0" Then
                    MessageBox.Show("药品匹配上传成功。", Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End If
        Catch ex As Exception
            MsgBox(FromBase64String(ex.Message))
        End Try
    End Sub

    '全部上传
    Private Sub btnAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAll.Click
        Try
            Dim s, j As Integer
            If dgvInfo.RowCount > 0 Then
                ' The bar's maximum is the last row index, so for one row both maximum and value
                ' are 0. The bar is reset to 0 after the loop.
                prbJD.Maximum = dgvInfo.RowCount - 1
                Dim str As String = ""
                Dim t As String
                ' Counts uploads in j and unmapped rows in s. For example, with 3 rows of which 1
                ' has no centre name, j=2 and s=1, and that row's code and name are listed. An
                ' exception on any row ends the loop at the Catch, so no summary is shown.
                For i As Integer = 0 To dgvInfo.RowCount - 1
                    t = ItemUpdate(i)
                    If t = "0" Then
                        j = j + 1
                    Else
                        s = s + 1
                        str = str & dgvInfo.Item("编码", i).Value.ToString & dgvInfo.Item("名称", i).Value.ToString & Chr(13) & Chr(10)
                    End If
                    prbJD.Value = i
                Next
                prbJD.Value = 0

                MessageBox.Show("药品匹配上传完成，其中成功条数：" & j & "，失败条数：" & s & "失败明细：" & Chr(13) & Chr(10) & str, Database.strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        Catch ex As Exception
            MsgBox(FromBase64String(ex.Message))
        End Try
    End Sub
End Class
