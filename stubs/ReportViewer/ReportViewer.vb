' Stand-in for Microsoft.Reporting.WinForms: the ReportViewer control. RefreshReport shows the
' report plainly: its name, the parameters (name = value) and, for each DataSet of the report, a
' caption label and a read-only grid (named after the DataSet) with the rows of its data source.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace Microsoft.Reporting.WinForms

    Public Class ReportViewer
        Inherits UserControl

        Private _localReport As New LocalReport()
        Private ReadOnly _page As Panel
        Private _displayMode As DisplayMode = DisplayMode.Normal
        Private _zoomPercent As Integer = 100

        Public Sub New()
            _page = New Panel With {.Name = "ReportPage", .Dock = DockStyle.Fill, .AutoScroll = True, .BackColor = SystemColors.Window}
            Controls.Add(_page)
        End Sub

        <Browsable(False)>
        Public ReadOnly Property LocalReport As LocalReport
            Get
                Return _localReport
            End Get
        End Property

        ''' <summary>Starts over with a new, empty LocalReport (no report, data sources or
        ''' parameters) and clears the view.</summary>
        Public Sub Reset()
            _localReport = New LocalReport()
            ClearPage()
        End Sub

        ''' <summary>Shows the report's content. Throws when the report definition cannot be found
        ''' or a data source names no DataSet of the report. With no report chosen it shows nothing.</summary>
        Public Sub RefreshReport()
            ' Content is built and shown synchronously here, so a missing definition or an
            ' unmatched data source throws out of this call; the real control processes the report
            ' in the background and shows errors in its view area.
            If String.IsNullOrEmpty(_localReport.ReportEmbeddedResource) Then
                ClearPage()
                Return
            End If
            Dim content = _localReport.BuildContent()
            ClearPage()
            _page.SuspendLayout()
            Try
                Dim y = 8
                Dim place = Sub(c As Control, fullWidth As Boolean)
                                c.Location = New Point(8, y)
                                If fullWidth Then
                                    c.Width = Math.Max(100, _page.ClientSize.Width - 16)
                                    c.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
                                End If
                                _page.Controls.Add(c)
                                y += c.Height + 6
                            End Sub
                place(New Label With {.Name = "ReportTitle", .AutoSize = True, .Text = content.Title,
                                      .Font = New Font(Font.FontFamily, Font.Size * 1.5F, FontStyle.Bold)}, False)
                If content.Parameters.Count > 0 Then
                    place(New Label With {.Name = "Parameters", .AutoSize = True,
                                          .Text = String.Join(Environment.NewLine, content.Parameters.Select(Function(p) p.Key & " = " & p.Value))}, False)
                End If
                For Each table In content.Tables
                    place(New Label With {.Name = table.Name & "Caption", .AutoSize = True, .Text = table.Caption,
                                          .Font = New Font(Font, FontStyle.Bold)}, False)
                    If table.Columns.Count = 0 Then Continue For
                    Dim grid As New DataGridView With {
                        .Name = table.Name, .ReadOnly = True, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False,
                        .RowHeadersVisible = False, .BackgroundColor = SystemColors.Window,
                        .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells}
                    grid.ColumnCount = table.Columns.Count
                    For c = 0 To table.Columns.Count - 1
                        grid.Columns(c).Name = table.Columns(c)
                        grid.Columns(c).HeaderText = table.Columns(c)
                    Next
                    For Each r In table.Rows
                        grid.Rows.Add(r.Select(Function(v) CObj(PlainRenderer.FormatValue(v))).ToArray())
                    Next
                    grid.Height = Math.Min(600, Math.Max(40, grid.ColumnHeadersHeight + table.Rows.Count * grid.RowTemplate.Height + 4))
                    place(grid, True)
                Next
            Finally
                _page.ResumeLayout()
            End Try
        End Sub

        ''' <summary>
        ''' The mode is only stored and nothing reads it, so the view never changes, unlike the real
        ''' control, which switches to a print-layout preview.
        ''' </summary>
        Public Sub SetDisplayMode(mode As DisplayMode)
            _displayMode = mode
        End Sub

        ''' <summary>
        ''' ZoomMode and ZoomPercent are stored but never applied to the page, unlike the real
        ''' control, where they scale the rendered report.
        ''' </summary>
        Public Property ZoomMode As ZoomMode = ZoomMode.Percent

        Public Property ZoomPercent As Integer
            Get
                Return _zoomPercent
            End Get
            Set(value As Integer)
                If value <= 0 Then Throw New ArgumentOutOfRangeException(NameOf(value))
                _zoomPercent = value
            End Set
        End Property

        Private Sub ClearPage()
            For Each c In _page.Controls.Cast(Of Control)().ToList()
                c.Dispose()
            Next
        End Sub

    End Class

End Namespace
