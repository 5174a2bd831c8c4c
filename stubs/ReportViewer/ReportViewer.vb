' Stand-in for the Microsoft.Reporting.WinForms.ReportViewer control of the report renderer: shows the local
' report's parameters ("name: value" lines) above a grid of the rows of its first data set, filled on RefreshReport,
' under a toolbar Print button that prints the report's pages on the default printer.
Namespace Microsoft.Reporting.WinForms

    Public Class ReportViewer
        Inherits UserControl

        Private ReadOnly m_text As New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Vertical, .Dock = DockStyle.Top, .Height = 160}
        Private ReadOnly m_grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False}
        Private WithEvents m_print As New Button With {.Text = "Print", .Dock = DockStyle.Top}
        Public ReadOnly Property LocalReport As New LocalReport
        Public Property ShowBackButton As Boolean = True
        Public Property ShowDocumentMapButton As Boolean = True
        Public Property ShowFindControls As Boolean = True
        Public Property ShowPageNavigationControls As Boolean = True
        Public Property ShowStopButton As Boolean = True

        Public Sub New()
            Controls.Add(m_grid)
            Controls.Add(m_text)
            Controls.Add(m_print)
        End Sub

        ' The pages are rendered as for printing ("Image", one EMF a page) and drawn on the default printer, on paper
        ' of the report's page size (in hundredths of an inch).
        Private Sub m_print_Click(sender As Object, e As EventArgs) Handles m_print.Click
            Dim pages As New List(Of Stream), warnings As Warning() = Nothing, i = 0
            LocalReport.Render("Image", Nothing, Function(name, extension, encoding, mimeType, willSeek)
                                                     pages.Add(New MemoryStream())
                                                     Return pages.Last()
                                                 End Function, warnings)
            Using doc As New Printing.PrintDocument()
                doc.DefaultPageSettings.PaperSize = New Printing.PaperSize("Report", CInt(LocalReport.PageSize("PageWidth", "8.5in") / 2.54), CInt(LocalReport.PageSize("PageHeight", "11in") / 2.54))
                doc.DefaultPageSettings.Margins = New Printing.Margins(0, 0, 0, 0)
                AddHandler doc.PrintPage, Sub(s, ev)
                                              pages(i).Position = 0
                                              ev.Graphics.DrawImage(New Imaging.Metafile(pages(i)), ev.PageBounds)
                                              i += 1
                                              ev.HasMorePages = i < pages.Count
                                          End Sub
                doc.Print()
            End Using
        End Sub

        ' Like the real viewer, a report that cannot be processed shows its error instead of throwing.
        Public Sub RefreshReport()
            Try
                Dim c = LocalReport.Content()
                m_text.Text = String.Join(vbCrLf, {c.Title}.Concat(c.Parameters))
                Dim t As New DataTable
                If c.Tables.Count > 0 Then
                    Dim rows = c.Tables(0).Item2
                    For Each f In rows(0) : t.Columns.Add(f) : Next
                    For Each r In rows.Skip(1) : t.Rows.Add(r) : Next
                End If
                m_grid.DataSource = t
            Catch ex As Exception
                m_text.Text = "An error occurred during local report processing." & vbCrLf & ex.Message
                m_grid.DataSource = Nothing
            End Try
        End Sub

        Public ReadOnly Property DisplayMode As DisplayMode

        Public Sub SetDisplayMode(mode As DisplayMode)
            _DisplayMode = mode
        End Sub
    End Class

End Namespace
