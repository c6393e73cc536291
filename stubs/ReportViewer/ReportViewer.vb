' A plain stand-in for the ReportViewer (Microsoft.Reporting.WinForms): no report renderer is
' rebuilt. The control shows, for each data set of the layout, a caption Label and a read-only
' DataGridView of its rows, or one Label with the error text in place of the report.

Imports System
Imports System.Collections.Generic
Imports System.Linq
Imports System.Windows.Forms

Namespace Microsoft.Reporting.WinForms

    Public Enum ProcessingMode
        Local
        Remote
    End Enum

    ''' <summary>
    ''' Child controls: one Panel (AutoScroll, Dock Fill). After RefreshReport the Panel holds, in
    ''' order, per data set (main layout first, then each subreport's) a Label named
    ''' "caption_&lt;DataSet&gt;" with the data set name and a DataGridView named "grid_&lt;DataSet&gt;"
    ''' with one column per field (Name and HeaderText the field name) and one row per data row,
    ''' cell values the text of the values. On an error it holds only a Label named "error" with
    ''' the message.
    ''' </summary>
    Public Class ReportViewer
        Inherits UserControl

        Private _localReport As New LocalReport
        Private ReadOnly _page As New Panel

        Public Sub New()
            _page.AutoScroll = True
            _page.Dock = DockStyle.Fill
            Controls.Add(_page)
        End Sub

        Public Property ProcessingMode As ProcessingMode = ProcessingMode.Local

        Public ReadOnly Property LocalReport As LocalReport
            Get
                Return _localReport
            End Get
        End Property

        ''' <summary>
        ''' Drops the report: a fresh LocalReport, so earlier data sources and handlers are gone.
        ''' </summary>
        Public Sub Reset()
            _localReport = New LocalReport
            ProcessingMode = ProcessingMode.Local
            ClearPage()
        End Sub

        Public Sub RefreshReport()

            ClearPage()

            Dim dataSets As List(Of BoundDataSet)
            Try
                dataSets = _localReport.Process()
            Catch ex As Exception
                Dim errorLabel As New Label
                errorLabel.Name = "error"
                errorLabel.Text = ex.Message
                errorLabel.AutoSize = True
                errorLabel.Location = New System.Drawing.Point(4, 4)
                _page.Controls.Add(errorLabel)
                Return
            End Try

            Dim y As Integer = 4

            For Each ds As BoundDataSet In dataSets

                Dim caption As New Label
                caption.Name = "caption_" & ds.Name
                caption.Text = ds.Name
                caption.AutoSize = True
                caption.Location = New System.Drawing.Point(4, y)
                _page.Controls.Add(caption)
                y += 20

                Dim grid As New DataGridView
                grid.Name = "grid_" & ds.Name
                grid.ReadOnly = True
                grid.AllowUserToAddRows = False
                grid.AllowUserToDeleteRows = False
                grid.RowHeadersVisible = False
                For Each field As String In ds.Fields
                    grid.Columns.Add(field, field)
                Next
                If grid.Columns.Count > 0 Then
                    For Each row As String() In ds.Rows
                        grid.Rows.Add(row)
                    Next
                End If
                grid.Location = New System.Drawing.Point(4, y)
                grid.Size = New System.Drawing.Size(Math.Max(100, _page.ClientSize.Width - 8), grid.ColumnHeadersHeight + grid.Rows.Count * grid.RowTemplate.Height + SystemInformation.HorizontalScrollBarHeight + 4)
                grid.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
                _page.Controls.Add(grid)
                y += grid.Height + 8
            Next

        End Sub

        Private Sub ClearPage()
            For Each child As Control In _page.Controls.Cast(Of Control)().ToList()
                child.Dispose()
            Next
        End Sub

    End Class

End Namespace
