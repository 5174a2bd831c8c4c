' Tests of the Linyi social insurance forms (FrmLY_*) through the program's start, against the Linyi centre
' stand-in (persons of stubs/Centres/Linyi.sql), the bank card terminal stand-in and the patients of
' stubs/HisDb/Sample_LY.sql.
Public Class LinyiTests
    Private Shared Function Named(f As Form, name As String) As Control
        Return Ui.Ctl(Of Control)(f, name)
    End Function

    Private Shared Sub Said(text As String)
        Assert.True(Ui.Messages.Any(Function(m) m.Contains(text)), text & " not in: " & String.Join(" / ", Ui.Messages))
    End Sub

    Private Shared Function Row(sql As String) As DataRowView
        Return Ui.Sql(sql)(0)
    End Function

    ''' <summary>Looks the diagnosis up and picks the first row with a double click.</summary>
    Private Shared Sub PickDiagnosis(f As Form, box As String, text As String, code As String)
        Named(f, box).Text = text
        Ui.Click(f, "btnJB")
        Ui.Grid(f, "dgvJB", "CellDoubleClick", 0)
        Assert.Equal(code, strJBBM)
    End Sub

    <Fact>
    Public Sub AdmissionIsRegisteredWithTheCardEditedAndCancelled()
        Dim f = Ui.Open("FrmLY_ZYDJ", "26000401", "1")
        Ui.Ctl(Of RadioButton)(f, "rdbYK").Checked = True
        Ui.Click(f, "btnRead")
        Assert.Equal("孙七", Named(f, "txtYBXM").Text)
        PickDiagnosis(f, "txtJBBM", "FY", "J18.900")
        Ui.Click(f, "btnZYDJ")
        Said("医保入院成功")
        Assert.Equal("26000401", Row("SELECT jzbh FROM 住院病人信息表 WHERE 住院号='26000401'")(0))
        f = Ui.Open("FrmLY_ZYDJ", "26000401", "1")
        Ui.Ctl(Of RadioButton)(f, "rdbYK").Checked = True
        Ui.Click(f, "btnRead")
        Ui.Click(f, "btnEdit")
        Said("住院登记修改成功")
        Ui.Click(f, "btnDJCX")
        Said("登记撤消成功")
        Assert.Equal("", Row("SELECT jzbh FROM 住院病人信息表 WHERE 住院号='26000401'")(0))
        Ui.Close(f)
    End Sub

    <Fact>
    Public Sub CentreRefusesUnknownPersonSecondAdmissionAndSettlementWithoutLines()
        Dim f = Ui.Open("FrmLY_ZYDJ", "26000402", "1")
        Ui.Ctl(Of RadioButton)(f, "rdbGRBH").Checked = True
        Named(f, "txtSFZH").Text = "371302999999"
        Ui.Click(f, "btnRead")
        Said("无此参保人员")
        Named(f, "txtSFZH").Text = "371302000402"
        Ui.Click(f, "btnRead")
        PickDiagnosis(f, "txtJBBM", "FY", "J18.900")
        Ui.Click(f, "btnZYDJ")
        Said("已有未结算的登记")
        Ui.Close(f)
        f = Ui.Open("FrmLY_CYJS", "26000402", "1")
        Ui.Click(f, "btnYJS")
        Said("没有上传的明细")
        Ui.Close(f)
    End Sub

    <Fact>
    Public Sub ChargesAreUploadedWithdrawnAndReset()
        Dim f = Ui.Open("FrmLY_CFSB")
        Named(f, "txtZYH").Text = "26000402"
        Ui.Key(f, "txtZYH", ChrW(13))
        Named(f, "txtZYH").Text = "26000403"                                  ' typed but not looked up: the listed patient's charges are sent
        Ui.Click(f, "btnSC")
        Said("明细上报结束")
        Assert.Equal(3, Ui.Sql("SELECT * FROM yb_ly_cfsb WHERE zyh='26000402'").Count)
        Dim fee = Row("SELECT 统筹结帐,zlje,zfje FROM 病房收费记录表 WHERE ID=413")
        Assert.Equal("2", fee(0))
        Assert.Equal(60D, CDec(fee(2)))
        Ui.Click(f, "btnDel")
        Said("明细撤消成功")
        Ui.Click(f, "btnAll")
        Assert.Equal(0, Ui.Sql("SELECT * FROM yb_ly_cfsb WHERE zyh='26000402'").Count)
        Assert.Equal(3, Ui.Sql("SELECT * FROM 病房收费记录表 WHERE 住院号='26000402' AND 统筹结帐='1'").Count)
        Ui.Close(f)
    End Sub

    <Fact>
    Public Sub DischargeIsSettledDeductedFromTheBankCardAndCancelledWithRefund()
        Dim f = Ui.Open("FrmLY_CYJS", "26000403", "1")
        Ui.Click(f, "btnRead")
        Ui.Ctl(Of CheckBox)(f, "chkZHZF").Checked = True
        Ui.Click(f, "btnYJS")
        Said("预结算成功")
        Ui.Click(f, "btnJS")
        Said("结算成功")
        Dim slip = Ui.Report(Ui.Dialogs.OfType(Of FrmPrintJSD_LYZG)().Single())
        Assert.Contains("lsh: 26000403", slip.Item1)
        Assert.True(slip.Item2 > 0)
        Assert.Equal("196.00|50.00|116.00|30.00", String.Join("|", Row("SELECT c8,c9,c10,c14 FROM yb_ly_jsxx2016 WHERE lsh='26000403' AND zt='0'").Row.ItemArray))
        Ui.Click(f, "tsmGZKK")
        Dim paid = CStr(Row("SELECT CardTrans FROM yb_ly_jsxx2016 WHERE lsh='26000403' AND zt='0'")(0))
        Assert.StartsWith("000000", paid)
        Assert.Equal("P", Mid(paid, 98, 1))                                   ' the terminal's echo of the card type settled with
        Ui.Click(f, "tsmGZKK")
        Said("不能重复扣款")
        Ui.Close(f)
        f = Ui.Open("FrmLY_CYJS", "26000403", "1")                         ' the refund after the program was opened again
        Ui.Click(f, "btnJSCX")
        Assert.Equal({"医保费用结算撤消成功。"}, Ui.Messages)
        Assert.StartsWith("000000", CStr(Row("SELECT CardTrans FROM yb_ly_jsxx2016 WHERE lsh='26000403' AND zt='撤消'")(0)))
        Ui.Close(f)
    End Sub

    <Fact>
    Public Sub ProvincialPlatformStayIsSettledBeforeDischargeAndCancelledWithRefund()
        Dim f = Ui.Open("FrmLY_CYJS", "26000406", "1")
        Ui.Ctl(Of CheckBox)(f, "chkZSPT").Checked = True                  ' the centre knows the stay as YD26000406
        Ui.Click(f, "btnRead")
        Ui.Ctl(Of CheckBox)(f, "chkZHZF").Checked = True
        Ui.Click(f, "btnJS")
        Said("结算成功")
        ' The ward has not discharged him: the employee slip counts the days to today.
        Dim slip = Ui.Report(Ui.Dialogs.OfType(Of FrmPrintJSD_LYZG)().Single())
        Assert.Contains("zyts: " & Math.Max(1, (Today - #12/10/2026#).Days), slip.Item1)
        Assert.Equal("高血压", Row("SELECT jbmc FROM yb_ly_jsxx2016 WHERE lsh='26000406' AND zt='0'")(0))
        Ui.Click(f, "btnPrint_JM")
        Assert.True(Ui.Printed())
        Ui.Click(f, "tsmGZKK")
        Ui.Click(f, "btnJSCX")
        Said("结算撤消成功")
        Assert.StartsWith("000000", CStr(Row("SELECT CardTrans FROM yb_ly_jsxx2016 WHERE lsh='26000406' AND zt='撤消'")(0)))
        Ui.Close(f)
    End Sub

    <Fact>
    Public Sub OutpatientVisitIsRegisteredUploadedTriedAndWithdrawn()
        Dim f = Ui.Open("FrmLY_MZBX", "2026121400000407")
        Named(f, "txtSFZH").Text = "371302198505050077"
        Ui.Click(f, "btnRead")
        PickDiagnosis(f, "txtJBMC", "GXY", "I10")
        Ui.Click(f, "btnDJ")
        Assert.Equal("2026121400000407", Row("SELECT jzbh FROM 门诊收费记录表 WHERE ID=43")(0))
        Ui.Click(f, "btnMX")
        Assert.Equal("明细上报成功。", Named(f, "txtOut").Text)
        Ui.Click(f, "btnYJS")
        Said("医疗费合计:45.00")
        Ui.Click(f, "btnMXCX")
        Said("明细撤消成功")
        Ui.Click(f, "btnDJCX")
        Said("登记撤消成功")
        Ui.Close(f)
    End Sub

    <Fact>
    Public Sub OutpatientVisitIsSettledDeductedAndCancelled()
        Dim f = Ui.Open("FrmLY_MZBX", "2026121400000404")
        Assert.Equal(2, Ui.Ctl(Of DataGridView)(f, "dgvInfo").RowCount)
        Named(f, "txtSFZH").Text = "371312199002020044"
        Ui.Click(f, "btnRead")
        Ui.Ctl(Of CheckBox)(f, "chkZHZF").Checked = True
        Ui.Click(f, "btnJS")
        Said("医保费用结算成功")
        Assert.True(Ui.Printed())
        Assert.Equal("45.00|45.00|-1", String.Join("|", Row("SELECT c8,c9,c38 FROM yb_ly_jsxx2016 WHERE lsh='2026121400000404' AND zt='0'").Row.ItemArray))
        Named(f, "txtLSH").Text = "2026121400000404"
        Ui.Click(f, "btnGZKK")
        Said("帐户支出扣款结果")
        Dim paid = Row("SELECT c38,CardTrans FROM yb_ly_jsxx2016 WHERE lsh='2026121400000404' AND zt='0'")
        Assert.Equal("0", paid(0))
        Assert.Equal("000000004500", Mid(paid(1), 53, 12))                 ' the terminal's echo of the amount in fen
        Ui.Close(f)
        f = Ui.Open("FrmLY_MZBX", "2026121400000404")                    ' the refund after the program was opened again
        Ui.Messages.Clear()
        Ui.Click(f, "btnJSCX")
        Assert.Equal({"医保费用结算撤消成功。"}, Ui.Messages)
        Assert.StartsWith("000000", CStr(Row("SELECT CardTrans FROM yb_ly_jsxx2016 WHERE lsh='2026121400000404' AND zt='撤消'")(0)))
        Assert.Equal("", Row("SELECT ybjsh FROM 门诊收费记录表 WHERE ID=41")(0))
        Ui.Close(f)
    End Sub

    <Fact>
    Public Sub ProvincialPlatformVisitIsSettledPrintedDeductedAndCancelled()
        Dim f = Ui.Open("FrmLY_MZBX", "2026121400000408")
        Ui.Ctl(Of CheckBox)(f, "chkZSPT").Checked = True                  ' the centre knows the visit as YD2026121400000408
        Named(f, "txtSFZH").Text = "371302198808080088"
        Ui.Click(f, "btnRead")
        Ui.Ctl(Of CheckBox)(f, "chkZHZF").Checked = True
        Ui.Click(f, "btnJS")
        Said("医保费用结算成功")
        Assert.True(Ui.Printed())
        Named(f, "txtLSH").Text = "2026121400000408"
        Ui.Click(f, "btnGZKK")
        Assert.Equal("0", Row("SELECT c38 FROM yb_ly_jsxx2016 WHERE lsh='2026121400000408' AND zt='0'")(0))
        Ui.Key(f, "txtLSH", ChrW(13))
        Ui.Click(f, "btnJSCX")
        Said("结算撤消成功")
        Assert.DoesNotContain(Ui.Messages, Function(m) m.Contains("结算信息"))
        Assert.StartsWith("000000", CStr(Row("SELECT CardTrans FROM yb_ly_jsxx2016 WHERE lsh='2026121400000408' AND zt='撤消'")(0)))
        Ui.Close(f)
    End Sub

    <Fact>
    Public Sub SettlementsAreFilteredByRegionAndCategoryAndCopied()
        Dim f = Ui.Open("FrmLY_JSCX")
        Ui.Ctl(Of DateTimePicker)(f, "dtpBegin").Value = #11/15/2026#
        Ui.Ctl(Of DateTimePicker)(f, "dtpEnd").Value = #11/15/2026 11:59:59 PM#
        Dim g = Ui.Ctl(Of DataGridView)(f, "dgvInfo"), qh = Ui.Ctl(Of ComboBox)(f, "cboQH"), yllb = Ui.Ctl(Of ComboBox)(f, "cboYLLB")
        ' Region alone, category alone, both: the matching settlements, then the totals row.
        For Each c In {("371302", "全部", 2, 130D), ("全部", "21", 2, 300D), ("371302", "21", 1, 100D)}
            qh.SelectedIndex = qh.FindString(c.Item1)
            yllb.SelectedIndex = yllb.FindString(c.Item2)
            Ui.Click(f, "btnFind")
            Assert.Equal(c.Item3 + 1, g.RowCount)
            Assert.Equal(c.Item4, CDec(g.Item("总医疗费用", c.Item3).Value))
        Next
        Ui.Click(f, "btnDC")
        Dim copied = Clipboard.GetText().Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
        Assert.Equal(2, copied.Length)
        Assert.Contains("26000412", copied(0))
        Assert.Contains("合计：", copied(1))
        Ui.Close(f)
    End Sub

    <Fact>
    Public Sub SettlementsAreListedQueriedAtTheCentreAndDeleted()
        Dim f = Ui.Open("FrmLY_JSCX")
        Ui.Ctl(Of DateTimePicker)(f, "dtpBegin").Value = #12/1/2026#
        Ui.Ctl(Of DateTimePicker)(f, "dtpEnd").Value = #12/1/2026 11:59:59 PM#
        Ui.Click(f, "btnFind")
        Dim g = Ui.Ctl(Of DataGridView)(f, "dgvInfo")
        Assert.Equal(2, g.RowCount)
        Assert.Equal(60D, CDec(g.Item("总医疗费用", 1).Value))
        ' The centre's tabs, on what it stores (Linyi.sql): reconciliation, totals, lines, lock state,
        ' approval report and read-back, notices, settlement, audit deductions, items refused.
        Ui.Ctl(Of DateTimePicker)(f, "dtpBegin_hz").Value = #11/1/2026#
        Named(f, "txtYWZQH").Text = "202612"
        Named(f, "txtLSH_mx").Text = "26000105"
        Named(f, "txtGRBH_dy").Text = "371302000105"
        PickDiagnosis(f, "txtJBMC", "GXY", "I10")
        Ui.Ctl(Of ComboBox)(f, "cboSPLB").SelectedIndex = 0
        Named(f, "txtLSH_js").Text = "26000105"
        Named(f, "txtDJH_js").Text = "JS20261130001"
        Ui.Ctl(Of DateTimePicker)(f, "dtpRQ_kk").Value = #12/1/2026#
        ' Each result grid is sorted, as a header click does, before the next query.
        For Each b In {"btnXXDZ dgvDZ", "btnHZCX_hz dgvHZ", "btnCX_tz dgvTZ", "btnCX_js dgvJS", "btnFind_kk dgvKK", "btnKKMX dgvJS", "btnFind_wtg dgvWTG",
                       "btnYLFCX", "btnCX_mx", "btnCX_dy", "btnSPSB", "btnSP_dy"}
            Ui.Click(f, b.Split(" "c)(0))
            If Not b.Contains(" ") Then Continue For
            Dim result = Ui.Ctl(Of DataGridView)(f, b.Split(" "c)(1))
            Assert.True(result.RowCount >= 5, b)
            result.Sort(result.Columns(0), System.ComponentModel.ListSortDirection.Descending)
        Next
        Assert.DoesNotContain(Ui.Messages, Function(m) m.Contains("失败"))
        Said("病种编码：I10")
        g.CurrentCell = g.Rows(0).Cells(0)
        Ui.Click(f, "tsmDel")
        Assert.Equal("撤消", Row("SELECT zt FROM yb_ly_jsxx2016 WHERE ID=401")(0))
        Ui.Click(f, "btnQT")
        Said("签退成功")
        Ui.Close(f)
    End Sub
End Class
