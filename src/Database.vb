' Opens a SQL Server connection from the shared connection string sConn, runs queries into a
' DataView, runs non-query statements, and bulk-copies a DataTable into a table. Shared fields
' hold application-wide values that other classes read and write; csPrint, for example, reads
' strDialog for its document name. The shared PrintDataGridView builds an HTML table from a grid
' and writes it to a temporary file. It also changes the Internet Explorer page-setup registry
' values, then shows a print preview through a hidden WebBrowser. RunSelectSQL and RunDelOrInsSQL
' both call Open themselves, and the connection then stays open until Close is called.
Imports System.Data.SqlClient
Imports System.EventArgs
Imports System.Object
Imports System.util
Imports System.Data.Common
Imports System.Transactions
Imports System.Data.OleDb
Imports System.Windows.Forms

Public Class Database
    '全局变量
    Public Shared strUser As String
    Public Shared StrDW As String
    Public Shared strDialog As String
    Public Shared strUserID As String
    Public Shared strDec As String
    Public Shared strYYBM As String
    Public Shared strYYDJ As String
    Public Shared strLSH As String
    Public Shared strUID As String
    Public Shared strUSER_CODE As String
    Public Shared strUSER_PASS As String
    Public Shared strCenterNo As String
    Public Shared strZYH As String
    Public Shared strRYCS As String

    Public Shared dbLeft As Double
    Public Shared dbRight As Double
    Public Shared dbTop As Double
    Public Shared dbBottom As Double
    Public Shared dbWidth As Double
    Public Shared dbHeight As Double

    Public Shared IngPaperWidth As Integer
    Public Shared IngPaperHeight As Integer

    Public Shared iZN As Integer = 1

    Public Shared blnLQJM As Boolean = False
    Public Shared blnZCXNH As Boolean = False
    Public Shared blnZCJM As Boolean = False
    Public Shared blnCLJM As Boolean = False

  
    Public Shared blnQD As Boolean = False

    ''' <summary>
    ''' Shared by every instance; Open reads it only when it first creates SqlConn, while BulkToDB
    ''' reads it on every call.
    ''' </summary>
    Public Shared sConn As String = ""


    ''' <summary>
    ''' Created lazily by Open and left open between calls, so one instance keeps a single
    ''' connection for all its queries.
    ''' </summary>
    Private SqlConn As System.Data.SqlClient.SqlConnection
    Public Sub Open()
        ' The connection is created only once per instance and is reopened if it was closed, and
        ' later calls reuse it.
        ' sConn must be set before the first call.
        If SqlConn Is Nothing Then
            SqlConn = New System.Data.SqlClient.SqlConnection(sConn)
            SqlConn.Open()
        ElseIf SqlConn.State = System.Data.ConnectionState.Closed Then
            SqlConn.Open()
        End If
    End Sub
    ''' <summary>
    ''' Keeps the connection object, so a later Open reopens the same connection instead of building
    ''' a new one.
    ''' </summary>
    Public Sub Close()
        If (Not SqlConn Is Nothing) Then
            SqlConn.Close()
        End If
    End Sub

    ''' <summary>
    ''' Fill runs on the already opened SqlConn, which stays open afterwards. Only the first result
    ''' set is returned, so the SQL must produce at least one.
    ''' </summary>
    Public Function RunSelectSQL(ByVal sSQLString As String) As DataView
        Open()
        Dim myData As DataSet
        Dim myAdapter As SqlDataAdapter
        myData = New DataSet
        myAdapter = New SqlDataAdapter(sSQLString, SqlConn)
        myAdapter.Fill(myData)
        Return myData.Tables(0).DefaultView

    End Function

    ''' <summary>
    ''' Runs on the same instance connection as RunSelectSQL, and the count of affected rows is
    ''' discarded.
    ''' </summary>
    Public Sub RunDelOrInsSQL(ByVal sSQLString As String)
        Open()
        Dim myCommand As SqlCommand
        myCommand = New SqlCommand(sSQLString, SqlConn)
        myCommand.ExecuteNonQuery()

    End Sub

    '功能:批量导入数据。
    Public Sub BulkToDB(ByVal strTableName As String, ByVal dt As DataTable)
        Dim conn As SqlConnection = New SqlConnection(sConn)
        Dim bulkCopy As SqlBulkCopy
        bulkCopy = New SqlBulkCopy(conn)
        '要插入的表的表名 
        bulkCopy.DestinationTableName = strTableName
        ' 每一批次中的行数
        bulkCopy.BatchSize = dt.Rows.Count
        Try
            conn.Open()
            If dt.Rows.Count > 0 Then
                bulkCopy.WriteToServer(dt)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            conn.Close()
            If Not bulkCopy Is Nothing Then
                bulkCopy.Close()
            End If
        End Try
    End Sub

    Public Shared Function PrintDataGridView(ByVal DGV As Windows.Forms.DataGridView, ByVal ParentWindow As System.Windows.Forms.Form, ByVal PriFont As System.Drawing.Font, ByVal strBT As String)
        ' Any failing statement is skipped and execution goes on with the next one, so a missing
        ' registry key or file error does not stop the preview.
        On Error Resume Next
        Dim strFileTemp As String, i As Integer, j As Integer, k As Integer, lngTotalWidth As Long
        Dim strHTML As String = "<html><head><title>" + strBT + "</title></head><body> <h2 style='text-align:center'>" + strBT + "</h2>" & Chr(13) & Chr(10)
        strFileTemp = ""
        Dim strFont As String = "font-family: " & PriFont.Name & "; font-size: " & PriFont.Size & "pt;"
        If PriFont.Italic Then strFont = strFont & " font-style: italic;"
        If PriFont.Bold Then strFont = strFont & " font-weight: bold;"

        Dim reg As Microsoft.Win32.RegistryKey
        ' The key is opened writable, and the values stay set for the current user after this
        ' method returns.
        reg = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\\Microsoft\\Internet Explorer\\PageSetup", True)
        '设置页眉页脚
        reg.SetValue("font", strFont)
        reg.SetValue("footer", "")
        reg.SetValue("header", "")
        '设置背景图像和颜色
        reg.SetValue("Print_Background", "yes")
        '设置自动缩放页面以适应打印范围
        reg.SetValue("Shrink_To_Fit", "yes")
        reg.Close()
        Dim mybrowser As WebBrowser = New System.Windows.Forms.WebBrowser
        ' Prefers the TEMP directory and falls back to the application folder when TEMP is empty.
        If Environ("TEMP") <> "" Then strFileTemp = Environ("TEMP") + "\print.htm"
        If strFileTemp = "" Then strFileTemp = Application.StartupPath & "\print.htm"
        strHTML = strHTML & "<table border=1 width=100% bordercolorlight=#C0C0C0 bordercolordark=#C0C0C0" & _
            " style=""border-collapse: collapse ; font-size: x-small""" & ">" + Chr(13) + Chr(10) + "<tr>" & Chr(13) & Chr(10)
        ' Leaving here still leaves the registry values changed, but nothing is shown.
        If DGV.ColumnCount = 0 Then Exit Function
        lngTotalWidth = 0
        ' Sums the visible widths so each header width can be expressed as a percentage. For
        ' example, widths 100 and 300 give 25% and 75%; Int truncates, so the shares can sum to
        ' less than 100.
        For i = 0 To DGV.ColumnCount - 1
            If DGV.Columns.Item(i).Visible Then
                lngTotalWidth = lngTotalWidth + DGV.Columns.Item(i).Width
            End If
        Next i
        For i = 0 To DGV.ColumnCount - 1
            If DGV.Columns.Item(i).Visible Then

                strHTML = strHTML & "<td bgcolor=#E4E4E4 align=center width=" & CType(Int((DGV.Columns.Item(i).Width / lngTotalWidth) * 100), String) & "% height=24>"
                strHTML = strHTML + DGV.Columns.Item(i).HeaderText & "</td>" + Chr(13) + Chr(10)
            End If
        Next i
        strHTML = strHTML & "</tr>" & Chr(13) & Chr(10)
        For j = 0 To DGV.Rows.Count - 1
            ' Skips the last row when it is the grid's new-row placeholder.
            If Not (DGV.AllowUserToAddRows And j = DGV.Rows.Count - 1) Then
                strHTML = strHTML & "<tr>" & Chr(13) & Chr(10)
                For k = 0 To DGV.Rows.Item(j).Cells.Count - 1
                    If DGV.Columns.Item(k).Visible Then
                        ' Nothing and DBNull become empty text through Convert.ToString, and
                        ' carriage returns become line breaks.
                        strHTML = strHTML & "<td align=right height=24>" & Convert.ToString(DGV.Rows.Item(j).Cells.Item(k).Value).Replace(Chr(13), "<br>") & "</td>" & Chr(13) & Chr(10)
                    End If
                Next k
                strHTML = strHTML & "</tr>" & Chr(13) & Chr(10)
            End If
        Next j
        strHTML = strHTML & "</table>" & _
            "<h4 style='text-align:right'>打印日期:" + Now().ToString + "</h4></body><body topmargin=50 leftmargin=50 rightmargin=50 bottommargin=50></html>"
        My.Computer.FileSystem.WriteAllText(strFileTemp, strHTML, False)
        ' Navigate loads asynchronously. The hidden browser is parented to the form, and the loop
        ' pumps messages until loading completes before printing.
        mybrowser.Navigate(strFileTemp)
        mybrowser.Visible = False
        mybrowser.Parent = DirectCast(ParentWindow, System.Windows.Forms.Control)
        While Not mybrowser.ReadyState = System.Windows.Forms.WebBrowserReadyState.Complete Or mybrowser.IsBusy
            Application.DoEvents()
        End While
        mybrowser.ShowPrintPreviewDialog()
        ' The temporary file is removed after the preview call.
        Kill(strFileTemp)
    End Function

End Class
