' Stand-in for the page renderer of Microsoft.Reporting.WinForms ("Image" format): lays the report's text out on
' pages and writes each page as an EMF whose text is filled outlines (EMR_POLYGON16), since the metafile
' player of Mono's System.Drawing draws polygons but no text records. Units are tenths of a millimetre.
Namespace Microsoft.Reporting.WinForms

    Friend Class EmfPage
        Const Em As Single = 32, LineH As Integer = 45, Gap As Integer = 40
        Private Shared ReadOnly Family As FontFamily = PickFamily()
        Private ReadOnly m_w, m_h As Integer
        Private ReadOnly m_texts As New List(Of Tuple(Of String, Single, Single))

        Private Sub New(w As Integer, h As Integer)
            m_w = w : m_h = h
        End Sub

        Private Shared Function PickFamily() As FontFamily
            For Each n In {"WenQuanYi Micro Hei", "SimSun", "Microsoft YaHei"}
                If FontFamily.Families.Any(Function(f) f.Name = n) Then Return New FontFamily(n)
            Next
            Return FontFamily.GenericSansSerif
        End Function

        ' "21cm", "8.5in", "210mm", "72pt" in tenths of a millimetre.
        Friend Shared Function Tenths(s As String) As Integer
            s = s.Trim().ToLowerInvariant()
            Dim unitLen = If(s.Length > 1 AndAlso Char.IsLetter(s(s.Length - 1)), 2, 0)
            Dim n = Double.Parse(s.Substring(0, s.Length - unitLen).Replace(","c, "."c), Globalization.CultureInfo.InvariantCulture)
            Select Case s.Substring(s.Length - unitLen)
                Case "cm" : Return CInt(n * 100)
                Case "mm" : Return CInt(n * 10)
                Case "pt" : Return CInt(n * 254 / 72)
                Case Else : Return CInt(n * 254)
            End Select
        End Function

        Private Shared ReadOnly Measurer As Graphics = Graphics.FromImage(New Bitmap(1, 1)), MeasureFont As New Font(Family, Em, GraphicsUnit.Pixel)

        Private Shared Function Width(text As String) As Integer
            Return CInt(Measurer.MeasureString(text, MeasureFont, PointF.Empty, StringFormat.GenericTypographic).Width)
        End Function

        ' The title, the parameters in as many columns as fit, then each data set as aligned columns, each as wide
        ' as its widest value; the columns that do not fit the page's width follow on further pages.
        Friend Shared Function Layout(c As ReportContent, w As Integer, h As Integer, ml As Integer, mt As Integer, mr As Integer, mb As Integer) As List(Of EmfPage)
            Dim pages As New List(Of EmfPage) From {New EmfPage(w, h)}
            Dim top = mt + Gap, y = top
            Dim put = Sub(cells As IList(Of String), xs As IList(Of Integer))
                          If y + LineH > h - mb AndAlso pages.Last().m_texts.Count > 0 Then pages.Add(New EmfPage(w, h)) : y = top
                          For i = 0 To cells.Count - 1
                              If cells(i) <> "" Then pages.Last().m_texts.Add(Tuple.Create(cells(i), CSng(xs(i)), CSng(y)))
                          Next
                          y += LineH
                      End Sub
            Dim left = ml + Gap, avail = w - mr - Gap - left
            put({c.Title}, {left})
            If c.Parameters.Count > 0 Then
                Dim colW = c.Parameters.Max(Function(p) Width(p)) + Gap
                Dim cols = Math.Max(1, avail \ colW)
                Dim xs = Enumerable.Range(0, cols).Select(Function(i) left + i * colW).ToList()
                For r = 0 To (c.Parameters.Count - 1) \ cols
                    put(c.Parameters.Skip(r * cols).Take(cols).ToList(), xs)
                Next
            End If
            For Each t In c.Tables
                Dim widths = Enumerable.Range(0, t.Item2(0).Length).Select(Function(k) t.Item2.Max(Function(row) Width(row(k))) + Gap).ToList()
                Dim first = 0
                Do
                    Dim xs As New List(Of Integer) From {left}
                    While first + xs.Count < widths.Count AndAlso xs.Last() + widths(first + xs.Count - 1) + widths(first + xs.Count) - Gap <= left + avail
                        xs.Add(xs.Last() + widths(first + xs.Count - 1))
                    End While
                    If first > 0 Then pages.Add(New EmfPage(w, h)) : y = top
                    put({"[" & t.Item1 & "]"}, {left})
                    For Each row In t.Item2
                        put(row.Skip(first).Take(xs.Count).ToList(), xs)
                    Next
                    first += xs.Count
                Loop While first < widths.Count
            Next
            Return pages
        End Function

        ' One EMF: header (100 bytes: Mono's player reads 100 and takes the records to start there), a black
        ' and a white solid brush, no pen, then each glyph outline as an EMR_POLYGON16, the largest first,
        ' outlines in black and holes (wound the other way) in white, since the player fills each polygon
        ' on its own.
        Friend Sub Write(s As Stream)
            Dim body As New MemoryStream, bw As New BinaryWriter(body), count = 0
            Dim rec = Sub(v As Integer())
                          For Each x In v : bw.Write(x) : Next
                          count += 1
                      End Sub
            Dim figs As New List(Of Tuple(Of PointF(), Boolean, Single))
            For Each t In m_texts
                Using gp As New GraphicsPath
                    gp.AddString(t.Item1, Family, 0, Em, New PointF(t.Item2, t.Item3), StringFormat.GenericTypographic)
                    If gp.PointCount = 0 Then Continue For
                    gp.Flatten(Nothing, 0.3F)
                    Dim pts = gp.PathPoints, types = gp.PathTypes, run As New List(Of Tuple(Of PointF(), Single))
                    For i = 0 To pts.Length - 1
                        If (types(i) And 7) = 0 Then
                            Dim j = i + 1
                            While j < pts.Length AndAlso (types(j) And 7) <> 0 : j += 1 : End While
                            Dim f = pts.Skip(i).Take(j - i).ToArray(), area = 0.0F
                            For k = 0 To f.Length - 1
                                area += f(k).X * f((k + 1) Mod f.Length).Y - f((k + 1) Mod f.Length).X * f(k).Y
                            Next
                            run.Add(Tuple.Create(f, area))
                        End If
                    Next
                    Dim outer = Math.Sign(run.OrderByDescending(Function(f) Math.Abs(f.Item2)).First().Item2)
                    figs.AddRange(run.Select(Function(f) Tuple.Create(f.Item1, Math.Sign(f.Item2) <> outer, Math.Abs(f.Item2))))
                End Using
            Next
            rec({39, 24, 1, 0, 0, 0})                   ' EMR_CREATEBRUSHINDIRECT 1: solid black
            rec({37, 12, 1})                            ' EMR_SELECTOBJECT 1
            rec({39, 24, 2, 0, &HFFFFFF, 0})            ' brush 2: solid white
            rec({37, 12, 2})
            rec({37, 12, &H80000008})                   ' NULL_PEN
            Dim white = True
            For Each f In figs.OrderByDescending(Function(x) x.Item3)
                If f.Item2 <> white Then white = f.Item2 : rec({37, 12, If(white, 2, 1)})
                rec({86, 28 + 4 * f.Item1.Length, 0, 0, m_w, m_h, f.Item1.Length})
                For Each p In f.Item1
                    bw.Write(CShort(Math.Max(-32768, Math.Min(32767, Math.Round(p.X))))) : bw.Write(CShort(Math.Max(-32768, Math.Min(32767, Math.Round(p.Y)))))
                Next
            Next
            rec({14, 20, 0, 16, 20})                    ' EMR_EOF
            Dim hw As New BinaryWriter(s)
            For Each x In {1, 100, 0, 0, m_w - 1, m_h - 1, 0, 0, m_w * 10, m_h * 10, &H464D4520, &H10000, CInt(100 + body.Length), count + 1}
                hw.Write(x)
            Next
            hw.Write(CShort(3)) : hw.Write(CShort(0))   ' nHandles (object 0 is the file itself), reserved
            For Each x In {0, 0, 0, 10000, 10000, 1000, 1000, 0, 0, 0}
                hw.Write(x)                 ' description, palette, device 10000 px = 1000 mm, pixel format, OpenGL
            Next
            body.WriteTo(s)
            hw.Flush()
        End Sub
    End Class

End Namespace
