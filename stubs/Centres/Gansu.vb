' Stand-in for the Gansu rural cooperative scheme's centre: its Data_Update web service (SOAP 1.1, namespace
' http://Data_Update.sjpt) as the gsNh client calls it. Execute_Sql and Update_Data_String carry a procedure
' name (in0), its parameters (in1) joined by the separator (in2); the reply (out) is ";"-separated with the
' status first (0 done, other refused with a message), lists inside split by "/" or "//".
Module Gansu
    Private ReadOnly Ns As XNamespace = "http://Data_Update.sjpt"

    Public Function Answer(request As HttpListenerRequest, body As String) As String
        Dim op = Soap.BodyElement(body)
        Dim sep = Soap.Arg(op, "in2")
        Dim p = Soap.Arg(op, "in1").Split({If(sep = "", "&", sep)}, StringSplitOptions.None)
        Dim reply = Run(op.Name.LocalName & "." & Soap.Arg(op, "in0"), p)
        Return Soap.Envelope(New XElement(Ns + (op.Name.LocalName & "Response"), New XElement(Ns + "out", reply)))
    End Function

    Private Function Run(proc As String, p As String()) As String
        Dim m, n As Dictionary(Of String, Object)
        Select Case proc
            Case "Update_Data_String.PROC_CHECK_USER"     ' code & password
                Dim u = Row("SELECT * FROM gs_users WHERE code=@p0 AND pass=@p1", p(0), Second(p))
                If u Is Nothing Then Return "1;用户名或密码错误"
                Return Done(u, "user_id", "code", "role", "user_name", "dep_id", "dep_code", "dep_name", "dep_area", "dep_type", "dep_level", "area_code")
            Case "Execute_Sql.Get_Member"                 ' region & card number: serial/sex/name of each member
                If Family(p(0), Second(p)) Is Nothing Then Return "1;医疗证号不存在：" & Second(p)
                Return "0;" & String.Join(";", Db.Rows("SELECT * FROM gs_members WHERE ylzh=@p0 ORDER BY grxh", Second(p)).Select(Function(r) r("grxh") & "/" & r("sex") & "/" & r("name")))
            Case "Execute_Sql.Get_New_Ylzh", "Execute_Sql.Check_Ylzh_Bulsh"   ' region & old card number or card string
                Dim f = Row("SELECT ylzh FROM gs_families WHERE " & If(proc.EndsWith("Ylzh"), "old_ylzh", "card") & "=@p0 AND region LIKE @p1", Second(p), RegionPattern(p(0)))
                Return If(f Is Nothing, "1;未找到该医疗证：" & Second(p), "0;" & f("ylzh"))
            Case "Execute_Sql.Find_New_Ylzh"              ' region & hospital & inpatient number
                n = Row("SELECT ylzh FROM gs_notices WHERE dep_id=@p0 AND zyh=@p1 AND state<>'9' ORDER BY rowid DESC", Second(p), p(2))
                Return If(n Is Nothing, "1;未找到该住院号的入院登记", "0;" & n("ylzh"))
            Case "Execute_Sql.PROC_DIAGNOSIS_CHECK"       ' diagnosis code
                Dim d = Db.Scalar("SELECT name FROM gs_diagnoses WHERE code=@p0", p(0))
                Return If(d Is Nothing, "1;疾病编码不在疾病库中：" & p(0), "0;" & d)
            Case "Update_Data_String.PROC_ZYBZ_NOTICE_CHECK"   ' region & card & serial & hospital
                If Member(p(0), Second(p), p(2)) Is Nothing Then Return "4;未找到该参合人员"
                n = Row("SELECT n.*, u.dep_name FROM gs_notices n LEFT JOIN gs_users u ON u.dep_id=n.dep_id WHERE ylzh=@p0 AND grxh=@p1 AND state='0'", Second(p), p(2))
                If n Is Nothing Then Return "0;可以办理"
                Return If(n("dep_id") = p(3), "1;已在本院入院登记：" & n("jzbh"), "2;已在" & n("dep_name") & "入院登记：" & n("jzbh"))
            Case "Update_Data_String.PROC_ZYH_CHECK"      ' hospital & inpatient number
                n = Row("SELECT jzbh FROM gs_notices WHERE dep_id=@p0 AND zyh=@p1 AND state='0'", p(0), Second(p))
                Return If(n Is Nothing, "0;住院号可用", "1;住院号已登记：" & n("jzbh"))
            Case "Execute_Sql.Get_Member_Information"     ' region & card & serial: outpatient view
                m = Member(p(0), Second(p), p(2))
                If m Is Nothing Then Return "1;未找到该参合人员"
                Return "0;" & Fields(m("name"), m("sfzh"), m("sex"), Age(m("birth")), m("address"), m("nation"), Money(m("balance")), LastPaid(m),
                                     Money(Cfg("GansuCap") - Cum(m, True, "")), Money(Cum(m, True, "mz")), Money(Cum(m, False, "mz")), m("birth"))
            Case "Execute_Sql.Get_Member_Information_Rydj"   ' region & card & serial: admission view
                m = Member(p(0), Second(p), p(2))
                If m Is Nothing Then Return "1;未找到该参合人员"
                Dim last = Db.Scalar("SELECT MAX(rydate) FROM gs_notices WHERE ylzh=@p0 AND grxh=@p1 AND state<>'9'", m("ylzh"), m("grxh"))
                Return "0;" & Fields(m("ylzh"), m("grxh"), m("name"), m("sex"), If(m("sex") = "男", "1", "2"), m("sfzh"), Age(m("birth")), m("address"), last, m("nature"))
            Case "Execute_Sql.Get_Member_Zy_Information"  ' region & card & serial & hospital: the member's open stay here
                m = Member(p(0), Second(p), p(2))
                If m Is Nothing Then Return "1;未找到该参合人员"
                n = Row("SELECT * FROM gs_notices WHERE ylzh=@p0 AND grxh=@p1 AND dep_id=@p2 AND state='0'", m("ylzh"), m("grxh"), p(3))
                If n Is Nothing Then Return "1;该人员在本院没有入院登记"
                Dim c = Calc(Lines(n("jzbh")))
                Return "0;" & Fields(m("name"), m("sex"), n("jzbh"), m("sfzh"), Age(m("birth")), m("ylzh"), m("address"), n("jzlx"), n("rydate"), n("ks"), n("lyzt"),
                                     m("jtbh"), m("ylzh") & m("grxh"), Money(c("总")), Money(c("合理")), n("jbbm"), Money(c("自费")), "", m("join_date"),
                                     Money(Cum(m, False, "")), Money(Cum(m, True, "")), DiagName(n("jbbm")), LastPaid(m), m("birth"), m("nature"))
            Case "Execute_Sql.Get_S301_06", "Execute_Sql.Get_S301_06_Zy"   ' region: compensation types code/name
                Return "0;" & String.Join(";", Db.Rows("SELECT * FROM gs_types WHERE kind=@p0 ORDER BY code", If(proc.EndsWith("Zy"), "zy", "mz")).Select(Function(r) r("code") & "/" & r("name")))
            Case "Update_Data_String.PROC_NEW_NOTICE"
                ' area & region & card & serial & name & sex code & id number & age & diagnosis & inpatient number & visit type &
                ' admission date & hospital & arrival state & department & phone
                m = Member(p(1), p(2), p(3))
                If m Is Nothing Then Return "1;未找到该参合人员"
                If DiagName(p(8)) = "" Then Return "1;疾病编码不在疾病库中：" & p(8)
                n = Row("SELECT jzbh FROM gs_notices WHERE ylzh=@p0 AND grxh=@p1 AND state='0'", p(2), p(3))
                If n IsNot Nothing Then Return "1;该人员已有入院登记：" & n("jzbh")
                If Row("SELECT jzbh FROM gs_notices WHERE dep_id=@p0 AND zyh=@p1 AND state='0'", p(12), p(9)) IsNot Nothing Then Return "1;住院号重复：" & p(9)
                Dim jzbh = Left(p(1), 6) & Db.NextNo("gs_notice").ToString("000000")
                Db.Exec("INSERT INTO gs_notices(jzbh,region,ylzh,grxh,jbbm,zyh,jzlx,rydate,dep_id,lyzt,ks,tel) VALUES(@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10,@p11)",
                        jzbh, p(1), p(2), p(3), p(8), p(9), p(10), p(11), p(12), p(13), p(14), p(15))
                Return "0;" & jzbh
            Case "Update_Data_String.PROC_UPDATE_NOTICE"  ' region & notice & diagnosis & inpatient number & visit type & arrival state & department & date & phone
                If Open(Second(p)) Is Nothing Then Return "1;没有该入院登记或已结算：" & Second(p)
                If DiagName(p(2)) = "" Then Return "1;疾病编码不在疾病库中：" & p(2)
                Db.Exec("UPDATE gs_notices SET jbbm=@p1,zyh=@p2,jzlx=@p3,lyzt=@p4,ks=@p5,rydate=@p6,tel=@p7 WHERE jzbh=@p0", Second(p), p(2), p(3), p(4), p(5), p(6), p(7), p(8))
                Return "0;修改成功"
            Case "Update_Data_String.PROC_DELETE_NOTICE"  ' region & notice
                If Open(Second(p)) Is Nothing Then Return "1;没有该入院登记或已结算：" & Second(p)
                Db.Exec("DELETE FROM gs_lines WHERE owner=@p0", Second(p))
                Db.Exec("DELETE FROM gs_notices WHERE jzbh=@p0", Second(p))
                Return "0;删除成功"
            Case "Update_Data_String.Save_Row"
                ' notice & area & region & codes & quantities & prices & flags & ids (lists joined by ";") & user & hospital & user name & level
                If Open(p(0)) Is Nothing Then Return "1;没有该入院登记或已结算：" & p(0)
                Dim ids = p(7).Split(";"c), codes = p(3).Split(";"c), qty = p(4).Split(";"c), price = p(5).Split(";"c)
                Dim dup = ids.FirstOrDefault(Function(i) Db.Scalar("SELECT id FROM gs_lines WHERE owner=@p0 AND id=@p1", p(0), i) IsNot Nothing)
                If dup IsNot Nothing Then Return "1;明细已上传：" & dup
                Dim batch = Db.NextNo("gs_batch").ToString()
                For i = 0 To ids.Length - 1
                    Db.Exec("INSERT INTO gs_lines VALUES(@p0,@p1,@p2,@p3,@p4,@p5,@p6)", p(0), ids(i), codes(i), Num(qty(i)), Num(price(i)), batch, p(8))
                Next
                Dim c = Calc(Lines(p(0)))
                Return "0;" & Fields(batch, Money(c("总")), Money(c("合理")), Money(c("自费")))
            Case "Update_Data_String.PROC_DELETE_PRICE_LIST"   ' region & notice & NULL & NULL
                If Open(Second(p)) Is Nothing Then Return "1;没有该入院登记或已结算：" & Second(p)
                Return "0;" & Db.Exec("DELETE FROM gs_lines WHERE owner=@p0", Second(p))
            Case "Update_Data_String.PROC_DELETE_PRICE_LIST_PER"   ' region & notice & line id
                If Open(Second(p)) Is Nothing Then Return "1;没有该入院登记或已结算：" & Second(p)
                Return If(Db.Exec("DELETE FROM gs_lines WHERE owner=@p0 AND id=@p1", Second(p), p(2)) = 0, "1;该明细未上传：" & p(2), "0;1")
            Case "Update_Data_String.PROC_CALE_PRICE_LIST"
                ' 0 region 1 card 2 serial 3 hospital 4 diagnosis 5 type 6 level 8 date 9 user 10 flag (1 trial, 2 settle)
                ' 11 codes 12 quantities 13 prices 15 department 16 doctor 18 total of the trial 24 user name 25 hospital name
                m = Member(p(0), Second(p), p(2))
                If m Is Nothing Then Return "1;未找到该参合人员"
                If DiagName(p(4)) = "" Then Return "1;疾病编码不在疾病库中：" & p(4)
                If TypeName("mz", p(5)) = "" Then Return "1;请选择门诊补偿类别"
                Dim qty = p(12).Split(";"c), price = p(13).Split(";"c)
                Dim ls = p(11).Split(";"c).Select(Function(code, i) (code, Num(qty(i)), Num(price(i)))).ToList()
                Dim c = Calc(ls), ratio = Cfg("GansuMzRatio")
                Dim comp = Math.Min(Math.Round(c("合理") * ratio, 2), Cfg("GansuMzCap"))
                If p(10) = "1" Then
                    Return "0;" & Fields(Money(c("总")), Money(c("自费")), Money(c("合理")), "0.00", Money(comp), Money(comp), "0.00",
                                         Money(c("西药") * ratio), Money(c("中草药") * ratio), Money(c("中成药") * ratio))
                End If
                If Num(p(18)) <> c("总") Then Return "1;费用与试算不符，请重新试算"
                Dim jsh = "MZ" & Db.NextNo("gs_settle").ToString("00000000")
                For i = 0 To ls.Count - 1
                    Db.Exec("INSERT INTO gs_lines VALUES(@p0,@p1,@p2,@p3,@p4,'',@p5)", jsh, i + 1, ls(i).code, ls(i).Item2, ls(i).Item3, p(9))
                Next
                Settle(jsh, "mz", "", m, p(3), p(25), p(6), p(4), p(5), p(15), p(16), p(8), c, comp, comp, 0, ratio, p(24))
                Return "0;" & jsh
            Case "Update_Data_String.MZCZ"                ' region & settlement
                If Db.Exec("UPDATE gs_settles SET state='1' WHERE jsh=@p0 AND kind='mz' AND state='0'", Second(p)) = 0 Then Return "1;无此结算或已冲正：" & Second(p)
                Return "0;冲正成功"
            Case "Execute_Sql.Print_Mz_New"               ' region & settlement
                Dim s = Row("SELECT * FROM gs_settles s JOIN gs_members m USING(ylzh,grxh) JOIN gs_families f USING(ylzh) WHERE jsh=@p0 AND kind='mz' AND state='0'", Second(p))
                If s Is Nothing Then Return "1;无此结算或已冲正：" & Second(p)
                Return "0;" & Fields(s("jsh"), s("name"), s("sex"), s("birth"), s("ylzh"), s("address"), Db.Scalar("SELECT COUNT(*) FROM gs_members WHERE ylzh=@p0", s("ylzh")),
                                     Money(Cum(s, False, "mz")), Money(Cum(s, True, "mz")), s("visit"), s("dep_name"), s("ks"), DiagName(s("jbbm")), Money(s("total")),
                                     Money(s("reasonable")), Money(s("self")), Money(s("comp")), Money(s("total") - s("comp")),
                                     CDec(If(s("total") = 0, 0, s("comp") / s("total"))).ToString("0.00%", Inv), s("paid"), s("user_name"))
            Case "Update_Data_String.getShisuanResult"
                ' 0 notice 1 area 2 region 3 family 4 serial 5 hospital 6 admission diagnosis 7 admission date 8 type 9 level 10 age
                ' 11 visit type 12 discharge date 13 discharge diagnosis 14 admission department 15 discharge department 16 mid-stay 1 / final 2
                n = Open(p(0))
                If n Is Nothing Then Return "1;没有该入院登记或已结算：" & p(0)
                m = Member(p(2), n("ylzh"), n("grxh"))
                If m Is Nothing OrElse m("grxh") <> p(4) OrElse m("jtbh") <> p(3) Then Return "1;入院登记与参合人员不符"
                If DiagName(p(13)) = "" Then Return "1;疾病编码不在疾病库中：" & p(13)
                If TypeName("zy", p(8)) = "" Then Return "1;请选择住院补偿类别"
                Dim z = ZyCalc(p(0))
                Return "0;" & Fields(Money(z("总")), Money(z("自费")), Money(z("合理")), Money(z("实补")), Money(z("核算")), Money(z("起付")),
                                     z("比例").ToString("0.00", Inv), Money(z("大病")), Money(z("实补") + z("大病")))
            Case "Update_Data_String.shoufei"
                ' 0 region 1 notice 2 discharge date 3 level 4 department 5 doctor 6 discharge state 8 total 11 type
                ' 13 hospital 14 user name 16 patient 17 mid-stay/final 21 diagnosis
                n = Open(Second(p))
                If n Is Nothing Then Return "1;没有该入院登记或已结算：" & Second(p)
                If DiagName(p(21)) = "" Then Return "1;疾病编码不在疾病库中：" & p(21)
                Dim z = ZyCalc(Second(p))
                If Num(p(8)) <> z("总") Then Return "1;费用与试算不符，请重新试算"
                Dim jsh = "ZY" & Db.NextNo("gs_settle").ToString("00000000")
                Settle(jsh, "zy", Second(p), Member(p(0), n("ylzh"), n("grxh")), p(13), Db.Scalar("SELECT dep_name FROM gs_users WHERE dep_id=@p0", p(13)), p(3),
                       p(21), p(11), p(4), p(5), p(2), z, z("核算"), z("实补"), z("起付"), z("比例"), p(14))
                Db.Exec("UPDATE gs_notices SET state='1' WHERE jzbh=@p0", Second(p))
                Return "0;" & jsh
            Case "Update_Data_String.Zycz"                ' region & notice & yes (keep the notice under a new number) / no
                Dim s = Row("SELECT jsh FROM gs_settles WHERE jzbh=@p0 AND kind='zy' AND state='0'", Second(p))
                If s Is Nothing Then Return "1;该登记没有有效的住院结算：" & Second(p)
                Db.Exec("UPDATE gs_settles SET state='1' WHERE jsh=@p0", s("jsh"))
                If p(2) <> "yes" Then
                    Db.Exec("UPDATE gs_notices SET state='9' WHERE jzbh=@p0", Second(p))
                    Return "0;冲正成功"
                End If
                Dim jzbh = Left(p(0), 6) & Db.NextNo("gs_notice").ToString("000000")
                Db.Exec("UPDATE gs_notices SET jzbh=@p1, state='0' WHERE jzbh=@p0", Second(p), jzbh)
                Db.Exec("UPDATE gs_lines SET owner=@p1 WHERE owner=@p0", Second(p), jzbh)
                Return "0;" & jzbh
            Case "Update_Data_String.sqlp"                ' region & notice & user name: delayed claim of the settled stay
                Dim s = Row("SELECT s.*, n.zyh, n.rydate FROM gs_settles s JOIN gs_notices n USING(jzbh) WHERE jzbh=@p0 AND kind='zy' AND s.state='0'", Second(p))
                If s Is Nothing Then Return "1;该登记没有有效的住院结算：" & Second(p)
                If Db.Scalar("SELECT no FROM gs_claims WHERE jzbh=@p0", Second(p)) IsNot Nothing Then Return "1;已申请过滞后理赔：" & Second(p)
                Dim no = "LP" & Db.NextNo("gs_claim").ToString("00000000"), at = Now.ToString("yyyy-MM-dd HH:mm:ss")
                Db.Exec("INSERT INTO gs_claims VALUES(@p0,@p1,@p2,@p3,@p4)", no, Second(p), s("big"), p(2), at)
                Dim stays = Db.Scalar("SELECT COUNT(*) FROM gs_settles WHERE ylzh=@p0 AND grxh=@p1 AND kind='zy' AND state='0'", s("ylzh"), s("grxh"))
                Return "0;" & String.Join("//", s("zyh"), stays, no, "sqlp", Left(s("paid"), 4), Left(p(0), 6), s("jzbh"), Money(s("big")),
                                          s("bcbm"), DiagName(s("jbbm")), Days(s("rydate"), s("visit")), Money(s("reasonable")), "滞后理赔", at)
            Case "Execute_Sql.Print_Zy_New"               ' region & notice
                Dim s = Row("SELECT s.*, n.zyh, n.rydate, n.tel, m.name, m.sex, m.sfzh, m.birth, m.nature, f.address FROM gs_settles s JOIN gs_notices n USING(jzbh) " &
                            "JOIN gs_members m ON m.ylzh=s.ylzh AND m.grxh=s.grxh JOIN gs_families f ON f.ylzh=s.ylzh WHERE jzbh=@p0 AND kind='zy' AND s.state='0'", Second(p))
                If s Is Nothing Then Return "1;该登记没有有效的住院结算：" & Second(p)
                Return "0;" & Fields(s("jsh"), s("dep_name"), s("paid"), s("name"), s("ylzh"), s("nature"),
                                     Db.Scalar("SELECT name FROM gs_members WHERE ylzh=@p0 ORDER BY grxh", s("ylzh")), s("sfzh"), s("ys"), s("sex"), s("address"),
                                     s("tel"), Age(s("birth")), s("dep_name"), s("dep_level"), s("zyh"), DiagName(s("jbbm")), TypeName("zy", s("bcbm")),
                                     s("rydate"), s("visit"), Days(s("rydate"), s("visit")), Money(s("total")), Money(s("deductible")), CDec(s("ratio")).ToString("0.00", Inv),
                                     Money(s("comp")), Capital(CDec(s("comp"))), Money(s("total") - s("comp")),
                                     Db.Scalar("SELECT COUNT(*) FROM gs_settles WHERE ylzh=@p0 AND grxh=@p1 AND kind='zy' AND state='0'", s("ylzh"), s("grxh")),
                                     Money(s("reasonable")), Money(Cum(s, True, "")))
        End Select
        Throw New ArgumentException("Gansu centre: no procedure " & proc)
    End Function

    ' ---- data ----
    Private Function Row(sql As String, ParamArray args As Object()) As Dictionary(Of String, Object)
        Return Db.Rows(sql, args).FirstOrDefault()
    End Function

    Private Function Second(p As String()) As String
        Return If(p.Length > 1, p(1), "")
    End Function

    ''' <summary>LIKE pattern of a region code: 620000 covers the province, 620100 the city, 620103 the county.</summary>
    Private Function RegionPattern(region As String) As String
        Return Left(region, 6).TrimEnd("0"c) & "%"
    End Function

    Private Function Family(region As String, ylzh As String) As Dictionary(Of String, Object)
        Return Row("SELECT * FROM gs_families WHERE ylzh=@p0 AND region LIKE @p1", ylzh, RegionPattern(region))
    End Function

    Private Function Member(region As String, ylzh As String, grxh As String) As Dictionary(Of String, Object)
        Return Row("SELECT * FROM gs_members JOIN gs_families USING(ylzh) WHERE ylzh=@p0 AND grxh=@p1 AND region LIKE @p2", ylzh, grxh, RegionPattern(region))
    End Function

    Private Function Open(jzbh As String) As Dictionary(Of String, Object)
        Return Row("SELECT * FROM gs_notices WHERE jzbh=@p0 AND state='0'", jzbh)
    End Function

    Private Function DiagName(code As Object) As String
        Return If(Db.Scalar("SELECT name FROM gs_diagnoses WHERE code=@p0", code), "").ToString()
    End Function

    Private Function TypeName(kind As String, code As Object) As String
        Return If(Db.Scalar("SELECT name FROM gs_types WHERE kind=@p0 AND code=@p1", kind, code), "").ToString()
    End Function

    ''' <summary>Compensation paid to the member (person) or the whole family this year, of one kind (mz, zy) or all ("").</summary>
    Private Function Cum(m As Dictionary(Of String, Object), person As Boolean, kind As String) As Decimal
        Return CDec(Db.Scalar("SELECT IFNULL(SUM(comp),0) FROM gs_settles WHERE ylzh=@p0 AND (grxh=@p1 OR @p2=0) AND (kind=@p3 OR @p3='') AND state='0' AND paid LIKE @p4",
                              m("ylzh"), m("grxh"), If(person, 1, 0), kind, Now.Year & "%"))
    End Function

    Private Function LastPaid(m As Dictionary(Of String, Object)) As String
        Return If(Db.Scalar("SELECT MAX(paid) FROM gs_settles WHERE ylzh=@p0 AND grxh=@p1 AND state='0'", m("ylzh"), m("grxh")), "").ToString()
    End Function

    Private Function Lines(owner As Object) As List(Of (code As String, qty As Decimal, price As Decimal))
        Return Db.Rows("SELECT * FROM gs_lines WHERE owner=@p0", owner).Select(Function(r) (CStr(r("code")), CDec(r("qty")), CDec(r("price")))).ToList()
    End Function

    ' ---- the rule ----
    ''' <summary>Totals of the lines: all (总), outside the catalogue (自费), inside it (合理) and inside it by kind (西药, 中成药, …).</summary>
    Private Function Calc(ls As IEnumerable(Of (code As String, qty As Decimal, price As Decimal))) As Dictionary(Of String, Decimal)
        Dim c As New Dictionary(Of String, Decimal) From {{"总", 0}, {"自费", 0}, {"合理", 0}, {"西药", 0}, {"中成药", 0}, {"中草药", 0}}
        For Each l In ls
            Dim amount = Math.Round(l.qty * l.price, 2), kind = CStr(Db.Scalar("SELECT kind FROM gs_items WHERE code=@p0", l.code))
            c("总") += amount
            c(If(kind Is Nothing, "自费", "合理")) += amount
            If kind IsNot Nothing Then c(kind) = If(c.ContainsKey(kind), c(kind), 0) + amount
        Next
        Return c
    End Function

    ''' <summary>Inpatient rule: (合理 − deductible) × ratio is worked out (核算); up to the cap it is paid (实补), the rest goes to the critical illness insurance (大病).</summary>
    Private Function ZyCalc(jzbh As String) As Dictionary(Of String, Decimal)
        Dim z = Calc(Lines(jzbh))
        z("起付") = Cfg("GansuZyDeductible") : z("比例") = Cfg("GansuZyRatio")
        z("核算") = Math.Round(Math.Max(0, z("合理") - z("起付")) * z("比例"), 2)
        z("实补") = Math.Min(z("核算"), Cfg("GansuCap"))
        z("大病") = z("核算") - z("实补")
        Return z
    End Function

    Private Sub Settle(jsh As String, kind As String, jzbh As String, m As Dictionary(Of String, Object), depId As String, depName As Object, level As String,
                       jbbm As String, bcbm As String, ks As String, ys As String, visit As String, c As Dictionary(Of String, Decimal),
                       computed As Decimal, comp As Decimal, deductible As Decimal, ratio As Decimal, user As String)
        Db.Exec("INSERT INTO gs_settles(jsh,kind,jzbh,ylzh,grxh,dep_id,dep_name,dep_level,jbbm,bcbm,ks,ys,visit,total,self,reasonable,computed,comp,deductible,ratio,big,user_name,paid) " &
                "VALUES(@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10,@p11,@p12,@p13,@p14,@p15,@p16,@p17,@p18,@p19,@p20,@p21,@p22)",
                jsh, kind, jzbh, m("ylzh"), m("grxh"), depId, depName, level, jbbm, bcbm, ks, ys, visit, c("总"), c("自费"), c("合理"), computed, comp,
                deductible, ratio, computed - comp, user, Now.ToString("yyyy-MM-dd HH:mm:ss"))
    End Sub

    ' ---- text ----
    Private Function Cfg(key As String) As Decimal
        Return Decimal.Parse(Program.Conf(key), Inv)
    End Function

    Private Function Num(s As String) As Decimal
        Dim d As Decimal
        Decimal.TryParse(s, Globalization.NumberStyles.Number, Inv, d)
        Return d
    End Function

    Private Function Money(v As Object) As String
        Return CDec(v).ToString("0.00", Inv)
    End Function

    Private Function Fields(ParamArray values As Object()) As String
        Return String.Join(";", values.Select(Function(v) If(v, "").ToString()))
    End Function

    Private Function Done(r As Dictionary(Of String, Object), ParamArray names As String()) As String
        Return "0;" & Fields(names.Select(Function(k) r(k)).ToArray())
    End Function

    Private Function Age(birth As Object) As Integer
        Dim b = Date.Parse(CStr(birth), Inv)
        Return Now.Year - b.Year - If(Now.DayOfYear < b.DayOfYear, 1, 0)
    End Function

    Private Function Days(fromDate As Object, toDate As Object) As Integer
        Return Math.Max(1, (Date.Parse(Left(CStr(toDate), 10), Inv) - Date.Parse(Left(CStr(fromDate), 10), Inv)).Days)
    End Function

    ''' <summary>An amount in capital figures, as slips print it: 1005.50 gives 壹仟零伍元伍角.</summary>
    Private Function Capital(v As Decimal) As String
        Dim n = CLng(Math.Round(v * 100)), s = "", i = 0
        If n = 0 Then Return "零元整"
        Do While n > 0
            s = "零壹贰叁肆伍陆柒捌玖"(CInt(n Mod 10)) & "分角元拾佰仟万拾佰仟亿"(i) & s
            n \= 10 : i += 1
        Loop
        For Each r In {({"零角零分$", "整"}), ({"零分$", ""}), ({"零角", "零"}), ({"零[拾佰仟]", "零"}), ({"零+", "零"}), ({"零([亿万元])", "$1"}), ({"亿万", "亿"})}
            s = RegularExpressions.Regex.Replace(s, r(0), r(1))
        Next
        Return s
    End Function
End Module
