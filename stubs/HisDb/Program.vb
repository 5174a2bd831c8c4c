' Stand-in for the hospital's SQL Server: a TDS listener on 127.0.0.1 whose data lives in one SQLite file.
' Usage: HisDb [port=14333] [dbfile=his.db] [schema.sql] [sample.sql]
' The SQL files run, in that order, only when the database file does not exist yet.

Module Program
    Dim dbFile As String

    Sub Main(args As String())
        Encoding.RegisterProvider(CodePagesEncodingProvider.Instance)
        Dim port = If(args.Length > 0, CInt(args(0)), 14333)
        dbFile = If(args.Length > 1, args(1), "his.db")
        If Not File.Exists(dbFile) Then
            Dim eng As New Engine(dbFile)
            For Each f In args.Skip(2)
                Try
                    eng.Run(File.ReadAllText(f), Nothing, New List(Of StmtResult))
                Catch ex As Exception
                    Console.Error.WriteLine(f & ": " & ex.Message)
                    eng.Conn.Close()
                    SqliteConnection.ClearAllPools()
                    File.Delete(dbFile)
                    Environment.Exit(1)
                End Try
            Next
            eng.Conn.Close()
        End If
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("HisDb listening on 127.0.0.1:" & port & ", data in " & Path.GetFullPath(dbFile))
        Do
            Dim client = listener.AcceptTcpClient()
            Dim t As New Thread(Sub() Serve(client)) With {.IsBackground = True}
            t.Start()
        Loop
    End Sub

    Sub Serve(client As TcpClient)
        Dim eng As Engine = Nothing
        Try
            Using client
                Dim tds As New TdsConn(client.GetStream())
                Dim msg As Byte() = Nothing
                Do
                    Dim type = tds.ReadMessage(msg)
                    If type < 0 Then Exit Do
                    Dim tw As New TokenWriter
                    Select Case type
                        Case &H12   ' prelogin: version, no encryption, no instance, no MARS
                            tds.Send(4, {0, 0, 21, 0, 6, 1, 0, 27, 0, 1, 2, 0, 28, 0, 1, 4, 0, 29, 0, 1, &HFF,
                                         15, 0, 7, &HD0, 0, 0, 2, 0, 0})
                            Continue Do
                        Case &H10   ' login: any user and password
                            Dim r As New BinaryReader(New MemoryStream(msg))
                            r.BaseStream.Position = 8
                            Dim size = r.ReadInt32()
                            r.BaseStream.Position = 68
                            Dim off = r.ReadUInt16(), len = r.ReadUInt16()
                            Dim db = If(len > 0, Encoding.Unicode.GetString(msg, off, len * 2), "his")
                            SyncLock Engine.Gate
                                eng = New Engine(dbFile)
                            End SyncLock
                            tw.LoginAck(db, If(size >= 512 AndAlso size <= 32767, size, 4096))
                            tw.Done(&HFD, 0, 0)
                            tds.Send(4, tw.ToArray())
                            If size >= 512 AndAlso size <= 32767 Then tds.PacketSize = size
                            Continue Do
                        Case 1      ' SQL batch
                            Dim start = BitConverter.ToInt32(msg, 0)
                            If Environment.GetEnvironmentVariable("HISDB_LOG") <> "" Then Console.WriteLine("batch: " & Encoding.Unicode.GetString(msg, start, msg.Length - start))
                            Reply(tw, eng, Encoding.Unicode.GetString(msg, start, msg.Length - start), Nothing, False)
                        Case 3      ' RPC: sp_executesql with parameters
                            RunRpc(tw, eng, msg)
                        Case 7      ' bulk load rows after INSERT BULK
                            BulkLoad(tw, eng, msg)
                        Case 6      ' attention: everything has been answered already
                            tw.Done(&HFD, &H20, 0)
                        Case Else
                            tw.Error(50000, "HisDb does not handle TDS packet type 0x" & type.ToString("X2") & ".")
                            tw.Done(&HFD, 2, 0)
                    End Select
                    tds.Send(4, tw.ToArray())
                Loop
            End Using
        Catch ex As IOException
        Catch ex As Exception
            Console.Error.WriteLine("HisDb: " & ex.ToString())
        Finally
            If eng IsNot Nothing Then eng.Conn.Close()
        End Try
    End Sub

    ' Results of every statement, then the error if one stopped the batch.
    Sub Reply(tw As TokenWriter, eng As Engine, sql As String, prms As Dictionary(Of String, Object), inProc As Boolean)
        Dim res As New List(Of StmtResult), err As TdsError = Nothing
        SyncLock Engine.Gate
            Try
                eng.Run(sql, prms, res)
            Catch ex As TdsError
                err = ex
            Catch ex As Exception
                err = New TdsError(50000, ex.Message)
            End Try
        End SyncLock
        Dim tok As Byte = If(inProc, &HFF, &HFD)
        For i = 0 To res.Count - 1
            Dim more = If(i < res.Count - 1 OrElse err IsNot Nothing OrElse inProc, 1, 0)
            If res(i).Table IsNot Nothing Then tw.Table(res(i).Table)
            tw.Done(tok, more Or If(res(i).Count >= 0, &H10, 0), Math.Max(res(i).Count, 0), If(res(i).Table Is Nothing, &HC3, &HC1))
        Next
        If err IsNot Nothing Then
            tw.Error(err.Number, err.Message)
            tw.Done(tok, 2 Or If(inProc, 1, 0), 0)
        ElseIf res.Count = 0 AndAlso Not inProc Then
            tw.Done(&HFD, 0, 0)
        End If
        If inProc Then
            tw.W.Write(CByte(&H79)) : tw.W.Write(If(err Is Nothing, 0, 1))
            tw.Done(&HFE, If(err Is Nothing, 0, 2), 0)
        End If
    End Sub

    Sub RunRpc(tw As TokenWriter, eng As Engine, msg As Byte())
        Dim r As New BinaryReader(New MemoryStream(msg))
        r.BaseStream.Position = BitConverter.ToInt32(msg, 0)
        Dim nameLen = r.ReadUInt16(), proc As String
        If nameLen = &HFFFF Then
            Dim id = r.ReadUInt16()
            proc = If(id = 10, "sp_executesql", "proc #" & id)
        Else
            proc = Encoding.Unicode.GetString(r.ReadBytes(nameLen * 2))
        End If
        r.ReadUInt16()
        Dim vals As New List(Of Object), prms As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        While r.BaseStream.Position < msg.Length
            Dim name = BVarChar(r)
            r.ReadByte()
            Dim v = ReadValue(r, ReadTypeInfo(r))
            vals.Add(v)
            If vals.Count > 2 Then prms(name) = Engine.ToDb(v)
        End While
        If proc.EndsWith("sp_executesql", StringComparison.OrdinalIgnoreCase) AndAlso vals.Count > 0 Then
            Reply(tw, eng, CStr(vals(0)), prms, True)
        Else
            Reply(tw, eng, "EXEC " & proc, Nothing, True)
        End If
    End Sub

    Sub BulkLoad(tw As TokenWriter, eng As Engine, msg As Byte())
        Dim r As New BinaryReader(New MemoryStream(msg))
        Dim names As New List(Of String), types As New List(Of TypeInfo), rows As New List(Of Object())
        Try
            If r.ReadByte() <> &H81 Then Throw New TdsError(4804, "The bulk load data does not start with column metadata.")
            Dim n = r.ReadUInt16()
            For i = 1 To n
                r.ReadUInt32() : r.ReadUInt16()
                types.Add(ReadTypeInfo(r))
                names.Add(BVarChar(r))
            Next
            While r.BaseStream.Position < msg.Length AndAlso r.ReadByte() = &HD1
                rows.Add(types.Select(Function(t) ReadValue(r, t)).ToArray())
            End While
            Dim count As Long
            SyncLock Engine.Gate
                count = eng.BulkInsert(names, rows)
            End SyncLock
            tw.Done(&HFD, &H10, count, &HC3)
        Catch ex As Exception
            tw.Error(If(TypeOf ex Is TdsError, CType(ex, TdsError).Number, 4804), ex.Message)
            tw.Done(&HFD, 2, 0)
        End Try
    End Sub
End Module
