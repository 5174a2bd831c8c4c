' Stand-in for the insurance centres: the SQLite file in which they keep members, registrations,
' uploaded lines and settlements.

Module Db
    Public Lock As New Object
    Private Conn As SqliteConnection

    Public Sub Open(file As String, seeds As IEnumerable(Of String))
        Dim isNew = Not IO.File.Exists(file)
        Conn = New SqliteConnection("Data Source=" & file)
        Conn.Open()
        If isNew Then
            For Each s In seeds
                Exec(IO.File.ReadAllText(s))
            Next
        End If
    End Sub

    Private Function Command(sql As String, args As Object()) As SqliteCommand
        Dim cmd = Conn.CreateCommand()
        cmd.CommandText = sql
        For i = 0 To args.Length - 1
            cmd.Parameters.AddWithValue("@p" & i, If(args(i), DBNull.Value))
        Next
        Return cmd
    End Function

    ''' <summary>Runs a statement with parameters @p0, @p1 …; returns the rows changed.</summary>
    Public Function Exec(sql As String, ParamArray args As Object()) As Integer
        Return Command(sql, args).ExecuteNonQuery()
    End Function

    Public Function Scalar(sql As String, ParamArray args As Object()) As Object
        Dim v = Command(sql, args).ExecuteScalar()
        Return If(TypeOf v Is DBNull, Nothing, v)
    End Function

    ''' <summary>The rows of a query, each a dictionary by column name (case-insensitive).</summary>
    Public Function Rows(sql As String, ParamArray args As Object()) As List(Of Dictionary(Of String, Object))
        Dim list As New List(Of Dictionary(Of String, Object))
        Using r = Command(sql, args).ExecuteReader()
            While r.Read()
                Dim row As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
                For i = 0 To r.FieldCount - 1
                    row(r.GetName(i)) = If(r.IsDBNull(i), Nothing, r.GetValue(i))
                Next
                list.Add(row)
            End While
        End Using
        Return list
    End Function

    ''' <summary>The next number of a named counter, for registration and settlement numbers.</summary>
    Public Function NextNo(name As String) As Long
        Exec("INSERT OR IGNORE INTO counters(name, n) VALUES(@p0, 0)", name)
        Exec("UPDATE counters SET n = n + 1 WHERE name = @p0", name)
        Return CLng(Scalar("SELECT n FROM counters WHERE name = @p0", name))
    End Function
End Module
