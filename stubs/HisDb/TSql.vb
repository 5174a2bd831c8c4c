' Stand-in for the hospital's SQL Server: turns the T-SQL that the program sends into SQLite's dialect and runs it
' on one SQLite file, handing back typed result sets, row counts and SQL Server-style errors.

Public Class TdsError
    Inherits Exception
    Public Number As Integer
    Sub New(n As Integer, m As String)
        MyBase.New(m)
        Number = n
    End Sub
End Class

Public Class ResultSet
    Public Names As New List(Of String), Types As New List(Of ColType), Scales As New List(Of Integer)
    Public Rows As New List(Of Object())
End Class

Public Class StmtResult
    Public Table As ResultSet
    Public Count As Long = -1
End Class

Public Class Tok
    Public K As Char, T As String   ' K: S string, Q [quoted] name, I word, N number, P @param, O operator
    Sub New(k As Char, t As String)
        Me.K = k
        Me.T = t
    End Sub
    Function W(ParamArray words As String()) As Boolean
        Return K = "I"c AndAlso words.Contains(T.ToUpperInvariant())
    End Function
    ReadOnly Property IsName As Boolean
        Get
            Return K = "I"c OrElse K = "Q"c
        End Get
    End Property
End Class

Public Class Engine
    Public Shared ReadOnly Gate As New Object
    Shared colDecl As Dictionary(Of String, String)   ' column name -> declared type (text wins); also "table|column"
    Shared tables As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
    Public Conn As SqliteConnection
    Public FmtOnly As Boolean
    Public BulkTable As String, BulkCols As New List(Of String)
    Shared ReadOnly DateRx As New Regex("^(\d{4})[-/](\d{1,2})[-/](\d{1,2})(?:[ T](\d{1,2}):(\d{1,2})(?::(\d{1,2}))?(?:\.\d+)?)?$")
    Shared ReadOnly StartWords As String() = {"SELECT", "INSERT", "UPDATE", "DELETE", "SET", "EXEC", "EXECUTE", "TRUNCATE", "CREATE", "DROP", "ALTER", "BEGIN", "COMMIT", "ROLLBACK", "DECLARE", "USE"}

    Sub New(file As String)
        Conn = New SqliteConnection("Data Source=" & file)
        Conn.Open()
        Using cmd As New SqliteCommand("PRAGMA synchronous=OFF", Conn)   ' a stand-in: speed over durability
            cmd.ExecuteNonQuery()
        End Using
        Conn.CreateFunction(Of Object, Object, Object)("t_left", Function(s, n) If(IsNull(s) OrElse IsNull(n), DBNull.Value, CObj(Strings.Left(Str(s), CInt(n)))), True)
        Conn.CreateFunction(Of Object, Object, Object)("t_right", Function(s, n) If(IsNull(s) OrElse IsNull(n), DBNull.Value, CObj(Strings.Right(Str(s), CInt(n)))), True)
        Conn.CreateFunction(Of Object, Object)("t_len", Function(s) If(IsNull(s), DBNull.Value, CObj(CLng(Str(s).TrimEnd(" "c).Length))), True)
        Conn.CreateFunction(Of String)("t_getdate", Function() Now.ToString("yyyy-MM-dd HH:mm:ss"), False)
    End Sub

    Shared Function IsNull(v As Object) As Boolean
        Return v Is Nothing OrElse TypeOf v Is DBNull
    End Function

    Shared Function Str(v As Object) As String
        Return If(TypeOf v Is Double, CDbl(v).ToString("R", CultureInfo.InvariantCulture), Convert.ToString(v, CultureInfo.InvariantCulture))
    End Function

    ' A date as the program writes it (Now.ToString under zh-CN: 2026/12/4 9:05:03) becomes one sortable form.
    Public Shared Function NormDate(s As String) As String
        Dim m = DateRx.Match(s)
        If Not m.Success Then Return s
        Dim g = Function(i As Integer) If(m.Groups(i).Success, CInt(m.Groups(i).Value), 0)
        If Not m.Groups(4).Success Then Return String.Format("{0:0000}-{1:00}-{2:00}", g(1), g(2), g(3))
        Return String.Format("{0:0000}-{1:00}-{2:00} {3:00}:{4:00}:{5:00}", g(1), g(2), g(3), g(4), g(5), g(6))
    End Function

    ' ---------- lexing and splitting ----------
    Public Shared Function Lex(sql As String) As List(Of Tok)
        Dim r As New List(Of Tok), i = 0, n = sql.Length
        While i < n
            Dim c = sql(i)
            If Char.IsWhiteSpace(c) Then
                i += 1
            ElseIf c = "-"c AndAlso i + 1 < n AndAlso sql(i + 1) = "-"c Then
                While i < n AndAlso sql(i) <> vbLf(0) : i += 1 : End While
            ElseIf c = "/"c AndAlso i + 1 < n AndAlso sql(i + 1) = "*"c Then
                Dim e = sql.IndexOf("*/", i + 2)
                i = If(e < 0, n, e + 2)
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso i + 1 < n AndAlso sql(i + 1) = "'"c) Then
                If c <> "'"c Then i += 1
                r.Add(New Tok("S"c, Quoted(sql, i, "'"c)))
            ElseIf c = "["c Then
                r.Add(New Tok("Q"c, Quoted(sql, i, "]"c)))
            ElseIf c = """"c Then
                r.Add(New Tok("Q"c, Quoted(sql, i, """"c)))
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < n AndAlso Char.IsDigit(sql(i + 1))) Then
                Dim m = Regex.Match(sql.Substring(i), "^\d*\.?\d+(?:[eE][+-]?\d+)?|^\d+\.?")
                r.Add(New Tok("N"c, m.Value))
                i += m.Length
            ElseIf c = "@"c OrElse Char.IsLetter(c) OrElse c = "_"c OrElse c = "#"c Then
                Dim j = i + 1
                While j < n AndAlso (Char.IsLetterOrDigit(sql(j)) OrElse "_@#$".Contains(sql(j))) : j += 1 : End While
                r.Add(New Tok(If(c = "@"c, "P"c, "I"c), sql.Substring(i, j - i)))
                i = j
            Else
                Dim two = If(i + 1 < n, sql.Substring(i, 2), "")
                If {"<>", "!=", "<=", ">=", "||", "!<", "!>"}.Contains(two) Then
                    r.Add(New Tok("O"c, two))
                    i += 2
                Else
                    r.Add(New Tok("O"c, c.ToString()))
                    i += 1
                End If
            End If
        End While
        Return r
    End Function

    Shared Function Quoted(s As String, ByRef i As Integer, close As Char) As String
        Dim sb As New StringBuilder
        i += 1
        While i < s.Length
            If s(i) = close Then
                If i + 1 < s.Length AndAlso s(i + 1) = close Then
                    sb.Append(close)
                    i += 2
                    Continue While
                End If
                i += 1
                Return sb.ToString()
            End If
            sb.Append(s(i))
            i += 1
        End While
        Return sb.ToString()
    End Function

    ' T-SQL runs statements one after another with or without ';' between them.
    Public Shared Function SplitStatements(toks As List(Of Tok)) As List(Of List(Of Tok))
        Dim all As New List(Of List(Of Tok)), cur As New List(Of Tok), depth = 0
        For Each t In toks
            If t.K = "O"c AndAlso t.T = "(" Then depth += 1
            If t.K = "O"c AndAlso t.T = ")" Then depth -= 1
            If depth = 0 AndAlso (t.K = "O"c AndAlso t.T = ";" OrElse t.W("GO")) Then
                If cur.Count > 0 Then all.Add(cur)
                cur = New List(Of Tok)
                Continue For
            End If
            If depth = 0 AndAlso cur.Count > 0 AndAlso t.K = "I"c AndAlso StartWords.Contains(t.T.ToUpperInvariant()) AndAlso Not Continues(cur, t) Then
                all.Add(cur)
                cur = New List(Of Tok)
            End If
            cur.Add(t)
        Next
        If cur.Count > 0 Then all.Add(cur)
        Return all
    End Function

    Shared Function Continues(cur As List(Of Tok), t As Tok) As Boolean
        Dim first = cur(0).T.ToUpperInvariant(), prev = cur(cur.Count - 1)
        Select Case t.T.ToUpperInvariant()
            Case "SELECT"
                Return prev.W("UNION", "ALL", "EXCEPT", "INTERSECT", "AS") OrElse first = "INSERT" OrElse first = "CREATE" OrElse first = "WITH"
            Case "SET"
                Return first = "UPDATE" AndAlso Not cur.Skip(1).Any(Function(x) x.W("SET")) OrElse first = "ALTER"
            Case "DELETE", "UPDATE"
                Return prev.W("ON")
        End Select
        Return False
    End Function

    ' ---------- schema knowledge ----------
    Function Decl(col As String) As String
        If colDecl Is Nothing Then
            colDecl = New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            tables.Clear()
            Using cmd As New SqliteCommand("SELECT p.name, p.type, m.name FROM sqlite_master m JOIN pragma_table_info(m.name) p WHERE m.type='table'", Conn)
                Using rd = cmd.ExecuteReader()
                    While rd.Read()
                        Dim nm = rd.GetString(0), ty = rd.GetString(1).ToUpperInvariant()
                        colDecl(rd.GetString(2) & "|" & nm) = ty
                        tables.Add(rd.GetString(2))
                        If Not colDecl.ContainsKey(nm) OrElse IsText(ty) Then colDecl(nm) = ty
                    End While
                End Using
            End Using
        End If
        Dim d As String = Nothing
        Return If(colDecl.TryGetValue(col, d), d, Nothing)
    End Function

    Shared Function IsText(decl As String) As Boolean
        Return decl IsNot Nothing AndAlso (decl.Contains("CHAR") OrElse decl.Contains("TEXT") OrElse decl.Contains("CLOB"))
    End Function

    ' Maps a declared type to a result column type and scale; Nothing when the type says nothing.
    Shared Function MapDecl(decl As String, ByRef scale As Integer) As ColType?
        If String.IsNullOrEmpty(decl) Then Return Nothing
        decl = decl.ToUpperInvariant()
        If IsText(decl) Then Return ColType.Str
        If decl.Contains("BIGINT") Then Return ColType.BigInt
        If decl.Contains("INT") Then Return ColType.Int
        If decl.StartsWith("BIT") Then Return ColType.Bit
        If decl.Contains("DEC") OrElse decl.Contains("NUMERIC") OrElse decl.Contains("MONEY") Then
            Dim m = Regex.Match(decl, "\(\s*\d+\s*,\s*(\d+)\s*\)")
            scale = If(m.Success, CInt(m.Groups(1).Value), If(decl.Contains("MONEY"), 4, 0))
            Return ColType.Dec
        End If
        If decl.Contains("FLOAT") OrElse decl.Contains("REAL") OrElse decl.Contains("DOUBLE") Then Return ColType.Flt
        If decl.Contains("DATE") OrElse decl.Contains("TIME") Then Return ColType.Dt
        Return Nothing
    End Function

    ' ---------- translation ----------
    Function Translate(st As List(Of Tok)) As String
        Dim t As New List(Of Tok)(st)
        ' dbo. prefixes, TOP n
        For i = t.Count - 2 To 0 Step -1
            If t(i).IsName AndAlso t(i).T.Equals("dbo", StringComparison.OrdinalIgnoreCase) AndAlso t(i + 1).T = "." Then t.RemoveRange(i, 2)
        Next
        Dim limit As String = Nothing
        Dim topAt = If(t.Count > 2 AndAlso t(0).W("SELECT"), If(t(1).W("TOP"), 1, If(t(1).W("DISTINCT") AndAlso t(2).W("TOP"), 2, -1)), -1)
        If topAt > 0 Then
            If t(topAt + 1).T = "(" Then
                limit = t(topAt + 2).T
                t.RemoveRange(topAt, 4)
            Else
                limit = t(topAt + 1).T
                t.RemoveRange(topAt, 2)
            End If
        End If
        ' CONVERT(type, x) -> CAST(x AS type); the last one first so nested ones are done already
        For i = t.Count - 2 To 0 Step -1
            If t(i).W("CONVERT") AndAlso t(i + 1).T = "(" Then
                Dim comma = NextAtDepth(t, i + 2, ","), close = NextAtDepth(t, i + 2, ")")
                If comma < 0 OrElse comma > close Then Continue For
                Dim second = NextAtDepth(t, comma + 1, ",")
                Dim exprEnd = If(second >= 0 AndAlso second < close, second, close)
                Dim ty = SqliteType(t.GetRange(i + 2, comma - i - 2))
                Dim expr = t.GetRange(comma + 1, exprEnd - comma - 1)
                Dim repl As New List(Of Tok) From {New Tok("I"c, "CAST"), New Tok("O"c, "(")}
                repl.AddRange(expr)
                repl.Add(New Tok("I"c, "AS"))
                repl.AddRange(ty)
                repl.Add(New Tok("O"c, ")"))
                t.RemoveRange(i, close - i + 1)
                t.InsertRange(i, repl)
            End If
        Next
        Dim sb As New StringBuilder
        For i = 0 To t.Count - 1
            Dim k = t(i), nxt = If(i + 1 < t.Count, t(i + 1).T, "")
            Dim s As String
            Select Case k.K
                Case "S"c
                    s = "'" & NormDate(k.T).Replace("'", "''") & "'"
                Case "Q"c
                    s = """" & k.T.Replace("""", """""") & """"
                Case "P"c
                    s = If(k.T.ToUpperInvariant() = "@@TRANCOUNT", "0", k.T)
                Case "I"c
                    s = k.T
                    If nxt = "(" Then
                        Select Case k.T.ToUpperInvariant()
                            Case "LEFT" : s = "t_left"
                            Case "RIGHT" : s = "t_right"
                            Case "LEN" : s = "t_len"
                            Case "GETDATE" : s = "t_getdate"
                            Case "SUBSTRING" : s = "substr"
                        End Select
                    End If
                Case Else
                    s = k.T
                    If k.T = "+" AndAlso (IsTextOperand(t, i - 1, -1) OrElse IsTextOperand(t, i + 1, 1)) Then s = "||"
            End Select
            sb.Append(s).Append(" "c)
        Next
        If limit IsNot Nothing Then sb.Append("LIMIT ").Append(limit)
        Return sb.ToString()
    End Function

    ' A '+' joins strings when the operand next to it is a string literal or a column declared as text.
    Function IsTextOperand(t As List(Of Tok), i As Integer, dirn As Integer) As Boolean
        If i < 0 OrElse i >= t.Count Then Return False
        If t(i).K = "S"c Then Return True
        If dirn > 0 Then
            While i + 2 < t.Count AndAlso t(i).IsName AndAlso t(i + 1).T = "." AndAlso t(i + 2).IsName : i += 2 : End While
        End If
        Return t(i).IsName AndAlso IsText(DeclAt(t, i, Scope(t)))
    End Function

    Shared Function NextAtDepth(t As List(Of Tok), from As Integer, what As String) As Integer
        Dim depth = 0
        For j = from To t.Count - 1
            If depth = 0 AndAlso t(j).K = "O"c AndAlso t(j).T = what Then Return j
            If t(j).T = "(" AndAlso t(j).K = "O"c Then depth += 1
            If t(j).T = ")" AndAlso t(j).K = "O"c Then depth -= 1
        Next
        Return -1
    End Function

    Shared Function SqliteType(ty As List(Of Tok)) As List(Of Tok)
        Dim name = ty(0).T.ToUpperInvariant()
        If name.Contains("CHAR") OrElse name.Contains("TEXT") OrElse name.Contains("DATE") OrElse name.Contains("TIME") Then Return New List(Of Tok) From {New Tok("I"c, "TEXT")}
        If name.Contains("INT") OrElse name = "BIT" Then Return New List(Of Tok) From {New Tok("I"c, "INTEGER")}
        If name = "FLOAT" OrElse name = "REAL" Then Return New List(Of Tok) From {New Tok("I"c, "REAL")}
        Return ty
    End Function

    ' What the select list says about column i when SQLite has no declared type for it:
    ' the target of a CONVERT, else the declared type of the first column it names.
    Function Hints(st As List(Of Tok)) As List(Of String)
        Dim r As New List(Of String)
        If st.Count = 0 OrElse Not st(0).W("SELECT") Then Return r
        Dim sc = Scope(st), item As New List(Of Integer), depth = 0, i0 = 1
        If st.Count > i0 AndAlso st(i0).W("DISTINCT") Then i0 += 1
        If st.Count > i0 + 1 AndAlso st(i0).W("TOP") Then i0 += If(st(i0 + 1).T = "(", 4, 2)
        For i = i0 To st.Count
            Dim t = If(i < st.Count, st(i), Nothing)
            If t IsNot Nothing AndAlso t.K = "O"c AndAlso t.T = "(" Then depth += 1
            If t IsNot Nothing AndAlso t.K = "O"c AndAlso t.T = ")" Then depth -= 1
            If t IsNot Nothing AndAlso Not (depth = 0 AndAlso (t.T = "," AndAlso t.K = "O"c OrElse t.W("FROM"))) Then
                item.Add(i)
                Continue For
            End If
            If item.Count > 0 AndAlso st(item.Last()).T = "*" AndAlso (item.Count = 1 OrElse st(item(item.Count - 2)).T = ".") Then Return New List(Of String)
            Dim h As String = Nothing, sc2 = 0, anyDec = -1
            For Each j In item
                If st(j).W("AS") Then Exit For
                If j + 1 < st.Count AndAlso st(j + 1).T = "(" AndAlso st(j).W("COUNT", "LEN", "CHARINDEX", "DATEDIFF") Then h = Nothing : Exit For
                If st(j).W("CONVERT") AndAlso j + 2 < st.Count Then
                    Dim e = NextAtDepth(st, j + 2, ",")
                    h = String.Concat(st.Skip(j + 2).Take(If(e < 0, 0, e - j - 2)).Select(Function(x) x.T))
                    Exit For
                End If
                If st(j).IsName AndAlso Not (j + 1 < st.Count AndAlso (st(j + 1).T = "." OrElse st(j + 1).T = "(")) Then
                    Dim d = DeclAt(st, j, sc)
                    If h Is Nothing Then h = d
                    If MapDecl(d, sc2) = ColType.Dec Then anyDec = Math.Max(anyDec, sc2)
                End If
            Next
            Dim hty = MapDecl(h, sc2)
            If anyDec >= 0 AndAlso (hty = ColType.Int OrElse hty = ColType.BigInt OrElse hty = ColType.Flt OrElse hty = ColType.Dec) Then h = "DECIMAL(38," & anyDec & ")"
            r.Add(h)
            item.Clear()
            If t Is Nothing OrElse t.W("FROM") Then Exit For
        Next
        Return r
    End Function

    ' Table aliases of a statement (A -> 病房收费记录表), the tables themselves included, in order of appearance.
    Function Scope(t As List(Of Tok)) As Dictionary(Of String, String)
        Dim r As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Decl("")
        For i = 0 To t.Count - 1
            If t(i).IsName AndAlso tables.Contains(t(i).T) AndAlso Not (i + 1 < t.Count AndAlso (t(i + 1).T = "." OrElse t(i + 1).T = "(" AndAlso Not (i > 0 AndAlso t(i - 1).W("INTO")))) Then
                r(t(i).T) = t(i).T
                Dim j = i + 1
                If j < t.Count AndAlso t(j).W("AS") Then j += 1
                If j < t.Count AndAlso t(j).IsName AndAlso Not t(j).W("WHERE", "ON", "LEFT", "RIGHT", "INNER", "JOIN", "CROSS", "OUTER", "FULL", "GROUP", "ORDER", "SET", "VALUES", "UNION", "HAVING", "LIMIT", "SELECT", "WITH", "AND", "OR") Then r(t(j).T) = t(i).T
            End If
        Next
        Return r
    End Function

    ' Declared type of the column named at t(i), through its qualifier or the statement's tables.
    Function DeclAt(t As List(Of Tok), i As Integer, sc As Dictionary(Of String, String)) As String
        Dim tb As String = Nothing
        If i >= 2 AndAlso t(i - 1).T = "." AndAlso t(i - 2).IsName Then
            If sc.TryGetValue(t(i - 2).T, tb) Then Return Decl(tb & "|" & t(i).T)
        Else
            For Each tb In sc.Values.Distinct()
                If Decl(tb & "|" & t(i).T) IsNot Nothing Then Return Decl(tb & "|" & t(i).T)
            Next
        End If
        Return Decl(t(i).T)
    End Function

    ' ---------- running ----------
    Public Sub Run(sql As String, prms As Dictionary(Of String, Object), res As List(Of StmtResult))
        For Each st In SplitStatements(Lex(sql))
            Try
                res.Add(RunOne(st, prms))
            Catch ex As SqliteException
                Throw MapError(ex)
            End Try
        Next
    End Sub

    Function RunOne(st As List(Of Tok), prms As Dictionary(Of String, Object)) As StmtResult
        Dim w0 = st(0).T.ToUpperInvariant(), w1 = If(st.Count > 1, st(1).T.ToUpperInvariant(), "")
        Select Case w0
            Case "SET"
                If w1 = "FMTONLY" AndAlso st.Count > 2 Then FmtOnly = st(2).W("ON")
                Return New StmtResult
            Case "BEGIN", "COMMIT", "ROLLBACK", "SAVE", "DECLARE", "USE", "PRINT", "IF"
                Return New StmtResult
            Case "EXEC", "EXECUTE"
                Dim proc = st.Skip(1).FirstOrDefault(Function(x) x.IsName)
                If proc IsNot Nothing AndAlso proc.T.StartsWith("sp_tablecollations", StringComparison.OrdinalIgnoreCase) Then
                    Return Collations(st.Last().T)
                End If
                Throw New TdsError(2812, "Could not find stored procedure '" & If(proc Is Nothing, "", proc.T) & "'.")
            Case "INSERT"
                If w1 = "BULK" Then
                    Dim i = NextAtDepth(st, 2, "(") + 1
                    BulkTable = LastPart(st(If(i > 0, i - 2, st.Count - 1)).T)
                    BulkCols.Clear()
                    If i > 0 Then BulkCols.Add(st(i).T)
                    While i > 0 AndAlso i < st.Count
                        i = NextAtDepth(st, i, ",")
                        If i < 0 Then Exit While
                        i += 1
                        BulkCols.Add(st(i).T)
                    End While
                    Return New StmtResult
                End If
            Case "TRUNCATE"
                st = Lex("DELETE FROM").Concat(st.Skip(2)).ToList()
            Case "CREATE", "DROP", "ALTER"
                colDecl = Nothing
        End Select
        Dim q = Translate(st)
        If FmtOnly AndAlso w0 = "SELECT" AndAlso Not q.Contains("LIMIT") Then q &= " LIMIT 0"
        Using cmd As New SqliteCommand(q, Conn)
            If prms IsNot Nothing Then
                For Each p In st.Where(Function(x) x.K = "P"c).Select(Function(x) x.T).Distinct(StringComparer.OrdinalIgnoreCase)
                    Dim v As Object = Nothing
                    If prms.TryGetValue(p, v) Then cmd.Parameters.AddWithValue(p, v)
                Next
            End If
            Using rd = cmd.ExecuteReader()
                If rd.FieldCount = 0 Then Return New StmtResult With {.Count = Math.Max(rd.RecordsAffected, 0)}
                Dim n = rd.FieldCount, decls(n - 1) As String
                Dim rs As New ResultSet
                For i = 0 To n - 1
                    ' SQL Server names a column as the select list writes it (A.id is "id" where the table has ID).
                    Dim nm = rd.GetName(i), written = st.TakeWhile(Function(x) Not x.W("FROM")).FirstOrDefault(Function(x) x.IsName AndAlso String.Equals(x.T, nm, StringComparison.OrdinalIgnoreCase))
                    If written IsNot Nothing Then nm = written.T
                    rs.Names.Add(If(nm.Contains(" "c), "", nm))   ' unnamed expressions, as SQL Server has them
                    Try
                        decls(i) = rd.GetDataTypeName(i)
                    Catch
                    End Try
                Next
                ' SQLite's declared type comes without its "(18,4)": take it from the schema of the base column.
                Dim baseDecl(n - 1) As String
                Try
                    Dim sch = rd.GetSchemaTable()
                    For i = 0 To n - 1
                        Dim bt = sch.Rows(i)("BaseTableName"), bc = sch.Rows(i)("BaseColumnName")
                        If Not IsNull(bt) AndAlso Not IsNull(bc) Then baseDecl(i) = Decl(bt & "|" & bc)
                    Next
                Catch
                End Try
                While rd.Read()
                    Dim row(n - 1) As Object
                    rd.GetValues(row)
                    rs.Rows.Add(row)
                End While
                Dim hint = Hints(st)
                For i = 0 To n - 1
                    Dim scale = 0
                    Dim ct = If(baseDecl(i) IsNot Nothing, MapDecl(baseDecl(i), scale), If({"INTEGER", "REAL", "TEXT", "BLOB"}.Contains(decls(i)), Nothing, MapDecl(decls(i), scale)))
                    If ct Is Nothing AndAlso i < hint.Count Then ct = Fits(MapDecl(hint(i), scale), rs, i)
                    If ct Is Nothing Then ct = Infer(rs, i, scale)
                    rs.Types.Add(ct.Value)
                    rs.Scales.Add(scale)
                Next
                Return New StmtResult With {.Table = rs, .Count = rs.Rows.Count}
            End Using
        End Using
    End Function

    Shared Function LastPart(name As String) As String
        Dim p = name.Split("."c).Last()
        Return p.Trim("["c, "]"c, """"c)
    End Function

    Shared Function Fits(ct As ColType?, rs As ResultSet, i As Integer) As ColType?
        If ct Is Nothing Then Return Nothing
        For Each r In rs.Rows
            Dim v = r(i)
            If IsNull(v) Then Continue For
            If ct = ColType.Dt AndAlso Not (TypeOf v Is String AndAlso DateRx.IsMatch(CStr(v))) Then Return Nothing
            If ct <> ColType.Dt AndAlso ct <> ColType.Str AndAlso Not (TypeOf v Is Long OrElse TypeOf v Is Double) Then Return Nothing
        Next
        Return ct
    End Function

    Shared Function Infer(rs As ResultSet, i As Integer, ByRef scale As Integer) As ColType
        Dim vals = rs.Rows.Select(Function(r) r(i)).Where(Function(v) Not IsNull(v)).ToList()
        If vals.Count = 0 OrElse vals.Any(Function(v) TypeOf v Is String OrElse TypeOf v Is Byte()) Then
            Return If(vals.Count > 0 AndAlso vals.All(Function(v) TypeOf v Is String AndAlso Regex.IsMatch(CStr(v), "^\d{4}-\d\d-\d\d \d\d:\d\d:\d\d$")), ColType.Dt, ColType.Str)
        End If
        If vals.Any(Function(v) TypeOf v Is Double) Then Return ColType.Flt
        Return If(vals.All(Function(v) CLng(v) >= Integer.MinValue AndAlso CLng(v) <= Integer.MaxValue), ColType.Int, ColType.BigInt)
    End Function

    Function Collations(target As String) As StmtResult
        Dim rs As New ResultSet
        For Each nm In {"colid", "name", "tds_collation", "collation_name"}
            rs.Names.Add(nm)
            rs.Types.Add(If(nm = "colid", ColType.Int, ColType.Str))
            rs.Scales.Add(0)
        Next
        Using cmd As New SqliteCommand("SELECT cid + 1, name FROM pragma_table_info($t)", Conn)
            cmd.Parameters.AddWithValue("$t", LastPart(target))
            Using rd = cmd.ExecuteReader()
                While rd.Read()
                    rs.Rows.Add({rd.GetInt64(0), rd.GetString(1), DBNull.Value, DBNull.Value})
                End While
            End Using
        End Using
        If rs.Rows.Count = 0 Then Throw New TdsError(208, "Invalid object name '" & LastPart(target) & "'.")
        Return New StmtResult With {.Table = rs, .Count = rs.Rows.Count}
    End Function

    ' Rows of a BULK LOAD go into the table named by the preceding INSERT BULK.
    Public Function BulkInsert(names As List(Of String), rows As List(Of Object())) As Long
        If BulkTable Is Nothing Then Throw New TdsError(4804, "While reading current row from host, a premature end-of-message was encountered.")
        For i = 0 To names.Count - 1
            If names(i) = "" AndAlso i < BulkCols.Count Then names(i) = BulkCols(i)
        Next
        Dim sql = "INSERT INTO """ & BulkTable & """ (" & String.Join(",", names.Select(Function(x) """" & x & """")) & ") VALUES (" &
                  String.Join(",", names.Select(Function(x, i) "$p" & i)) & ")"
        Try
            Using tx = Conn.BeginTransaction(), cmd As New SqliteCommand(sql, Conn, tx)
                For i = 0 To names.Count - 1
                    cmd.Parameters.Add(New SqliteParameter("$p" & i, DBNull.Value))
                Next
                For Each r In rows
                    For i = 0 To names.Count - 1
                        cmd.Parameters(i).Value = ToDb(r(i))
                    Next
                    cmd.ExecuteNonQuery()
                Next
                tx.Commit()
            End Using
        Catch ex As SqliteException
            Throw MapError(ex)
        Finally
            BulkTable = Nothing
        End Try
        Return rows.Count
    End Function

    ' Values that arrive typed (bulk rows, parameters) are stored the way the literals are.
    Public Shared Function ToDb(v As Object) As Object
        If v Is Nothing Then Return DBNull.Value
        If TypeOf v Is DateTime Then Return CDate(v).ToString("yyyy-MM-dd HH:mm:ss")
        If TypeOf v Is Decimal Then Return CDbl(v)
        If TypeOf v Is String Then Return NormDate(CStr(v))
        If TypeOf v Is Boolean Then Return If(CBool(v), 1L, 0L)
        Return v
    End Function

    Shared Function MapError(ex As SqliteException) As TdsError
        Dim msg = ex.Message, m As Match
        m = Regex.Match(msg, "no such column: ([^'\s]+)")
        If m.Success Then Return New TdsError(207, "Invalid column name '" & m.Groups(1).Value.Split("."c).Last() & "'.")
        m = Regex.Match(msg, "has no column named ([^'\s]+)")
        If m.Success Then Return New TdsError(207, "Invalid column name '" & m.Groups(1).Value & "'.")
        m = Regex.Match(msg, "no such table: ([^'\s]+)")
        If m.Success Then Return New TdsError(208, "Invalid object name '" & m.Groups(1).Value.Split("."c).Last() & "'.")
        m = Regex.Match(msg, "near ""([^""]*)"": syntax error")
        If m.Success Then Return New TdsError(102, "Incorrect syntax near '" & m.Groups(1).Value & "'.")
        m = Regex.Match(msg, "UNIQUE constraint failed: (\w+)\.")
        If m.Success Then Return New TdsError(2627, "Violation of PRIMARY KEY constraint 'PK_" & m.Groups(1).Value & "'. Cannot insert duplicate key in object 'dbo." & m.Groups(1).Value & "'.")
        m = Regex.Match(msg, "NOT NULL constraint failed: (\w+)\.(\w+)")
        If m.Success Then Return New TdsError(515, "Cannot insert the value NULL into column '" & m.Groups(2).Value & "', table 'his.dbo." & m.Groups(1).Value & "'; column does not allow nulls. INSERT fails.")
        m = Regex.Match(msg, "'(.*)'\.?$")
        Return New TdsError(50000, If(m.Success, m.Groups(1).Value, msg))
    End Function
End Class
