''' <summary>
''' Provides test buttons that call the web service client directly: a credential check that joins
''' user and password with a separator chosen by GsExecute.PickSeparator, a member lookup from the
''' first six characters of cboDQ plus the card number, and the shared GsExecute.Login. Replies are
''' shown in txtMsg.
''' </summary>
Public Class FrmTest
    Dim Gsnh As New gsNh.Data_Update_IPortTypeClient
    Dim strResult As String
    Private Sub btnTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTest.Click
        Dim strSep As String = GsExecute.PickSeparator(txtUser.Text, txtPwd.Text)
        strResult = Gsnh.Update_Data_String("PROC_CHECK_USER", txtUser.Text & strSep & txtPwd.Text, strSep)
        txtMsg.Text = strResult
    End Sub

    Private Sub btnCard_Click(sender As System.Object, e As System.EventArgs) Handles btnCard.Click
        strResult = Gsnh.Execute_Sql("Get_Member", Microsoft.VisualBasic.Left(cboDQ.Text, 6) & "&" & txtCard.Text, "&")
        txtMsg.Text = strResult
    End Sub

    Private Sub FrmTest_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
    End Sub

    Private Sub btnTest_class_Click(sender As System.Object, e As System.EventArgs) Handles btnTest_class.Click
        GsExecute.Login()
    End Sub
End Class
