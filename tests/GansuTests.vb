' Gansu scheme (gsNh centre): each job through its form as the start opens it, on the people of
' stubs/HisDb/Sample_GS.sql and stubs/Centres/Gansu.sql, then the refusals the jobs rest on.
Public Class GansuTests
    Private Shared Sub Type(f As Form, name As String, text As String)
        Ui.Ctl(Of Control)(f, name).Text = text
    End Sub

    ''' <summary>Clicks a button and returns the messages it showed, joined by "|".</summary>
    Private Shared Function Press(f As Form, button As String) As String
        Ui.Messages.Clear()
        Ui.Click(f, button)
        Return String.Join("|", Ui.Messages)
    End Function

    ''' <summary>Double-clicks a row of a list, answering the messages it shows as Ui does.</summary>
    Private Shared Function Pick(f As Form, grid As String, row As Integer) As String
        Ui.Messages.Clear()
        Ui.Grid(f, grid, "CellDoubleClick", row)
        Return String.Join("|", Ui.Messages)
    End Function

    ''' <summary>A column of a list's rows, joined by "|".</summary>
    Private Shared Function Listed(f As Form, grid As String, column As String) As String
        Return String.Join("|", Ui.Ctl(Of DataGridView)(f, grid).Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells(column).Value))
    End Function

    <Fact>
    Public Sub FrmTest_SignsInAndQueriesACard()
        Dim f = Ui.Open("FrmTest")
        Type(f, "txtUser", "hosp01") : Type(f, "txtPwd", "123456")
        Press(f, "btnTest")
        Assert.StartsWith("0;U0001;hosp01;", Text(f, "txtMsg"))
        Type(f, "txtPwd", "000000")
        Press(f, "btnTest")
        Assert.Equal("1;用户名或密码错误", Text(f, "txtMsg"))
        Ui.Ctl(Of ComboBox)(f, "cboDQ").SelectedIndex = 2
        Type(f, "txtCard", "620103000102")
        Press(f, "btnCard")
        Assert.Equal("0;01/女/李四;02/男/李小四", Text(f, "txtMsg"))
        Type(f, "txtCard", "620103999999")
        Press(f, "btnCard")
        Assert.StartsWith("1;医疗证号不存在", Text(f, "txtMsg"))
        Assert.Equal("登录验证成功。", Press(f, "btnTest_class"))
        Assert.Equal("6201030001", GsExecute.strDEP_ID)
        Ui.Close(f)
    End Sub

    <Fact>
    Public Sub FrmGS_RYDJ_SavesEditsAndDeletesTheAdmissionNotice()
        Dim f = Ui.Open("FrmGS_RYDJ", "26000102", "1")
        Assert.Equal("李四", Text(f, "txtName"))
        Ui.Ctl(Of ComboBox)(f, "cboYLZH").SelectedIndex = 1           ' old card number to the new one
        Type(f, "txtYLZH", "6201030102")
        Press(f, "btnFind")
        Assert.Equal("620103000102", Text(f, "txtYLZH"))
        Ui.Families(f, "btnFind", "dgvJTCY", ("620103000102", 2), ("620103000106", 1), ("620103000107", 2), ("620103000102", 2))
        Assert.Equal("验证成功。", Pick(f, "dgvJTCY", 0))
        Assert.EndsWith("|个人性质", Listed(f, "dgvGRXX", "项目"))
        Ui.Families(f, "btnFind", "dgvJTCY", ("620103000102", 2))         ' a second pick and the check show every item again
        Assert.Equal("验证成功。", Pick(f, "dgvJTCY", 0))
        Assert.EndsWith("|个人性质", Listed(f, "dgvGRXX", "项目"))
        Assert.Equal("验证成功。", Press(f, "btnCheck"))
        Assert.EndsWith("|个人性质", Listed(f, "dgvGRXX", "项目"))
        Assert.Equal("李四", Text(f, "txtNHXM"))
        Type(f, "txtJBBM", "JXLWY")
        Press(f, "btnJB")
        Assert.Equal("验证成功", Pick(f, "dgvJB", 0))
        Assert.Equal("住院号验证成功", Press(f, "btnZYH"))
        Assert.Equal("入院登记成功。", Press(f, "btnSave"))
        Dim jzbh = Text(f, "txtNHDJH")
        Assert.StartsWith("620103", jzbh)
        Assert.Equal(jzbh, Scalar("SELECT jzbh FROM 住院病人信息表 WHERE 住院号='26000102'"))
        Assert.Equal("入院登记修改成功。", Press(f, "btnEdit"))
        Assert.Equal("删除登记成功。", Press(f, "btnDel"))
        Assert.Equal("", Scalar("SELECT jzbh FROM 住院病人信息表 WHERE 住院号='26000102'"))
        Ui.Close(f)
    End Sub

    <Fact>
    Public Sub FrmGS_RYDJ_RefusesARepeatedNoticeAndAnUnknownDiagnosis()
        Dim f = Ui.Open("FrmGS_RYDJ", "26000108", "1")
        Type(f, "txtYLZH", "620103000108")
        Press(f, "btnFind")
        Assert.Equal("此病人在本院已经做过入院登记。", Pick(f, "dgvJTCY", 0))
        Assert.Equal("住院号重复", Press(f, "btnZYH"))
        Assert.Contains("该人员已有入院登记", Press(f, "btnSave"))
        Type(f, "txtJBBM", "JBMZ")
        Press(f, "btnJB")
        Assert.Equal("此疾病在疾病库中不存在", Pick(f, "dgvJB", 0))
        Type(f, "txtYLZH", "620103999999")
        Assert.StartsWith("1;医疗证号不存在", Press(f, "btnFind"))
        Ui.Close(f)
    End Sub

    <Fact>
    Public Sub FrmGS_RJZ_UploadsInBatchesAndDeletesOneAndAll()
        Dim f = Ui.Open("FrmGS_RJZ")
        Dim br = Ui.Ctl(Of DataGridView)(f, "dgvBR")
        Ui.Grid(f, "dgvBR", "CellClick", br.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells("住院号").Value = "26000107").Index)
        Type(f, "txtZYH", "26000106")                                    ' a second patient by number takes his own notice
        Ui.Key(f, "txtZYH", ChrW(13))
        Dim info = Ui.Ctl(Of DataGridView)(f, "dgvInfo")
        Assert.Equal("620103900106", Text(f, "txtDJH"))
        Assert.Equal(205, info.RowCount)                                 ' three batches: rows 0-100, 101-200 and 201-204
        Type(f, "txtZYH", "26000107")                                    ' typed but not looked up: the sent rows are marked
        Dim saved = Press(f, "btnSC")
        Assert.Contains("住院总费用:1095.00", saved)
        Assert.Contains("住院自费费用:40.00", saved)
        Assert.Equal("0", Scalar("SELECT COUNT(*) FROM 病房收费记录表 WHERE 住院号='26000106' AND 统筹结帐<>'2'"))
        info.CurrentCell = info.Rows(1).Cells(0)
        Assert.EndsWith("单个作废成功。", Press(f, "btnOne"))
        Assert.Equal("0", Scalar("SELECT 统筹结帐 FROM 病房收费记录表 WHERE ID=102"))      ' row 1: the first item line
        Assert.Contains("撤消失败", Press(f, "btnOne"))
        Assert.EndsWith("项目全部撤消成功。", Press(f, "btnDel"))
        Type(f, "txtZYH", "26000106")
        Assert.EndsWith("病人费用重置成功。", Press(f, "btnAll"))
        Assert.Equal("0", Scalar("SELECT COUNT(*) FROM 病房收费记录表 WHERE 住院号='26000106' AND 统筹结帐<>'0'"))
        Ui.Close(f)
    End Sub

    <Fact>
    Public Sub FrmGS_MZBC_TrialSettlementPrintAndReversal()
        Dim f = Ui.Open("FrmGS_MZBC", "2026121400000106")
        Assert.Equal("102.50", Text(f, "txtZJE"))
        Ui.Families(f, "btnFind", "dgvJTCY", ("620103000102", 2), ("620103000106", 1), ("620103000107", 2), ("620103000109", 1))
        For Each category In {0, 1}                                       ' a second lookup and pick list every item and category again
            If category = 1 Then Ui.Families(f, "btnFind", "dgvJTCY", ("620103000109", 1))
            Assert.Equal("", Pick(f, "dgvJTCY", 0))
            Assert.EndsWith("|出生日期", Listed(f, "dgvGRXX", "项目"))
            Assert.Equal("普通门诊|门诊慢性病", Listed(f, "dgvBCLB", "名称"))
            Pick(f, "dgvBCLB", category)
        Next
        Assert.Equal("12", Ui.Ctl(Of String)(f, "strBCBM"))
        Type(f, "txtJBMC", "GXY")
        Ui.Key(f, "txtJBMC", ChrW(13))
        Assert.Equal("验证成功", Pick(f, "dgvJB", 0))
        Ui.Families(f, "btnFind", "dgvJTCY", ("620103000108", 1))         ' a member the centre refuses leaves none to settle
        Assert.Equal("此病人在本院已经做过入院登记。", Pick(f, "dgvJTCY", 0))
        Assert.Equal("请先验证住院信息后再操作。", Press(f, "btnYJS"))
        Ui.Families(f, "btnFind", "dgvJTCY", ("620103000109", 1))
        Pick(f, "dgvJTCY", 0) : Pick(f, "dgvBCLB", 1)
        Assert.StartsWith("门诊补偿试算成功", Press(f, "btnYJS"))
        Assert.Equal("31.25", Text(f, "txtSJBC"))
        Type(f, "txtZFY", "1.00")                                         ' figures that differ from the trial are refused
        Assert.Contains("费用与试算不符", Press(f, "btnJS"))
        Type(f, "txtZFY", "102.50")
        Assert.Equal("门诊补偿结算成功，点确定后打印补偿单。", Press(f, "btnJS"))
        Assert.True(Ui.Printed())
        Assert.Equal("0", Text(f, "txtSJBC"))                            ' the next patient starts without this one's trial figures
        Dim jsh = Scalar("SELECT ybjsh FROM 门诊收费记录表 WHERE 流水号='2026121400000106'")
        Assert.StartsWith("MZ", jsh)
        Type(f, "txtLSH", "2026121400000106")
        Assert.Equal("", Press(f, "btnPrint"))
        Assert.Equal("门诊冲正成功。", Press(f, "btnMZCZ"))
        Assert.Contains("无此结算或已冲正", Press(f, "btnMZCZ"))
        Assert.Contains("获取补偿信息失败", Press(f, "btnPrint"))
        Ui.Close(f)
    End Sub

    <Fact>
    Public Sub FrmGS_CYBC_TrialChargePrintDelayedClaimAndReversal()
        Dim f = Ui.Open("FrmGS_CYBC", "26000107", "1")
        Assert.Equal("620103900107", Text(f, "txtNHDJH"))
        Press(f, "btnNew")
        Assert.Equal("620103000107", Text(f, "txtYLZH"))
        Ui.Families(f, "btnFind", "dgvJTCY", ("620103000102", 2), ("620103000106", 1), ("620103000107", 2))
        For i = 1 To 2                                                    ' a second lookup and pick, then the button, list every item and category
            If i = 2 Then Ui.Families(f, "btnFind", "dgvJTCY", ("620103000107", 2))
            Assert.Equal("", Pick(f, "dgvJTCY", 0))
            Assert.EndsWith("|个人性质", Listed(f, "dgvZYXX", "项目"))
            Assert.Equal("普通住院|住院分娩", Listed(f, "dgvBCLB", "名称"))
            If i = 1 Then Assert.Contains("没有入院登记", Pick(f, "dgvJTCY", 1)) : Assert.Equal("", Listed(f, "dgvZYXX", "项目"))  ' a member without a stay empties the list
        Next
        For i = 1 To 2
            Press(f, "btnBCLB")
            Assert.Equal("普通住院|住院分娩", Listed(f, "dgvBCLB", "名称"))
        Next
        Pick(f, "dgvBCLB", 0)
        Type(f, "txtJBMC", "JXLWY")
        Ui.Key(f, "txtJBMC", ChrW(13))
        Assert.Equal("验证成功", Pick(f, "dgvJB", 0))
        Assert.StartsWith("住院补偿试算成功", Press(f, "btnYJS"))
        Assert.Equal("1000.00", Text(f, "txtZFY"))
        Assert.Equal("210.00", Text(f, "txtSJBC"))                       ' (600 - 300) x 0.7
        Assert.Equal("住院补偿成功，点确定后打印单据。", Press(f, "btnJS"))
        Assert.Contains("收费失败", Press(f, "btnJS"))
        Assert.Equal("", Press(f, "btnPrint"))
        Assert.True(Ui.Printed())
        Assert.Equal("滞后理赔(保险公司)成功。", Press(f, "btnZHLP"))
        Assert.Equal("滞后理赔", Scalar("SELECT lplx FROM NH_zhlp_gs WHERE zyh='26000107'"))
        Assert.Equal("住院冲正成功。", Press(f, "btnJSCX"))
        Assert.Equal("", Scalar("SELECT jzbh FROM 住院病人信息表 WHERE 住院号='26000107'"))
        Ui.Close(f)
    End Sub

    <Fact>
    Public Sub FrmGS_XMDZ_LinksAndUnlinks()
        Dim f = Ui.Open("FrmGS_XMDZ")
        Dim info = Ui.Ctl(Of DataGridView)(f, "dgvInfo"), zx = Ui.Ctl(Of DataGridView)(f, "dgvZX")
        Ui.Ctl(Of RadioButton)(f, "rdbWGL").Checked = True
        ' A drug's code is numeric, a treatment item's is not. Each list is shown twice; each link takes the
        ' highlighted row, the first of those left, and the first centre match offered for it.
        For Each item In {("rdbYP", "LHMSP", {"10901 YP901"}), ("rdbXM", "TX", {"GS9001 ZL901", "GS9002 ZL902", "GS9003 ZL903"})}
            Ui.Ctl(Of RadioButton)(f, item.Item1).Checked = True
            Type(f, "txtPY", item.Item2)
            Assert.Equal("", Press(f, "btnFind") & Press(f, "btnFind"))
            For Each link In item.Item3
                Assert.Equal(link, info.CurrentRow.Cells("编码").Value & " " & zx.Rows(0).Cells("唯一代码").Value)
                zx.CurrentCell = zx.Rows(0).Cells(0)
                Assert.Equal("", Press(f, "btnGL"))
            Next
        Next
        Dim codes = {"药典编码表 WHERE 药品编码='0901'", "收费项目表 WHERE 编码='GS9001'", "收费项目表 WHERE 编码='GS9002'", "收费项目表 WHERE 编码='GS9003'"}
        Assert.Equal({"YP901", "ZL901", "ZL902", "ZL903"}, codes.Select(Function(w) Scalar("SELECT 农合代码 FROM " & w)))
        ' The linked lists with the centre's names, shown twice; a drug and two items are unlinked, each the
        ' row highlighted, and the search box follows the highlighted row.
        For Each item In {("rdbYP", "LHMSP", {"10901 罗红霉素片"}), ("rdbXM", "TX", {"GS9001 特需护理", "GS9002 特需陪护"})}
            Ui.Ctl(Of RadioButton)(f, item.Item1).Checked = True
            Type(f, "txtPY", item.Item2)
            Assert.Equal("", Press(f, "btnSBCX") & Press(f, "btnSBCX"))
            For Each row In item.Item3
                Assert.Equal(row, info.CurrentRow.Cells("编码").Value & " " & info.CurrentRow.Cells("农合名称").Value)
                Assert.Equal(info.CurrentRow.Cells("助记码").Value, Text(f, "txtZXXM"))
                Assert.Equal("关联撤消成功。", Press(f, "btnCX"))
            Next
        Next
        Assert.Equal({"", "", "", "ZL903"}, codes.Select(Function(w) Scalar("SELECT 农合代码 FROM " & w)))
        Ui.Close(f)
    End Sub
End Class
