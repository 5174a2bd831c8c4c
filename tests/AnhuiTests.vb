' Tests of the Anhui scheme (FrmAH_*) against the Anhui centre stand-in, on the patients, visits and
' members of stubs/HisDb/Sample_AH.sql and stubs/Centres/Anhui.sql (each test its own patient).

Public Class AnhuiTests
    ''' <summary>Reads the members of a 医疗证号 from the centre (btnRead) and picks one.</summary>
    Private Shared Sub Member(f As Form, bookNo As String, Optional row As Integer = 0)
        Ui.Ctl(Of TextBox)(f, "txtYLZH").Text = bookNo
        Ui.Click(f, "btnRead")
        Ui.Grid(f, "dgvMember", "CellDoubleClick", row)
    End Sub

    Private Shared Function Inpatient(zyh As String, Optional bookNo As String = Nothing) As Form
        Dim f = Ui.Open("FrmAH_CYDJ", zyh, "1")
        If bookNo IsNot Nothing Then Member(f, bookNo)
        Return f
    End Function

    Private Shared Function Visit(n As String, Optional bookNo As String = Nothing) As Form
        Dim f = Ui.Open("FrmAH_MZBX", "20261214000002" & n)
        If bookNo IsNot Nothing Then Member(f, bookNo)
        Return f
    End Function

    ' ---- FrmAH_FYMX: inpatient charge upload ----

    <Fact>
    Public Sub FymxListsPatientsAndTheirLines()
        Dim f = Ui.Open("FrmAH_FYMX")
        Dim br = Ui.Ctl(Of DataGridView)(f, "dgvBR")
        Assert.Contains("26000201", br.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("住院号").Value.ToString()))
        Ui.Ctl(Of TextBox)(f, "txtZYH").Text = "201"
        Ui.Key(f, "txtZYH", ChrW(13))
        Assert.Equal("26000201", Text(f, "txtZYH"))
        Assert.Equal(3, Ui.Ctl(Of DataGridView)(f, "dgvInfo").RowCount)
        Assert.Equal(410D, CDec(Text(f, "txtSum")))
        Ui.Close(f)
    End Sub

    <Fact>
    Public Sub FymxUploadsLinesAndMarksThem()
        Dim f = Ui.Open("FrmAH_FYMX")
        Dim br = Ui.Ctl(Of DataGridView)(f, "dgvBR")
        Ui.Grid(f, "dgvBR", "CellClick", br.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells("住院号").Value = "26000202").Index)
        ' A second patient looked up by number takes his own registration.
        Ui.Ctl(Of TextBox)(f, "txtZYH").Text = "26000201"
        Ui.Key(f, "txtZYH", ChrW(13))
        Assert.Equal("AHZY0201", Text(f, "txtDJH"))
        Ui.Click(f, "btnSC")
        Assert.Equal("明细上报成功。", Text(f, "txtOut"))
        Assert.Equal("3", Scalar("SELECT COUNT(*) FROM 病房收费记录表 WHERE 住院号='26000201' AND 统筹结帐='2' AND jylsh LIKE 'MX%'"))
        Assert.Equal(0, Ui.Ctl(Of DataGridView)(f, "dgvInfo").RowCount)
        ' A new charge beside three reset ones that the centre already holds: after the partial upload only the refused three stay listed.
        Call New NhInterface.Database().RunDelOrInsSQL("INSERT INTO 病房收费记录表 (ID,住院号,入院次数,日期,收费类别,收费项目,付数,数量,价格,金额,科室,医生,流水号,统筹结帐) VALUES (2099,'26000201',1,'2026-12-03 09:00:00','1','10001',1,2,12.5,25,'01','001','ZF002099','0')")
        Ui.Click(f, "btnAll")
        Ui.Key(f, "txtZYH", ChrW(13))
        Ui.Click(f, "btnSC")
        Assert.StartsWith("以下项目未上报成功：", Text(f, "txtOut"))
        Assert.Equal(3, Ui.Ctl(Of DataGridView)(f, "dgvInfo").RowCount)
        Ui.Close(f)
    End Sub

    <Fact>
    Public Sub FymxCancelsOnTheCentreAndResetsLocalFlags()
        Dim f = Ui.Open("FrmAH_FYMX")
        Ui.Ctl(Of TextBox)(f, "txtZYH").Text = "26000202"
        Ui.Key(f, "txtZYH", ChrW(13))
        Ui.Grid(f, "dgvBR", "CellClick", 0)
        Ui.Click(f, "btnDel")
        Assert.Contains("住院所有明细撤消成功。", Ui.Messages)
        Ui.Click(f, "btnAll")
        Assert.Contains("病人费用重置成功。", Ui.Messages)
        Assert.Equal("0", Scalar("SELECT COUNT(*) FROM 病房收费记录表 WHERE 住院号='26000202' AND 统筹结帐<>'0'"))
        Ui.Close(f)
    End Sub

    <Fact>
    Public Sub FymxShowsTheCentresRefusalOfAnUnknownRegistration()
        Dim f = Ui.Open("FrmAH_FYMX")
        Ui.Ctl(Of TextBox)(f, "txtZYH").Text = "26000210"
        Ui.Key(f, "txtZYH", ChrW(13))
        Ui.Grid(f, "dgvBR", "CellClick", 0)
        Ui.Click(f, "btnSC")
        Assert.StartsWith("以下项目未上报成功：" & vbCrLf & "10001 阿莫西林胶囊", Text(f, "txtOut"))
        Assert.Equal("0", Scalar("SELECT COUNT(*) FROM 病房收费记录表 WHERE 住院号='26000210' AND 统筹结帐<>'0'"))
        Ui.Click(f, "btnDel")
        Assert.Contains("明细撤消失败:未找到登记：AHZY0210", Ui.Messages)
        Ui.Close(f)
    End Sub

    ' ---- FrmAH_CYDJ: discharge and settlement ----

    <Fact>
    Public Sub CydjLooksUpThePatientByAPaddedNumber()
        Dim f = Ui.Open("FrmAH_CYDJ")
        Ui.Ctl(Of TextBox)(f, "txtZYH").Text = "205"
        Ui.Ctl(Of TextBox)(f, "txtRYCS").Text = "1"
        Ui.Key(f, "txtZYH", ChrW(13))
        Assert.Equal("26000205", Text(f, "txtZYH"))
        Assert.Equal("冯五", Text(f, "txtName"))
        Assert.Equal("AHZY0205", Text(f, "txtNHDJH"))
        Assert.Equal("34010100205", Text(f, "txtYLZH"))
        Ui.Close(f)
    End Sub

    <Fact>
    Public Sub CydjFindsADiagnosisByItsPinyin()
        Dim f = Inpatient("26000204")
        Ui.Ctl(Of TextBox)(f, "txtJBBM").Text = "X"
        Ui.Click(f, "btnJB")
        Dim jb = Ui.Ctl(Of DataGridView)(f, "dgvJB")
        Assert.True(jb.Visible)
        Dim i = jb.Rows.Cast(Of DataGridViewRow).First(Function(r) "GXY高血压".Contains(r.Cells("名称").Value.ToString())).Index
        Ui.Grid(f, "dgvJB", "CellDoubleClick", i)
        Assert.Equal("高血压", Text(f, "txtJBBM"))
        Assert.Equal("I10", strJBBM)
        Ui.Close(f)
    End Sub

    <Fact>
    Public Sub CydjReadsTheFamilyAndPicksTheMember()
        Dim f = Inpatient("26000203")
        ' Each lookup in the same window lists every member of the family.
        Ui.Families(f, "btnRead", "dgvMember", ("340101000101", 2), ("34010100204", 1), ("34010100203", 2))
        Ui.Grid(f, "dgvMember", "CellDoubleClick", 0)
        Assert.Equal("吴三", Text(f, "txtNHXM"))
        Assert.Equal("M020301", Text(f, "txtMemberNo"))
        Assert.Equal("F0203", Text(f, "txtFamilySysno"))
        Ui.Close(f)
    End Sub

    <Fact>
    Public Sub CydjListsTreatmentModesAndSettlementTypes()
        Dim f = Inpatient("26000204")
        Dim bclx = Ui.Ctl(Of ComboBox)(f, "cboBCLX")
        Ui.Click(f, "btnBCLB")                                           ' the form loaded them once already
        Assert.Equal(4, bclx.Items.Count)
        Assert.Equal("21", bclx.SelectedValue)
        Dim modes = Ui.Ctl(Of DataGridView)(f, "dgvZLFS")
        For i = 1 To 2
            Ui.Click(f, "btnZLFS")
            Assert.Equal(3, modes.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
        Next
        Assert.Equal("保守治疗", modes.Rows(0).Cells("名称").Value)
        Ui.Close(f)
    End Sub

    <Fact>
    Public Sub CydjDischarges()
        Dim f = Inpatient("26000203", "34010100203")
        Ui.Click(f, "btnCYDJ")
        Assert.Equal("出院登记状态为：操作成功" & vbCrLf & "住院总费用：410.00", Ui.Messages.Last())
        Ui.Close(f)
    End Sub

    <Fact>
    Public Sub CydjCancelsADischarge()
        Dim f = Inpatient("26000209", "34010100209")
        Ui.Click(f, "btnDel")
        Assert.Equal("取消出院登记返回：操作成功。", Ui.Messages.Last())
        Ui.Close(f)
    End Sub

    <Fact>
    Public Sub CydjTrialFollowsTheUploadedLinesAndListsTheTiers()
        Dim f = Inpatient("26000204", "34010100204")
        Ui.Click(f, "btnBCSS")
        Assert.Equal({"410.00", "350.00", "140.00", "270.00"}, {Text(f, "txtZFY"), Text(f, "txtTCFY"), Text(f, "txtBCJE"), Text(f, "txtGRZF")})
        Ui.Click(f, "btnFDXX")
        Dim tiers = Ui.Messages.Last()
        Assert.Contains("分段起始值：0" & vbCrLf & "分段截止值：100" & vbCrLf & "本段补偿比例：0.5" & vbCrLf & "本段实际补偿：50.00", tiers)
        Assert.Contains("本段补偿比例：0.6" & vbCrLf & "本段实际补偿：90.00", tiers)
        Ui.Close(f)
    End Sub

    <Fact>
    Public Sub CydjSettlesPaysAndPrints()
        Dim f = Inpatient("26000205", "34010100205")
        Ui.Click(f, "btnZYBC")
        Assert.StartsWith("住院补偿兑付成功，点确定后打印结算单。" & vbCrLf & "补偿单号：BC", Ui.Messages(0))
        Assert.DoesNotContain(Ui.Messages, Function(m) m.StartsWith("查询失败"))
        Assert.True(Ui.Printed())
        Ui.Click(f, "btnZYDF")
        Assert.Equal("住院兑付状态为：操作失败", Ui.Messages.Last())
        Ui.Close(f)
    End Sub

    <Fact>
    Public Sub CydjPaysASettlement()
        Dim f = Inpatient("26000206", "34010100206")
        Ui.Click(f, "btnZYDF")
        Assert.Equal("住院兑付状态为：操作成功" & vbCrLf & "补偿单号：BC0206", Ui.Messages.Last())
        Ui.Close(f)
    End Sub

    <Fact>
    Public Sub CydjCancelsAPayment()
        Dim f = Inpatient("26000207", "34010100207")
        Ui.Click(f, "btnQXDF")
        Assert.Equal("住院取消兑付状态为：操作成功", Ui.Messages.Last())
        Ui.Close(f)
    End Sub

    <Fact>
    Public Sub CydjCancelsASettlement()
        Dim f = Inpatient("26000208", "34010100208")
        Ui.Click(f, "btnBCCX")
        Assert.Equal("住院补偿核算撤销返回：操作成功。", Ui.Messages.Last())
        Ui.Close(f)
    End Sub

    <Fact>
    Public Sub CydjRefusals()
        Dim f = Inpatient("26000204")
        Ui.Ctl(Of TextBox)(f, "txtYLZH").Text = "999"
        Ui.Click(f, "btnRead")
        Assert.Equal("未找到该医疗证号的参合信息：999", Ui.Messages.Last())
        Member(f, "34010100204")
        Ui.Click(f, "btnCYDJ")
        Assert.Equal("出院登记状态为：操作失败", Ui.Messages.Last())
        Database.strUSER_PASS = "wrong"
        Try
            Ui.Click(f, "btnBCSS")
        Finally
            Database.strUSER_PASS = "123456"
        End Try
        Assert.Equal("住院补偿试算返回：操作失败。", Ui.Messages.Last())
        Ui.Ctl(Of TextBox)(f, "txtNHXM").Text = "郑小四"
        Ui.Click(f, "btnZYBC")
        Assert.Equal("病人姓名与农合姓名不一致。", Ui.Messages.Last())
        Ui.Close(f)
        f = Inpatient("26000210", "34010100210")
        Ui.Click(f, "btnCYDJ")
        Assert.Equal("出院登记状态为：未找到对应住院登记信息", Ui.Messages.Last())
        Ui.Close(f)
    End Sub

    ' ---- FrmAH_MZBX: outpatient claim ----

    <Fact>
    Public Sub MzbxLoadsThePrescriptionDeletesAndClearsRows()
        Dim f = Visit("20")
        Dim info = Ui.Ctl(Of DataGridView)(f, "dgvInfo")
        Assert.Equal(2, info.RowCount)
        Assert.Equal({"32.50", "MZ0220"}, {Text(f, "txtJE"), Text(f, "txtClinicNo")})
        Assert.Equal("11", Ui.Ctl(Of ComboBox)(f, "cboBCLX").SelectedValue)
        info.Sort(info.Columns("金额"), System.ComponentModel.ListSortDirection.Descending)   ' as a header click does
        info.CurrentCell = info.Rows(0).Cells(0)
        Ui.Click(f, "tsbDel")
        Assert.Equal(1, info.RowCount)
        Assert.Equal("12.50", Text(f, "txtJE"))                            ' the 20.00 line on top went
        Ui.Click(f, "tsbClear")
        Assert.Equal(0, info.RowCount)
        Ui.Close(f)
    End Sub

    <Fact>
    Public Sub MzbxFindsADiagnosisAndTheMembersOfEachFamily()
        Dim f = Visit("20")
        Ui.Ctl(Of TextBox)(f, "txtJBMC").Text = "FY"
        Ui.Key(f, "txtJBMC", ChrW(13))
        Ui.Grid(f, "dgvJB", "CellDoubleClick", 0)
        Assert.Equal("J18.900", strJBBM)
        Ui.Families(f, "btnRead", "dgvMember", ("340101000101", 2), ("34010100204", 1), ("34010100203", 2))
        Ui.Grid(f, "dgvMember", "CellDoubleClick", 1)
        Assert.Equal({"吴小三", "M020302", "F0203"}, {Text(f, "txtNHXM"), Text(f, "txtMemberNo"), Text(f, "txtFamilySysno")})
        Ui.Close(f)
    End Sub

    <Fact>
    Public Sub MzbxRegistersAVisitOnce()
        Dim f = Visit("11", "34010100211")
        Ui.Click(f, "btnRegister")
        Dim no = Text(f, "txtClinicNo")
        Assert.StartsWith("MZ", no)
        Assert.Equal(no, Scalar("SELECT MAX(jzbh) FROM 门诊收费记录表 WHERE 流水号='2026121400000211'"))
        Ui.Click(f, "btnRegister")
        Assert.Equal("该就诊已登记，门诊登记号：" & no, Ui.Messages.Last())
        Ui.Close(f)
    End Sub

    <Fact>
    Public Sub MzbxUploadsTheLines()
        Dim f = Visit("13")
        Ui.Click(f, "btnMX")
        Assert.Equal("明细上报成功。", Text(f, "txtOut"))
        Assert.Equal("2", Scalar("SELECT COUNT(*) FROM 门诊收费记录表 WHERE 流水号='2026121400000213' AND sex LIKE 'MX%'"))
        Ui.Close(f)
    End Sub

    <Fact>
    Public Sub MzbxTrialRegistersUploadsAndCalculates()
        Dim f = Visit("12", "34010100212")
        Ui.Ctl(Of TextBox)(f, "txtJBMC").Text = "肺炎"
        Ui.Click(f, "btnYJS")
        Assert.Equal({"32.50", "32.50", "16.25", "200"}, {Text(f, "txtZFY"), Text(f, "txtTCFY"), Text(f, "txtBCJE"), Text(f, "txtJTYE")})
        Ui.Close(f)
    End Sub

    <Fact>
    Public Sub MzbxSettlesAndPaysFromTheFamilyAccount()
        Dim f = Visit("14", "34010100214")
        Ui.Click(f, "btnJS")
        Dim no = Text(f, "txtOut")
        Assert.Equal("门诊补偿核算成功。" & vbCrLf & "门诊补偿单号：" & no, Ui.Messages.Last())
        Assert.Equal(no, Scalar("SELECT MAX(ybjsh) FROM 门诊收费记录表 WHERE 流水号='2026121400000214'"))
        Ui.Click(f, "btnZHYE")
        Assert.Equal("183.75", Text(f, "txtZHYE"))
        Ui.Close(f)
    End Sub

    <Fact>
    Public Sub MzbxPays()
        Dim f = Visit("15")
        Ui.Ctl(Of TextBox)(f, "txtJCJE").Text = "0"
        Ui.Click(f, "btnMZDF")
        Assert.Equal("门诊兑付返回：操作成功。", Ui.Messages.Last())
        Ui.Close(f)
    End Sub

    <Fact>
    Public Sub MzbxCancelsAPayment()
        Dim f = Visit("16")
        Ui.Click(f, "btnQXDF")
        Assert.Equal("门诊取消兑付返回：操作成功。", Ui.Messages.Last())
        Ui.Close(f)
    End Sub

    <Fact>
    Public Sub MzbxCancelsASettlement()
        Dim f = Visit("17")
        Ui.Click(f, "btnJSCX")
        Assert.Equal("门诊补偿核算撤销返回：操作成功。", Ui.Messages.Last())
        Ui.Click(f, "btnQXDJ")
        Ui.Click(f, "btnSHZT")                                           ' found without its registration
        Assert.Equal("门诊审核状态为：已作废", Ui.Messages.Last())
        Ui.Close(f)
    End Sub

    <Fact>
    Public Sub MzbxCancelsTheLines()
        Dim f = Visit("18")
        Ui.Click(f, "btnMXCX")
        Assert.Equal("明细撤消成功。", Ui.Messages.Last())
        Ui.Close(f)
    End Sub

    <Fact>
    Public Sub MzbxUpdatesARegistration()
        Dim f = Visit("13", "34010100213")
        Ui.Click(f, "btnDJXG")
        Assert.Equal("门诊登记修改成功，门诊登记号：MZ0213", Ui.Messages.Last())
        Ui.Close(f)
    End Sub

    <Fact>
    Public Sub MzbxCancelsARegistration()
        Dim f = Visit("19")
        Ui.Click(f, "btnQXDJ")
        Assert.Equal("取消门诊登记返回：操作成功。", Ui.Messages.Last())
        Ui.Close(f)
    End Sub

    <Fact>
    Public Sub MzbxQueriesRegistrationAuditStateAmountsAndBalance()
        Dim f = Visit("20", "34010100220")
        Ui.Click(f, "btnDJCX")
        Assert.Contains("门诊登记号：MZ0220" & vbCrLf & "家庭编号：F0220", Ui.Messages.Last())
        Assert.EndsWith("贫困人口：1", Ui.Messages.Last())
        Ui.Click(f, "btnSHZT")
        Assert.Equal("门诊审核状态为：已兑付", Ui.Messages.Last())
        Ui.Click(f, "btnMZFL")
        Assert.Contains("成员姓名：孔十", Ui.Messages.Last())
        Assert.Equal({"32.50", "16.25"}, {Text(f, "txtTCFY"), Text(f, "txtBCJE")})
        Ui.Click(f, "btnZHYE")
        Assert.Equal("183.75", Text(f, "txtZHYE"))
        Ui.Ctl(Of TextBox)(f, "txtJCJE").Text = "0"
        Ui.Click(f, "btnMZDF")
        Assert.Equal("直接兑付状态为：不可直接兑付", Ui.Messages.Last())
        Ui.Close(f)
    End Sub

    <Fact>
    Public Sub MzbxAsksTheCentreForTheHospitalLevel()
        Dim f = Visit("20")
        Ui.Click(f, "btnHospInfo")
        Assert.Equal("340001" & vbCrLf & "2示例县人民医院", Ui.Messages.Last())
        Assert.Equal("2", Database.strYYDJ)
        Ui.Close(f)
    End Sub

    <Fact>
    Public Sub MzbxRefusesAnotherPersonsSettlement()
        Dim f = Visit("14", "34010100213")
        Ui.Click(f, "btnJS")
        Assert.Equal("病人姓名与处方姓名不一致。", Ui.Messages.Last())
        Ui.Close(f)
    End Sub

    ' ---- FrmAH_YPPP: catalogue matching ----

    <Fact>
    Public Sub YpppFindsAndLinksADrugAndThreeTreatmentItems()
        Dim f = Ui.Open("FrmAH_YPPP")
        Dim info = Ui.Ctl(Of DataGridView)(f, "dgvInfo"), zx = Ui.Ctl(Of DataGridView)(f, "dgvZX")
        ' A drug's code (药品类别 + 药品编码) is numeric, a treatment item's is not. Each list is shown twice;
        ' each link takes the highlighted row, the first of those left, and the first centre match offered for it.
        For Each item In {("rdbYP", "WSSCP", {"10201 YP005"}), ("rdbXM", "CG", {"6X201 ZL005", "6X202 ZL006", "6X203 ZL007"})}
            Ui.Ctl(Of RadioButton)(f, item.Item1).Checked = True
            Ui.Ctl(Of TextBox)(f, "txtPY").Text = item.Item2
            Ui.Click(f, "btnFind")
            Ui.Click(f, "btnFind")
            For Each link In item.Item3
                Assert.Equal(link, info.CurrentRow.Cells("编码").Value & " " & zx.Rows(0).Cells("中心编码").Value)
                Ui.Click(f, "btnGL")
            Next
        Next
        Assert.Equal("YP005", Scalar("SELECT 农合代码 FROM 药典编码表 WHERE 药品类别='1' AND 药品编码='0201'"))
        Assert.Equal({"ZL005", "ZL006", "ZL007"}, Ui.Sql("SELECT 农合代码 FROM 收费项目表 WHERE 编码 IN ('6X201','6X202','6X203') ORDER BY 编码").Cast(Of DataRowView).Select(Function(r) r(0)))
        Assert.Empty(Ui.Messages)
        Ui.Close(f)
    End Sub

    <Fact>
    Public Sub YpppListsLinkedItemsAndUploadsTheirMatch()
        Dim f = Ui.Open("FrmAH_YPPP")
        Ui.Ctl(Of TextBox)(f, "txtPY").Text = "AMXLJN"
        Ui.Click(f, "btnSBCX")
        Assert.Equal("YP001", Ui.Ctl(Of DataGridView)(f, "dgvInfo").Rows(0).Cells("中心项目编码").Value)
        Ui.Click(f, "btnDG")
        Assert.Equal("药品匹配上传成功。", Ui.Messages.Last())
        Ui.Ctl(Of TextBox)(f, "txtPY").Text = ""
        Ui.Click(f, "btnSBCX")
        Ui.Click(f, "btnAll")
        Assert.StartsWith("药品匹配上传完成，其中成功条数：", Ui.Messages.Last())
        Ui.Close(f)
    End Sub

    <Fact>
    Public Sub YpppDownloadsTheDrugAndDiseaseCatalogues()
        Dim f = Ui.Open("FrmAH_YPPP")
        Ui.Click(f, "btnDown")
        Assert.Equal("药品及诊疗项目下载成功，合计行数：13", Ui.Messages.Last())
        Assert.Equal("13", Scalar("SELECT COUNT(*) FROM nh_ah_ypzl"))
        Ui.Ctl(Of ComboBox)(f, "cboXM").SelectedIndex = 1
        Ui.Click(f, "btnDown")
        Assert.Equal("疾病信息下载成功，合计行数：4", Ui.Messages.Last())
        Assert.Equal("E11.900", Scalar("SELECT icdAllno FROM nh_ah_jbxx WHERE inputcodePy='2XTNB'"))
        Ui.Close(f)
    End Sub
End Class
