' Produces the error listing report for one batch and saves it as both a PDF and an Excel file. It
' fills the viewer form's error table for the batch, binds that table to an embedded local report,
' and renders the report twice into files named from the batch number. The output folder comes
' from the machine name or a setting. Afterwards it either appends a line to a shared message
' string or shows a dialog, and IO and SQL errors are reported in message boxes.
Imports Microsoft.Reporting.WinForms
Imports System.IO
Imports System.Text
Imports System.Data.SqlClient


Public Class rptClass
    Private Shared xSqlStr As String

    Public Shared Sub ExportBatchReport(ByVal xBatchNo As String, Optional ByVal xMsgType As Boolean = False)
        Try
            Dim xContents() As Byte
            Dim mimeType As String
            Dim encoding As String
            Dim extension As String
            Dim xFileItem As FileStream
            Dim xFileItems As FileStream

            xSqlStr = My.Settings.conRpt
            ' Does nothing when the report connection setting contains the marker text and the
            ' code runs on the named machine.
            If xSqlStr.Contains("DATABASESERVER") And My.Computer.Name = "DEVSERVER.example" Then
                Exit Sub
            End If
            rptViewerWin.ReportViewer1.Reset()
            rptViewerWin.LstErrorsTableAdapter1.Fill(rptViewerWin.DsRpt1.lstErrors, xBatchNo)

            Dim sources1 As New ReportDataSource()

            sources1.Name = "dsRpt"
            sources1.Value = rptViewerWin.DsRpt1.lstErrors
            ' Clearing first keeps a data source from an earlier call from staying bound; the name
            ' must match the dataset name in the report definition.
            rptViewerWin.ReportViewer1.LocalReport.DataSources.Clear()
            rptViewerWin.ReportViewer1.LocalReport.DataSources.Add(sources1)
            rptViewerWin.ReportViewer1.ProcessingMode = ProcessingMode.Local
            rptViewerWin.ReportViewer1.LocalReport.ReportEmbeddedResource = "LanneTia.rptWIN_BatchListing.rdlc"

            rptViewerWin.ReportViewer1.RefreshReport()

            Dim Warnings() As Warning = Nothing
            Dim streamids() As String = Nothing
            mimeType = Nothing
            encoding = Nothing
            extension = Nothing
            Dim FileDir As String

            If My.Computer.Name = "DEVSERVER.example" Or My.Computer.Name = "DEVLAPTOP.example" Then
                FileDir = "C:\Downloads\Reports\"
            Else
                FileDir = My.Settings.BatchFileDir
            End If
            ' The batch number must contain "/" and the file key is the text between the first "/"
            ' and the next "-", e.g. "AB/123-4" gives rptBatch-123.pdf and rptBatch-123.xls.
            Dim xPath As Object = xBatchNo.Split("/")
            xPath = xPath(1).split("-")
            Dim xFile As String = FileDir & "rptBatch-" & xPath(0) & ".xls"
            Dim xPdfFile As String = FileDir & "rptBatch-" & xPath(0) & ".pdf"

            xContents = rptViewerWin.ReportViewer1.LocalReport.Render("PDF", Nothing, mimeType, encoding, extension, streamids, Warnings)
            ' FileMode.Create overwrites any earlier report for the same key.
            xFileItem = New FileStream(xPdfFile, FileMode.Create)
            Try
                xFileItem.Write(xContents, 0, xContents.Length)
            Finally
                xFileItem.Close()
            End Try

            xContents = rptViewerWin.ReportViewer1.LocalReport.Render("EXCEL", Nothing, mimeType, encoding, extension, streamids, Warnings)
            xFileItems = New FileStream(xFile, FileMode.Create)
            Try
                xFileItems.Write(xContents, 0, xContents.Length)
            Finally
                xFileItems.Close()
            End Try
            rptViewerWin.Close()

            ' True collects file names in the shared message text for a later summary, instead of
            ' showing one dialog per batch.
            If xMsgType = True Then
                xMsgTransfer.xMsgStr += xPdfFile & " created " & vbNewLine
            Else
                MsgBox("Reports for batch " & xBatchNo & " was created and saved as " & xPdfFile)
            End If

        Catch ex As System.IO.IOException

            MsgBox("Error found: " & ex.Message)

        Catch ex As SqlException
            Dim sb As New StringBuilder
            ' One block is built per SQL error, each ending with the report connection setting.
            For i As Integer = 0 To ex.Errors.Count - 1
                sb.Append("Index #" & i.ToString() & ControlChars.NewLine &
                    "Message: " & ex.Errors(i).Message & ControlChars.NewLine &
                    "LineNumber: " & ex.Errors(i).LineNumber & ControlChars.NewLine &
                    "Source: " & ex.Errors(i).Source & ControlChars.NewLine &
                    "Procedure: " & ex.Errors(i).Procedure & ControlChars.NewLine & " String = " & xSqlStr)
            Next i
            MsgBox(sb.ToString(), vbOKOnly, My.Application.Info.AssemblyName & " " & My.Application.Info.Version.ToString)
        End Try


    End Sub

End Class
