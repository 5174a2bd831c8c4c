'*类库说明：提供山西、甘肃、等易农农行卡接口
'          接口类，提供下载或更新操作


Imports NhInterface.gsNh

''' <summary>
''' Shared fields hold the logged-in user's details, which Login fills from the semicolon-separated
''' reply, so callers should read them only after blnLogin is True.
''' </summary>
Public Class GsExecute
    ''定义public变量
    Public Shared strUsers() As String                  ''定义登录返回字符
    Public Shared strSCCS() As String                   ''定义操作返回字符
    Public Shared strResult As String                      '返回结果
    Public Shared strUSER_ID As String
    Public Shared strUSER_NAME As String                    '用名
    Public Shared strDEP_ID As String                       '单位id
    Public Shared strDEP_NAME As String                     '单位名称
    Public Shared strDEP_AREA As String                     '地区编码
    Public Shared strDEP_LEVEL As String                    '单位级别
    Public Shared strAREA_CODE As String                    '地区编码
    Public Shared GsXnh As New gsNh.Data_Update_IPortTypeClient         ''定义Web Service

    Public Shared blnLogin As Boolean = False               '登录验证标志

    '登录
    Public Shared Sub Login()
        Try
            ''登录方式'''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            Dim strSep As String = PickSeparator(Database.strUSER_CODE, Database.strUSER_PASS)
            ' The separator travels with the joined string so the service can split user code from
            ' password; for example, a password containing "&" makes PickSeparator return "~".
            strResult = GsXnh.Update_Data_String("PROC_CHECK_USER", Database.strUSER_CODE & strSep & Database.strUSER_PASS, strSep)
            ''invoke web service
            If Microsoft.VisualBasic.Left(strResult, 1) = "0" Then
                blnLogin = True
                strUsers = strResult.Split(";")   '将获取到的用户信息填入数组strUsers

                '将数组中数据赋值给公共变量以便于后面使用
                strUSER_ID = strUsers(1).ToString
                strUSER_NAME = strUsers(4).ToString
                strDEP_ID = strUsers(5).ToString
                strDEP_NAME = strUsers(7).ToString
                strDEP_AREA = strUsers(8).ToString
                strDEP_LEVEL = strUsers(10).ToString
                strAREA_CODE = strUsers(11).ToString

                MsgBox("登录验证成功。", MsgBoxStyle.Information)   '如果登录验证成功，系统反馈登录验证成功信息
            Else
                MsgBox(strResult)   '用户名密码错误或发生其他问题，反馈消息 这里只提示了错误编号suggest
                blnLogin = False
            End If

        Catch ex As Exception
            ' Service or parsing exceptions are only shown, and blnLogin keeps whatever value it
            ' had at that point.
            MsgBox(ex.Message)
        End Try

    End Sub


    ''执行更新操作(查询、删除、更新操作)
    Public Shared Function Execute_sql(ByVal strSql As String, ByVal strParames As String) As String

        ' Both wrappers fix the separator to "&", so parameter values passed through them must not
        ' contain "&" themselves.
        Return GsXnh.Execute_Sql(strSql, strParames, "&")

    End Function


    ''下载并且更新数据
    Public Shared Function Update_Data_String(ByVal strSql As String, ByVal strParames As String) As String

        Return GsXnh.Update_Data_String(strSql, strParames, "&")

    End Function

    ''选择不出现在参数值中的分隔符
    Public Shared Function PickSeparator(ByVal ParamArray values() As String) As String
        ' Candidates are tried in this order, and the first one found in no value wins; Nothing
        ' values are skipped.
        For Each sep As String In New String() {"&", "~", "#", "!", "@", ",", ":", "`"}
            Dim used As Boolean = False
            For Each v As String In values
                If v IsNot Nothing AndAlso v.Contains(sep) Then used = True
            Next
            If Not used Then Return sep
        Next
        ' When every candidate appears somewhere, "&" is returned anyway.
        Return "&"
    End Function

End Class
