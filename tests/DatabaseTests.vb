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
End Class
