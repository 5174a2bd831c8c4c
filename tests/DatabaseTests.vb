' Tests of the hospital database as the program reaches it through Database, on the SQL Server stand-in.
Public Class DatabaseTests
    <Fact>
    Public Sub AVisitShowsItsLatestInvoice()
        Dim f = FindVisit()
        Assert.Equal("M0000014", Ui.Ctl(Of TextBox)(f, "txtFPH").Text)
        Ui.Close(f)
    End Sub

    ''' <summary>Opens FrmLY_MZBX as a cashier does (not from the charging screen) and looks a visit up.</summary>
    Private Shared Function FindVisit() As Form
        FrmLY_MZBX.strFrom = ""
        Try
            Dim f = Ui.Open("FrmLY_MZBX")
            Ui.Ctl(Of TextBox)(f, "txtLSH").Text = "2026121400000004"
            Ui.Click(f, "btnCX")
            Return f
        Finally
            FrmLY_MZBX.strFrom = "即时报销"
        End Try
    End Function

    <Fact>
    Public Sub AQueryOnAMissingColumnShowsTheServersMessageInTheForm()
        Dim db As New Database
        db.RunDelOrInsSQL("ALTER TABLE 门诊发票使用表 RENAME COLUMN 发票号 TO fph")
        Try
            Dim f = FindVisit()
            Assert.Contains("Invalid column name '发票号'.", Ui.Messages.Single())
            Ui.Close(f)
        Finally
            db.RunDelOrInsSQL("ALTER TABLE 门诊发票使用表 RENAME COLUMN fph TO 发票号")
        End Try
    End Sub

    <Fact>
    Public Sub BulkToDBLoadsEveryRowWithItsValues()
        Dim dt = Ui.Sql("SELECT * FROM nh_ah_ypzl WHERE 1=0").Table
        For i = 1 To 3
            Dim r = dt.NewRow()
            r("insureId") = "BULK" & i
            r("name") = "批量" & i
            r("price") = 1.25D * i
            dt.Rows.Add(r)
        Next
        Call New Database().BulkToDB("nh_ah_ypzl", dt)
        Dim back = Ui.Sql("SELECT insureId, name, price FROM nh_ah_ypzl WHERE insureId LIKE 'BULK%' ORDER BY insureId")
        Assert.Equal({"BULK1 批量1 1.25", "BULK2 批量2 2.5", "BULK3 批量3 3.75"},
                     back.Cast(Of DataRowView)().Select(Function(r) r(0) & " " & r(1) & " " & CDec(r(2)).ToString("0.##")))
    End Sub
End Class
