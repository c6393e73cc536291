' Builds an Excel workbook of claim, tariff, provider-coverage, compliance and call-note
' statistics for a chosen month or quarter from SQL Server queries. Button1_Click picks the
' monthly or quarterly path from two check boxes that uncheck each other, and each path fills one
' named table per query in a single DataSet and hands its DataView to a writer method that lays
' the rows out on the current sheet. ExportTo must run first on each path: it starts Excel,
' creates the workbook and first sheet, and sets xTotClaimAmt, which the tariff tables later read
' for their compliancy ratio. The form fields wapp, wbook and wsheet carry the Excel objects
' between these calls, and each new sheet is added and made current before its tables are written.
' The Validating handlers enable Button1 only once both combo boxes of a path have a selection.
Imports System.Data.SqlClient

Public Class Form1
    ''' <summary>
    ''' Excel instance started by ExportTo; Button1_Click clears it before each export and quits it
    ''' only when an export fails.
    ''' </summary>
    Dim wapp As Microsoft.Office.Interop.Excel.Application
    ''' <summary>
    ''' Sheet that every table writer targets; the export paths replace it each time they add a
    ''' sheet.
    ''' </summary>
    Dim wsheet As Microsoft.Office.Interop.Excel.Worksheet
    ''' <summary>
    ''' Workbook created by ExportTo; every later sheet is added to it.
    ''' </summary>
    Dim wbook As Microsoft.Office.Interop.Excel.Workbook
    ''' <summary>
    ''' Sum of the ClaimAmt column from the most recent ExportTo run and the denominator of the
    ''' compliancy ratios, so ExportTo has to run before any table that writes a compliancy row.
    ''' </summary>
    Dim xTotClaimAmt As Decimal


    ''' <summary>
    ''' Starts a new Excel instance and workbook, names its first sheet Utilisation and writes the
    ''' claim summary into it while summing the view's third column into xTotClaimAmt. The heading
    ''' and column headers follow xStartRow and xStartCol, but data rows always start at row 3 in
    ''' columns 1 and 2, because xCtr is never assigned and stays 0. Column 0 is written in proper
    ''' case and column 1 is totalled as an Integer.
    ''' </summary>
    Private Sub ExportTo(ByVal xStartRow As Integer, ByVal xStartCol As Integer, ByVal dv As DataView, _
                         ByVal xColHeaders As ArrayList, ByVal xHeading As String, ByVal xNewSheet As Boolean)

        Dim xRows As Integer
        Dim xCtr As Integer
        Dim xTotal As Integer
        Dim i As Integer

        ' Reset so a second export in the same session does not add to the previous total.
        xTotClaimAmt = 0

        ' Each call starts a new Excel instance and a new workbook, replacing the references held
        ' in wapp and wbook.
        wapp = New Microsoft.Office.Interop.Excel.Application
        wbook = wapp.Workbooks.Add
        wsheet = wbook.ActiveSheet
        wsheet.Name = "Utilisation"

        'Heading
        wsheet.Cells(xStartRow, xStartCol).Value = xHeading
        wsheet.Cells(xStartRow, xStartCol).ColumnWidth = 20
        wsheet.Cells(xStartRow, xStartCol + 1).ColumnWidth = 20
        'Merge heading
        With wsheet.Range(wsheet.Cells(xStartRow, xStartCol), wsheet.Cells(xStartRow, xStartCol + (xColHeaders.Count - 1)))
            ' The range spans one heading cell per column header: with start column 1 and two
            ' headers it covers columns 1 to 2 before Merge joins them.
            .HorizontalAlignment = Microsoft.Office.Interop.Excel.XlHAlign.xlHAlignCenter
            .WrapText = False
            .Orientation = 0
            .AddIndent = False
            .IndentLevel = 0
            .ShrinkToFit = False
            .Merge()
        End With

        'Column Headers
        For i = 0 To xColHeaders.Count - 1
            ' Headers go in the row directly below the heading, one per column, in the list's
            ' order.
            wsheet.Cells(xStartRow + 1, xStartCol + i).Value = xColHeaders(i)
            wsheet.Cells(xStartRow + 1, xStartCol + i).font.bold = True
        Next

        xRows = dv.Count
        For i = 0 To dv.Count - 1
            ' Data starts at row 3, the row after the headers when xStartRow is 1; with xCtr at 0
            ' the columns are 1 and 2.
            wsheet.Cells(i + 3, xCtr + 1).value = StrConv(dv(i)(0).ToString, VbStrConv.ProperCase)
            wsheet.Cells(i + 3, xCtr + 2).value = dv(i)(1).ToString
            ' The count's text is converted back to Integer implicitly when it is added.
            xTotal = xTotal + dv(i)(1).ToString
            ' Column 2 is ClaimAmt in the claim summary query; this running sum is what the tariff
            ' tables' compliancy rows divide by.
            xTotClaimAmt = xTotClaimAmt + dv(i)(2)
        Next
        ' After the loop i equals dv.Count, so the unlabelled total lands just below the last data
        ' row: 5 rows fill rows 3 to 7 and the total goes to row 8, while an empty view puts a 0
        ' total at row 3.
        wsheet.Cells(i + 3, xCtr + 2).value = xTotal

    End Sub

    ''' <summary>
    ''' Runs the quarterly export when CheckBox2 is checked and a year is chosen, and the monthly
    ''' export when CheckBox1 is checked. The CheckedChanged handlers uncheck one box when the other
    ''' is checked, so normally only one path runs. Any exception is rethrown after the Catch block
    ''' closes the Excel instance that this click started.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        'Labels (rich text box display) 
        RichTextBox1.Visible = True
        RichTextBox1.Text = String.Empty
        Dim xMonth As Integer = 99
        Dim xYear As String = String.Empty
        Dim xQtr As String = String.Empty
        ' The previous export has already handed its Excel instance to the user.
        wapp = Nothing
        Try

        ' cbYear is the quarterly year list; the monthly path reads cbYear0 instead.
        If CheckBox2.Checked AndAlso cbYear.SelectedItem IsNot Nothing Then
            xQtr = cbQtr.SelectedItem
            xYear = cbYear.SelectedItem.ToString
            MakeQuarterlyExport(xYear, xQtr)
        End If


        If CheckBox1.Checked Then
            ' The combo items are English month names, so they are parsed with the invariant
            ' culture's month names.
            Dim tmpMonth As Date = Date.ParseExact(cbMonth.SelectedItem, "MMMM", System.Globalization.CultureInfo.InvariantCulture)
            ' xMonth carries the month number 1 to 12 here. MakeMonthlyExport takes it as text and
            ' turns it back into a number with CInt.
            xMonth = tmpMonth.Month
            xYear = cbYear0.SelectedItem.ToString
            MakeMonthlyExport(xYear, xMonth)
        End If
        Catch
            ' Close the hidden Excel instance left by an incomplete export.
            If wapp IsNot Nothing Then
                ' Suppressing alerts lets Quit close the unsaved workbook without a save prompt.
                wapp.DisplayAlerts = False
                wapp.Quit()
                ' ReleaseObject receives the reference by value, so the field is cleared
                ' separately in the following statement.
                ReleaseObject(wapp)
                wapp = Nothing
                ' Forces a collection so any remaining wrappers for the Excel objects are
                ' finalized promptly.
                GC.Collect()
            End If
            ' Throw without an argument rethrows the original exception with its stack trace.
            Throw
        End Try

    End Sub

    ''' <summary>
    ''' Writes a titled table onto the current wsheet, followed by a bold Total row and, when
    ''' xNewSheet is False, a Compliancy row. Headers sit in xStartRow + 1 and data starts at
    ''' xStartRow + 3, leaving one blank row between them. Only 2, 3 or 4 headers produce data rows;
    ''' with any other count no rows are written and the Total row lands at xStartRow + 3 with a
    ''' zero total. xTotalCol is the offset from xStartCol of the total cell.
    ''' </summary>
    Private Sub MakeExcellTable(ByVal xStartRow As Integer, ByVal xStartCol As Integer, _
                         ByVal dv As DataView, ByVal xColHeaders As ArrayList, _
                         ByVal xHeading As String, ByVal xNewSheet As Boolean, Optional ByVal xTotalCol As Integer = 1)

        Dim xRows As Integer
        Dim xCtr As Integer
        Dim xTotal As Decimal

        ' Every data, total and compliancy cell is placed at an offset from this start column.
        Dim xClmCtr As Integer = xStartCol

        'Heading
        wsheet.Cells(xStartRow, xStartCol).Value = xHeading
        wsheet.Cells(xStartRow, xStartCol).ColumnWidth = 20
        wsheet.Cells(xStartRow, xStartCol + 1).ColumnWidth = 20
        'Merge heading
        With wsheet.Range(wsheet.Cells(xStartRow, xStartCol), wsheet.Cells(xStartRow, xStartCol + (xColHeaders.Count - 1)))
            .HorizontalAlignment = Microsoft.Office.Interop.Excel.XlHAlign.xlHAlignCenter
            .WrapText = False
            .Orientation = 0
            .AddIndent = False
            .IndentLevel = 0
            .ShrinkToFit = False
            .Merge()
        End With

        'Column Headers
        For i = 0 To xColHeaders.Count - 1
            wsheet.Cells(xStartRow + 1, xStartCol + i).Value = xColHeaders(i)
            wsheet.Cells(xStartRow + 1, xStartCol + i).font.bold = True
        Next


        xRows = dv.Count
        ' Two columns: the first is shown in proper case and the second is summed.
        If xColHeaders.Count = 2 Then

            For xCtr = 0 To dv.Count - 1
                wsheet.Cells(xCtr + xStartRow + 3, xClmCtr).value = StrConv(dv(xCtr)(0).ToString, VbStrConv.ProperCase)
                wsheet.Cells(xCtr + xStartRow + 3, xClmCtr + 1).value = dv(xCtr)(1).ToString
                ' The cell text is converted to Decimal implicitly when added to the running
                ' total.
                xTotal = xTotal + dv(xCtr)(1).ToString
            Next
        End If

        ' Three columns written as text, with the column picked by xTotalCol summed, so the caller
        ' must pass the index of a numeric column; the monthly per-day table passes 2 for Calls.
        If xColHeaders.Count = 3 Then

            For xCtr = 0 To dv.Count - 1
                wsheet.Cells(xCtr + xStartRow + 3, xClmCtr).value = dv(xCtr)(0).ToString
                wsheet.Cells(xCtr + xStartRow + 3, xClmCtr + 1).value = dv(xCtr)(1).ToString
                wsheet.Cells(xCtr + xStartRow + 3, xClmCtr + 2).value = dv(xCtr)(2).ToString
                xTotal = xTotal + dv(xCtr)(xTotalCol).ToString
            Next
        End If

        ' Four columns: the fourth is always summed whatever xTotalCol is, while the total is
        ' still placed at offset xTotalCol.
        If xColHeaders.Count = 4 Then

            For xCtr = 0 To dv.Count - 1
                wsheet.Cells(xCtr + xStartRow + 3, xClmCtr).value = dv(xCtr)(0).ToString
                wsheet.Cells(xCtr + xStartRow + 3, xClmCtr + 1).value = dv(xCtr)(1).ToString
                wsheet.Cells(xCtr + xStartRow + 3, xClmCtr + 2).value = dv(xCtr)(2).ToString
                wsheet.Cells(xCtr + xStartRow + 3, xClmCtr + 3).value = dv(xCtr)(3).ToString
                xTotal = xTotal + dv(xCtr)(3).ToString
            Next
        End If

        'Total row
        With wsheet.Cells(xCtr + xStartRow + 3, xClmCtr)
            ' After a For loop the counter equals dv.Count, so this is the first row below the
            ' data: starting at row 1 with 10 rows, data fills rows 4 to 13 and the Total row is
            ' row 14.
            .value = "Total"
            .Font.Bold = True
        End With
        With wsheet.Cells(xCtr + xStartRow + 3, xClmCtr + xTotalCol)
            ' With 2 or 3 headers the total sits under the summed column, since both use
            ' xTotalCol.
            .value = xTotal
            .Font.Bold = True
        End With

        ' Only the tariff tables on the Utilisation sheet pass False; their ratio compares the
        ' table's total claimed amount against the ClaimAmt total that ExportTo stored.
        If Not xNewSheet Then
            'Compliancy
            wsheet.Cells(xCtr + xStartRow + 4, xClmCtr).value = "Compliancy"
            wsheet.Cells(xCtr + xStartRow + 4, xClmCtr).font.Italic = True

            ' A zero total from ExportTo, for example after an empty claim summary, writes N/A
            ' instead of dividing by zero.
            If xTotClaimAmt = 0 Then
                wsheet.Cells(xCtr + xStartRow + 4, xClmCtr + 1).value = "N/A"
            Else
                ' The ratio is rounded to 4 decimals so the 0.00% format shows two decimal places.
                ' For example, 1234 / 5000 = 0.2468 displays as 24.68%.
                wsheet.Cells(xCtr + xStartRow + 4, xClmCtr + 1).value = Math.Round(xTotal / xTotClaimAmt, 4)
            End If
            ' The percent format and italic style go on the ratio cell even when it holds N/A.
            With wsheet.Range(wsheet.Cells(xCtr + xStartRow + 4, xClmCtr + 1), wsheet.Cells(xCtr + xStartRow + 4, xClmCtr + 1))
                .NumberFormat = "0.00%"
                .Font.Italic = True

            End With
        End If

    End Sub

    ''' <summary>
    ''' Writes the per-practice compliance table with a fixed column mapping from the compliancy
    ''' query: cells take view columns 0, 2, 5, 4 and the difference of 6 and 5, then a computed
    ''' compliance figure. The view must therefore have at least seven columns in the order the
    ''' compliancy queries select them. The heading is written but not merged, and a Total row sums
    ''' the ClaimAmt column.
    ''' </summary>
    Private Sub MakeExcellTable2(ByVal xStartRow As Integer, ByVal xStartCol As Integer, _
                         ByVal dv As DataView, ByVal xColHeaders As ArrayList, _
                         ByVal xHeading As String, ByVal xNewSheet As Boolean)

        Dim xRows As Integer
        Dim xCtr As Integer
        Dim xTotal As Decimal

        Dim xClmCtr As Integer = xStartCol

        'Heading
        wsheet.Cells(xStartRow, xStartCol).Value = xHeading

        'Column Headers
        For i = 0 To xColHeaders.Count - 1
            wsheet.Cells(xStartRow + 1, xStartCol + i).Value = xColHeaders(i)
            wsheet.Cells(xStartRow + 1, xStartCol + i).font.bold = True
        Next


        xRows = dv.Count

        ' As in MakeExcellTable, data starts two rows below the headers.
        For xCtr = 0 To dv.Count - 1
            wsheet.Cells(xCtr + xStartRow + 3, xClmCtr).value = dv(xCtr)(0).ToString
            wsheet.Cells(xCtr + xStartRow + 3, xClmCtr + 1).value = dv(xCtr)(2).ToString
            wsheet.Cells(xCtr + xStartRow + 3, xClmCtr + 2).value = dv(xCtr)(5).ToString
            wsheet.Cells(xCtr + xStartRow + 3, xClmCtr + 3).value = dv(xCtr)(4).ToString
            ' The two column values are subtracted late-bound and the result is written as text.
            wsheet.Cells(xCtr + xStartRow + 3, xClmCtr + 4).value = (dv(xCtr)(6) - dv(xCtr)(5)).ToString

            ' Compliance as a percentage number, not an Excel percent format. For ClaimAmt 1000,
            ' Overcharge 50 and Tariff Error 30, (1 - 80 / 1000) * 100 = 92. A zero ClaimAmt is
            ' shown as N/A.
            If dv(xCtr)(2) = 0 Then
                wsheet.Cells(xCtr + xStartRow + 3, xClmCtr + 5).value = "N/A"
            Else
                wsheet.Cells(xCtr + xStartRow + 3, xClmCtr + 5).value = ((1 - ((dv(xCtr)(4) + dv(xCtr)(5)) / dv(xCtr)(2))) * 100)
            End If
            ' Only ClaimAmt is totalled for the Total row.
            xTotal = xTotal + dv(xCtr)(2).ToString
        Next

        'Total row
        wsheet.Cells(xCtr + xStartRow + 3, xClmCtr).value = "Total"
        wsheet.Cells(xCtr + xStartRow + 3, xClmCtr).font.bold = True
        ' Unlike MakeExcellTable, the total always goes in the second column.
        wsheet.Cells(xCtr + xStartRow + 3, xClmCtr + 1).value = xTotal
        wsheet.Cells(xCtr + xStartRow + 3, xClmCtr + 1).font.bold = True

        ' Both export paths pass True, so this branch does not run for them; when it does run, a
        ' zero xTotClaimAmt makes the Decimal division throw.
        If Not xNewSheet Then
            'Compliancy

            wsheet.Cells(xCtr + xStartRow + 4, xClmCtr).value = "Compliancy"
            wsheet.Cells(xCtr + xStartRow + 3, xClmCtr).font.Italic = True
            wsheet.Cells(xCtr + xStartRow + 4, xClmCtr + 1).value = Math.Round(((xTotal / xTotClaimAmt) * 100), 2)
            wsheet.Cells(xCtr + xStartRow + 4, xClmCtr).font.Italic = True
        End If

    End Sub

    ''' <summary>
    ''' Lays the view out sideways: each view row becomes one column, with its third column in a
    ''' Total Calls row and its fourth in an Instances row. Header i + 1 sits above view row i, so
    ''' the caller must build xColHeaders from the rows in the same order the view presents them.
    ''' </summary>
    Private Sub MakeDynamicColumnTable(ByVal xStartRow As Integer, ByVal xStartCol As Integer, _
                        ByVal dv As DataView, ByVal xColHeaders As ArrayList, _
                        ByVal xHeading As String, ByVal xNewSheet As Boolean)

        Dim xRows As Integer
        Dim xCtr As Integer

        Dim xClmCtr As Integer = xStartCol

        'Heading
        wsheet.Cells(xStartRow, xStartCol).Value = xHeading

        'Column Headers
        For i = 0 To xColHeaders.Count - 1
            wsheet.Cells(xStartRow + 1, xStartCol + i).Value = xColHeaders(i)
            wsheet.Cells(xStartRow + 1, xStartCol + i).font.bold = True
        Next

        xRows = dv.Count
        ' xCtr is still 0 here, so the two row labels go in rows xStartRow + 3 and xStartRow + 4
        ' of the start column.
        wsheet.Cells(xCtr + xStartRow + 3, xClmCtr).value = "Total Calls"
        wsheet.Cells(xCtr + xStartRow + 4, xClmCtr).value = "Instances"

        For xCtr = 0 To dv.Count - 1
            ' With start column 8 and view rows for 1, 2 and 3 repeats, values fill columns 9 to
            ' 11 under the matching headers, leaving column 8 for the row labels.
            wsheet.Cells(xStartRow + 3, xClmCtr + xCtr + 1).value = dv(xCtr)(2).ToString
            wsheet.Cells(xStartRow + 4, xClmCtr + xCtr + 1).value = dv(xCtr)(3).ToString
        Next
    End Sub

    ''' <summary>
    ''' Calls ReleaseComObject until the wrapper's reference count reaches zero, so the wrapper no
    ''' longer holds the COM object. Any exception, such as one for an argument that is not a COM
    ''' object, is swallowed. Setting o to Nothing affects only this ByVal parameter, not the
    ''' caller's variable.
    ''' </summary>
    Private Sub ReleaseObject(ByVal o As Object)
        Try
            While (System.Runtime.InteropServices.Marshal.ReleaseComObject(o) > 0)
            End While
        Catch
        Finally
            o = Nothing
        End Try
    End Sub


    ''' <summary>
    ''' Makes the two export modes exclusive: checking CheckBox1 shows its group and unchecks
    ''' CheckBox2, whose own handler then hides GroupBox2.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

        If sender.checked = True Then
            GroupBox1.Visible = True
            CheckBox2.Checked = False
            GroupBox2.Visible = False
        Else
            GroupBox1.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Mirror of CheckBox1's handler for the quarterly group; it also moves GroupBox2 to x = 22
    ''' each time it is shown.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If sender.checked = True Then
            GroupBox2.Left = 22
            GroupBox2.Visible = True
            CheckBox1.Checked = False
            GroupBox1.Visible = False
        Else
            GroupBox2.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Produces the monthly workbook in a fixed order: ExportTo creates the workbook and
    ''' Utilisation sheet, the tariff tables are added beside the claim summary, then Coverage,
    ''' Compliancy and Operational sheets are each added and filled. Each query result becomes a
    ''' separate named table in one DataSet, and each writer reads only the DataView it is given
    ''' plus the current wsheet. xMonth is the month number as text; CInt converts it for the query
    ''' parameters and MonthName uses it for headings.
    ''' </summary>
    Private Sub MakeMonthlyExport(ByVal xYear As String, ByVal xMonth As String)

        'Label display
        RichTextBox1.Text = RichTextBox1.Text + "Exporting data for " & cbMonth.SelectedItem & vbNewLine
        RichTextBox1.Refresh()

        Dim xSqlstr As String
        Dim ds As DataSet
        Dim dv As DataView
        Dim da, daTariffs, da2, daHosp, daGenPrac, daOverCharges, daNotes, daNotesPerDay, daNotesPerCat, daNotesCount As SqlDataAdapter
        Dim cn, cn1 As SqlConnection
        Dim xHeading0 As String
        Dim xMonthName As String
        Dim xHeadings As ArrayList
        Dim dr As DataRow
        'Call date function to get the month name

        xMonthName = MonthName(xMonth, False)

        ' Grouping on bErr and keeping only Null groups counts just claims with no error flag;
        ' ClaimAmt is the third column, which ExportTo totals.
        xSqlstr = "SELECT Practice,Count(Distinct [id]) as Occurances, " & _
                   "Sum(tLineAmt) as ClaimAmt" & _
                   " FROM [db_PriteBex_Prod].[Scheme12].[ClaimRawData] Group by Practice,MM," & _
                   " YY, bErr having MM = @MM And YY = @YY" & _
                   " and bErr is Null Order by Occurances Desc"

        ds = New DataSet
        ' Fill opens and closes a closed connection by itself, so neither connection is opened or
        ' closed explicitly here.
        cn = New SqlConnection(My.Settings.conRpt)
        da = New SqlDataAdapter(xSqlstr, cn)
        ' The month and year reach the query as parameters, not as text inside the SQL string.
        da.SelectCommand.Parameters.AddWithValue("@MM", CInt(xMonth))
        da.SelectCommand.Parameters.AddWithValue("@YY", CInt(xYear))
        da.Fill(ds, "ClaimSummary")
        dv = ds.Tables("ClaimSummary").DefaultView
        xHeadings = New ArrayList
        xHeadings.Add("Provider Number")
        xHeadings.Add("Number of claims")

        xHeading0 = "Total number of claims received during " & xMonthName & " " & xYear


        ' Must run first: it creates wapp, wbook and the Utilisation sheet that the next two
        ' tables are written to, and sets xTotClaimAmt.
        ExportTo(1, 1, dv, xHeadings, xHeading0, True)

        'Export Utilisation table

        'Label display
        RichTextBox1.Text = RichTextBox1.Text + "Creating Utilisation sheet and exporting All claims data" & vbNewLine

        'Valid tariffs table
        xSqlstr = "SELECT [tTariffCode],[Claimed Amt] FROM [db_PriteBex_Prod].[Scheme12].[TariffSummary]" & _
                  " Where [Network Tariff] = 'Y' and MM = @MM and " & _
                  "YY = @YY order by tTariffCode"
        ' Selects the stored monthly rows directly, while the quarterly path sums them per tariff
        ' code.
        daTariffs = New SqlDataAdapter(xSqlstr, cn)
        daTariffs.SelectCommand.Parameters.AddWithValue("@MM", CInt(xMonth))
        daTariffs.SelectCommand.Parameters.AddWithValue("@YY", CInt(xYear))
        daTariffs.Fill(ds, "ValidTariffs")
        dv = ds.Tables("ValidTariffs").DefaultView


        xHeadings.Clear()
        xHeadings.Add("Tariff Code")
        xHeadings.Add("Claimed Amount")
        xHeading0 = "Network allowed Tariff Codes during " & _
                    xMonthName & " " & xYear

        ' Placed at columns 4 and 5 of the Utilisation sheet, with column 3 left blank after the
        ' claim summary; False adds the compliancy row.
        MakeExcellTable(1, 4, dv, xHeadings, xHeading0, False)

        'Label display
        RichTextBox1.Text = RichTextBox1.Text + "Exporting allowed tariffs" & vbNewLine

        'Table 2 Invalid Tariffs
        xSqlstr = "SELECT [tTariffCode],[Claimed Amt] FROM [db_PriteBex_Prod].[Scheme12].[TariffSummary]" & _
          " Where [Network Tariff] = 'N' and MM = @MM and " & _
          "YY = @YY order by tTariffCode"
        daTariffs = New SqlDataAdapter(xSqlstr, cn)
        daTariffs.SelectCommand.Parameters.AddWithValue("@MM", CInt(xMonth))
        daTariffs.SelectCommand.Parameters.AddWithValue("@YY", CInt(xYear))
        daTariffs.Fill(ds, "InValidTariffs")
        dv = ds.Tables("InValidTariffs").DefaultView

        xHeadings.Clear()
        xHeadings.Add("Tariff Code")
        xHeadings.Add("Claimed Amount")
        xHeading0 = "Non-network Tariff Codes during " & _
                    xMonthName & " " & xYear

        ' Non-network tariffs go at columns 7 and 8, beside the network tariffs.
        MakeExcellTable(1, 7, dv, xHeadings, xHeading0, False)

        'Label display
        RichTextBox1.Text = RichTextBox1.Text + "Exporting non network tariffs" & vbNewLine


        'create Coverage sheet - Table 4 - Distinct practices per province
        wsheet = wbook.Sheets.Add
        ' Sheets.Add inserts the new sheet before the active one and activates it, so the finished
        ' tabs read Operational, Compliancy, Coverage, Utilisation.
        wsheet = wbook.ActiveSheet
        wsheet.Name = "Coverage"

        'exctract practices summary per province from iProvNet database
        xSqlstr = "SELECT [ProvinceName],[Expr1] FROM [db_iProvNet_Prod].[dbo].[DrperProvince]"
        ' Provider counts come from a second database through the conProv setting; these queries
        ' take no month or year, so the Coverage sheet shows the same figures for any period.
        cn1 = New SqlConnection(My.Settings.conProv)

        daGenPrac = New SqlDataAdapter(xSqlstr, cn1)
        daGenPrac.Fill(ds, "PracticePerProvince")
        dv = ds.Tables("PracticePerProvince").DefaultView

        xHeadings.Clear()
        xHeadings.Add("Province")
        xHeadings.Add("Number of Providers")

        xHeading0 = ""


        ' Start row 2 puts the empty heading in row 2, headers in row 3 and data from row 5; True
        ' skips the compliancy row.
        MakeExcellTable(2, 2, dv, xHeadings, xHeading0, True)

        'Label display
        RichTextBox1.Text = RichTextBox1.Text + "Creating coverage sheet and exporting iProvNet stats" & vbNewLine

        'extract areas and thier summaries - Table 5 - Distinct practices per Town or city
        xSqlstr = "SELECT [tPhAd4],[Expr1] FROM [db_iProvNet_Prod].[dbo].[DrperTown] order by Expr1 Desc"

        daHosp = New SqlDataAdapter(xSqlstr, cn1)
        daHosp.Fill(ds, "DrPerProvince")
        dv = ds.Tables("DrPerProvince").DefaultView

        xHeadings.Clear()
        xHeadings.Add("Area")
        xHeadings.Add("Number of Providers")

        xHeading0 = ""

        MakeExcellTable(2, 5, dv, xHeadings, xHeading0, True)

        'Create Compliancy sheet
        wsheet = wbook.Sheets.Add
        wsheet = wbook.ActiveSheet
        wsheet.Name = "Compliancy"

        'get claim summary for compliancy note - only claims for network providers
        xSqlstr = "SELECT [Practice], [MM],Sum([Claim Amt]) as ClaimAmt " & _
                  ",Sum([Occurances]) as Occurances " & _
                  " ,Sum([Partial Rej Amount]) as Overcharge " & _
                  ",Sum([Tariff Error]) as [Tariff Error] " & _
                  ",Sum([Clinical Error]) as [Clinical Error] " & _
                  " ,Sum([NonNetwork Error]) as [Non Network] " & _
                  "FROM [db_PriteBex_Prod].[Scheme12].[Claim Summary] " & _
                  "Group by practice,mm, YY,[NonNetwork Error] " & _
                  "Having(MM = @MM and YY = @YY) AND [NonNetwork Error] = 0 " & _
                  "Order by Practice"

        ' Grouping on NonNetwork Error and keeping the groups where it is 0 leaves only those rows
        ' for each practice, and the selected column order is what MakeExcellTable2's fixed
        ' indexes read.
        daOverCharges = New SqlDataAdapter(xSqlstr, cn)
        daOverCharges.SelectCommand.Parameters.AddWithValue("@MM", CInt(xMonth))
        daOverCharges.SelectCommand.Parameters.AddWithValue("@YY", CInt(xYear))
        daOverCharges.Fill(ds, "Compliancy")
        dv = ds.Tables("Compliancy").DefaultView

        xHeadings.Clear()
        xHeadings.Add("Practice Number")
        xHeadings.Add("Amount Claimed")
        xHeadings.Add("Non-Network Claims")
        xHeadings.Add("Overcharged Amount")
        xHeadings.Add("Clinically Rejected")
        xHeadings.Add("Compliancy")


        xHeading0 = "Network Providers Claims - Excluded non-network providers claims during " & xMonthName & " " & xYear

        ' True means no overall compliancy row; each practice row carries its own figure.
        MakeExcellTable2(1, 1, dv, xHeadings, xHeading0, True)

        'Label display
        RichTextBox1.Text = RichTextBox1.Text + "Creating the compliancy sheet and exporting data ..." & vbNewLine

        'Create Operational sheet for Notes data 
        wsheet = wbook.Sheets.Add
        wsheet = wbook.ActiveSheet
        wsheet.Name = "Operational"

        ' Notes per date
        xSqlstr = "SELECT DATENAME( dw, CONVERT( date, ( Cast([DD] as varchar) + '/' + " & _
            "Cast([MM] as varchar) + '/'+ Cast(@YY as varchar) ), 103 ) ) As MyDay, [DD],Count(id) as Calls" & _
            " FROM [db_PriteBex_Prod].[Scheme12].[NotesRawData] Group by YY,mm,dd" & _
            " Having MM = @MM and YY = @YY"


        ' The query rebuilds each date as day/month/year text and converts it with style 103
        ' (dd/mm/yyyy), so DATENAME can return the weekday name for MyDay.
        daNotesPerDay = New SqlDataAdapter(xSqlstr, cn)
        daNotesPerDay.SelectCommand.Parameters.AddWithValue("@MM", CInt(xMonth))
        daNotesPerDay.SelectCommand.Parameters.AddWithValue("@YY", CInt(xYear))
        daNotesPerDay.Fill(ds, "NotesPerDay")
        dv = ds.Tables("NotesPerDay").DefaultView

        xHeadings.Clear()
        xHeadings.Add("Day")
        xHeadings.Add("Date")
        xHeadings.Add("Calls Received")


        xHeading0 = ""

        ' Three headers with xTotalCol 2 sum the Calls column and place the total under it; the
        ' table fills columns 1 to 3.
        MakeExcellTable(1, 1, dv, xHeadings, xHeading0, True, 2)

        'Label display
        RichTextBox1.Text = RichTextBox1.Text + "Creating the operational sheet and exporting notes data" & vbNewLine
        'Notes per Category
        xSqlstr = "SELECT Category, Count(id) as NoOfCalls " & _
                  "FROM [db_PriteBex_Prod].[Scheme12].[NotesRawData]" & _
                  " Group by YY, mm,Category" & _
                  " Having MM = @MM and YY = @YY"


        daNotesPerCat = New SqlDataAdapter(xSqlstr, cn)
        daNotesPerCat.SelectCommand.Parameters.AddWithValue("@MM", CInt(xMonth))
        daNotesPerCat.SelectCommand.Parameters.AddWithValue("@YY", CInt(xYear))
        daNotesPerCat.Fill(ds, "NotesPerCat")
        dv = ds.Tables("NotesPerCat").DefaultView

        xHeadings.Clear()
        xHeadings.Add("Category")
        xHeadings.Add("Number of Calls")


        xHeading0 = ""

        ' Category table at columns 5 and 6, leaving column 4 blank after the per-day table.
        MakeExcellTable(1, 5, dv, xHeadings, xHeading0, True)

        'note repeats matric

        xSqlstr = "Select MM, xCount, SUM(xCount) AS Expr1, Sum(xCount)/XCount as Occurances " & _
                    "FROM Scheme12.NotesCount " & _
                    "GROUP BY YY,MM, xCount " & _
                    " Having MM = @MM and YY = @YY"

        ' Each row holds a repeat count xCount, its sum and the sum divided by xCount; a count of
        ' 3 seen four times gives Expr1 12 and Occurances 4.
        daNotesCount = New SqlDataAdapter(xSqlstr, cn)
        daNotesCount.SelectCommand.Parameters.AddWithValue("@MM", CInt(xMonth))
        daNotesCount.SelectCommand.Parameters.AddWithValue("@YY", CInt(xYear))
        daNotesCount.Fill(ds, "NotesCount")
        dv = ds.Tables("NotesCount").DefaultView
        ' The sort applies to this view only. The header loop below reads the rows in the view's
        ' order, so headers line up with the values.
        dv.Sort = "xCount"

        xHeadings.Clear()
        xHeadings.Add("Number of Repeats")
        For Each dr In dv.ToTable().Rows
            ' Item(1) is xCount, so each header names the repeat count of the column below it.
            xHeadings.Add(dr.Item(1))
        Next
        xHeading0 = ""

        ' Starts at column 8, one blank column after the category table.
        MakeDynamicColumnTable(1, 8, dv, xHeadings, xHeading0, True)

        'Complete report
        RichTextBox1.Text = RichTextBox1.Text & "Done"


        ' Shows Excel with the finished workbook before the reference is released; the workbook
        ' stays open and unsaved for the user.
        wapp.Visible = True
        'Release excell object
        ReleaseObject(wapp)
        GC.Collect()

        End Sub

    ''' <summary>
    ''' Builds the same four sheets as MakeMonthlyExport, filtering by quarter and year instead of
    ''' month. The tariff, category and repeat queries group by Qtr, so monthly rows are summed over
    ''' the quarter. The per-day table gains an MM column, which shifts the later Operational tables
    ''' one column to the right.
    ''' </summary>
    Private Sub MakeQuarterlyExport(ByVal xYear As String, ByVal xQtr As String)

        'Label display
        RichTextBox1.Text = RichTextBox1.Text + "Exporting data for Quarter " & cbQtr.SelectedItem & vbNewLine

        RichTextBox1.Refresh()


        Dim xSqlstr As String
        Dim ds As DataSet
        Dim dv As DataView
        Dim da, daTariffs, da2, daHosp, daGenPrac, daOverCharges, daNotes, daNotesPerDay, _
            daNotesPerCat, daNotesCount As SqlDataAdapter
        Dim cn, cn1 As SqlConnection
        Dim xHeading0 As String
        Dim xHeadings As ArrayList
        Dim dr As DataRow

        xSqlstr = "SELECT Practice,Count(Distinct [id]) as Occurances, " & _
                   "Sum(tLineAmt) as ClaimAmt" & _
                   " FROM [db_PriteBex_Prod].[Scheme12].[ClaimRawData] Group by Practice, Qtr," & _
                   " YY, bErr having Qtr = @Qtr And YY = @YY" & _
                   " and bErr is Null Order by Occurances Desc"

        ds = New DataSet
        cn = New SqlConnection(My.Settings.conRpt)
        da = New SqlDataAdapter(xSqlstr, cn)
        ' xQtr is the selected combo item as text, and a non-numeric item makes CInt throw before
        ' Excel is started.
        da.SelectCommand.Parameters.AddWithValue("@Qtr", CInt(xQtr))
        da.SelectCommand.Parameters.AddWithValue("@YY", CInt(xYear))
        da.Fill(ds, "ClaimSummary")
        dv = ds.Tables("ClaimSummary").DefaultView
        xHeadings = New ArrayList
        xHeadings.Add("Provider Number")
        xHeadings.Add("Number of claims")

        xHeading0 = "Total number of claims received during Quarter" & cbQtr.SelectedItem & " " & cbYear.SelectedItem

        ExportTo(1, 1, dv, xHeadings, xHeading0, True)

        'Export Utilisation table

        'Label display
        RichTextBox1.Text = RichTextBox1.Text + "Creating Utilisation sheet and exporting All claims data" & vbNewLine
        'Valid tariffs table
        xSqlstr = "SELECT [tTariffCode],Sum([Claimed Amt]) as [Claimed Amt] " & _
         "FROM [db_PriteBex_Prod].[Scheme12].[TariffSummary] " & _
         "Group by tTariffCode, [Network Tariff], YY, Qtr " & _
         "Having [Network Tariff] = 'Y' and Qtr = @Qtr and " & _
         "YY = @YY"
        ' Sums Claimed Amt per tariff code across the months of the quarter, keeping only network
        ' tariffs.
        daTariffs = New SqlDataAdapter(xSqlstr, cn)
        daTariffs.SelectCommand.Parameters.AddWithValue("@Qtr", CInt(xQtr))
        daTariffs.SelectCommand.Parameters.AddWithValue("@YY", CInt(xYear))
        daTariffs.Fill(ds, "ValidTariffs")
        dv = ds.Tables("ValidTariffs").DefaultView


        xHeadings.Clear()
        xHeadings.Add("Tariff Code")
        xHeadings.Add("Claimed Amount")
        xHeading0 = "Network allowed Tariff Codes during Quarter" & cbQtr.SelectedItem _
                    & " " & cbYear.SelectedItem
        MakeExcellTable(1, 4, dv, xHeadings, xHeading0, False)

        'Label display
        RichTextBox1.Text = RichTextBox1.Text + "Exporting allowed tariffs" & vbNewLine

        'Table 2 Invalid Tariffs
        xSqlstr = "SELECT [tTariffCode],Sum([Claimed Amt]) as [Claimed Amt] " & _
         "FROM [db_PriteBex_Prod].[Scheme12].[TariffSummary]" & _
         " Group by tTariffCode, [Network Tariff], YY, Qtr" & _
         " Having [Network Tariff] = 'N' and Qtr = @Qtr and " & _
         "YY = @YY"


        daTariffs = New SqlDataAdapter(xSqlstr, cn)
        daTariffs.SelectCommand.Parameters.AddWithValue("@Qtr", CInt(xQtr))
        daTariffs.SelectCommand.Parameters.AddWithValue("@YY", CInt(xYear))
        daTariffs.Fill(ds, "InValidTariffs")
        dv = ds.Tables("InValidTariffs").DefaultView
        xHeadings.Clear()
        xHeadings.Add("Tariff Code")
        xHeadings.Add("Claimed Amount")

        xHeading0 = "Non-network Tariff Codes during Quarter" & " " & xQtr & " " & xYear

        MakeExcellTable(1, 7, dv, xHeadings, xHeading0, False)

        'Label display
        RichTextBox1.Text = RichTextBox1.Text + "Exporting non network tariffs" & vbNewLine

        'create Coverage sheet - Table 4 - Distinct practices per province
        wsheet = wbook.Sheets.Add
        ' As on the monthly path, the added sheet becomes active and sits before the previous one.
        wsheet = wbook.ActiveSheet
        wsheet.Name = "Coverage"

        'exctract practices summary per province from iProvNet database
        xSqlstr = "SELECT [ProvinceName],[Expr1] FROM [db_iProvNet_Prod].[dbo].[DrperProvince]"
        cn1 = New SqlConnection(My.Settings.conProv)

        daGenPrac = New SqlDataAdapter(xSqlstr, cn1)
        daGenPrac.Fill(ds, "PracticePerProvince")
        dv = ds.Tables("PracticePerProvince").DefaultView

        xHeadings.Clear()
        xHeadings.Add("Province")
        xHeadings.Add("Number of Providers")

        xHeading0 = ""

        MakeExcellTable(2, 2, dv, xHeadings, xHeading0, True)

        'Label display
        RichTextBox1.Text = RichTextBox1.Text + "Creating coverage sheet and exporting iProvNet stats" & vbNewLine

        'extract areas and thier summaries - Table 5 - Distinct practices per Town or city
        xSqlstr = "SELECT [tPhAd4],[Expr1] FROM [db_iProvNet_Prod].[dbo].[DrperTown] order by Expr1 Desc"

        daHosp = New SqlDataAdapter(xSqlstr, cn1)
        daHosp.Fill(ds, "DrPerProvince")
        dv = ds.Tables("DrPerProvince").DefaultView

        xHeadings.Clear()
        xHeadings.Add("Area")
        xHeadings.Add("Number of Providers")

        xHeading0 = ""

        MakeExcellTable(2, 5, dv, xHeadings, xHeading0, True)

        'Create Compliancy sheet
        wsheet = wbook.Sheets.Add
        wsheet = wbook.ActiveSheet
        wsheet.Name = "Compliancy"

        'get claim summary for compliancy note - only claims for network providers
        xSqlstr = "SELECT [Practice], [Qtr],Sum([Claim Amt]) as ClaimAmt " & _
                  ",Sum([Occurances]) as Occurances " & _
                  " ,Sum([Partial Rej Amount]) as Overcharge " & _
                  ",Sum([Tariff Error]) as [Tariff Error] " & _
                  ",Sum([Clinical Error]) as [Clinical Error] " & _
                  " ,Sum([NonNetwork Error]) as [Non Network] " & _
                  "FROM [db_PriteBex_Prod].[Scheme12].[Claim Summary] " & _
                  "Group by practice, Qtr, YY,[NonNetwork Error] " & _
                  "Having(Qtr = @Qtr" & _
                  " and YY = @YY) AND [NonNetwork Error] = 0 " & _
                  "Order by Practice"

        ' Same column order as the monthly compliancy query, with Qtr in second place, a column
        ' MakeExcellTable2 does not read.
        daOverCharges = New SqlDataAdapter(xSqlstr, cn)
        daOverCharges.SelectCommand.Parameters.AddWithValue("@Qtr", CInt(xQtr))
        daOverCharges.SelectCommand.Parameters.AddWithValue("@YY", CInt(xYear))
        daOverCharges.Fill(ds, "Compliancy")
        dv = ds.Tables("Compliancy").DefaultView

        xHeadings.Clear()
        xHeadings.Add("Practice Number")
        xHeadings.Add("Amount Claimed")
        xHeadings.Add("Non-Network Claims")
        xHeadings.Add("Overcharged Amount")
        xHeadings.Add("Clinically Rejected")
        xHeadings.Add("Compliancy")


        xHeading0 = "Network Providers Claims - Excluded non-network providers claims during Quarter" & cbQtr.SelectedItem & _
                    " " & xYear
        MakeExcellTable2(1, 1, dv, xHeadings, xHeading0, True)

        'Label display
        RichTextBox1.Text = RichTextBox1.Text + "Creating the compliancy sheet and exporting data ..." & vbNewLine

        'Create Operational sheet for Notes data 
        wsheet = wbook.Sheets.Add
        wsheet = wbook.ActiveSheet
        wsheet.Name = "Operational"

        ' Notes per date
        xSqlstr = "SELECT MM, DATENAME( dw, CONVERT( date, ( Cast([DD] as varchar) + '/' + " & _
            "Cast([MM] as varchar) + '/' + Cast(@YY as varchar)), 103 ) ) As MyDay, [DD],Count(id) as Calls" & _
            " FROM [db_PriteBex_Prod].[Scheme12].[NotesRawData] Group by YY,Qtr,MM,dd" & _
            " Having Qtr = @Qtr and YY = @YY"


        ' Grouping by MM as well as DD gives one row per calendar day of the quarter, and the
        ' view's columns are MM, MyDay, DD, Calls.
        daNotesPerDay = New SqlDataAdapter(xSqlstr, cn)
        daNotesPerDay.SelectCommand.Parameters.AddWithValue("@Qtr", CInt(xQtr))
        daNotesPerDay.SelectCommand.Parameters.AddWithValue("@YY", CInt(xYear))
        daNotesPerDay.Fill(ds, "NotesPerDay")
        dv = ds.Tables("NotesPerDay").DefaultView

        xHeadings.Clear()
        xHeadings.Add("Quarter")
        xHeadings.Add("Month")
        xHeadings.Add("Day")
        xHeadings.Add("Calls Received")


        xHeading0 = ""

        ' The four columns come from MM, MyDay, DD and Calls. Calls is summed and the total is
        ' written under it.
        MakeExcellTable(1, 1, dv, xHeadings, xHeading0, True, 3)

        'Label display
        RichTextBox1.Text = RichTextBox1.Text + "Creating the operational sheet and exporting notes data" & vbNewLine
        'Notes per Category
        xSqlstr = "SELECT Category, Count(id) as NoOfCalls " & _
                  "FROM [db_PriteBex_Prod].[Scheme12].[NotesRawData]" & _
                  " Group by YY, Qtr, Category" & _
                  " Having Qtr = @Qtr and YY = @YY"

        daNotesPerCat = New SqlDataAdapter(xSqlstr, cn)
        daNotesPerCat.SelectCommand.Parameters.AddWithValue("@Qtr", CInt(xQtr))
        daNotesPerCat.SelectCommand.Parameters.AddWithValue("@YY", CInt(xYear))
        daNotesPerCat.Fill(ds, "NotesPerCat")
        dv = ds.Tables("NotesPerCat").DefaultView

        xHeadings.Clear()
        xHeadings.Add("Category")
        xHeadings.Add("Number of Calls")


        xHeading0 = ""

        ' Category table starts at column 6 because the per-day table now fills columns 1 to 4.
        MakeExcellTable(1, 6, dv, xHeadings, xHeading0, True)

        'note repeats matric

        xSqlstr = "Select Qtr, xCount, SUM(xCount) AS Expr1, Sum(xCount)/XCount as Occurances " & _
                    "FROM Scheme12.NotesCount " & _
                    "GROUP BY YY, Qtr, xCount " & _
                    " Having Qtr = @Qtr and YY = @YY"

        daNotesCount = New SqlDataAdapter(xSqlstr, cn)
        daNotesCount.SelectCommand.Parameters.AddWithValue("@Qtr", CInt(xQtr))
        daNotesCount.SelectCommand.Parameters.AddWithValue("@YY", CInt(xYear))
        daNotesCount.Fill(ds, "NotesCount")
        dv = ds.Tables("NotesCount").DefaultView

        xHeadings.Clear()
        xHeadings.Add("Number of Repeats")
        ' The view has no sort, so it presents rows in table order and reading the table directly
        ' keeps each header above its own column.
        For Each dr In ds.Tables("NotesCount").Rows
            xHeadings.Add(dr.Item(1))
        Next
        xHeading0 = ""

        ' Column 9 leaves one blank column after the category table at columns 6 and 7.
        MakeDynamicColumnTable(1, 9, dv, xHeadings, xHeading0, True)

        'Complete report
        RichTextBox1.Text = RichTextBox1.Text & "Done"

        'Release excell object
        wapp.Visible = True
        ' Only the .NET reference is released; the visible Excel window stays open for the user.
        ReleaseObject(wapp)
        GC.Collect()


    End Sub

    ''' <summary>
    ''' Enables Button1 only when both the month and the monthly year have a selection, since Len of
    ''' a missing selection is 0. cbMonth_Validating runs the same test, so leaving either combo box
    ''' updates the button.
    ''' </summary>
    Private Sub cbYear0_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cbYear0.Validating

        If Len(cbMonth.SelectedItem) > 0 And Len(cbYear0.SelectedItem) > 0 Then
            Button1.Enabled = True
        Else
            Button1.Enabled = False
        End If

    End Sub

    Private Sub cbMonth_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbMonth.SelectionChangeCommitted

        ' Moves focus to the control after Button1 in tab order as soon as a month is picked;
        ' leaving the combo box raises its Validating event, which re-evaluates Button1.
        Me.SelectNextControl(Me.Button1, True, False, True, True)

    End Sub

    Private Sub cbMonth_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cbMonth.Validating
        If Len(cbMonth.SelectedItem) > 0 And Len(cbYear0.SelectedItem) > 0 Then
            Button1.Enabled = True
        Else
            Button1.Enabled = False
        End If
    End Sub

    Private Sub cbYear_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cbYear.Validating
        ' Quarterly counterpart: needs both a quarter and a year from cbYear.
        If Len(cbQtr.SelectedItem) > 0 And Len(cbYear.SelectedItem) > 0 Then
            Button1.Enabled = True
        Else
            Button1.Enabled = False
        End If
    End Sub

    Private Sub cbQtr_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbQtr.SelectionChangeCommitted
        ' Same focus move as for cbMonth, so picking a quarter re-evaluates Button1 through
        ' cbQtr_Validating.
        Me.SelectNextControl(Me.Button1, True, False, True, True)
    End Sub

    Private Sub cbQtr_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cbQtr.Validating
        If Len(cbQtr.SelectedItem) > 0 And Len(cbYear.SelectedItem) > 0 Then
            Button1.Enabled = True
        Else
            Button1.Enabled = False
        End If
    End Sub
End Class
