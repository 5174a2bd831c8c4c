' Stand-in for the Microsoft.Reporting.WinForms.ReportViewer control of the report renderer: shows the local
' report's parameters ("name: value" lines) above a grid of the rows of its first data set, filled on RefreshReport.
Namespace Microsoft.Reporting.WinForms

    Public Class ReportViewer
        Inherits UserControl

        Private ReadOnly m_text As New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Vertical, .Dock = DockStyle.Top, .Height = 160}
        Private ReadOnly m_grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False}
        Public ReadOnly Property LocalReport As New LocalReport
        Public Property ShowBackButton As Boolean = True
        Public Property ShowDocumentMapButton As Boolean = True
        Public Property ShowFindControls As Boolean = True
        Public Property ShowPageNavigationControls As Boolean = True
        Public Property ShowStopButton As Boolean = True

        Public Sub New()
            Controls.Add(m_grid)
            Controls.Add(m_text)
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
