''' <summary>
''' Linyi social insurance: the vendor's interface (LySiDll), the request the forms hand it and
''' the reply fields they read. A request is "code^hospital^operator^fields^" where fields are
''' "|"-separated; a reply is "code^message^data" and BUSINESS_HANDLE returns 0 on success.
''' strIn, strSCCS and strJBBM are shared with the other schemes through Module1.
''' </summary>
Module LySb
    Public LySiDll As New Global.LySiDll.Business
    Public strOut As New System.Text.StringBuilder(8192)
    Public strRC As String = ""
    Public iReturn As Integer
    Public strTemp() As String
    Public strJYLSH As String = ""

    Public Sub GetIn_Ly(ByVal strCode As String, ByVal strData As String)
        strIn = strCode & "^" & Database.strYYBM & "^" & Database.strUser & "^" & strData & "^"
    End Sub

    '签到
    Public Sub Sign_Ly()
        GetIn_Ly("9100", Database.strUserID & "|")
        strOut.Clear()
        iReturn = LySiDll.BUSINESS_HANDLE(strIn, strOut)
        If iReturn = 0 Then
            Database.blnQD = True
        Else
            MsgBox("签到失败:" & strOut.ToString)
        End If
    End Sub

    '签退
    Public Sub SignOut_Ly()
        GetIn_Ly("9110", Database.strUserID & "|")
        strOut.Clear()
        iReturn = LySiDll.BUSINESS_HANDLE(strIn, strOut)
        If iReturn = 0 Then
            Database.blnQD = False
            MsgBox("签退成功。", MsgBoxStyle.Information)
        Else
            MsgBox("签退失败:" & strOut.ToString)
        End If
    End Sub
End Module
