' Builds and shows a printable settlement sheet for one inpatient stay, using the stay chosen by
' the shared values Database.strZYH and Database.strRYCS. On load, the form reads the stay's
' charge records and sorts each into a display category. It then totals the three amounts per
' category into the table behind the report's ds_jsd data source. Next it reads the stay's
' settlement record and patient record and passes their fields, some turned from codes into names,
' to report parameters before rendering in print layout. Any exception during loading goes to a
' message box, and the report is then not refreshed.
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms
Imports Microsoft.Reporting
Imports System.ComponentModel

''' <summary>
''' Has no fields of its own, so the shared Database values must already be set when the form loads.
''' </summary>
Public Class FrmPrintJSD_LYZG
    Private Sub FrmPrintJSD_LYZG_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim db As New Database
            Dim dvselect As New DataView, dvdic As New DataView
            ' dtTemp gets one row per charge record, labelled with its display category; dtJSD
            ' later gets one total row per category.
            Dim dt As New DataTable, dtJSD As New DataTable, dtTemp As New DataTable
            dtTemp.Columns.Add("项目")
            dtTemp.Columns.Add("费用总额", Type.GetType("System.Decimal"))
            dtTemp.Columns.Add("自费金额", Type.GetType("System.Decimal"))
            dtTemp.Columns.Add("自理金额", Type.GetType("System.Decimal"))


            ' Only the first 8 characters of strZYH are matched here, while the settlement lookup
            ' below matches the whole value: for "1234567801" this query uses "12345678". The sort
            ' on 收费项目 fixes the order in which categories first appear, and so the order of the
            ' summary rows.
            dvselect = db.RunSelectSQL("SELECT 收费类别,收费项目,金额,zfje,zlje FROM 病房收费记录表 WHERE 住院号='" & Strings.Left(Database.strZYH, 8).Replace("'", "''") & "' AND 入院次数='" & Database.strRYCS.Replace("'", "''") & "'  ORDER BY 收费项目")
            dt = dvselect.Table
            For Inr As Integer = 0 To dt.Rows.Count - 1
                Dim dr As DataRow = dtTemp.NewRow()
                ' Category-1 items are labelled by code prefix. The prefixes "1", "21", "22" and
                ' "3" cannot overlap, so at most one branch adds the row. A category-1 item
                ' starting with, say, "5" or "23" adds nothing.
                If dvselect.Item(Inr)("收费类别") = 1 Then
                    If Strings.Left(dvselect.Item(Inr)("收费项目"), 1) = "1" Then
                        dr("项目") = "西药费"
                        dr("费用总额") = dvselect.Item(Inr)("金额")
                        dr("自费金额") = dvselect.Item(Inr)("zfje")
                        dr("自理金额") = dvselect.Item(Inr)("zlje")
                        dtTemp.Rows.Add(dr)
                    End If
                    If Strings.Left(dvselect.Item(Inr)("收费项目"), 2) = "21" Then
                        dr("项目") = "中成药"
                        dr("费用总额") = dvselect.Item(Inr)("金额")
                        dr("自费金额") = dvselect.Item(Inr)("zfje")
                        dr("自理金额") = dvselect.Item(Inr)("zlje")
                        dtTemp.Rows.Add(dr)
                    End If
                    If Strings.Left(dvselect.Item(Inr)("收费项目"), 2) = "22" Then
                        dr("项目") = "中草药"
                        dr("费用总额") = dvselect.Item(Inr)("金额")
                        dr("自费金额") = dvselect.Item(Inr)("zfje")
                        dr("自理金额") = dvselect.Item(Inr)("zlje")
                        dtTemp.Rows.Add(dr)
                    End If
                    If Strings.Left(dvselect.Item(Inr)("收费项目"), 1) = "3" Then
                        dr("项目") = "卫生材料费"
                        dr("费用总额") = dvselect.Item(Inr)("金额")
                        dr("自费金额") = dvselect.Item(Inr)("zfje")
                        dr("自理金额") = dvselect.Item(Inr)("zlje")
                        dtTemp.Rows.Add(dr)
                    End If
                End If
                ' Rows whose category is neither 1 nor 2 are dropped.
                If dvselect.Item(Inr)("收费类别") = 2 Then
                    ' Category-2 items take their label from the first 收费类别表 row whose code starts
                    ' with the item's first character, so an item "4012" matches LIKE '4%'. If
                    ' nothing matches, the raw item code becomes the label.
                    dvdic = db.RunSelectSQL("SELECT 名称 FROM 收费类别表 WHERE 编码 LIKE '" & Strings.Left(dvselect.Item(Inr)("收费项目"), 1).Replace("'", "''") & "%'")
                    If dvdic.Count > 0 Then '收费项目对照
                        dr("项目") = dvdic.Item(0)("名称")
                    Else
                        dr("项目") = dvselect.Item(Inr)("收费项目")
                    End If
                    dr("费用总额") = dvselect.Item(Inr)("金额")
                    dr("自费金额") = dvselect.Item(Inr)("zfje")
                    dr("自理金额") = dvselect.Item(Inr)("zlje")
                    dtTemp.Rows.Add(dr)
                End If
            Next Inr


            dtJSD = New DataTable
            ' Clone copies only the four columns, not the rows, so dtJSD starts empty with the
            ' same types.
            dtJSD = dtTemp.Clone
            Dim douHJ As Double = 0
            Dim strFlag As String = ""
            ' Each distinct item name yields one summary row. A new row starts whenever the name
            ' differs from the previous row's and has no summary row yet, so names need not sit
            ' next to each other in the ORDER BY 收费项目 order.
            If dtTemp.Rows.Count > 0 Then
                strFlag = dtTemp.Rows(0)("项目")
                Dim dr As DataRow = dtJSD.NewRow()
                Dim strXM As String = dtTemp.Rows(0)("项目")
                ' Compute sums over every dtTemp row with this label, not only adjacent ones.
                ' Format "f" rounds the total to a two-decimal string, which the Decimal column
                ' converts back: 3.1 plus 4.25 is stored as 7.35. The two sums that follow are
                ' stored without this formatting.
                douHJ = dtTemp.Compute("sum(费用总额)", "项目='" & strXM.Trim & "'")
                dr("项目") = dtTemp.Rows(0)("项目")
                dr("费用总额") = Format(douHJ, "f")
                dr("自费金额") = dtTemp.Compute("sum(自费金额)", "项目='" & strXM.Trim & "'")
                dr("自理金额") = dtTemp.Compute("sum(自理金额)", "项目='" & strXM.Trim & "'")
                dtJSD.Rows.Add(dr)
            End If
            ' Row 0 was summarised above and matches strFlag, so this loop only emits rows when
            ' the name changes to one not yet summarised.
            For Inr As Integer = 0 To dtTemp.Rows.Count - 1
                ' The Select check stops a second row for a label that shows up again later. For
                ' labels in the order A, B, A, the third row fails the check because A already has
                ' a total.
                If dtTemp.Rows(Inr)("项目") <> strFlag AndAlso dtJSD.Select("项目='" & dtTemp.Rows(Inr)("项目").ToString().Trim & "'").Length = 0 Then
                    Dim dr As DataRow = dtJSD.NewRow()
                    Dim strXM As String = dtTemp.Rows(Inr)("项目")
                    douHJ = dtTemp.Compute("sum(费用总额)", "项目='" & strXM.Trim & "'")
                    dr("项目") = dtTemp.Rows(Inr)("项目")
                    dr("费用总额") = Format(douHJ, "f")
                    dr("自费金额") = dtTemp.Compute("sum(自费金额)", "项目='" & strXM.Trim & "'")
                    dr("自理金额") = dtTemp.Compute("sum(自理金额)", "项目='" & strXM.Trim & "'")
                    dtJSD.Rows.Add(dr)

                    strFlag = dtTemp.Rows(Inr)("项目")
                End If
            Next Inr


            ' Clearing first keeps a reload from stacking data sources. The name "ds_jsd" must
            ' match the dataset name inside the report definition.
            ReportViewer1.LocalReport.DataSources.Clear()

            ' The report gets a copy, so later changes to dtJSD would not reach it.
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("ds_jsd", dtJSD.Copy))
            ' Only the first settlement row with zt='0' is used. If none exists, every parameter
            ' below is skipped, including the patient fields, and the report shows its defaults.
            dvselect = db.RunSelectSQL("SELECT * FROM [yb_ly_jsxx2016] WHERE lsh='" & Database.strZYH.Replace("'", "''") & "' AND zt='0' ")
            If dvselect.Count > 0 Then
                Dim parm As ReportParameter
                ' Each call sets one parameter. A name that the report does not define makes
                ' SetParameters throw, which ends loading in the outer Catch. Columns read with
                ' ToString give an empty string when the value is DBNull.
                parm = New ReportParameter("grbh", dvselect.Item(0)("c2").ToString())
                ReportViewer1.LocalReport.SetParameters(New ReportParameter() {parm})
                '单位名称
                parm = New ReportParameter("jbdw", Database.StrDW)
                ReportViewer1.LocalReport.SetParameters(New ReportParameter() {parm})
                '住院号
                parm = New ReportParameter("lsh", Database.strZYH)
                ReportViewer1.LocalReport.SetParameters(New ReportParameter() {parm})
                '就诊医院
                parm = New ReportParameter("jzyy", Database.StrDW)
                ReportViewer1.LocalReport.SetParameters(New ReportParameter() {parm})
                '医院级别
                parm = New ReportParameter("yyjb", Database.strYYDJ)
                ReportViewer1.LocalReport.SetParameters(New ReportParameter() {parm})
                '出院诊断
                parm = New ReportParameter("cyzd", dvselect.Item(0)("jbmc").ToString())
                ReportViewer1.LocalReport.SetParameters(New ReportParameter() {parm})
                '保险级别
                parm = New ReportParameter("bxjb", Database.strYYDJ)
                ReportViewer1.LocalReport.SetParameters(New ReportParameter() {parm})
                '医疗类别
                Dim llx As String = ""
                ' A medical-category code not listed here is shown as the raw code.
                Select Case dvselect.Item(0)("yllb").ToString()
                    Case "11"
                        llx = "普通门诊"
                    Case "12"
                        llx = "急诊抢救"
                    Case "13"
                        llx = "门诊慢性病"
                    Case "14"
                        llx = "药店购药"
                    Case "16"
                        llx = "转省内门诊大病"
                    Case "17"
                        llx = "转省外门诊大病"
                    Case "18"
                        llx = "特殊疾病门诊"
                    Case "21"
                        llx = "普通住院"
                    Case "23"
                        llx = "转省平台住院"
                    Case "26"
                        llx = "转省内住院"
                    Case "27"
                        llx = "转省外就医"
                    Case "28"
                        llx = "单病种住院"
                    Case "29"
                        llx = "无责任人意外伤害"
                    Case "52"
                        llx = "生育住院"
                    Case "99"
                        llx = "所有类别"
                    Case Else
                        llx = dvselect.Item(0)("yllb").ToString()
                End Select
                parm = New ReportParameter("yllb", llx)
                ReportViewer1.LocalReport.SetParameters(New ReportParameter() {parm})
                '人员类别
                Dim rylx As String = ""
                ' Unlike the category above, a person-type code not listed here becomes an empty
                ' string, not the raw code.
                Select Case dvselect.Item(0)("rylb").ToString()
                    Case "11"
                        rylx = "在职"
                    Case "21"
                        rylx = "退休"
                    Case "31"
                        rylx = "离休"
                    Case "61"
                        rylx = "居民"
                    Case Else
                        rylx = ""
                End Select
                parm = New ReportParameter("rylb", rylx)
                ReportViewer1.LocalReport.SetParameters(New ReportParameter() {parm})
                '参保地
                Dim cbd As String = ""
                ' A six-digit region code maps to the name given here; any other code is shown as
                ' it is.
                Select Case dvselect.Item(0)("ssqh").ToString()
                    Case "371301"
                        cbd = "市辖区"
                    Case "371302"
                        cbd = "兰山区"
                    Case "371311"
                        cbd = "罗庄区"
                    Case "371312"
                        cbd = "河东区"
                    Case "371321"
                        cbd = "沂南县"
                    Case "371322"
                        cbd = "郯城县"
                    Case "371323"
                        cbd = "沂水县"
                    Case "371324"
                        cbd = "苍山县"
                    Case "371325"
                        cbd = "费县"
                    Case "371326"
                        cbd = "平邑县"
                    Case "371327"
                        cbd = "莒南县"
                    Case "371328"
                        cbd = "蒙阴县"
                    Case "371329"
                        cbd = "临沭县"
                    Case "371330"
                        cbd = "经济开发区"
                    Case "371331"
                        cbd = "高新开发区"
                    Case "371333"
                        cbd = "临港产业区"
                    Case "371336"
                        cbd = "蒙山旅游区"
                    Case Else
                        cbd = dvselect.Item(0)("ssqh").ToString()
                End Select
                parm = New ReportParameter("cbd", cbd)
                ReportViewer1.LocalReport.SetParameters(New ReportParameter() {parm})
                '起付标准
                parm = New ReportParameter("qfbz", dvselect.Item(0)("c18").ToString())
                ReportViewer1.LocalReport.SetParameters(New ReportParameter() {parm})
                '结算日期
                parm = New ReportParameter("jsrq", dvselect.Item(0)("rq").ToString())
                ReportViewer1.LocalReport.SetParameters(New ReportParameter() {parm})
                '住院总费用
                parm = New ReportParameter("zylf", dvselect.Item(0)("c8").ToString())
                ReportViewer1.LocalReport.SetParameters(New ReportParameter() {parm})
                '超支自付
                parm = New ReportParameter("zcfw", dvselect.Item(0)("c19").ToString())
                ReportViewer1.LocalReport.SetParameters(New ReportParameter() {parm})
                '个人自负
                parm = New ReportParameter("grzf", dvselect.Item(0)("c16").ToString())
                ReportViewer1.LocalReport.SetParameters(New ReportParameter() {parm})
                '自费金额
                parm = New ReportParameter("zfje", dvselect.Item(0)("c15").ToString())
                ReportViewer1.LocalReport.SetParameters(New ReportParameter() {parm})
                '报销额
                parm = New ReportParameter("bxe", dvselect.Item(0)("c10").ToString())
                ReportViewer1.LocalReport.SetParameters(New ReportParameter() {parm})
                '单病种费用
                parm = New ReportParameter("dbfy", dvselect.Item(0)("c26").ToString())
                ReportViewer1.LocalReport.SetParameters(New ReportParameter() {parm})
                ' c26 also feeds dbbc below, so dbfy and dbbc always show the same value.
                parm = New ReportParameter("dbhg", dvselect.Item(0)("c27").ToString())
                ReportViewer1.LocalReport.SetParameters(New ReportParameter() {parm})
                '单病种差额
                parm = New ReportParameter("dbbc", dvselect.Item(0)("c26").ToString())
                ReportViewer1.LocalReport.SetParameters(New ReportParameter() {parm})
                '报销额转大写
                parm = New ReportParameter("dx", FrmLY_CYJS.conversion.ConvertToCapsString(dvselect.Item(0)("c10")).ToString())
                ReportViewer1.LocalReport.SetParameters(New ReportParameter() {parm})
                '报销金额
                parm = New ReportParameter("bxje", dvselect.Item(0)("c10").ToString())
                ReportViewer1.LocalReport.SetParameters(New ReportParameter() {parm})
                '操作员
                parm = New ReportParameter("czy", Database.strUser)
                ReportViewer1.LocalReport.SetParameters(New ReportParameter() {parm})
                '身份证号
                parm = New ReportParameter("sfzh", dvselect.Item(0)("sfzh").ToString())
                ReportViewer1.LocalReport.SetParameters(New ReportParameter() {parm})
                '住院次数
                parm = New ReportParameter("zycs", dvselect.Item(0)("c25").ToString())
                ReportViewer1.LocalReport.SetParameters(New ReportParameter() {parm})
                '现金支付
                parm = New ReportParameter("xjzf", dvselect.Item(0)("c14").ToString())
                ReportViewer1.LocalReport.SetParameters(New ReportParameter() {parm})
                '账户支付
                parm = New ReportParameter("zhzf", dvselect.Item(0)("c9").ToString())
                ReportViewer1.LocalReport.SetParameters(New ReportParameter() {parm})
                '统筹支付
                parm = New ReportParameter("tczf", dvselect.Item(0)("c10").ToString())
                ReportViewer1.LocalReport.SetParameters(New ReportParameter() {parm})
                parm = New ReportParameter("gwybz", dvselect.Item(0)("c12").ToString())
                ReportViewer1.LocalReport.SetParameters(New ReportParameter() {parm})
                '自理金额
                parm = New ReportParameter("zlje", dvselect.Item(0)("c16").ToString())
                ReportViewer1.LocalReport.SetParameters(New ReportParameter() {parm})
                parm = New ReportParameter("jzjezf", dvselect.Item(0)("c22").ToString())
                ReportViewer1.LocalReport.SetParameters(New ReportParameter() {parm})
                ' jzjzf and jzjyzf both come from c11.
                parm = New ReportParameter("jzjzf", dvselect.Item(0)("c11").ToString())
                ReportViewer1.LocalReport.SetParameters(New ReportParameter() {parm})
                parm = New ReportParameter("jzjyzf", dvselect.Item(0)("c11").ToString())
                ReportViewer1.LocalReport.SetParameters(New ReportParameter() {parm})
                Dim dv As New DataView
                ' The patient record uses the same 8-character prefix as the charge query. If no
                ' row is found, the name, birth, address, date and department parameters stay
                ' unset.
                dv = db.RunSelectSQL("SELECT * FROM 住院病人信息表 WHERE 住院号='" & Strings.Left(Database.strZYH, 8).Replace("'", "''") & "' AND 入院次数='" & Database.strRYCS.Replace("'", "''") & "'")
                If dv.Count > 0 Then
                    '姓名
                    parm = New ReportParameter("xm", dv.Item(0)("姓名").ToString())
                    ReportViewer1.LocalReport.SetParameters(New ReportParameter() {parm})
                    '性别
                    parm = New ReportParameter("xb", dv.Item(0)("性别").ToString())
                    ReportViewer1.LocalReport.SetParameters(New ReportParameter() {parm})
                    '出生日期
                    parm = New ReportParameter("csrq", Format(dv.Item(0)("出生日期"), "yyyy-MM-dd").ToString())
                    ReportViewer1.LocalReport.SetParameters(New ReportParameter() {parm})
                    '家庭住址
                    parm = New ReportParameter("xxzz", dv.Item(0)("住址").ToString())
                    ReportViewer1.LocalReport.SetParameters(New ReportParameter() {parm})
                    '住院天数
                    parm = New ReportParameter("zyts", getHOD(dv.Item(0)("入院日期"), dv.Item(0)("出院日期")).ToString())
                    ReportViewer1.LocalReport.SetParameters(New ReportParameter() {parm})
                    '入院日期
                    parm = New ReportParameter("ryrq", dv.Item(0)("入院日期").ToString())
                    ReportViewer1.LocalReport.SetParameters(New ReportParameter() {parm})
                    '出院日期
                    parm = New ReportParameter("cyrq", dv.Item(0)("出院日期").ToString())
                    ReportViewer1.LocalReport.SetParameters(New ReportParameter() {parm})
                    ' The department code is looked up among rows with 类别='1'. If it is not found,
                    ' the raw code is printed instead.
                    dvdic = db.RunSelectSQL("SELECT 名称 FROM 科室医生表 WHERE 类别='1' AND 编码='" & dv.Item(0)("科室").ToString().Replace("'", "''") & "'")
                    If dvdic.Count > 0 Then
                        parm = New ReportParameter("ks", dvdic.Item(0)("名称").ToString())
                        ReportViewer1.LocalReport.SetParameters(New ReportParameter() {parm})
                    Else
                        parm = New ReportParameter("ks", dv.Item(0)("科室").ToString())
                        ReportViewer1.LocalReport.SetParameters(New ReportParameter() {parm})
                    End If
                End If
                Try
                Catch ex As Exception
                End Try

            End If
            ' DisplayName is the name the viewer offers when the report is exported.
            ReportViewer1.LocalReport.DisplayName = Database.strDialog & "打印代码"
            Me.ReportViewer1.RefreshReport()
            ' PrintLayout shows the pages as they will print, after the refresh above has rendered
            ' the report.
            Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    
    ''' <summary>
    ''' Disposing the LocalReport when the form closes frees the resources held by its rendering.
    ''' </summary>
    Private Sub FrmPrintCQYZ_closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Me.ReportViewer1.LocalReport.Dispose()
    End Sub

    '住院天数：出院日期减入院日期，当天出院算一天；未出院的算到今天
    Private Function getHOD(ByVal dtRYRQ As Date, ByVal dtCYRQ As Object) As Integer
        ' Dates are cut to midnight before counting, so the hour is ignored. Admitted on the 1st
        ' at 23:00 and discharged on the 5th at 08:00 gives 4. Admitted and discharged on the same
        ' day gives 0, which Math.Max raises to 1.
        Return Math.Max(1, CInt(DateDiff(DateInterval.Day, dtRYRQ.Date, CDate(If(IsDBNull(dtCYRQ), Now, dtCYRQ)).Date)))
    End Function
End Class
