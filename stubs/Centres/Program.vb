' Stand-in for the insurance centres that the program talks to: one HttpListener on 127.0.0.1 per
' centre (ports in Centres.conf), all keeping their data in one SQLite file.
' Usage: Centres <database file>   (a new file is created from the centres' *.sql seed files)

Module Program
    Public Conf As New Dictionary(Of String, String)
    Public ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture

    ''' <summary>A centre's refusal of a request; each centre answers it in its own reply form.</summary>
    Public Class Refusal
        Inherits Exception
        Public Sub New(message As String)
            MyBase.New(message)
        End Sub
    End Class

    Public Sub Need(ok As Boolean, message As String)
        If Not ok Then Throw New Refusal(message)
    End Sub

    Sub Main(args As String())
        Dim dir = AppContext.BaseDirectory
        For Each l In File.ReadAllLines(Path.Combine(dir, "Centres.conf"))
            If l.Contains("="c) AndAlso Not l.StartsWith("#") Then Conf(l.Split("="c)(0).Trim()) = l.Substring(l.IndexOf("="c) + 1).Trim()
        Next
        Db.Open(If(args.Length > 0, args(0), Path.Combine(dir, "centres.db")), Directory.GetFiles(dir, "*.sql").OrderBy(Function(f) f))
        Dim centres As New Dictionary(Of String, Func(Of HttpListenerRequest, String, String)) From {
            {"AnhuiPort", AddressOf Anhui.Answer}, {"GansuPort", AddressOf Gansu.Answer},
            {"NhServicePort", AddressOf NhCentre.Answer}, {"LinyiPort", AddressOf Linyi.Answer}}
        For Each c In centres
            Dim listener As New HttpListener()
            listener.Prefixes.Add("http://127.0.0.1:" & Conf(c.Key) & "/")
            listener.Start()
            Dim answer = c.Value
            Threading.Tasks.Task.Run(Sub() Serve(listener, answer))
        Next
        Console.WriteLine("Centres ready")
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

    Private Sub Serve(listener As HttpListener, answer As Func(Of HttpListenerRequest, String, String))
        Do
            Dim ctx = listener.GetContext()
            Dim reply As String
            Try
                Dim body = New StreamReader(ctx.Request.InputStream, Encoding.UTF8).ReadToEnd()
                SyncLock Db.Lock
                    reply = answer(ctx.Request, body)
                End SyncLock
            Catch ex As Exception
                Console.Error.WriteLine(ex.ToString())
                ctx.Response.StatusCode = 500
                reply = Soap.Fault(ex.Message)
            End Try
            Dim bytes = Encoding.UTF8.GetBytes(reply)
            ctx.Response.ContentType = If(reply.StartsWith("<"), "text/xml; charset=utf-8", "text/plain; charset=utf-8")
            ctx.Response.OutputStream.Write(bytes, 0, bytes.Length)
            ctx.Response.Close()
        Loop
    End Sub
End Module
