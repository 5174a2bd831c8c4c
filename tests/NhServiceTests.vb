' Tests of the third scheme (global jk, the NhService centre stand-in): FrmRYDJ, FrmMXSC, FrmXMDZ, FrmCYJS, FrmMZBX,
' on the patients of stubs/HisDb/Sample_NH.sql (2603nn) and outpatient 2026121400000003 of Sample.sql.
Public Class NhServiceTests
    ''' <summary>Admits the patient at the centre through FrmRYDJ and, if asked, uploads the lines through FrmMXSC.</summary>
    Private Shared Sub Admit(zyh As String, person As String, Optional upload As Boolean = False)
        Dim f = Ui.Open("FrmRYDJ", zyh, "1")
        Ui.Click(f, "btnZYDJ")
        Assert.Equal("入院登记返回成功。", Ui.Messages.Last())
        Ui.Close(f)
        If Not upload Then Return
        f = Ui.Open("FrmMXSC")
        Ui.Ctl(Of TextBox)(f, "txtZYH").Text = zyh
        Ui.Key(f, "txtZYH", ChrW(13))
        Ui.Ctl(Of TextBox)(f, "txtGRBM").Text = person
        Ui.Click(f, "btnSC")
        Assert.Equal("农合系统费用上传成功。", Ui.Messages.Last())
        Ui.Close(f)
    End Sub

    Private Shared Sub Pick(f As Form, grid As String, row As Integer)
        Dim g = Ui.Ctl(Of DataGridView)(f, grid)
        g.CurrentCell = g.Rows(row).Cells(0)
    End Sub

    ''' <summary>Double-clicks the first row of a lookup list (its form handles DoubleClick or CellDoubleClick).</summary>
    Private Shared Sub DoubleClick(f As Form, grid As String, cell As Boolean)
        Ui.Grid(f, grid, If(cell, "CellDoubleClick", "DoubleClick"), 0)
    End Sub

    <Fact>
    Public Sub RydjRegistersAnAdmissionModifiesItAndItsTime()
        Dim f = Ui.Open("FrmRYDJ", "26000301", "1")
        Assert.Equal("NH000301", Text(f, "txtGRBM"))
        Ui.Messages.Clear()
        Ui.Click(f, "btnZYDJ")
        Ui.Ctl(Of ComboBox)(f, "cboRYZT").SelectedIndex = 1
        Ui.Click(f, "btnEdit")
        Ui.Ctl(Of DateTimePicker)(f, "dtpRYRQ").Value = Today.AddHours(7)
        Ui.Click(f, "btnRYSJ")
        ' A second registration stops at IsPatient1: the person is in hospital.
        Ui.Click(f, "btnZYDJ")
        Assert.Equal({"当年参合人员检测成功。", "不是正在住院的人员.", "入院登记返回成功。", "入院信息修改成功。", "修改入院时间成功。",
                      "当年参合人员检测成功。", "是正在住院的人员."}, Ui.Messages)
        Ui.Close(f)
    End Sub

    <Fact>
    Public Sub MxscChecksUploadsDeletesResetsAndCancels()
        Admit("26000302", "NH000302")
        Dim f = Ui.Open("FrmMXSC")
        Ui.Click(f, "btnUser")
        Ui.Click(f, "btnCSH")
        Ui.Ctl(Of TextBox)(f, "txtZYH").Text = "26000302"
        Ui.Key(f, "txtZYH", ChrW(13))
        Assert.Equal({"验证成功。", "农合系统初始化成功。", "下列项目未找到中心编码:" & vbCrLf & "4X302心电图" & vbCrLf}, Ui.Messages)
        Dim g = Ui.Ctl(Of DataGridView)(f, "dgvInfo")
        Assert.Equal(4, g.RowCount)
        Ui.Ctl(Of TextBox)(f, "txtGRBM").Text = "NH000302"
        Ui.Messages.Clear()
        Ui.Click(f, "btnSC")
        Assert.Equal("3004 中心编码[2999]不存在。", Ui.Messages.Last())
        ' The line the centre does not know is taken out locally; the rest uploads and is flagged.
        Pick(f, "dgvInfo", g.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells("收费项目").Value = "4X302").Index)
        Ui.Click(f, "btnQX")
        Ui.Click(f, "btnSC")
        Assert.Equal("农合系统费用上传成功。", Ui.Messages.Last())
        Assert.Equal(0, g.RowCount)
        Assert.Equal(4, Ui.Sql("SELECT ID FROM 病房收费记录表 WHERE 住院号='26000302' AND 统筹结帐='2'").Count)
        ' Reset brings every line back; one is deleted on the centre, a second time it is refused; cancel flags them all.
        Ui.Click(f, "btnAll")
        Assert.Equal(4, g.RowCount)
        Pick(f, "dgvInfo", g.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells("ID").Value = 3001).Index)
        Ui.Messages.Clear()
        Ui.Click(f, "btnDel")
        Ui.Click(f, "btnDel")
        Assert.Equal({"农合系统费用删除成功。", "费用明细[3001]不存在。"}, Ui.Messages.Where(Function(m) Not m.StartsWith("您确认")))
        Ui.Click(f, "btnCancel")
        Assert.Equal(0, g.RowCount)
        Ui.Click(f, "btnXMDZ")
        Assert.IsType(Of FrmXMDZ)(Ui.Dialogs.Single())
        Ui.Close(f)
    End Sub

    <Fact>
    Public Sub XmdzDownloadsTheCataloguesAndLinksADrugAndThreeItems()
        Dim f = Ui.Open("FrmXMDZ")
        Ui.Click(f, "btnMed")
        Ui.Click(f, "btnSW")
        Ui.Click(f, "btnItem")
        Assert.Equal({"农合药品信息更新成功。", "农合卫材信息更新成功。", "农合诊疗项目信息更新成功。"}, Ui.Messages.Where(Function(m) m.EndsWith("更新成功。")))
        Assert.Equal("010-80000002", Ui.Sql("SELECT sellertel FROM nh_med WHERE medid='1003'")(0)(0))
        Assert.Equal(1, Ui.Sql("SELECT NAME FROM nh_sw WHERE ID='3002'").Count)
        Assert.Equal(1, Ui.Sql("SELECT xmmc FROM nh_items WHERE ID='2003'").Count)
        ' A drug's code is numeric, a treatment item's is not; each list is shown twice. Each link takes the
        ' highlighted row, whose name the search box holds, and the first centre match offered for it.
        Ui.Messages.Clear()
        Dim info = Ui.Ctl(Of DataGridView)(f, "dgvInfo"), zx = Ui.Ctl(Of DataGridView)(f, "dgvZX")
        For Each item In {("rdbYP", "XBDP", {"10303 硝苯地平缓释片 1003"}), ("rdbXM", "BCT", {"4X303 胸部CT 2003", "4X304 腹部CT 2004", "4X305 头部CT 2005"})}
            Ui.Ctl(Of RadioButton)(f, item.Item1).Checked = True
            Ui.Ctl(Of TextBox)(f, "txtPY").Text = item.Item2
            Ui.Click(f, "btnFind")
            Ui.Click(f, "btnFind")
            For Each link In item.Item3
                Assert.Equal(link, $"{info.CurrentRow.Cells("编码").Value} {Text(f, "txtZXXM")} {zx.Rows(0).Cells("中心编码").Value}")
                Ui.Click(f, "btnGL")
            Next
        Next
        Assert.Equal("1003", Ui.Sql("SELECT 农合代码 FROM 药典编码表 WHERE 药品类别='1' AND 药品编码='0303'")(0)(0))
        Assert.Equal({"2003", "2004", "2005"}, Ui.Sql("SELECT 农合代码 FROM 收费项目表 WHERE 编码 IN ('4X303','4X304','4X305') ORDER BY 编码").Cast(Of DataRowView).Select(Function(r) r(0)))
        Assert.Empty(Ui.Messages)
        Ui.Close(f)
    End Sub

    <Fact>
    Public Sub CyjsDischargesSettlesChangesTheTimeAndShowsTheVoucher()
        Admit("26000303", "NH000303", True)
        Dim f = Ui.Open("FrmCYJS", "26000303", "1")
        Assert.Equal("高血压", Text(f, "txtJBMC"))
        Ui.Messages.Clear()
        Ui.Click(f, "btnCYJS")
        Ui.Click(f, "btnCYBL")
        Ui.Click(f, "btnYJS")
        ' (700.00 - deductible 200) * ratio 0.65
        Assert.Equal({"325.00", "375.00"}, {Text(f, "txtBCFY"), Text(f, "txtZFFY")})
        Ui.Click(f, "btnCYJS")
        Ui.Ctl(Of DateTimePicker)(f, "dtpCYRQ").Value = Today.AddHours(10)
        Ui.Click(f, "btnCYSJ")
        Ui.Click(f, "btnPrint")
        Assert.Equal({"住院号[26000303]未办理出院，不能结算。", "当年参合人员检测成功。", "病人出院办理成功。", "住院预结算成功。",
                      "病人出院结算成功。", "修改出院时间成功。", "查询住院凭证成功。"}, Ui.Messages)
        Assert.Equal({"700.00", "325.00", "375.00"}, {Text(f, "txtHJ"), Text(f, "txtBCFY"), Text(f, "txtZFFY")})
        Ui.Click(f, "btnCYJS")
        Assert.Equal("住院号[26000303]已结算。", Ui.Messages.Last())
        Ui.Close(f)
    End Sub

    <Fact>
    Public Sub MzbxLoadsBySerialAndByCardPicksADiagnosisAndPrints()
        Dim f = Ui.Open("FrmMZBX", "2026121400000003")
        Assert.Equal(2, Ui.Ctl(Of DataGridView)(f, "dgvMX").RowCount)
        Ui.Click(f, "tsbClear")
        Ui.Ctl(Of TextBox)(f, "txtLSH").Text = "IC000003"
        Ui.Key(f, "txtLSH", ChrW(13))
        DoubleClick(f, "dgvLSH", False)
        Assert.Equal({"2026121400000003", "32.50"}, {Text(f, "txtLSH"), Text(f, "txtZJE")})
        ' The covered and uncovered lists group the loaded lines afresh, one row a category.
        Dim groups = {"dgvYB", "dgvFYB"}.SelectMany(Function(g) Ui.Ctl(Of DataGridView)(f, g).Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).
                                                 Select(Function(r) r.Cells("项目").Value & " " & CDec(r.Cells("金额").Value).ToString("0.00")))
        Assert.Equal({"西药费 12.50", "检查费 20.00"}, groups)
        Ui.Ctl(Of TextBox)(f, "txtJBBM").Text = "GXY"
        Ui.Key(f, "txtJBBM", ChrW(13))
        DoubleClick(f, "dgvJB", True)
        Assert.Equal("高血压", Text(f, "txtJBBM"))
        Ui.Click(f, "btnPrint")
        Assert.Empty(Ui.Messages)
        Assert.True(Ui.Printed())
        Ui.Close(f)
    End Sub

    <Fact>
    Public Sub CentreRefusalsShowTheirMessage()
        Dim f = Ui.Open("FrmRYDJ", "26000305", "1")
        Ui.Click(f, "btnZYDJ")
        Assert.Equal("个人编码[NH009999]不是当年参合人员。", Ui.Messages.Last())
        Ui.Close(f)
        f = Ui.Open("FrmCYJS", "26000304", "1")
        Ui.Messages.Clear()
        Ui.Click(f, "btnCYBL")
        Ui.Click(f, "btnYJS")
        Ui.Click(f, "btnPrint")
        Assert.Equal({"当年参合人员检测成功。", "住院号[26000304]没有办理入院。", "住院号[26000304]没有办理入院，不能结算。", "住院号[26000304]没有结算信息。"}, Ui.Messages)
        Ui.Close(f)
        f = Ui.Open("FrmMXSC")
        Ui.Ctl(Of TextBox)(f, "txtZYH").Text = "26000304"
        Ui.Key(f, "txtZYH", ChrW(13))
        Ui.Ctl(Of TextBox)(f, "txtGRBM").Text = "NH000304"
        Ui.Click(f, "btnSC")
        Assert.Equal(0, Ui.Sql("SELECT * FROM 病房收费记录表 WHERE 住院号='26000304' AND 统筹结帐='2'").Count)
        Try
            Database.strYYBM = "340002"
            Ui.Click(f, "btnCSH")
        Finally
            Database.strYYBM = "340001"
        End Try
        Assert.Equal("医疗机构[340002]未通过农合定点认证。", Ui.Messages.Last())
        Ui.Close(f)
    End Sub
End Class
