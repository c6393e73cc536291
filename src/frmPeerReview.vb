' A form that builds a peer review report for one practice number over a date range and can export
' it to Excel. Leaving the practice number box checks it against the practice address table. When
' the number matches several group practices, a list appears so the user can pick one or "All".
' The report button fills three dataset tables, works out a non-compliance percentage and fills
' the address and contact boxes. The export button copies the three grids and the summary text
' boxes into a new workbook, so it reflects whatever the report run last put on screen.
Imports System.ComponentModel
Imports Microsoft.Office.Interop

Public Class frmPeerReview


    ''' <summary>
    ''' Cancelling validation when no address row comes back keeps focus in the box until a known
    ''' practice number is entered. When more than one row matches, the list is rebuilt with "All"
    ''' at index 0, followed by one entry per row.
    ''' </summary>
    Private Sub TextBox1_Validating(sender As Object, e As CancelEventArgs) Handles TextBox1.Validating
        Me.LstHCPAddressTableAdapter1.FillByPractice(Me.DsRpt1.lstHCPAddress, TextBox1.Text)
        If Me.DsRpt1.lstHCPAddress.Rows.Count = 0 Then
            MsgBox("Invalid practice number entered.  Please correct")
            e.Cancel = True


        End If
        If Me.DsRpt1.lstHCPAddress.Rows.Count > 1 Then
            Label9.Visible = True
            ComboBox1.Visible = True
            ComboBox1.Items.Clear()
            ComboBox1.Items.Add("All")
            For Each row As DataRow In Me.DsRpt1.lstHCPAddress.Rows
                ' Entries take the form "number - name" so that the report button can split on the
                ' space and take the first token as the practice number.
                ComboBox1.Items.Add(row("nGrpPracNo") & " - " & row("NameofPractice"))
            Next
            ComboBox1.Focus()
        Else
            Label9.Visible = False
            ComboBox1.Visible = False
        End If
    End Sub

    Private Sub CheckBox1_CheckStateChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub frmPeerReview_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The date is built as text and parsed with the invariant culture, so the "Jan"
        ' abbreviation parses whatever the machine's locale is. The start date defaults to 1
        ' January of the current year.
        Dim buf As String = "01-Jan-" & Year(Date.Now)
        DateTimePicker1.Value = Date.ParseExact(buf, "dd-MMM-yyyy", Globalization.CultureInfo.InvariantCulture)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim GroupPractice As String
        Dim TreatingPractice As String
        Dim indx As Integer
        Dim tag As String
        Dim buf As String

        Dim i, bufInt, tmpInt As Integer
        Dim tmp() As Object
        TabControl1.Visible = True
        ' With constraints off, the fills below do not throw when the returned rows break the
        ' typed dataset's key or non-null rules.
        Me.DsRpt1.EnforceConstraints = False
        Me.Cursor = Cursors.AppStarting

        ' The list text selects the query mode. Empty text means a treating-practice query, and
        ' the list is reset to "All" if it is showing. "All" is left as is. For any other entry,
        ' such as "456 - Name" with "123" typed in the box, the first token "456" becomes the
        ' group number; because it differs from the box, group mode is used. If the box also held
        ' "456", treating mode would be used.
        TreatingPractice = ComboBox1.Text
        GroupPractice = System.String.Empty
        If TreatingPractice = "" Then
            TreatingPractice = "TreatingPractice"
            If ComboBox1.Visible Then
                ComboBox1.SelectedIndex = 0
            End If
        Else
            If Not TreatingPractice = "All" Then
                tmp = TreatingPractice.Split(" ")
                TreatingPractice = tmp(0)
                GroupPractice = tmp(0)
                If TreatingPractice = TextBox1.Text Then
                    TreatingPractice = "TreatingPractice"
                Else
                    TreatingPractice = "GroupPractice"
                End If
            End If
        End If


        ' The "All" and treating modes both filter only by the typed practice number. The selected
        ' group number is used only in group mode.
        If TreatingPractice = "All" Or TreatingPractice = "TreatingPractice" Then
            Me.LstPR_AlDataTableAdapter1.FillByTreatPracDate(Me.DsRpt1.lstPR_AlData, TextBox1.Text, DateTimePicker1.Value, DateTimePicker2.Value)
            ' The claim row count is stored as text here and later reused as the divisor for the
            ' percentage.
            Me.TextBox2.Text = Me.DsRpt1.lstPR_AlData.Rows.Count
            Me.LstPR_AllErrorsTableAdapter1.FillByTreatPracDate(Me.DsRpt1.lstPR_AllErrors, DateTimePicker1.Value, DateTimePicker2.Value, TextBox1.Text)
            Me.LstPR_Tariff_0TableAdapter1.FillByTPracDate(Me.DsRpt1.lstPR_Tariff_0, DateTimePicker1.Value, DateTimePicker2.Value, TextBox1.Text)

        Else
            If TreatingPractice = "GroupPractice" Then
                Me.LstPR_AlDataTableAdapter1.FillByGrpTreatDate(Me.DsRpt1.lstPR_AlData, TextBox1.Text, GroupPractice, DateTimePicker1.Value, DateTimePicker2.Value)
                Me.TextBox2.Text = Me.DsRpt1.lstPR_AlData.Rows.Count
                Me.LstPR_AllErrorsTableAdapter1.FillByGPracDate(Me.DsRpt1.lstPR_AllErrors, DateTimePicker1.Value, DateTimePicker2.Value, GroupPractice)
                Me.LstPR_Tariff_0TableAdapter1.FillByGPracDate(Me.DsRpt1.lstPR_Tariff_0, DateTimePicker1.Value, DateTimePicker2.Value, GroupPractice)

            End If
        End If

        'work out non-compliancy percentage
        bufInt = 0
        ' A claim counts as non-compliant when its error code column is not null.
        For indx = 0 To Me.DsRpt1.lstPR_AlData.Rows.Count - 1
            If IsDBNull(Me.DsRpt1.lstPR_AlData.Rows(indx).Item("tErrCode")) Then
                'do nothing
            Else
                bufInt = bufInt + 1
            End If
        Next
        Me.TextBox3.Text = bufInt
        If Not Me.TextBox2.Text = "0" Then
            ' The divisor is the row-count text, which is converted implicitly. For example, 7
            ' error rows out of 40 gives 7/40*100 = 17.5, shown as "17.5%". A count of "0" shows
            ' "N/A" instead of dividing by zero.
            Me.TextBox4.Text = Math.Round((bufInt / Me.TextBox2.Text) * 100, 2).ToString + "%"
        Else
            Me.TextBox4.Text = "N/A"
        End If

        'fill address
        Me.LstHCPAddressTableAdapter1.FillByPractice(Me.DsRpt1.lstHCPAddress, TextBox1.Text)
        ' Only the first address row is read. This relies on the number having at least one row,
        ' which the validating handler requires.
        Me.TextBox5.Text = Me.DsRpt1.lstHCPAddress(0).Item("NameOfPractice")
        buf = System.String.Empty
        With Me.DsRpt1.lstHCPAddress
            ' The four address lines tPosAd1 to tPosAd4 are joined, with each non-empty one
            ' followed by a newline. The postal code then goes after a blank line.
            For i = 0 To 3
                tag = "tPosAd" & (i + 1)
                If Not IsDBNull(.Rows(0).Item(tag)) Or Len(.Rows(0).Item(tag).ToString) > 0 Then
                    tmpInt = Len(.Rows(0).Item(tag).ToString)
                    If tmpInt > 0 Then
                        buf = buf + .Rows(0).Item(tag) + vbNewLine
                    End If
                End If
            Next i
            Me.RichTextBox1.Text = buf + vbNewLine + .Rows(0).Item("tPosCode")
            ' The telephone line is always written. Fax, cell and email lines are appended only
            ' when they have a value.
            Me.RichTextBox2.Text = "Telephone" & vbTab + .Rows(0).Item("tTelNo")
            If Len(.Rows(0).Item("tfaxNo")) > 0 Then
                Me.RichTextBox2.Text = Me.RichTextBox2.Text & vbNewLine & "Fax " & vbTab & vbTab & .Rows(0).Item("tFaxNo")
            End If
            If Len(.Rows(0).Item("tCelNo")) > 0 Then
                Me.RichTextBox2.Text = Me.RichTextBox2.Text & vbNewLine & "Cel " & vbTab & vbTab & .Rows(0).Item("tCelNo")
            End If
            If Len(.Rows(0).Item("temail")) > 0 Then
                Me.RichTextBox2.Text = Me.RichTextBox2.Text & vbNewLine & "Email " & vbTab & vbTab & .Rows(0).Item("temail")
            End If

        End With


        Me.Cursor = Cursors.Default

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ExportAllClaims()
    End Sub

    ''' <summary>
    ''' Excel is started and made visible before any writing, and each grid goes to its own sheet.
    ''' Row 1 holds the bold headers of the visible columns, and the data starts at row 2. Cells use
    ''' the grid's column position plus one, so a hidden column leaves an empty Excel column rather
    ''' than shifting the ones after it.
    ''' </summary>
    Private Sub ExportAllClaims()
        'Populate a excell spreadsheet with the summary and detail info 

        Dim Excel_Application As New Excel.Application
        Dim k, j As Integer
        Dim Excel_Workbook As Excel.Workbook
        Dim Excell_WorkSheet As Excel.Worksheet

        Excel_Application.Visible = True
        Excel_Workbook = Excel_Application.Workbooks.Add
        Excell_WorkSheet = Excel_Workbook.ActiveSheet
        Excell_WorkSheet.Name = "All Claims"
        For k = 0 To Me.DataGridView1.Columns.Count - 1
            If Me.DataGridView1.Columns(k).Visible Then
                Excell_WorkSheet.Cells(1, k + 1).Value = Me.DataGridView1.Columns(k).HeaderText
                Excell_WorkSheet.Cells(1, k + 1).font.bold = True
            End If
        Next
        Excell_WorkSheet.Rows(2).select

        For j = 0 To Me.DataGridView1.Rows.Count - 1
            For k = 0 To Me.DataGridView1.Columns.Count - 1
                If Me.DataGridView1.Columns(k).Visible Then
                    ' Each cell value is written as text from its ToString form.
                    Excell_WorkSheet.Cells(j + 2, k + 1).value = Me.DataGridView1(k, j).Value.ToString
                End If
            Next
        Next
        ' The second and third sheets are added when the new workbook holds fewer sheets.
        If Excel_Workbook.Worksheets.Count < 2 Then Excel_Workbook.Worksheets.Add(After:=Excel_Workbook.Worksheets(Excel_Workbook.Worksheets.Count))
        ' Sheet 2 is activated, and then the sheet variable is re-pointed at it, so the writes
        ' below go to the error summary sheet.
        Excel_Workbook.Worksheets(2).Activate()
        Excell_WorkSheet = Excel_Workbook.ActiveSheet
        Excell_WorkSheet.Name = "Error Summary"

        'write column heading
        j = 0
        k = 0
        For k = 0 To Me.DataGridView2.Columns.Count - 1
            If Me.DataGridView2.Columns(k).Visible Then
                Excell_WorkSheet.Cells(1, k + 1).Value = Me.DataGridView2.Columns(k).HeaderText
                Excell_WorkSheet.Cells(1, k + 1).font.bold = True
            End If
        Next

        Excell_WorkSheet.Rows(2).select

        For j = 0 To Me.DataGridView2.Rows.Count - 1
            For k = 0 To Me.DataGridView2.Columns.Count - 1
                If Me.DataGridView2.Columns(k).Visible Then
                    Excell_WorkSheet.Cells(j + 2, k + 1).value = Me.DataGridView2.Item(k, j).Value.ToString
                End If
            Next
        Next

        If Excel_Workbook.Worksheets.Count < 3 Then Excel_Workbook.Worksheets.Add(After:=Excel_Workbook.Worksheets(Excel_Workbook.Worksheets.Count))
        ' The same pattern as above is used for the third grid, on sheet 3.
        Excel_Workbook.Worksheets(3).Activate()
        Excell_WorkSheet = Excel_Workbook.ActiveSheet
        Excell_WorkSheet.Name = "Tariff Summary"

        'write column heading
        j = 0
        k = 0
        For k = 0 To Me.DataGridView3.Columns.Count - 1
            If Me.DataGridView3.Columns(k).Visible Then
                Excell_WorkSheet.Cells(1, k + 1).Value = Me.DataGridView3.Columns(k).HeaderText
                Excell_WorkSheet.Cells(1, k + 1).font.bold = True
            End If
        Next

        Excell_WorkSheet.Rows(2).select

        For j = 0 To Me.DataGridView3.Rows.Count - 1
            For k = 0 To Me.DataGridView3.Columns.Count - 1
                If Me.DataGridView3.Columns(k).Visible Then
                    Excell_WorkSheet.Cells(j + 2, k + 1).value = Me.DataGridView3.Item(k, j).Value.ToString
                End If
            Next
        Next


        ' Sheets.Add with no position inserts the new sheet before the active one, so "Summary"
        ' lands just ahead of the tariff sheet. It holds the practice number, the date range, the
        ' address and contact text, and the non-compliance percentage.
        Excell_WorkSheet = Excel_Workbook.Sheets.Add
        Excell_WorkSheet.Name = "Summary"
        Excell_WorkSheet.Cells(1, 1).value = "Peer review summary"
        Excell_WorkSheet.Cells(1, 1).font.bold = True
        Excell_WorkSheet.Cells(1, 1).font.size = 16
        Excell_WorkSheet.Cells(5, 2).value = TextBox1.Text
        Excell_WorkSheet.Cells(5, 3).value = "From " & DateTimePicker1.Value.ToShortDateString & "To " & DateTimePicker2.Value.ToShortDateString
        Excell_WorkSheet.Cells(7, 2).value = RichTextBox1.Text
        Excell_WorkSheet.Cells(9, 2).value = RichTextBox2.Text
        Excell_WorkSheet.Cells(10, 3).value = TextBox4.Text
        Excell_WorkSheet.Cells(10, 3).font.bold = True
        Excell_WorkSheet.Cells(10, 3).font.size = 16
        Excel_Application.Visible = True
        ' Handing control to the user leaves Excel and the new workbook open after this method
        ' returns.
        Excel_Application.UserControl = True

    End Sub

End Class
