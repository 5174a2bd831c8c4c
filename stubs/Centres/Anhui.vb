' Stand-in for the Anhui NCMS centre (Normerel InpatientRedeemWebServiceImpPort): answers the SOAP
' requests that the program's generated client sends for the operations the FrmAH_* forms call.
' It dispatches on the request's SOAPAction header, as the centre routes its calls, takes
' the arguments as Base64 text, keeps members, registrations, uploaded lines and settlements in the
' centres' SQLite file (seeded by Anhui.sql) and answers in the request's namespace with the element
' names the client reads. Amounts follow one rule from Centres.conf: the lines of catalogue items are
' eligible; above the deductible each tier pays its ratio; the total is capped.
' Refusals: "sign" 0 (wrong account, repeated step; the reason in obligateOne) or 9 (no such
' registration) where the reply has a sign, otherwise a SOAP fault with the reason.

Module Anhui
    Private Op As XElement
    Private Const Dto = "http://com.gartalor.cmis.webservice.dto."

    Public Function Answer(request As HttpListenerRequest, body As String) As String
        Op = Soap.BodyElement(body)
        Dim name = request.Headers("SOAPAction").Trim(""""c)
        Dim content = If(name = "inpCancelFee" OrElse name = "cliCancelFee" OrElse name = "matchUpdate", Nothing, New XElement("return"))
        Select Case name
            Case "getPersonInfo"
                Dim rows = Db.Rows("SELECT m.*, f.* FROM ah_member m JOIN ah_family f ON f.familyNo = m.familyNo WHERE f.bookNo = @p0 OR m.cardNo = @p0 ORDER BY m.memberNo", Arg("bookno"))
                Need(rows.Count > 0, "未找到该医疗证号的参合信息：" & Arg("bookno"))
                content.Add(rows.Select(Function(r) Item("MemberList", Field("memberNO", r!memberNo), Field("name", r!name), Field("countryTeamCode", r!teamCode),
                    Field("familySysno", r!familyNo), Field("sexId", r!sexId), Field("idcardNo", r!idcardNo), Field("age", Age(r!birthday)), Field("birthday", r!birthday),
                    Field("bookNo", r!bookNo), Field("cardNo", r!cardNo), Field("familyAddress", r!address), Field("tel", r!tel), Field("ideName", r!ideName))))
            Case "leaveInpatientRegister", "cancelLeaveInpatientRegister", "inpatientCalculate", "creareInpatientRedeem", "inpatientPay", "cancelInpatientPay", "cancelInpatientRedeem"
                content.Add(Inpatient(name))
            Case "getInpatientGradeList"
                Dim c = Calc(Registration(Arg("inpatientSn")), "Inpatient")
                content.Add(c.Tiers.Select(Function(t) Item("inpatientGradeList", Field("inpatientSn", Arg("inpatientSn")), Field("startMoney", t(0)), Field("endMoney", t(1)), Field("ratio", t(2)), Field("redeemMoney", t(3)))))
            Case "getInpatientInfo"
                Dim r = Registration(Arg("inpatientNo"))
                Dim s = Redeem(r!regNo), c = Calc(r, "Inpatient"), year = FamilyYear(r)
                content.Add(Field("memberNo", r!memberNo), Field("name", r!name), Field("bookNo", r!bookNo), Field("masterName", r!masterName), Field("idCard", r!idcardNo),
                    NumberField("currYearRedeemCount", year!n), Field("familyNo", r!familyNo), Field("address", r!address), Field("joinPropName", r!ideName),
                    NumberField("currFamilyEnableMoney", Money(year!enable)), NumberField("currFamilyReddemMoney", Money(year!redeem)), NumberField("totalCosts", Money(c.Total)), NumberField("enableMoney", Money(c.Enable)),
                    NumberField("startMoney", Money(c.Deductible)), NumberField("redeemMoney", Money(If(s Is Nothing, 0, s!redeemMoney))), Field("RedeemTypeName", If(s Is Nothing, "", TypeName(s!redeemType))),
                    Field("redeemDate", If(s Is Nothing, "", s!redeemDate)), Field("isSpecial", "0"), Field("isPaul", "0"), Field("phonecode", r!tel), NumberField("anlagernMoney", "0"))
            Case "redeemTypeDownLoad"
                content.Add(Db.Rows("SELECT * FROM ah_redeem_type ORDER BY rowid").Select(Function(r) Item("redeemTypeDownLoadList", Field("code", r!code), Field("name", r!name))))
            Case "treatmentModeUpdate"
                Need(LoggedIn(), BadLogin)
                content.Add(Db.Rows("SELECT * FROM ah_treatment ORDER BY rowid").Select(Function(r) Item("treatmentModeList", Field("code", r!code), Field("name", r!name),
                    Field("isDiseaseAppointed", r!isDiseaseAppointed), Field("remark", r!remark))))
            Case "inpDetailInput", "cliDetailInput"
                Dim inp = name = "inpDetailInput"
                Dim r = Registration(Arg(If(inp, "inpatientSn", "no")))
                Dim rx = Arg(If(inp, "inpatientRxno", "clinicRxNo"))
                Need(Redeem(r!regNo) Is Nothing, "已结算，不能再上传明细：" & r!regNo)
                Need(Db.Rows("SELECT 1 FROM ah_fee WHERE regNo = @p0 AND rxNo = @p1", r!regNo, rx).Count = 0, "明细已上传：" & rx)
                Dim no = "MX" & Db.NextNo("ahdetail")
                Db.Exec("INSERT INTO ah_fee VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8)", no, r!regNo, rx, Arg(If(inp, "insureId", "code")), Arg("name"),
                        Amount(Arg("price")), Amount(Arg("quantity")), Amount(Arg("money")), Arg("useDate"))
                content.Value = B64(no)
            Case "inpCancelFee", "cliCancelFee"
                Dim r = Registration(Arg(If(name = "inpCancelFee", "no", "clinicNo")))
                Need(Redeem(r!regNo) Is Nothing, "已结算，不能撤销明细：" & r!regNo)
                Need(Db.Exec("DELETE FROM ah_fee WHERE regNo = @p0", r!regNo) > 0, "没有已上传的明细：" & r!regNo)
            Case "clinicRegister", "clinicUpdate"
                Need(LoggedIn(), BadLogin)
                Need(Db.Rows("SELECT 1 FROM ah_member WHERE memberNo = @p0 AND familyNo = @p1", Arg("memberNo"), Arg("familyNo")).Count > 0, "未找到参合成员：" & Arg("memberNo"))
                Dim no = Arg("clinicNo")
                If name = "clinicRegister" Then
                    Dim old = Db.Scalar("SELECT clinicNo FROM ah_clinic WHERE hisClinicNo = @p0 AND hospCode = @p1", Arg("hisClinicNo"), Arg("hosNo"))
                    Need(old Is Nothing, "该就诊已登记，门诊登记号：" & old)
                    no = "MZ" & Db.NextNo("ahclinic")
                    Db.Exec("INSERT INTO ah_clinic (clinicNo, hisClinicNo, hospCode) VALUES (@p0, @p1, @p2)", no, Arg("hisClinicNo"), Arg("hosNo"))
                ElseIf Redeem(Registration(no)!regNo) IsNot Nothing Then
                    Throw New Refusal("已结算，不能修改登记：" & no)
                End If
                Db.Exec("UPDATE ah_clinic SET memberNo = @p1, icdNo = @p2, officeNo = @p3, clinicDate = @p4, doctor = @p5 WHERE clinicNo = @p0",
                        no, Arg("memberNo"), Arg("firstIcdNo"), Arg("inOfficeNo"), Arg("clinicDate"), Arg("clinicDoctor"))
                content.Add(Field("clinicNo", no))
            Case "clinicRegisterSeek"
                Need(LoggedIn(), BadLogin)
                Dim r = Registration(Arg("clinicNo"))
                content.Add(Field("clinicNo", r!regNo), Field("familySysNo", r!familyNo), Field("memberSysNo", r!memberNo), Field("memberName", r!name),
                            Field("firstIcdNo", r!icdNo), Field("clinicDate", r!clinicDate), Field("obligateOne", r!poor))
            Case "cancelClinicRegister", "clinicCalculate", "createClinicCalculate", "clinicPay", "cancelClinicPay", "cancelClinicRedeem"
                content.Add(Clinic(name))
            Case "isCashRedeem", "cliAuditingSeek"
                Dim s = Db.Rows("SELECT r.*, f.balance FROM ah_redeem r LEFT JOIN ah_clinic c ON c.clinicNo = r.regNo LEFT JOIN ah_member m ON m.memberNo = c.memberNo " &
                                "LEFT JOIN ah_family f ON f.familyNo = m.familyNo WHERE r.redeemNo = @p0", Arg("settlementNo")).FirstOrDefault()
                Need(s IsNot Nothing, "未找到门诊补偿单：" & Arg("settlementNo"))
                If name = "isCashRedeem" Then
                    content.Value = B64(If(s!state = 1 AndAlso s!balance >= s!redeemMoney, "0", "1"))
                Else
                    content.Value = B64(Format(s!state, "00"))
                End If
            Case "getClinicInfo"
                Dim no = If(Db.Scalar("SELECT regNo FROM ah_redeem WHERE redeemNo = @p0", Arg("redeemNo")), Arg("redeemNo"))
                Dim r = Registration(no), s = Redeem(no), c = Calc(r, "Clinic")
                content.Add(Field("memberNo", r!memberNo), Field("name", r!name), Field("bookNo", r!bookNo), New XElement("totalCosts", Money(c.Total)),
                    New XElement("enableMoney", Money(c.Enable)), New XElement("redeemMoney", Money(If(s Is Nothing, 0, s!redeemMoney))), Field("phonecode", r!tel))
            Case "getHospitalInfo"
                Dim rows = Db.Rows("SELECT * FROM ah_hospital WHERE hospName = @p0", Arg("name"))
                Need(rows.Count > 0, "未找到定点医疗机构：" & Arg("name"))
                content.Add(rows.Select(Function(r) Item("HospitalList", Field("hospCode", r!hospCode), Field("hospLevel", r!hospLevel), Field("hospName", r!hospName), Field("centerNo", r!centerNo))))
            Case "cliSeek"
                Dim b = Db.Scalar("SELECT balance FROM ah_family f JOIN ah_member m ON m.familyNo = f.familyNo WHERE m.memberNo = @p0", Arg("memberNo"))
                Need(b IsNot Nothing, "未找到参合成员：" & Arg("memberNo"))
                content.Value = B64(Money(b))
            Case "updateLeechdom"
                content.Add(Db.Rows("SELECT * FROM ah_leechdom WHERE updateTime > @p0 ORDER BY insureId", Arg("lastTime")).Select(Function(r) Item("leechdomDetailList",
                    {"insureId", "name", "spec", "unit", "conf", "price", "everyMoney", "ratio", "adminLevel", "isClinic", "remark", "inputPyCode", "inputWbCode",
                     "approveMinPrice", "approveMaxPrice", "grade", "updateTime", "classNo"}.Select(Function(k) Field(k, r(k))).ToArray())))
            Case "updateDisease"
                content = New XElement("diseaseList", Db.Rows("SELECT * FROM ah_disease WHERE updateTime > @p0 ORDER BY icdAllno", Arg("lastTime")).Select(Function(r) Item("DiseaseList",
                    Field("icdAllno", r!icdAllno), Field("icdName", r!icdName), Field("scienceName", r!icdName), Field("enName", ""), Field("description", ""), Field("icdType", "1"), Field("icdFlag", "1"),
                    Field("sexLimited", "0"), Field("createTime", r!updateTime), Field("updateTime", r!updateTime), Field("inputcodePy", r!inputcodePy), Field("inputcodeWb", ""),
                    Field("chronicFlag", r!chronicFlag), Field("state", "1"), Field("remark", ""), Field("useFrequency", "0"))))
            Case "matchUpdate"
                Need(Db.Scalar("SELECT insureId FROM ah_leechdom WHERE insureId = @p0", Arg("code")) IsNot Nothing, "中心目录中没有此项目：" & Arg("code"))
                Db.Exec("INSERT OR REPLACE INTO ah_match VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7)", Arg("hospitalSysno"), Arg("hisCode"), Arg("code"),
                        Arg("hisName"), Arg("hisSpec"), Arg("hisUnit"), Arg("hisConf"), Arg("hisPrice"))
            Case Else
                Throw New Exception("不支持的操作：" & name)
        End Select
        Return Soap.Envelope(New XElement(Op.Name.Namespace + (name & "Response"), content))
    End Function

    ''' <summary>Discharge, trial, settlement, payment and their cancellations of an inpatient registration.</summary>
    Private Function Inpatient(name As String) As Object()
        If Not LoggedIn() Then Return Sign("0", BadLogin)
        Dim r = Db.Rows(Person("ah_inpatient i", "inpatientSn"), Arg("inpatientSn")).FirstOrDefault()
        If r Is Nothing Then Return Sign("9", "未找到住院登记")
        Dim s = Redeem(r!regNo)
        Select Case name
            Case "leaveInpatientRegister"
                If r!isLeave = 1 Then Return Sign("0", "已办理出院")
                Db.Exec("UPDATE ah_inpatient SET isLeave = 1, leaveDate = @p1, outOfficeId = @p2, icdAllNo = @p3, treatCode = @p4 WHERE inpatientSn = @p0",
                        r!regNo, Arg("leaveDate"), Arg("outOfficeId"), Arg("icdAllNo"), Arg("treatCode"))
                Return {Field("sign", "1"), Field("totalCosts", Money(Calc(r, "Inpatient").Total))}
            Case "cancelLeaveInpatientRegister"
                If r!isLeave = 0 Then Return Sign("0", "未办理出院")
                If s IsNot Nothing Then Return Sign("0", "已结算，请先撤销结算")
                Db.Exec("UPDATE ah_inpatient SET isLeave = 0, leaveDate = NULL WHERE inpatientSn = @p0", r!regNo)
            Case "inpatientCalculate"
                Dim c = Calc(r, "Inpatient")
                Return {Field("sign", "1"), Field("name", r!name), Field("totalCosts", Money(c.Total)), Field("enableMoney", Money(c.Enable)), Field("startMoney", Money(c.Deductible)),
                        Field("calculateMoney", Money(c.Redeem)), Field("personalPayMoney", Money(c.Total - c.Redeem)), Field("civilRedeemMoney", "0.00"), Field("obligateOne", "0.00"), Field("obligateTwo", "0.00")}
            Case "creareInpatientRedeem"
                If r!isLeave = 0 Then Return Sign("0", "未办理出院")
                If s IsNot Nothing Then Return Sign("0", "已结算，补偿单号：" & s!redeemNo)
                Dim c = Calc(r, "Inpatient")
                Dim no = "BC" & Db.NextNo("ahredeem")
                Db.Exec("INSERT INTO ah_redeem VALUES (@p0, @p1, @p2, @p3, @p4, @p5, 1, @p6)", no, r!regNo, Arg("redeemNo"), c.Total, c.Enable, c.Redeem, Now.ToString("yyyy-MM-dd HH:mm:ss"))
                Return {Field("sign", "1"), Field("redeemno", no), Field("memberNo", r!memberNo), Field("name", r!name), Field("bookNo", r!bookNo), Field("joinPropName", r!ideName),
                        Field("totalCosts", Money(c.Total)), Field("enableMoney", Money(c.Enable)), Field("startMoney", Money(c.Deductible)), Field("checkMoney", Money(c.Redeem)),
                        Field("redeemTypeName", TypeName(Arg("redeemNo"))), Field("fundPayMoney", Money(c.Redeem)), Field("hospAssumeMoney", "0.00"), Field("personalPayMoney", Money(c.Total - c.Redeem)),
                        Field("civilRedeemMoney", "0.00"), Field("materialMoney", "0.00")}
            Case "inpatientPay"
                If s Is Nothing Then Return Sign("9", "未找到住院补偿")
                If s!state = 4 Then Return Sign("0", "已兑付")
                Db.Exec("UPDATE ah_redeem SET state = 4 WHERE redeemNo = @p0", s!redeemNo)
                Return {Field("sign", "1"), Field("redeemno", s!redeemNo)}
            Case "cancelInpatientPay"
                If s Is Nothing Then Return Sign("9", "未找到住院补偿")
                If s!state <> 4 Then Return Sign("0", "未兑付")
                Db.Exec("UPDATE ah_redeem SET state = 1 WHERE redeemNo = @p0", s!redeemNo)
            Case "cancelInpatientRedeem"
                If s Is Nothing Then Return Sign("0", "未结算")
                If s!state = 4 Then Return Sign("0", "已兑付，请先取消兑付")
                Db.Exec("UPDATE ah_redeem SET state = 9 WHERE redeemNo = @p0", s!redeemNo)
        End Select
        Return Sign("1", "")
    End Function

    ''' <summary>Cancelling, trial, settlement, payment and their cancellations of an outpatient visit.</summary>
    Private Function Clinic(name As String) As Object()
        If Not LoggedIn() Then Return Sign("0", BadLogin)
        Dim r = Db.Rows(Person("ah_clinic i", "clinicNo"), Arg("clinicNo")).FirstOrDefault()
        If r Is Nothing Then Return Sign("9", "未找到门诊登记")
        Dim s = Redeem(r!regNo)
        Select Case name
            Case "cancelClinicRegister"
                If s IsNot Nothing Then Return Sign("0", "已结算，请先撤销结算")
                Db.Exec("DELETE FROM ah_fee WHERE regNo = @p0", r!regNo)
                Db.Exec("DELETE FROM ah_clinic WHERE clinicNo = @p0", r!regNo)
            Case "clinicCalculate"
                Dim c = Calc(r, "Clinic")
                Return {Field("sign", "1"), Field("name", r!name), Field("totalCosts", Money(c.Total)), Field("enableMoney", Money(c.Enable)), Field("startMoney", Money(c.Deductible)),
                        Field("personalPayMoney", Money(c.Total - c.Redeem)), Field("civilRedeemMoney", "0.00"), Field("calculateMoney", Money(c.Redeem)),
                        NumberField("familyAccountMoney", Money(r!balance)), Field("obligateOne", "0.00"), Field("obligateTwo", "0.00")}
            Case "createClinicCalculate"
                If s IsNot Nothing Then Return Sign("0", "已结算，补偿单号：" & s!redeemNo)
                Dim c = Calc(r, "Clinic")
                Dim no = "BM" & Db.NextNo("ahredeem")
                Db.Exec("INSERT INTO ah_redeem VALUES (@p0, @p1, @p2, @p3, @p4, @p5, 1, @p6)", no, r!regNo, Arg("redeemNo"), c.Total, c.Enable, c.Redeem, Now.ToString("yyyy-MM-dd HH:mm:ss"))
                Return {Field("sign", "1"), Field("clinicRedeemNo", no), Field("name", r!name), Field("totalCosts", Money(c.Total)), Field("enableMoney", Money(c.Enable)),
                        Field("startMoney", Money(c.Deductible)), Field("checkMoney", Money(c.Redeem)), Field("redeemTypeName", TypeName(Arg("redeemNo"))), Field("fundPayMoney", Money(c.Redeem)),
                        Field("personalPayMoney", Money(c.Total - c.Redeem)), Field("civilRedeemMoney", "0.00"), NumberField("familyAccountMoney", Money(r!balance)), Field("obligateOne", "0.00"), Field("obligateTwo", "0.00")}
            Case "clinicPay"
                If s Is Nothing Then Return Sign("9", "未找到门诊补偿")
                If s!state = 4 Then Return Sign("0", "已兑付")
                If r!balance < s!redeemMoney Then Return Sign("0", "家庭账户余额不足")
                Db.Exec("UPDATE ah_family SET balance = balance - @p1 WHERE familyNo = @p0", r!familyNo, s!redeemMoney)
                Db.Exec("UPDATE ah_redeem SET state = 4 WHERE redeemNo = @p0", s!redeemNo)
                Return {Field("sign", "1"), Field("clinicRedeemNo", s!redeemNo)}
            Case "cancelClinicPay"
                If s Is Nothing Then Return Sign("9", "未找到门诊补偿")
                If s!state <> 4 Then Return Sign("0", "未兑付")
                Db.Exec("UPDATE ah_family SET balance = balance + @p1 WHERE familyNo = @p0", r!familyNo, s!redeemMoney)
                Db.Exec("UPDATE ah_redeem SET state = 1 WHERE redeemNo = @p0", s!redeemNo)
            Case "cancelClinicRedeem"
                If s Is Nothing Then Return Sign("9", "未找到门诊补偿")
                If s!state = 4 Then Return Sign("0", "已兑付，请先取消兑付")
                Db.Exec("UPDATE ah_redeem SET state = 9 WHERE redeemNo = @p0", s!redeemNo)
        End Select
        Return Sign("1", "")
    End Function

    ''' <summary>The query of a registration (inpatient or visit) with its member and family; regNo is its number.</summary>
    Private Function Person(table As String, key As String) As String
        Return "SELECT i.*, i." & key & " AS regNo, m.*, f.* FROM " & table & " JOIN ah_member m ON m.memberNo = i.memberNo " &
               "JOIN ah_family f ON f.familyNo = m.familyNo WHERE i." & key & " = @p0"
    End Function

    Private Function Registration(no As String) As Dictionary(Of String, Object)
        Dim r = If(Db.Rows(Person("ah_inpatient i", "inpatientSn"), no).FirstOrDefault(), Db.Rows(Person("ah_clinic i", "clinicNo"), no).FirstOrDefault())
        Need(r IsNot Nothing, "未找到登记：" & no)
        Return r
    End Function

    ''' <summary>The settlement of a registration that is not cancelled, or Nothing.</summary>
    Private Function Redeem(regNo As String) As Dictionary(Of String, Object)
        Return Db.Rows("SELECT * FROM ah_redeem WHERE regNo = @p0 AND state <> 9", regNo).FirstOrDefault()
    End Function

    Private Function FamilyYear(r As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        Return Db.Rows("SELECT COUNT(*) AS n, IFNULL(SUM(enableMoney), 0) AS enable, IFNULL(SUM(redeemMoney), 0) AS redeem FROM ah_redeem s JOIN ah_inpatient i ON i.inpatientSn = s.regNo " &
                       "JOIN ah_member m ON m.memberNo = i.memberNo WHERE m.familyNo = @p0 AND s.state <> 9 AND substr(s.redeemDate, 1, 4) = @p1", r!familyNo, Now.ToString("yyyy")).First()
    End Function

    ''' <summary>
    ''' The amounts of a registration from its uploaded lines, by the rule Anhui&lt;kind&gt;Deductible,
    ''' Anhui&lt;kind&gt;Tiers ("from-to:ratio,…", an empty "to" is open) and Anhui&lt;kind&gt;Cap of Centres.conf.
    ''' </summary>
    Private Function Calc(r As Dictionary(Of String, Object), kind As String) As (Total As Double, Enable As Double, Deductible As Double, Redeem As Double, Tiers As List(Of String()))
        Dim total = CDbl(If(Db.Scalar("SELECT SUM(money) FROM ah_fee WHERE regNo = @p0", r!regNo), 0.0))
        Dim enable = CDbl(If(Db.Scalar("SELECT SUM(money) FROM ah_fee WHERE regNo = @p0 AND insureId IN (SELECT insureId FROM ah_leechdom)", r!regNo), 0.0))
        Dim deductible = Amount(Conf("Anhui" & kind & "Deductible")), base = Math.Max(0, enable - deductible), sum = 0.0
        Dim tiers As New List(Of String())
        For Each t In Conf("Anhui" & kind & "Tiers").Split(","c)
            Dim range = t.Split(":"c)(0).Split("-"c), ratio = Amount(t.Split(":"c)(1))
            Dim part = Math.Round(Math.Max(0, Math.Min(base, If(range(1) = "", base, Amount(range(1)))) - Amount(range(0))) * ratio, 2)
            sum += part
            tiers.Add({range(0), range(1), t.Split(":"c)(1), Money(part)})
        Next
        Return (total, enable, deductible, Math.Min(sum, Amount(Conf("Anhui" & kind & "Cap"))), tiers)
    End Function

    Private Const BadLogin = "用户名或密码错误"

    Private Function LoggedIn() As Boolean
        Return Db.Rows("SELECT 1 FROM ah_user WHERE userName = @p0 AND userPwd = @p1 AND hospCode = @p2", Arg("userName"), Arg("userPwd"), Arg("hospCode", "hosNo")).Count > 0
    End Function

    ''' <summary>The decoded text of the first of these arguments that the request carries (names match in any case).</summary>
    Private Function Arg(ParamArray names As String()) As String
        For Each key In names
            Dim e = Op.Elements().FirstOrDefault(Function(x) String.Equals(x.Name.LocalName, key, StringComparison.OrdinalIgnoreCase))
            If e IsNot Nothing Then
                Try
                    Return Encoding.UTF8.GetString(Convert.FromBase64String(e.Value))
                Catch ex As FormatException
                    Return e.Value
                End Try
            End If
        Next
        Return ""
    End Function

    Private Function Sign(code As String, message As String) As Object()
        Return {Field("sign", code), Field("obligateOne", message)}
    End Function

    Private Function Item(list As String, ParamArray fields As Object()) As XElement
        Return New XElement(XNamespace.Get(Dto & list) + "list", fields)
    End Function

    Private Function TypeName(code As Object) As String
        Return If(Db.Scalar("SELECT name FROM ah_redeem_type WHERE code = @p0", code), "")
    End Function

    Private Function Age(birthday As Object) As String
        Return CStr(Now.Year - Date.Parse(CStr(birthday), Inv).Year)
    End Function

    ''' <summary>A reply field in Base64 and one as plain text (the client's number fields).</summary>
    Private Function Field(name As String, value As Object) As XElement
        Return New XElement(name, B64(If(value Is Nothing, "", Convert.ToString(value, Inv))))
    End Function

    Private Function NumberField(name As String, value As Object) As XElement
        Return New XElement(name, Convert.ToString(value, Inv))
    End Function

    Private Function B64(s As String) As String
        Return Convert.ToBase64String(Encoding.UTF8.GetBytes(s))
    End Function

    Private Function Money(x As Object) As String
        Return CDbl(x).ToString("0.00", Inv)
    End Function

    Private Function Amount(s As String) As Double
        Return Double.Parse(If(s = "", "0", s), Inv)
    End Function
End Module
