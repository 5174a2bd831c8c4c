' Stand-in for the third scheme's insurance centre (the NhService web service: SOAP 1.1, Actions
' http://tempuri.org/<Op>, XmlSerializer shapes), answering only the operations FrmRYDJ, FrmCYJS,
' FrmMXSC and FrmXMDZ call. It checks the hospital's accreditation and users, knows persons by
' personal code, keeps admissions, discharges, uploaded charge lines and settlements in its nhs_*
' tables (NhCentre.sql), settles by one rule from Centres.conf (NhDeductible, NhRatio, NhCap) and
' hands out its catalogues. A refusal comes back as falsemessage with truemessage "false".
Module NhCentre
    ReadOnly T As XNamespace = "http://tempuri.org/"
    ' Catalogue of each DLB (0 drugs, 1 items, 2 materials) as the charge lines name it.
    ReadOnly Cat As New Dictionary(Of String, String) From {{"0", "nhs_med WHERE medid"}, {"1", "nhs_item WHERE ID"}, {"2", "nhs_sw WHERE ID"}}
    ReadOnly BcpzFields As String() = ("falsemessage yljg jb zyh tele name sex age cid personcdoe sx cyzd ssmc rydate cydate zyts zzpzjg zzno " &
        "cwf hlf xyf zyf hyf zlf ssf jcf other hj fcwf fhlf fxyf fzyf fhyf fzlf fssf fjcf fother fhj zcbc jyzje jybc hsjg hsbc zffy " &
        "ljybc mzbce tbreason tbbc remark telephone").Split(" "c)

    Private Function Element(name As String, Optional value As Object = "") As XElement
        Return New XElement(T + name, If(value, ""))
    End Function

    ''' <summary>The child element with this name, in any case (HACCCODE / HaccCode), or Nothing.</summary>
    Private Function Kid(e As XElement, name As String) As XElement
        Return e.Elements().FirstOrDefault(Function(c) String.Equals(c.Name.LocalName, name, StringComparison.OrdinalIgnoreCase))
    End Function

    Private Function ChildText(e As XElement, name As String) As String
        Dim c = Kid(e, name)
        Return If(c Is Nothing, "", c.Value.Trim())
    End Function

    Private Function Ok() As Object()
        Return {Element("falsemessage"), Element("truemessage", "true")}
    End Function

    Private Function Stamp(d As Date) As String
        Return d.ToString("yyyy-MM-dd HH:mm:ss", Inv)
    End Function

    Private Function Money(v As Double) As String
        Return v.ToString("0.00", Inv)
    End Function

    ''' <summary>The latest admission matching the condition, or Nothing.</summary>
    Private Function Admission(where As String, ParamArray args As Object()) As Dictionary(Of String, Object)
        Return Db.Rows("SELECT * FROM nhs_zy WHERE " & where & " ORDER BY rowid DESC", args).FirstOrDefault()
    End Function

    Private Function Settled(hosp As String, zycode As String) As Boolean
        Return Db.Scalar("SELECT 1 FROM nhs_js WHERE hacccode=@p0 AND zycode=@p1", hosp, zycode) IsNot Nothing
    End Function

    Public Function Answer(request As HttpListenerRequest, body As String) As String
        Dim op = Soap.BodyElement(body)
        Dim result As Object()
        Try
            result = Work(op.Name.LocalName, op)
        Catch ex As Refusal
            result = {Element("falsemessage", ex.Message), Element("truemessage", "false")}
        End Try
        Return Soap.Envelope(New XElement(T + (op.Name.LocalName & "Response"), New XElement(T + (op.Name.LocalName & "Result"), result)))
    End Function

    Private Function Work(name As String, op As XElement) As Object()
        ' Hospital, operator and person come either as the operation's own arguments or in vinfo.
        Dim v = If(Kid(op, "vinfo"), op)
        Dim hosp = ChildText(v, "HACCCODE"), pc = ChildText(v, "PERSONCODE")
        If Kid(v, "HACCCODE") IsNot Nothing Then
            Need(CLng(If(Db.Scalar("SELECT accredited FROM nhs_hosp WHERE hacccode=@p0", hosp), 0L)) = 1, "医疗机构[" & hosp & "]未通过农合定点认证。")
        End If
        Dim uid = If(Kid(v, "UID"), Kid(op, "userID"))
        If uid IsNot Nothing Then
            Need(Db.Scalar("SELECT 1 FROM nhs_user WHERE uid=@p0 AND hacccode=@p1", uid.Value, hosp) IsNot Nothing, "操作员[" & uid.Value & "]不是本机构的农合用户。")
        End If
        If Kid(v, "PERSONCODE") IsNot Nothing Then
            Need(Db.Scalar("SELECT 1 FROM nhs_person WHERE personcode=@p0", pc) IsNot Nothing, "个人编码[" & pc & "]不是当年参合人员。")
        End If
        Select Case name
            Case "CheckHosAccredit1", "CheckUser", "CheckPersonCode"
                Return Ok()
            Case "IsPatient1"
                If Admission("personcode=@p0 AND cytime IS NULL", pc) IsNot Nothing Then Return Ok()
                Return {Element("falsemessage", "false"), Element("truemessage", "false")}
            Case "RYHandle", "ModifyRY"
                Need(ChildText(op, "JZTYPE") Like "[259]" AndAlso ChildText(op, "RYSTATUS") Like "[1239]", "就诊类型或入院状态代码无效。")
                Dim jb = String.Join(",", Kid(op, "jbbm").Elements().Select(Function(j) j.Value))
                If name = "RYHandle" Then
                    Need(Admission("personcode=@p0 AND cytime IS NULL", pc) Is Nothing, "该人员正在住院，不能重复办理入院。")
                    Need(Admission("hacccode=@p0 AND zycode=@p1", hosp, ChildText(op, "ZYCODE")) Is Nothing, "住院号[" & ChildText(op, "ZYCODE") & "]已办理过入院。")
                    Db.Exec("INSERT INTO nhs_zy(hacccode,zycode,personcode,jztype,ryks,cwcode,doctor,rystatus,operator,jbbm,rytime) VALUES(@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10)",
                            hosp, ChildText(op, "ZYCODE"), pc, ChildText(op, "JZTYPE"), ChildText(op, "RYKS"), ChildText(op, "CWCODE"), ChildText(op, "DOCTORNAME"), ChildText(op, "RYSTATUS"), ChildText(op, "RYOPERATOR"), jb, Stamp(Now))
                Else
                    Dim zy = Admission("hacccode=@p0 AND zycode=@p1", hosp, ChildText(op, "ZYID"))
                    Need(zy IsNot Nothing, "住院号[" & ChildText(op, "ZYID") & "]没有入院登记。")
                    Need(zy("cytime") Is Nothing, "住院号[" & ChildText(op, "ZYID") & "]已出院，不能修改入院信息。")
                    Db.Exec("UPDATE nhs_zy SET jztype=@p2,ryks=@p3,cwcode=@p4,doctor=@p5,rystatus=@p6,jbbm=@p7 WHERE hacccode=@p0 AND zycode=@p1",
                            hosp, ChildText(op, "ZYID"), ChildText(op, "JZTYPE"), ChildText(op, "RYKS"), ChildText(op, "CWCODE"), ChildText(op, "DOCTORNAME"), ChildText(op, "RYSTATUS"), jb)
                End If
                Return Ok()
            Case "ModifyRYTime", "ModifyCYTime"
                Dim t = Kid(op, "intime")
                Dim time = New Date(CInt(ChildText(t, "year")), CInt(ChildText(t, "month")), CInt(ChildText(t, "day")), CInt(ChildText(t, "hour")), CInt(ChildText(t, "minute")), CInt(ChildText(t, "second")))
                Dim zy = Admission("hacccode=@p0 AND personcode=@p1 AND cytime IS " & If(name = "ModifyRYTime", "NULL", "NOT NULL"), hosp, pc)
                Need(zy IsNot Nothing, If(name = "ModifyRYTime", "该人员没有在院的入院登记。", "该人员没有办理出院。"))
                Db.Exec("UPDATE nhs_zy SET " & If(name = "ModifyRYTime", "rytime", "cytime") & "=@p2 WHERE hacccode=@p0 AND zycode=@p1", hosp, zy("zycode"), Stamp(time))
                Return Ok()
            Case "CYBL"
                Dim zyh = ChildText(op, "zylshID")
                Dim zy = Admission("hacccode=@p0 AND zycode=@p1", hosp, zyh)
                Need(zy IsNot Nothing, "住院号[" & zyh & "]没有办理入院。")
                Need(zy("cytime") Is Nothing, "住院号[" & zyh & "]已办理出院。")
                Db.Exec("UPDATE nhs_zy SET cytime=@p2,cyzt=@p3,cyks=@p4,cyjb=@p5 WHERE hacccode=@p0 AND zycode=@p1",
                        hosp, zyh, Stamp(Now), ChildText(op, "cyZtbm"), ChildText(op, "cyKs"), String.Join(",", Kid(op, "jbBm").Elements().Select(Function(j) j.Value)))
                Return Ok()
            Case "WriteQD1", "DeleteQD1"
                Dim zy = Admission("hacccode=@p0 AND personcode=@p1", hosp, pc)
                Need(zy IsNot Nothing, "个人编码[" & pc & "]没有办理入院。")
                Need(Not Settled(hosp, zy("zycode")), "住院号[" & zy("zycode") & "]已结算，不能变动费用。")
                If name = "DeleteQD1" Then
                    Need(Db.Exec("DELETE FROM nhs_qd WHERE hacccode=@p0 AND zycode=@p1 AND hqdid=@p2", hosp, zy("zycode"), ChildText(op, "hqdid")) > 0, "费用明细[" & ChildText(op, "hqdid") & "]不存在。")
                    Return Ok()
                End If
                Dim lines = Kid(op, "qdinfo").Elements().ToList()
                Dim errors = lines.Where(Function(q) Not Cat.ContainsKey(ChildText(q, "DLB")) OrElse Db.Scalar("SELECT 1 FROM " & Cat(ChildText(q, "DLB")) & "=@p0", ChildText(q, "xmid")) Is Nothing).
                    Select(Function(q) New XElement(T + "QDError", Element("HQDID", ChildText(q, "hqdid")), Element("Error", "中心编码[" & ChildText(q, "xmid") & "]不存在。"))).ToList()
                If errors.Count > 0 Then Return {Element("falsemessage"), Element("qderror", errors), Element("truemessage", "false")}
                For Each q In lines
                    Db.Exec("INSERT OR REPLACE INTO nhs_qd VALUES(@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9)", hosp, CLng(ChildText(q, "hqdid")), zy("zycode"), ChildText(q, "DLB"), ChildText(q, "xmid"),
                            Double.Parse(ChildText(q, "count"), Inv), Double.Parse(ChildText(q, "zfund"), Inv), ChildText(q, "reason"), ChildText(q, "doctor"), ChildText(q, "happentime"))
                Next
                Return Ok()
            Case "ZYFYFuHeTest", "ZYFYFuHe"
                Dim zyh = ChildText(op, "zyid")
                Dim zy = Admission("hacccode=@p0 AND zycode=@p1", hosp, zyh)
                Need(zy IsNot Nothing, "住院号[" & zyh & "]没有办理入院，不能结算。")
                Need(Not Settled(hosp, zyh), "住院号[" & zyh & "]已结算。")
                Dim hj = CDbl(If(Db.Scalar("SELECT SUM(zfund) FROM nhs_qd WHERE hacccode=@p0 AND zycode=@p1", hosp, zyh), 0.0))
                Need(hj > 0, "住院号[" & zyh & "]没有上传费用明细。")
                ' The rule: what exceeds the deductible is paid at the ratio, up to the cap.
                Dim bc = Math.Round(Math.Min(Double.Parse(Conf("NhCap"), Inv), Math.Max(0, hj - Double.Parse(Conf("NhDeductible"), Inv)) * Double.Parse(Conf("NhRatio"), Inv)), 2)
                If name = "ZYFYFuHe" Then
                    Need(zy("cytime") IsNot Nothing, "住院号[" & zyh & "]未办理出院，不能结算。")
                    Db.Exec("INSERT INTO nhs_js VALUES(@p0,@p1,@p2,@p3,@p4,@p5,@p6)", hosp, zyh, hj, bc, hj - bc, ChildText(op, "UID"), Stamp(Now))
                End If
                Return {Element("falsemessage"), Element("truemessage", "true"), Element("bcfy", Money(bc)), Element("zffy", Money(hj - bc))}
            Case "BCPZPrint"
                Dim zyh = ChildText(op, "zyid")
                Dim js = Db.Rows("SELECT j.*, z.*, p.name AS pname, p.sex, p.birthday, p.cid, p.tele, h.name AS hname FROM nhs_js j JOIN nhs_zy z ON z.hacccode=j.hacccode AND z.zycode=j.zycode JOIN nhs_person p ON p.personcode=z.personcode " &
                                 "JOIN nhs_hosp h ON h.hacccode=j.hacccode WHERE j.hacccode=@p0 AND j.zycode=@p1", hosp, zyh).FirstOrDefault()
                Need(js IsNot Nothing, "住院号[" & zyh & "]没有结算信息。")
                Dim d As New Dictionary(Of String, Object) From {
                    {"yljg", js("hname")}, {"jb", js("jbbm")}, {"zyh", zyh}, {"tele", js("tele")}, {"sex", js("sex")}, {"cid", js("cid")},
                    {"personcdoe", js("personcode")}, {"cyzd", js("cyjb")}, {"rydate", js("rytime")}, {"cydate", js("cytime")},
                    {"age", Now.Year - CDate(js("birthday")).Year}, {"zyts", Math.Max(1, (CDate(js("cytime")).Date - CDate(js("rytime")).Date).Days)},
                    {"hj", Money(js("hj"))}, {"fhj", Money(js("hj"))}, {"zcbc", Money(js("bcfy"))}, {"hsbc", Money(js("bcfy"))}, {"zffy", Money(js("zffy"))}, {"name", js("pname")}}
                For Each r In Db.Rows("SELECT dlb, SUM(zfund) s FROM nhs_qd WHERE hacccode=@p0 AND zycode=@p1 GROUP BY dlb", hosp, zyh)
                    Dim f = {"xyf", "zlf", "other"}(CInt(r("dlb")))
                    d(f) = Money(r("s")) : d("f" & f) = Money(r("s"))
                Next
                Return BcpzFields.Select(Function(f) Element(f, If(d.ContainsKey(f), d(f), ""))).ToArray()
            Case "QueryMed"
                Return Catalogue("nhs_med", "Med", "commodityname medid usualname jixing guige inprice outprice producer batchnum sellertel remark bl")
            Case "QuerySW"
                Return Catalogue("nhs_sw", "SW", "NAME ID mlname dw inprice outprice productor bl")
            Case "QueryItem"
                Return Catalogue("nhs_item", "Items", "xmmc ID codes xmnh cwnr jjdw remark lb price canmodify bl")
        End Select
        Throw New NotSupportedException("NhService stand-in does not answer " & name)
    End Function

    Private Function Catalogue(table As String, type As String, fields As String) As Object()
        Return {Element("falsemessage"), Element("info", Db.Rows("SELECT * FROM " & table).Select(Function(r) New XElement(T + type, fields.Split(" "c).Select(Function(f) Element(f, r(f))))))}
    End Function
End Module
