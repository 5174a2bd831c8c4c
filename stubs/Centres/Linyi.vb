' Stand-in for the Linyi social insurance centre: answers the requests that the vendor's interface DLL
' (stubs/LySiDll) passes on, "code^hospital^operator^fields^" with "|"-separated fields, for the codes the
' FrmLY_* forms send. The answer is "0^成功^data" (fields "|"-separated, records "$"-separated) or, on a
' refusal, "-1^message^". Persons, catalogue, notices and audit deductions come from Linyi.sql; the card in
' the reader and the settlement rule from Centres.conf (LinyiCard, LinyiDeductible, LinyiRatio).
Module Linyi

    Private Function Amt(v As Object) As String
        Return Math.Round(CDbl(If(v, 0)), 2).ToString("0.00", Inv)
    End Function

    Public Function Answer(request As HttpListenerRequest, body As String) As String
        Dim p = (body & "^^^").Split("^"c)
        Dim f = (p(3) & New String("|"c, 40)).Split("|"c)
        Try
            Return "0^成功^" & Handle(p(0), p(1), p(2), f)
        Catch ex As Refusal
            Return "-1^" & ex.Message & "^"
        End Try
    End Function

    Private Function Person(grbh As String) As Dictionary(Of String, Object)
        Dim rows = Db.Rows("SELECT * FROM ly_person WHERE grbh=@p0", grbh)
        Need(rows.Count > 0, "无此参保人员:" & grbh)
        Return rows(0)
    End Function

    ''' <summary>The open admission (or outpatient visit) of this serial number.</summary>
    Private Function Visit(lsh As String) As Dictionary(Of String, Object)
        Dim rows = Db.Rows("SELECT * FROM ly_visit WHERE lsh=@p0 AND zt='0'", lsh)
        Need(rows.Count > 0, "无此流水号的有效登记:" & lsh)
        Return rows(0)
    End Function

    Private Function PersonData(rows As List(Of Dictionary(Of String, Object)), key As String) As String
        Need(rows.Count > 0, "无此参保人员:" & key)
        Dim r = rows(0)
        Return String.Join("|", r("grbh"), "", r("sfzh"), r("xm"), r("xb"), "01", r("csrq"), r("dwmc"), r("kh"), r("rylb"), "1",
                           r("fs"), "", "", r("tcqh"), "", "", "", Amt(r("zhye")))
    End Function

    Private Function Handle(code As String, yybm As String, czy As String, f As String()) As String
        If code = "9100" Then
            Dim qdh = "QD" & Db.NextNo("ly_qdh").ToString("000000")
            Db.Exec("INSERT OR REPLACE INTO ly_sign VALUES(@p0,@p1,@p2,@p3)", yybm, czy, qdh, Now.ToString("yyyyMMddHHmmss"))
            Return qdh
        End If
        Need(Db.Scalar("SELECT qdh FROM ly_sign WHERE yybm=@p0 AND czy=@p1", yybm, czy) IsNot Nothing, "操作员未签到")
        Select Case code
            Case "9110"
                Db.Exec("DELETE FROM ly_sign WHERE yybm=@p0 AND czy=@p1", yybm, czy)
                Return ""
            Case "2100"
                Dim card = Program.Conf("LinyiCard")
                Need(card <> "", "读卡器中无卡")
                Return PersonData(Db.Rows("SELECT * FROM ly_person WHERE kh=@p0", card), card)
            Case "1400"
                Return PersonData(Db.Rows("SELECT * FROM ly_person WHERE (grbh=@p0 AND @p0<>'') OR (sfzh=@p1 AND @p1<>'')", f(0), f(1)), f(0) & f(1))
            Case "1500"
                Dim r = Person(f(0))
                Return String.Join("|", r("fs"), r("grbh"), r("xm"), f(2))
            Case "2210", "2211"
                Dim r = Person(f(13))
                Dim open = Db.Scalar("SELECT lsh FROM ly_visit WHERE (lsh=@p0 OR grbh=@p1) AND zt='0'", f(0), r("grbh"))
                Need(open Is Nothing, "已有未结算的登记:" & CStr(open))
                Dim djh = "DJ" & Db.NextNo("ly_djh").ToString("000000")
                Db.Exec("INSERT INTO ly_visit VALUES(@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10,@p11,'0')",
                        f(0), djh, r("grbh"), f(1), f(2), f(3), f(4), f(5), f(6), f(7), f(8), czy)
                Return djh & "|" & f(0)
            Case "2230"
                Dim v = Visit(f(0))
                Db.Exec("UPDATE ly_visit SET ks=@p1,cwh=@p2,ysdm=@p3,ysxm=@p4,jbbm=@p5,jbmc=@p6 WHERE lsh=@p0 AND zt='0'", f(0), f(1), f(2), f(3), f(4), f(6), f(7))
                Return CStr(v("djh"))
            Case "2240"
                Dim v = Visit(f(0))
                Db.Exec("UPDATE ly_visit SET zt='C' WHERE lsh=@p0 AND zt='0'", f(0))
                Db.Exec("DELETE FROM ly_line WHERE lsh=@p0", f(0))
                Return CStr(v("djh"))
            Case "2310"
                Visit(f(0))
                Need(CLng(Db.Scalar("SELECT COUNT(*) FROM ly_line WHERE lsh=@p0 AND cfid=@p1", f(0), f(3))) = 0, "明细已上传:" & f(3))
                ' A code not in the catalogue is paid by the person in full.
                Dim c = Db.Rows("SELECT * FROM ly_catalog WHERE ybdm=@p0", f(6))
                Dim je = Val(f(10)), zfbl = If(c.Count > 0, CDbl(c(0)("zfbl")), 1.0)
                Dim zfje = Math.Round(je * zfbl, 2), jylsh = "MX" & Db.NextNo("ly_mx").ToString("0000000")
                Db.Exec("INSERT INTO ly_line VALUES(@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10)", f(0), f(3), jylsh, f(1), f(4), f(5), f(6), f(7), je, je - zfje, zfje)
                Return String.Join("|", f(3), Amt(je - zfje), Amt(zfje), jylsh, zfbl.ToString(Inv), f(6),
                                   If(c.Count > 0, c(0)("fylb"), ""), Amt(je), If(c.Count > 0, "1", "0"), f(0))
            Case "2320"
                Visit(f(0))
                Dim n = Db.Exec("DELETE FROM ly_line WHERE lsh=@p0 AND (@p1='' OR cfid=@p1)", f(0), f(1))
                Need(n > 0, "无已上传的明细:" & f(0))
                Return n.ToString()
            Case "2420", "2410", "2411"
                Return Settle(f, code <> "2420")
            Case "2430", "2431"
                Dim s = Db.Rows("SELECT * FROM ly_settle WHERE lsh=@p0 AND zt='0'", f(0))
                Need(s.Count > 0, "无此流水号的结算信息:" & f(0))
                Db.Exec("UPDATE ly_settle SET zt='C' WHERE jsh=@p0", s(0)("jsh"))
                Db.Exec("UPDATE ly_person SET zhye=zhye+@p1 WHERE grbh=@p0", s(0)("grbh"), s(0)("zh"))
                Db.Exec("UPDATE ly_visit SET zt='0' WHERE lsh=@p0 AND zt='1'", f(0))
                Return s(0)("jsh") & "|" & Amt(s(0)("zh"))
            Case "1101"
                Dim s = Db.Rows("SELECT * FROM ly_settle WHERE lsh=@p0 AND jsh=@p1", f(0), f(1))
                Need(s.Count > 0, "无此结算信息")
                Dim r = s(0)
                Return String.Join("|", {Amt(r("je")), r("lsh"), r("jsh"), r("grbh"), r("yllb"), r("rq"), r("jylsh"), Amt(r("zlje")), Amt(r("zfje")),
                                   "0.00", Amt(r("zh")), Amt(r("tc")), Amt(r("xj"))}.Concat(Enumerable.Repeat("0.00", 12)).Concat({r("zt")}))
            Case "1100", "1110", "1120"
                ' Totals of the valid settlements, between two times (1100, 1110) or all (1120).
                Dim t = Db.Rows("SELECT COUNT(*) n, TOTAL(je) je, TOTAL(zlje) zlje, TOTAL(zfje) zfje, TOTAL(tc) tc, TOTAL(zh) zh, TOTAL(xj) xj, " &
                                "TOTAL(CASE WHEN yllb LIKE '1%' THEN tc END) mz FROM ly_settle WHERE zt='0' AND (@p2 OR rq BETWEEN @p0 AND @p1)",
                                f(0), f(1), code = "1120")(0)
                Dim z = "0.00"
                If code = "1100" Then Return String.Join("|", t("n"), Amt(t("je")), Amt(t("zlje")), Amt(t("zfje")), Amt(t("tc")), Amt(t("zh")), Amt(t("xj")))
                If code = "1110" Then Return String.Join("|", Amt(t("je")), Amt(t("zh")), Amt(t("xj")), Amt(t("tc")), z, z, z, z, z, z, z, Amt(t("mz")), Amt(t("tc") - t("mz")))
                Dim same = Math.Abs(Val(f(0)) - CDbl(t("je"))) < 0.005
                Return String.Join("|", If(same, "对帐一致", "对帐不一致,中心医疗费总额" & Amt(t("je"))), Amt(t("je")), Amt(t("zh")), Amt(t("xj")), Amt(t("tc")), z, z, z, z)
            Case "1200"
                Dim rows = Db.Rows("SELECT * FROM ly_line WHERE lsh=@p0 ORDER BY rowid", f(0))
                Need(rows.Count > 0, "无此流水号的明细:" & f(0))
                Return String.Join("$", rows.Select(Function(r) String.Join("|", r("cfid"), r("jylsh"), r("bm"), r("ybdm"), r("mc"), Amt(r("je")), Amt(r("zlje")), Amt(r("zfje")))))
            Case "1600"
                Dim rows = Db.Rows("SELECT * FROM ly_approval WHERE grbh=@p0 AND splb=@p1 ORDER BY rowid DESC", f(0), f(1))
                Need(rows.Count > 0, "无此人员的审批信息")
                Dim r = rows(0)
                Return String.Join("|", "1", r("spbh"), r("grbh"), r("splb"), r("yybh"), r("yymc"), "", r("jbbm"), r("jbmc"), "", "", r("ksrq"), r("zzrq"))
            Case "3110"
                Person(f(0))
                Dim spbh = "SP" & Db.NextNo("ly_sp").ToString("000000")
                Db.Exec("INSERT INTO ly_approval VALUES(@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8)", spbh, f(0), Left(f(1), 2), Mid(f(1), 3), f(2), f(10), f(11), f(6), f(7))
                Return spbh
            Case "8106"
                Dim rows = Db.Rows("SELECT * FROM ly_notice WHERE zzrq >= @p0 ORDER BY tzbh", Left(f(0), 8))
                Need(rows.Count > 0, "无通知消息")
                Return String.Join("$", rows.Select(Function(r) String.Join("|", r("tzbh"), r("zt"), r("nr"), r("fbjg"), r("ksrq"), r("zzrq"))))
            Case "8120"
                Dim rows = Db.Rows("SELECT lx, TOTAL(je) je, GROUP_CONCAT(yy) yy FROM ly_audit WHERE rq LIKE @p0 || '%' GROUP BY lx", f(0))
                Need(rows.Count > 0, "本月无审核扣款:" & f(0))
                Return String.Join("|", rows(0)("lx"), f(0), Amt(rows(0)("je")), rows(0)("yy"), yybm)
            Case "8121"
                Dim rows = Db.Rows("SELECT * FROM ly_audit WHERE lsh=@p0 AND jsh=@p1", f(0), f(1))
                Need(rows.Count > 0, "无审核扣款明细")
                Dim r = rows(0)
                Return String.Join("|", r("cfid"), r("bm"), r("rq"), r("lx"), Amt(r("je")), r("yy"))
            Case "8130"
                ' Items the hospital uploaded under a code that is not in the centre's catalogue.
                Dim rows = Db.Rows("SELECT DISTINCT l.ybdm, l.bm, l.mc, l.xmlb FROM ly_line l LEFT JOIN ly_catalog c ON c.ybdm=l.ybdm WHERE c.ybdm IS NULL")
                Need(rows.Count > 0, "无未通过的项目")
                Return String.Join("$", rows.Select(Function(r) String.Join("|", yybm, r("ybdm"), "", r("bm"), r("mc"), r("xmlb"))))
        End Select
        Throw New Refusal("不支持的交易:" & code)
    End Function

    ''' <summary>
    ''' Trial (final False) or settlement of the open visit from its uploaded lines: the fund pays LinyiRatio
    ''' of the covered amount above LinyiDeductible; of the rest the account pays first, up to its balance,
    ''' when field 8 asks for it; cash pays what is left. The answer has the 39 fields the forms store.
    ''' </summary>
    Private Function Settle(f As String(), final As Boolean) As String
        Dim v = Visit(f(0)), p = Person(CStr(v("grbh")))
        Dim l = Db.Rows("SELECT COUNT(*) n, TOTAL(je) je, TOTAL(zlje) zl, TOTAL(zfje) zf FROM ly_line WHERE lsh=@p0", f(0))(0)
        Need(CLng(l("n")) > 0, "没有上传的明细，不能结算")
        Dim je = CDbl(l("je")), zl = CDbl(l("zl"))
        Dim qf = Math.Min(zl, Val(Program.Conf("LinyiDeductible")))
        Dim tc = Math.Round((zl - qf) * Val(Program.Conf("LinyiRatio")), 2)
        Dim zh = If(f(8) = "1", Math.Min(CDbl(p("zhye")), je - tc), 0)
        Dim xj = je - tc - zh, rq = Now.ToString("yyyyMMddHHmmss"), jsh = "", jylsh = ""
        If final Then
            jsh = "JS" & Now.ToString("yyyyMMdd") & Db.NextNo("ly_jsh").ToString("000")
            jylsh = Db.NextNo("ly_jylsh").ToString("000000000")
            Db.Exec("INSERT INTO ly_settle VALUES(@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10,@p11,'0')", jsh, jylsh, f(0), p("grbh"), v("yllb"), rq, je, zl, l("zf"), tc, zh, xj)
            Db.Exec("UPDATE ly_person SET zhye=zhye-@p1 WHERE grbh=@p0", p("grbh"), zh)
            Db.Exec("UPDATE ly_visit SET zt='1' WHERE lsh=@p0 AND zt='0'", f(0))
        End If
        Dim days = 0
        If Not CStr(v("yllb")).StartsWith("1") Then
            days = Math.Max(1, (Date.ParseExact(Left(f(4), 8), "yyyyMMdd", Inv) - Date.ParseExact(Left(CStr(v("ryrq")), 8), "yyyyMMdd", Inv)).Days)
        End If
        Dim z = "0.00"
        Return String.Join("|", "1", p("grbh"), p("xm"), jsh, v("yllb"), rq, jylsh, Amt(je), Amt(zh), Amt(tc), z, z, z, Amt(xj),
                           Amt(l("zf")), Amt(je - tc), Amt(zl - tc), Amt(qf), Amt(zl), Amt(zl - qf - tc), z, z, z, Amt(zl), days,
                           z, z, z, z, z, z, z, z, jsh, Amt(CDbl(p("zhye")) - zh), p("tcqh"), p("rylb"), If(zh > 0, "-1", "0"), f(0))
    End Function
End Module
