Imports LorleZoInterface

Partial Public Class FrmAH_MZBX
    Inherits System.Windows.Forms.Form

    Private Sub FrmAH_MZBX_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            '创建补偿类别选择数据源
            dtBCLB.Columns.Add("编码")
            dtBCLB.Columns.Add("名称")
            '创建成员信息数据源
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
            '结算类型
            cboDJLX.SelectedIndex = 0
            '就诊类型
            cboJZLX.SelectedIndex = 0
            '补偿类型
            cboBCLX.SelectedIndex = 0
            '来源状态
            cboLYZT.SelectedIndex = 2

            dgvInfo.AlternatingRowsDefaultCellStyle.BackColor = Color.AliceBlue
            dgvMember.AlternatingRowsDefaultCellStyle.BackColor = Color.AliceBlue

        Catch ex As Exception
            MsgBox(FromBase64String(ex.Message))

        End Try


    End Sub

    ''' <summary>
    ''' 合计
    ''' </summary>
    Private Sub GetHJ()
        If dtMX.Rows.Count > 0 Then
            ' This sums the serial of the current grid row. The txtLSH branch gives the same
            ' result when that row belongs to the typed serial. When dtMX is empty, both totals
            ' keep their old text.
            If dgvInfo.Item("流水号", dgvInfo.CurrentCell.RowIndex).Value.ToString = txtLSH.Text.Trim() Then

                txtJE.Text = Format(dtMX.Compute("SUM(金额)", "流水号='" & txtLSH.Text.Trim() & "'"), strDec)

            Else

                txtJE.Text = Format(dtMX.Compute("SUM(金额)", "流水号='" & dgvInfo.Item("流水号", dgvInfo.CurrentCell.RowIndex).Value.ToString() & "'"), strDec)

            End If
            ' An empty filter makes Compute sum 金额 over every listed row.
            txtZFY.Text = Format(dtMX.Compute("SUM(金额)", ""), strDec)
        End If
    End Sub

#Region "处方"

    ''' <summary>
    ''' 查询处方信息
    ''' </summary>
    Private Sub btnCX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCX.Click
        Try
            ' A whitespace-only serial passes this check, is trimmed to empty in the query, and
            ' ends in the not-found message.
            If txtLSH.Text <> "" Then
                '清空临时数据
                dtTEMP.Clear()

                ''加载中药记录
                dvMX = db.RunSelectSQL("SELECT A.日期,A.交款人 AS 姓名,B.药品名称 AS 名称,B.规格,B.产地,B.药房单位 AS 单位,A.付数,A.付数 * A.数量 AS 数量,A.价格 AS 单价,A.金额,A.收费项目 AS 编码,(SELECT 外部编码 FROM [科室医生表] WHERE [类别] + [编码]='1' + A.[科室]) AS 科室,A.医生,(SELECT 名称 FROM [科室医生表] WHERE [类别] + [编码]='2' + A.[医生]) AS 医生名称,A.流水号,A.jzbh AS 就诊号,A.ybjsh AS 补偿单号,'' AS 项目类别,B.农合代码,'' AS 剂型,A.ID,A.sex AS mxid FROM [门诊收费记录表] AS A,药典编码表 AS B WHERE (A.收费项目)=(B.药品类别 + B.药品编码) AND A.流水号='" & Replace(txtLSH.Text.Trim, "'", "''") & "' AND 收费类别='1' ORDER BY A.id")
                dtTEMP = dvMX.Table
                ''加载医院项目记录
                dvMX = db.RunSelectSQL("SELECT A.日期,A.交款人 AS 姓名,B.名称 AS 名称,B.gg AS 规格,B.dw AS 单位,A.付数,A.付数 * A.数量 AS 数量,A.价格 AS 单价,A.金额,A.收费项目 AS 编码,(SELECT 外部编码 FROM [科室医生表] WHERE [类别] + [编码]='1' + A.[科室]) AS 科室,A.医生,(SELECT 名称 FROM [科室医生表] WHERE [类别] + [编码]='2' + A.[医生]) AS 医生名称,A.流水号,A.jzbh AS 就诊号,A.ybjsh AS 补偿单号,'' AS 项目类别,B.农合代码,'' AS 剂型,A.ID,A.sex AS mxid FROM [门诊收费记录表] AS A,收费项目表 AS B WHERE A.收费项目=B.编码 AND A.流水号='" & Replace(txtLSH.Text.Trim, "'", "''") & "' AND 收费类别='2' ORDER BY A.id")
                ' Both queries alias to the same columns except 产地, which item rows do not have,
                ' so it stays empty for them after the merge.
                dtTEMP.Merge(dvMX.Table)

                If dtTEMP.Rows.Count > 0 Then
                    Dim drNew As DataRow
                    Dim dvZL As DataView
                    dvZL = New DataView
                    For i As Integer = 0 To dtTEMP.Rows.Count - 1
                        ' One lookup runs per row. Rows whose 农合代码 has no match keep the empty
                        ' 项目类别 and 剂型 from the query.
                        dvZL = db.RunSelectSQL("SELECT [classNo],[conf] FROM [nh_ah_ypzl] WHERE insureId='" & Replace(dtTEMP.Rows(i)("农合代码").ToString, "'", "''") & "'")
                        If dvZL.Count > 0 Then              '存在农合代码
                            drNew = dtTEMP.Rows(i)
                            drNew.BeginEdit()               '编辑开始
                            drNew("项目类别") = dvZL(0)("classNo").ToString              '存储数据 项目类别
                            drNew("剂型") = dvZL(0)("conf").ToString
                            drNew.EndEdit()                 '结束编辑

                        End If
                    Next

                    '查找发票号 补
                    dvGH = db.RunSelectSQL("SELECT TOP 1 [发票号] FROM [门诊发票使用表] WHERE [流水号]='" & Replace(txtLSH.Text, "'", "''") & "' ORDER BY 发票号 DESC ")
                    If dvGH.Count > 0 Then
                        txtFPH.Text = dvGH(0)("发票号").ToString
                    Else
                        txtFPH.Text = ""
                    End If

                    ' Only the first record's 补偿单号 is checked. Answering No leaves dtMX untouched.
                    If dtTEMP.Rows(0)("补偿单号").ToString <> "" Then
                        If MessageBox.Show("此处方存在补偿单号，可能已经结算。" & vbCr & vbCr & "是否继续？", strDialog, MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                            '继续，不退出。
                        Else
                            txtLSH.Focus()
                            Exit Sub
                        End If
                    End If
                    ' dtMX takes its schema from the first load only. Later loads import rows into
                    ' it by column name, and clearing it keeps the columns.
                    If dtMX.Columns.Count = 0 Then
                        dtMX = dtTEMP.Clone()
                    End If

                    ' The loop stops one short of the last grid row, matching the delete handler,
                    ' which treats a single grid row as no data. Only the first loaded record is
                    ' compared, since every row in dtTEMP carries the same 流水号.
                    For i As Integer = 0 To dgvInfo.RowCount - 2
                        If dgvInfo.Item("流水号", i).Value.ToString = dtTEMP.Rows(0)("流水号").ToString Then
                            MessageBox.Show("此流水号的处方记录已经添加。", strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

                            txtLSH.Focus()
                            Exit Sub
                        Else
                            ' A serial not yet listed is still rejected when its patient name
                            ' differs from any listed row, so the list only ever holds one
                            ' patient.
                            If dgvInfo.Item("姓名", i).Value.ToString <> dtTEMP.Rows(0)("姓名").ToString Then
                                MessageBox.Show("此流水号的病人姓名与已存在的记录不一致。" & vbCr & vbCr & dgvInfo.Item("姓名", i).Value.ToString & " —— " & dtTEMP.Rows(0)("姓名").ToString, strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                                txtLSH.Focus()
                                Exit Sub
                            End If
                        End If
                    Next

                    ' The drug rows come first and the hospital item rows are merged after them.
                    ' Sorting by ID restores the original charge order across both kinds.
                    Dim ary() As DataRow = dtTEMP.Select("", "ID asc") '确保处方顺序
                    Dim dr As DataRow
                    Dim dtTemp2 As DataTable = dtTEMP.Clone
                    dtTemp2.Clear()
                    For Each dr In ary
                        dtMX.ImportRow(dr)
                    Next
                    dgvInfo.DataSource = dtMX

                    txtJE.Text = Format(dtMX.Compute("SUM(金额)", "流水号='" & txtLSH.Text.Trim() & "'"), strDec)
                    txtZFY.Text = Format(dtMX.Compute("SUM(金额)", ""), strDec)

                    ' Header fields come from grid row 0, which is the first serial ever added to
                    ' dtMX, not necessarily the one just loaded.
                    txtClinicNo.Text = dgvInfo.Item("就诊号", 0).Value.ToString()
                    strSettlementNo = dgvInfo.Item("补偿单号", 0).Value.ToString()
                    dtpDate.Value = CDate(dgvInfo.Item("日期", 0).Value)
                    txtKS.Text = dgvInfo.Item("科室", 0).Value.ToString()
                    txtYSXM.Text = dgvInfo.Item("医生名称", 0).Value.ToString()

                    txtJBMC.Focus()

                Else
                    MessageBox.Show("未找到此流水号相关的处方信息。", strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                    txtLSH.Focus()
                End If
            Else
                txtLSH.Focus()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtLSH_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLSH.KeyPress
        Try
            If e.KeyChar = Chr(13) Then
                btnCX_Click(Nothing, Nothing)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub


    Private Sub dgvMX_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles dgvInfo.RowPostPaint
        Using b As New SolidBrush(dgvInfo.RowHeadersDefaultCellStyle.ForeColor)
            '调整行号的显示位置
            e.Graphics.DrawString(e.RowIndex + 1.ToString(System.Globalization.CultureInfo.CurrentUICulture), dgvInfo.DefaultCellStyle.Font, b, e.RowBounds.Location.X + 15, e.RowBounds.Location.Y + 4)
        End Using

    End Sub

#End Region



    Private Sub FrmAH_MZBX_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            '加载处方信息
            txtLSH.Text = strLSH
            btnCX_Click(Nothing, Nothing)
            '加载自负信息
            btnBCLB_Click(Nothing, Nothing)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub tsbDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbDel.Click
        Try
            If dgvInfo.RowCount > 1 Then
                Dim i = dgvInfo.CurrentCell.RowIndex
                ' The grid's row index is used directly as the dtMX row index, which holds only
                ' while the grid shows dtMX unsorted.
                dtMX.Rows.RemoveAt(i)
                GetHJ()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub tsbClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClear.Click
        Try
            If dgvInfo.RowCount > 0 Then
                dtMX.Clear()
                txtJE.Text = "0.00"
                txtZFY.Text = "0.00"
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

End Class
