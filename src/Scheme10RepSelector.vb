' Exports claims, tariff, coverage and call-note statistics from SQL Server into a new Excel
' workbook through COM interop. Button1 runs either a quarterly export, with one table per sheet,
' or a monthly export, with several tables side by side on each sheet, depending on which checkbox
' is ticked. Each export fills DataTables through SqlDataAdapter, passing month or quarter and
' year as parameters, and hands a DataView to ExportTo. ExportTo writes a heading, a header row,
' the data, a SUM total row and the formatting. The Excel application, workbook and current sheet
' are held in fields: the first ExportTo call creates them, later calls reuse them, and at the end
' the export methods show Excel and release the references so Excel stays open for the user.
Imports System.Data.SqlClient
Imports System.Globalization

Public Class Scheme10RepSelector
    'declare the wrksheet & wrkbk
    Private wapp As Microsoft.Office.Interop.Excel.Application
    ''' <summary>
    ''' Sheet that ExportTo writes to. MakeMonthlyExport replaces it itself when it adds a sheet,
    ''' and ExportTo replaces it when xNewSheet is True and a workbook already exists.
    ''' </summary>
    Private wsheet As Microsoft.Office.Interop.Excel.Worksheet
    ''' <summary>
    ''' Workbook created together with wapp on the first ExportTo call; every later sheet is added
    ''' to it.
    ''' </summary>
    Private wbook As Microsoft.Office.Interop.Excel.Workbook
    Private wRange As Microsoft.Office.Interop.Excel.Range
    Private xTotClaimAmt As Decimal

    ''' <summary>
    ''' Writes one DataView as a table: the heading at (xStartRow, xStartCol), the header labels one
    ''' row below, data from row 3 and a SUM row, then applies formatting. xNoOfCols is the last
    ''' zero-based column index to write, so callers pass Columns.Count - 1. AmountFormatStart is a
    ''' cell address such as "D1"; when given, everything from it to the last column of the total
    ''' row gets the currency format. Errors are shown in a message box and not rethrown, so the
    ''' caller carries on with its next table.
    ''' </summary>
    Private Sub ExportTo(ByVal xStartRow As Integer, ByVal xStartCol As Integer, ByVal dv As DataView, ByVal xColHeaders As ArrayList, ByVal xHeading As String, ByVal xNewSheet As Boolean, ByVal xNoOfCols As Integer, ByVal xSheetName As String, Optional ByVal AmountFormatStart As String = "")
        Dim iRw As Integer
        Dim iCol As Integer
        Dim iHeader As Integer
        Dim xNoOfRecords As Integer
        Dim xLastCol As Integer
        Dim xStartCell As String
        Dim xEndCell As String
        Dim xLastChargeBandCol As Integer
        Dim wsRangeAmount As Microsoft.Office.Interop.Excel.Range
        Dim wsRangeTitle As Microsoft.Office.Interop.Excel.Range
        Dim wsRangeHeader1 As Microsoft.Office.Interop.Excel.Range
        Dim wsRangeTotal As Microsoft.Office.Interop.Excel.Range
        Try
            ' Excel and the workbook are created only on the first call. Later calls add a sheet
            ' to the same workbook when xNewSheet is True, or else write on the current sheet,
            ' until the caller releases wapp and sets it to Nothing.
            If wapp Is Nothing Then
                wapp = New Microsoft.Office.Interop.Excel.Application
                wbook = wapp.Workbooks.Add

                wsheet = wbook.ActiveSheet

                ' With an empty name the new workbook's sheet keeps Excel's default name, as
                ' happens on the monthly export's first call.
                If String.IsNullOrEmpty(xSheetName) Then

                Else
                    wsheet.Name = xSheetName
                End If
            ElseIf xNewSheet Then
                ' wapp.Range below resolves addresses on the active sheet, and Sheets.Add makes
                ' the new sheet active. The title, header, total and amount ranges therefore land
                ' on this sheet only while it stays active.
                wsheet = wbook.Sheets.Add()
                wsheet = wbook.ActiveSheet
                wsheet.Name = xSheetName
            End If


            wsRangeAmount = Nothing
            wsRangeTotal = Nothing

            xEndCell = String.Empty
            xStartCell = String.Empty
            '    Generate heading
            xStartCell = GetExcelColumn(xStartCol) & xStartRow
            wsheet.Cells(xStartRow, xStartCol).Value = xHeading

            xEndCell = GetExcelColumn(xStartCol) & xStartRow
            ' The title range is only the heading cell; its font is set near the end of the
            ' method.
            wsRangeTitle = wapp.Range(xStartCell & ":" & xEndCell)

            '  Loop through the collection and create the title
            xStartCell = GetExcelColumn(xStartCol) & xStartRow + 1
            ' In VB + binds tighter than &, so the header start cell above is the column letter
            ' followed by xStartRow + 1. With xStartCol 1 and xStartRow 1 it is "A2".
            For iHeader = 0 To xColHeaders.Count - 1
                wsheet.Cells(xStartRow + 1, xStartCol + iHeader).Value = xColHeaders(iHeader)
                wsheet.Cells(xStartRow + 1, xStartCol + iHeader).font.bold = True
                ' After the loop xEndCell is the last header cell, e.g. "B2" for two headers from
                ' column A; the header range built below spans from xStartCell to it.
                xEndCell = GetExcelColumn(xStartCol + iHeader) & xStartRow + 1
            Next

            'Double the height of the titles row
            wsheet.Rows(xStartRow + 1, Type.Missing).RowHeight = wsheet.Rows(xStartRow + 1, Type.Missing).RowHeight * 2

            '"Get the header range.
            wsRangeHeader1 = wapp.Range(xStartCell & ":" & xEndCell)
            xNoOfRecords = dv.Count
            xStartCell = GetExcelColumn(iCol + 1) & iRw + 3
            '  Write the current data row
            '
            For iRw = 0 To dv.Count - 1
                '  Loop through each column of the current row
                '  in the data table and write data to Excel
                For iCol = 0 To xNoOfCols

                    ' Data rows always start at row 3, whatever xStartRow is, and at column
                    ' xStartCol. Every value goes through ToString and proper case, so "ABC"
                    ' is written as "Abc".
                    wsheet.Cells(iRw + 3, xStartCol + iCol).value = StrConv(dv(iRw).Item(iCol).ToString, vbProperCase)
                    ' The integer test uses the raw text, not the proper-cased text; a value such
                    ' as "12.5" does not parse and is not centred.
                    Dim xValue As Integer = 0
                    If Integer.TryParse(dv(iRw).Item(iCol).ToString, xValue) Then
                        ' Cells whose text parses as an Integer are centred.
                        wsheet.Range(wsheet.Cells(iRw + 3, xStartCol + iCol), wsheet.Cells(iRw + 3, xStartCol + iCol)).HorizontalAlignment = Microsoft.Office.Interop.Excel.XlHAlign.xlHAlignCenter
                    End If

                    ' After the loops this holds xStartCol + xNoOfCols, the last written column,
                    ' e.g. 3 (C) for three columns from column A. It is the right edge of both the
                    ' total and amount ranges.
                    xLastCol = xStartCol + iCol '  where to put the total

                    ' Picks the first column to total: the first column after the first one whose
                    ' cell text is numeric. It is set only once, from the earliest row that has
                    ' such a cell, and later rows change nothing. In the quarterly Savings table,
                    ' a number in NoOfClaimDetail on the first row makes it 2 (column B).
                    If xLastChargeBandCol = 0 And IsNumeric(dv(iRw).Item(iCol).ToString) And iCol > 0 Then
                        ' Row 2 is the header row when xStartRow is 1. In the quarterly tariff
                        ' table "Tariff Code" sits over column B, so numeric tariff codes are
                        ' passed over and totalling starts at a later numeric column.
                        If wsheet.Cells(2, xStartCol + iCol).value <> "Tariff Code" Then
                            xLastChargeBandCol = xStartCol + iCol


                        End If
                    End If

                Next iCol
                iCol = 0

            Next iRw
            ' Data fills rows 3 to dv.Count + 2. This end cell lies on row xStartRow + dv.Count +
            ' 3, the same row as the total below, so the amount range takes in the totals. With
            ' xStartRow 1, five rows and xLastCol 4, the data occupies rows 3 to 7 and the end
            ' cell is "D9".
            xEndCell = GetExcelColumn(xLastCol) & xStartRow + dv.Count + 3

            If AmountFormatStart <> "" Then
                ' The amount range starts at AmountFormatStart, which is on row 1 in every call
                ' here, so the heading and header cells in those columns fall inside it too.
                wsRangeAmount = wapp.Range(AmountFormatStart & ":" & xEndCell)
            Else
            End If

            Try


                ' A For loop leaves its variable one past the end, so iRw is dv.Count here and the
                ' total row is xStartRow + dv.Count + 3, with one blank row after the data (row 9
                ' after data ending at row 7). If no column qualified, xLastChargeBandCol is still
                ' 0 and GetExcelColumn(0) returns "@", which is not a column letter. The range
                ' then cannot be built, and the Catch below reports it.
                xStartCell = GetExcelColumn(xLastChargeBandCol) & xStartRow + (iRw + 3)
                xEndCell = GetExcelColumn(xLastCol) & xStartRow + (iRw + 3)


                wsRangeTotal = wapp.Range(xStartCell & ":" & xEndCell)


                ' Excel adjusts relative references for each cell when one formula is set on a
                ' multi-cell range, so each cell sums its own column. With charge column B, last
                ' column D and total row 9, B9 gets =Sum(B1:B8) and D9 gets =Sum(D1:D8). The sum
                ' starts at row 1, so it includes the heading and header rows, whose text SUM
                ' ignores.
                wsheet.Range(xStartCell & ":" & xEndCell).Formula = "=Sum(" & GetExcelColumn(xLastChargeBandCol) & "1:" & GetExcelColumn(xLastChargeBandCol) & (iRw + 3) & ")"

            Catch ex As Exception
                ' Only the total is lost here; the formatting below still runs.
                MsgBox("Error in totalling the spreadsheet.  See error below - " & vbCrLf & ex.Message.ToString)
            End Try



            'Format the Title range.
            With wsRangeTitle
                .Font.Size = 28
                .Font.Bold = True
                .Font.Italic = True
            End With


            'Format the total  range.
            If wsRangeTotal IsNot Nothing Then
                ' Set only when the total range was built. The centring applies to whole columns,
                ' so it also centres those columns' data and header cells.
                With wsRangeTotal
                    .Font.Bold = True
                    .Font.Italic = True
                    .EntireColumn.HorizontalAlignment = Microsoft.Office.Interop.Excel.XlHAlign.xlHAlignCenter
                End With
            End If


            'Format the amount range.
            If AmountFormatStart <> "" Then
                ' This runs after the total formatting. For columns in both ranges, the right
                ' alignment here replaces the centring set above, including the per-cell centring
                ' of integer cells.
                With wsRangeAmount

                    ' NumberFormatLocal takes the pattern in local format syntax: an R before an
                    ' amount with thousands grouping and two decimals.
                    .NumberFormatLocal = "R#,##.00"

                    ' AutoFit runs after the number format is set, so column widths fit the
                    ' formatted text.
                    .EntireColumn.AutoFit()
                    .EntireColumn.HorizontalAlignment = Microsoft.Office.Interop.Excel.XlHAlign.xlHAlignRight
                End With
            End If

            'Format the headers.
            With wsRangeHeader1
                ' Wrapping together with the doubled row height lets a long label use two lines.
                .WrapText = True
                .Font.Color = ColorTranslator.ToOle(Color.Azure)
                .Interior.Color = ColorTranslator.ToOle(Color.Blue)
            End With
        Catch ex As Exception
            ' The message gives the row count and sheet name. Because nothing is rethrown, the
            ' calling export moves on to its next table.
            MsgBox("Could not create the spreadsheet." & vbCrLf & "Number of view records = " & dv.Count & " (" & xSheetName & ")" & vbCrLf & ex.Message.ToString)
        End Try



    End Sub

    ''' <summary>
    ''' Runs the quarterly export when CheckBox2 is ticked and a year is picked, and the monthly
    ''' export when CheckBox1 is ticked. The CheckedChanged handlers untick one box when the other
    ''' is ticked, so normally just one export runs.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        RichTextBox1.Visible = True
        RichTextBox1.Text = String.Empty

        Me.Cursor = Windows.Forms.Cursors.WaitCursor
        ' 99 is only a starting value; xMonth is set from the month list before it is used.
        Dim xMonth As Integer = 99
        Dim xYear As String = String.Empty
        Dim xQtr As String = String.Empty
        Try
        If CheckBox2.Checked AndAlso cbYear.SelectedItem IsNot Nothing Then
            xQtr = cbQtr.SelectedItem
            ' SelectedItem is Nothing if no year was picked, and then no quarterly export runs.
            xYear = cbYear.SelectedItem.ToString
            MakeQuarterlyExport(xYear, xQtr)
        End If

        If CheckBox1.Checked Then
            ' The month names in the list are English, so ParseExact with "MMMM" reads them with the
            ' invariant culture's month names, and "March" gives 3.
            Dim tmpDate As DateTime = DateTime.ParseExact(cbMonth.SelectedItem, "MMMM", CultureInfo.InvariantCulture)
            ' The month number goes on, not its name. MakeMonthlyExport takes it as text, so
            ' "March" becomes "3" in its headings, and CInt turns it back into 3 for the SQL
            ' parameters.
            xMonth = tmpDate.Month

            ' The monthly year comes from cbYear0, which is separate from the quarterly cbYear.
            xYear = cbYear0.SelectedItem.ToString
            MakeMonthlyExport(xYear, xMonth)
        End If
        Catch
            ' Close the hidden Excel instance left by an incomplete export.
            If wapp IsNot Nothing Then
                ' With DisplayAlerts off, Excel does not ask to save the unsaved workbook on Quit.
                wapp.DisplayAlerts = False
                wapp.Quit()
                ReleaseObject(wapp)
                wapp = Nothing
                GC.Collect()
            End If
            ' The original exception propagates once Excel has been closed.
            Throw
        End Try


        Me.Cursor = Windows.Forms.Cursors.Default
    End Sub
    ''' <summary>
    ''' Calls ReleaseComObject until the runtime wrapper's reference count reaches 0, so no .NET
    ''' reference keeps Excel's object alive. Errors, such as passing a non-COM object, are
    ''' swallowed. Because o is ByVal, setting it to Nothing clears only the local copy, and callers
    ''' clear their own field.
    ''' </summary>
    Private Sub ReleaseObject(ByVal o As Object)
        Try
            While System.Runtime.InteropServices.Marshal.ReleaseComObject(o) > 0

            End While
        Catch
        Finally
            o = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Ticking the monthly box shows its group and unticks the quarterly box. That untick raises
    ''' CheckBox2_CheckedChanged, which hides GroupBox2. The explicit hide here covers the case
    ''' where the box was already unticked and no event fires.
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
    ''' Mirror of CheckBox1_CheckedChanged for the quarterly group, which is also moved to x 22
    ''' before it is shown.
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
    ''' Builds the monthly workbook. The first sheet comes from ExportTo, and the later sheets are
    ''' added directly; ExportTo then writes each table beside the last on the current sheet.
    ''' </summary>
    Private Sub MakeMonthlyExport(ByVal xYear As String, ByVal xMonth As String)
        ' xMonth arrives as the month number in text form. Each query converts it and xYear with
        ' CInt, so a non-numeric value throws before any data is read.
        RichTextBox1.Text = RichTextBox1.Text & "Exporting data for " & cbMonth.SelectedItem & vbCrLf
        RichTextBox1.Refresh()

        Dim xSQL As String
        Dim ds As DataSet
        Dim dv As DataView
        ' Claims per practice for the month: distinct claim ids and the summed line amount,
        ' leaving out groups whose bErr is not null, largest count first. Three columns come back,
        ' so ExportTo writes columns A to C.
        xSQL = "SELECT Practice,Count(Distinct [id]) as Occurances, Sum(tLineAmt) as ClaimAmt FROM [db_PriteBex_Prod].[Scheme12].[ClaimRawData] Group by Practice,MM, YY, bErr having MM = @MM And YY = @YY and bErr is Null Order by Occurances Desc"
        ds = New DataSet
        ' conRpt serves every query in this method except the two coverage queries. Each Fill
        ' opens and closes the connection itself, because the connection is closed when Fill is
        ' called.
        Dim conPMTR As New SqlClient.SqlConnection(My.Settings.conRpt)
        Dim cmdPMTR As New SqlDataAdapter(xSQL, conPMTR)
        cmdPMTR.SelectCommand.Parameters.AddWithValue("@MM", CInt(xMonth))
        cmdPMTR.SelectCommand.Parameters.AddWithValue("@YY", CInt(xYear))
        cmdPMTR.Fill(ds, "ClaimSummary")
        dv = ds.Tables("ClaimSummary").DefaultView
        Dim xColHeaders As New ArrayList
        xColHeaders.Add("Provider Number")
        xColHeaders.Add("Number of claims")
        Dim xHeading As String
        xHeading = "Total number of claims received during " & xMonth & " " & xYear
        ' wapp is Nothing here, so ExportTo creates Excel and the workbook and writes on the
        ' default sheet; xNewSheet True has no effect on that path. The heading shows the month
        ' number, e.g. "during 3 " followed by the year.
        ExportTo(1, 1, dv, xColHeaders, xHeading, True, ds.Tables("ClaimSummary").Columns.Count - 1, "")

        RichTextBox1.Text = RichTextBox1.Text & "Creating Utilisation sheet and exporting All claims data" & vbCrLf
        '==========================================================================================================================================
        'Export the monthly data - utilisation.  First export valid treatments.

        xSQL = "SELECT [tTariffCode],[Claimed Amt] FROM [db_PriteBex_Prod].[Scheme12].[TariffSummary] Where [Network Tariff] = 'Y' and MM = @MM and YY = @YY order by tTariffCode"
        Dim cmdValidTariff As New SqlDataAdapter(xSQL, conPMTR)
        cmdValidTariff.SelectCommand.Parameters.AddWithValue("@MM", CInt(xMonth))
        cmdValidTariff.SelectCommand.Parameters.AddWithValue("@YY", CInt(xYear))
        cmdValidTariff.Fill(ds, "ValidTariffs")
        dv = ds.Tables("ValidTariffs").DefaultView
        xColHeaders.Clear()
        xColHeaders.Add("Tariff Code")
        xColHeaders.Add("Claimed Amount")
        xHeading = "Network allowed Tariff Codes during " & xMonth & " " & xYear
        If dv.Count > 0 Then
            ' Same sheet, starting at column D beside the claim summary; the heading is again on
            ' row 1 and the data starts on row 3.
            ExportTo(1, 4, dv, xColHeaders, xHeading, False, ds.Tables("ValidTariffs").Columns.Count - 1, "")
        Else
            RichTextBox1.Text = RichTextBox1.Text & "No records found " & vbCrLf
        End If
        RichTextBox1.Text = RichTextBox1.Text & "Exporting allowed tariffs" & vbCrLf

        xSQL = "SELECT [tTariffCode],[Claimed Amt] FROM [db_PriteBex_Prod].[Scheme12].[TariffSummary] Where [Network Tariff] = 'N' and MM = @MM and YY = @YY order by tTariffCode"
        Dim cmdInValidTariff As New SqlDataAdapter(xSQL, conPMTR)
        cmdInValidTariff.SelectCommand.Parameters.AddWithValue("@MM", CInt(xMonth))
        cmdInValidTariff.SelectCommand.Parameters.AddWithValue("@YY", CInt(xYear))
        cmdInValidTariff.Fill(ds, "InValidTariffs")
        dv = ds.Tables("InValidTariffs").DefaultView
        xColHeaders.Clear()
        xColHeaders.Add("Tariff Code")
        xColHeaders.Add("Claimed Amount")
        xHeading = "Non-network Tariff Codes during " & xMonth & " " & xYear
        If dv.Count > 0 Then
            ' Starts at column G, leaving column F empty after the two tariff columns in D and E.
            ExportTo(1, 7, dv, xColHeaders, xHeading, False, ds.Tables("InValidTariffs").Columns.Count - 1, "")
        Else
            RichTextBox1.Text = RichTextBox1.Text & "No records found " & vbCrLf
        End If

        RichTextBox1.Text = RichTextBox1.Text & "Exporting non network tariffs" & vbCrLf

        ' Later monthly sheets are added here instead of through ExportTo's xNewSheet. Sheets.Add
        ' with no arguments inserts before the active sheet and activates the new one, so the
        ' sheets appear in reverse order of creation and ExportTo's ranges resolve on the new
        ' sheet.
        wsheet = wbook.Sheets.Add()
        wsheet = wbook.ActiveSheet
        wsheet.Name = "Coverage"


        xSQL = "SELECT [ProvinceName],[Expr1] FROM [db_iProvNet_Prod].[dbo].[DrperProvince]"
        ' Coverage figures come from a second database through conProv. These two queries take no
        ' month or year parameter.
        Dim conProv As New SqlConnection(My.Settings.conProv)
        Dim cmdValidPrac As New SqlDataAdapter(xSQL, conProv)
        cmdValidPrac.Fill(ds, "PracticePerProvince")
        dv = ds.Tables("PracticePerProvince").DefaultView
        xColHeaders.Clear()
        xColHeaders.Add("Province")
        xColHeaders.Add("Number of Providers")
        xHeading = ""
        If dv.Count > 0 Then
            ' With an empty heading, row 1 is left blank and only the header row and the data
            ' carry text.
            ExportTo(1, 1, dv, xColHeaders, xHeading, False, ds.Tables("PracticePerProvince").Columns.Count - 1, "")
        Else
            RichTextBox1.Text = RichTextBox1.Text & "No records found " & vbCrLf
        End If
        RichTextBox1.Text = RichTextBox1.Text & "Creating coverage sheet and exporting iProvNet stats" & vbCrLf

        xSQL = "SELECT [tPhAd4],[Expr1] FROM [db_iProvNet_Prod].[dbo].[DrperTown] order by Expr1 Desc"
        Dim cmdDrPerprov As New SqlDataAdapter(xSQL, conProv)
        cmdDrPerprov.Fill(ds, "DrPerProvince")
        dv = ds.Tables("DrPerProvince").DefaultView
        xColHeaders.Clear()
        xColHeaders.Add("Area")
        xColHeaders.Add("Number of Providers")
        xHeading = ""
        If dv.Count > 0 Then
            ExportTo(1, 4, dv, xColHeaders, xHeading, False, ds.Tables("DrPerProvince").Columns.Count - 1, "")
        Else
            RichTextBox1.Text = RichTextBox1.Text & "No records found " & vbCrLf
        End If

        '==========================================================================================================================================
        'Export the monthly data - Compliancy
        wsheet = wbook.Sheets.Add()
        wsheet = wbook.ActiveSheet
        wsheet.Name = "Compliancy"

        ' [NonNetwork Error] is part of the grouping and HAVING keeps only groups where it is 0,
        ' so rows with non-network errors are left out of the sums.
        xSQL = "SELECT [Practice], [MM],Sum([Claim Amt]) as ClaimAmt ,Sum([Occurances]) as Occurances  ,Sum([Partial Rej Amount]) as Overcharge ,Sum([Tariff Error]) as [Tariff Error] ,Sum([Clinical Error]) as [Clinical Error]  ,Sum([NonNetwork Error]) as [Non Network] FROM [db_PriteBex_Prod].[Scheme12].[Claim Summary] Group by practice,mm, YY,[NonNetwork Error] Having(MM = @MM and YY = @YY) AND [NonNetwork Error] = 0 Order by Practice"
        Dim cmdCompl As New SqlDataAdapter(xSQL, conPMTR)
        cmdCompl.SelectCommand.Parameters.AddWithValue("@MM", CInt(xMonth))
        cmdCompl.SelectCommand.Parameters.AddWithValue("@YY", CInt(xYear))
        cmdCompl.Fill(ds, "Compliancy")
        dv = ds.Tables("Compliancy").DefaultView
        xColHeaders.Clear()
        xColHeaders.Add("Practice Number")
        xColHeaders.Add("Amount Claimed")
        xColHeaders.Add("Non-Network Claims")
        xColHeaders.Add("Overcharged Amount")
        xColHeaders.Add("Clinically Rejected")
        xColHeaders.Add("Compliancy")
        xHeading = "Network Providers Claims - Excluded non-network providers claims during " & xMonth & " " & xYear
        If dv.Count > 0 Then
            ExportTo(1, 1, dv, xColHeaders, xHeading, False, ds.Tables("Compliancy").Columns.Count - 1, "")
        Else
            RichTextBox1.Text = RichTextBox1.Text & "No records found " & vbCrLf
        End If

        RichTextBox1.Text = RichTextBox1.Text & "Creating the compliancy sheet and exporting data ..." & vbCrLf


        '==========================================================================================================================================
        'Export the monthly data - Operational - Hourly split

        wsheet = wbook.Sheets.Add()
        wsheet = wbook.ActiveSheet
        wsheet.Name = "Operational"

        ' Builds a day/month/year string from DD, MM and YY, converts it with style 103
        ' (dd/mm/yyyy), and DATENAME(dw, ...) gives the weekday name. Each day of the month thus
        ' yields one row with its weekday, day number and call count.
        xSQL = "SELECT DATENAME( dw, CONVERT( date, ( Cast([DD] as varchar) + '/' + Cast([MM] as varchar) + '/'+ Cast([YY] as varchar) ), 103 ) ) As MyDay, [DD],Count(id) as Calls FROM [db_PriteBex_Prod].[Scheme12].[NotesRawData] Group by YY,mm,dd Having MM = @MM and YY = @YY"
        Dim cmdNotesPerDay As New SqlDataAdapter(xSQL, conPMTR)
        cmdNotesPerDay.SelectCommand.Parameters.AddWithValue("@MM", CInt(xMonth))
        cmdNotesPerDay.SelectCommand.Parameters.AddWithValue("@YY", CInt(xYear))
        cmdNotesPerDay.Fill(ds, "NotesPerDay")
        dv = ds.Tables("NotesPerDay").DefaultView
        xColHeaders.Clear()
        xColHeaders.Add("")
        xColHeaders.Add("Day")
        xColHeaders.Add("Calls Received")
        xHeading = ""
        If dv.Count > 0 Then
            ExportTo(1, 1, dv, xColHeaders, xHeading, False, ds.Tables("NotesPerDay").Columns.Count - 1, "")
        Else
            RichTextBox1.Text = RichTextBox1.Text & "No records found " & vbCrLf
        End If
        RichTextBox1.Text = RichTextBox1.Text & "Creating the operational sheet and exporting notes data" & vbCrLf

        'Export the monthly data - Operational per category  Lifes stages


        xSQL = "SELECT Category, Count(id) as NoOfCalls FROM [db_PriteBex_Prod].[Scheme12].[NotesRawData] Group by YY, mm,Category Having MM = @MM and YY = @YY"
        Dim cmdNoteCat As New SqlDataAdapter(xSQL, conPMTR)
        cmdNoteCat.SelectCommand.Parameters.AddWithValue("@MM", CInt(xMonth))
        cmdNoteCat.SelectCommand.Parameters.AddWithValue("@YY", CInt(xYear))
        cmdNoteCat.Fill(ds, "NotesPerCat")
        dv = ds.Tables("NotesPerCat").DefaultView
        xColHeaders.Clear()
        xColHeaders.Add("Category")
        xColHeaders.Add("Number of Calls")
        xHeading = ""
        If dv.Count > 0 Then
            ' Starts at column E, after the three day columns in A to C.
            ExportTo(1, 5, dv, xColHeaders, xHeading, False, ds.Tables("NotesPerCat").Columns.Count - 1, "")
        Else
            RichTextBox1.Text = RichTextBox1.Text & "No records found " & vbCrLf
        End If
        '==========================================================================================================================================
        'Export the monthly data - Operational per Number of reascals
        xSQL = "Select MM, xCount, SUM(xCount) AS Expr1 FROM Scheme12.NotesCount GROUP BY YY,MM, xCount  Having MM = @MM and YY = @YY"
        Dim cmdNoteRepCat As New SqlDataAdapter(xSQL, conPMTR)
        cmdNoteRepCat.SelectCommand.Parameters.AddWithValue("@MM", CInt(xMonth))
        cmdNoteRepCat.SelectCommand.Parameters.AddWithValue("@YY", CInt(xYear))
        cmdNoteRepCat.Fill(ds, "NotesCount")
        dv = ds.Tables("NotesCount").DefaultView
        xColHeaders.Clear()
        xColHeaders.Add("Number of Repeats")
        For Each row As DataRow In ds.Tables("NotesCount").Rows
            xColHeaders.Add(row(1))
        Next
        xHeading = ""
        If dv.Count > 0 Then
            ExportTo(1, 8, dv, xColHeaders, xHeading, False, ds.Tables("NotesCount").Columns.Count - 1, "")
        Else
            RichTextBox1.Text = RichTextBox1.Text & "No records found " & vbCrLf
        End If

        RichTextBox1.Text = RichTextBox1.Text & "Done"

        ' Shows Excel and drops the .NET references, so Excel stays open with the workbook.
        ' Setting wapp to Nothing makes the next export start a new Excel, and GC.Collect lets the
        ' released wrappers be finalised.
        wapp.Visible = True
        ReleaseObject(wapp)
        wapp = Nothing
        GC.Collect()

    End Sub

    ''' <summary>
    ''' Builds the quarterly workbook with every table on its own sheet. Each ExportTo call passes
    ''' xNewSheet True and a sheet name, and the first call that actually runs creates Excel, so a
    ''' table with no rows adds no sheet. The quarter and year go to SQL as text, except in the
    ''' call-centre query, which converts them with CInt.
    ''' </summary>
    Private Sub MakeQuarterlyExport(ByVal xYear As String, ByVal xQtr As String)
        RichTextBox1.Text = RichTextBox1.Text & "Exporting Savings Data for Quarter " & cbQtr.SelectedItem & vbCrLf
        RichTextBox1.Refresh()

        Dim xSQL As String
        Dim ds As DataSet
        Dim dv As DataView
        Dim cmdPMTR As System.Data.SqlClient.SqlDataAdapter
        xSQL = "SELECT tOptionGroup, Sum(NoOfClaimDetail) as NoOfClaimDetail, Sum(NoOfClaimHeaders) as NoOfClaimHeaders, Sum(Ret_AmtClaimed) as Ret_AmtClaimed, Sum(Ret_AmtMemberBenefit) as Ret_AmtMemberBenefit, Sum(Ret_AmtMemberSavings) as Ret_AmtMemberSavings, Sum(Ret_AmtMemberLiability) as Ret_AmtMemberLiability, Sum(Ret_AmtHealthSaver) as Ret_AmtHealthSaver, Sum(Rejections_FenritroClaimedAmt) as Rejections_FenritroClaimedAmt, Sum(Rejections_RetAcceptedAmt) as Rejections_RetAcceptedAmt FROM [db_PriteBex_Prod].[WH].[SavingsReport] Group by YY,Qtr,tOptionGroup having Qtr = @Qtr And YY = @YY"


        ds = New DataSet
        ' Connection Timeout is appended to the configured string for this method's connection.
        ' Command timeouts are set separately, to 45 seconds, on most adapters below.
        Dim conPMTR As New SqlClient.SqlConnection(My.Settings.conRpt & ";Connection Timeout=230")
        cmdPMTR = New SqlDataAdapter(xSQL, conPMTR)
        cmdPMTR.SelectCommand.Parameters.AddWithValue("@Qtr", xQtr)
        cmdPMTR.SelectCommand.Parameters.AddWithValue("@YY", xYear)
        dv = New DataView

        ' Only this first query is guarded. On failure the message is shown, an empty SavingsRep
        ' table is added if Fill made none, and the count check below then skips the sheet. Errors
        ' from later queries reach Button1's handler.
        Try
            cmdPMTR.SelectCommand.CommandTimeout = 45
            cmdPMTR.Fill(ds, "SavingsRep")
        Catch ex As Exception
            MsgBox("Error encountered" & ex.Message.ToString & vbCrLf & vbCrLf & conPMTR.ConnectionString)
            If ds.Tables("SavingsRep") Is Nothing Then ds.Tables.Add("SavingsRep")
            dv = ds.Tables("SavingsRep").DefaultView
        End Try

        ' Re-read in either case; after a failure this is the view of the empty table.
        dv = ds.Tables("SavingsRep").DefaultView
        Dim xColHeaders As New ArrayList
        xColHeaders.Add("Option Name")
        xColHeaders.Add("Number of claims lines")
        xColHeaders.Add("Number of claims")
        xColHeaders.Add("Claimed Amount")


        xColHeaders.Add("Paid from Scheme")
        xColHeaders.Add("Paid from Member savings")
        xColHeaders.Add("Not paid")
        xColHeaders.Add("Paid from HealthSaver")
        xColHeaders.Add("Fenritro savings")
        xColHeaders.Add("Paid despite being rejected")

        Dim xHeading As String
        xHeading = "Savings Report for Quarter " & cbQtr.SelectedItem & " - " & cbYear.SelectedItem
        If dv.Count > 0 Then
            ' "D1" starts the amount format at column D, so every column from Ret_AmtClaimed
            ' to the last one is formatted as currency.
            ExportTo(1, 1, dv, xColHeaders, xHeading, True, ds.Tables("SavingsRep").Columns.Count - 1, "Savings", "D1")
        Else
            RichTextBox1.Text = RichTextBox1.Text & "No records found " & vbCrLf
        End If

        RichTextBox1.Text = RichTextBox1.Text & "Creating Demographics sheet " & vbCrLf

        'Pracice by province
        xSQL = "SELECT [ProvinceName],[PracticeTypeDescription],Sum([AllRegPractices]) as [All Providers], Sum([NoOfDistinctPractices]) as [Number of Providers],Sum([RetAmtClaimed]) as [Amount Claimed] FROM [db_PriteBex_Prod].[WH].[PracticeTypeProvince] Group by YY,Qtr,ProvinceName,PracticeTypeDescription Having YY = @YY and Qtr = @Qtr"

        cmdPMTR = New SqlDataAdapter(xSQL, conPMTR)
        cmdPMTR.SelectCommand.Parameters.AddWithValue("@YY", xYear)
        cmdPMTR.SelectCommand.Parameters.AddWithValue("@Qtr", xQtr)
        cmdPMTR.Fill(ds, "PracticeByProvince")
        ' Sorted by province, then practice type, so each province's rows sit together. "E1" makes
        ' column E, the claimed amount, the currency column.
        dv = New DataView(ds.Tables("PracticeByProvince"), "", "ProvinceName, PracticeTypeDescription", DataViewRowState.CurrentRows)
        xColHeaders.Clear()
        xColHeaders.Add("Province")
        xColHeaders.Add("Practice Type")
        xColHeaders.Add("Registered Practices")
        xColHeaders.Add("Number of providers")
        xColHeaders.Add("Claimed Amount")
        xColHeaders.Add("Representation")               '% of registered practices ho provided treatment.
        xHeading = ""
        If dv.Count > 0 Then
            ExportTo(1, 1, dv, xColHeaders, xHeading, True, ds.Tables("PracticeByProvince").Columns.Count - 1, "Demographics", "E1")
        Else
            RichTextBox1.Text = RichTextBox1.Text & "No records found " & vbCrLf
        End If


        '==========================================================================================================================================
        RichTextBox1.Text = RichTextBox1.Text & "Creating Tariff sheet " & vbCrLf

        'Valid tariffs by group
        xSQL = "SELECT  [TxtGroup],[TariffCode],[txtDescription],[Instances],[RetAmtClaimed]/Instances as Ave,[RetAmtClaimed] FROM [db_PriteBex_Prod].[WH].[stats_Tariffs] where YY = @YY and Qtr=@Qtr"

        cmdPMTR = New SqlDataAdapter(xSQL, conPMTR)
        cmdPMTR.SelectCommand.Parameters.AddWithValue("@YY", xYear)
        cmdPMTR.SelectCommand.Parameters.AddWithValue("@Qtr", xQtr)
        cmdPMTR.SelectCommand.CommandTimeout = 45
        cmdPMTR.Fill(ds, "ValidTariffs")
        ' Ordered by group, then tariff code. With "E1", the average and total amount columns E
        ' and F are currency-formatted.
        dv = New DataView(ds.Tables("ValidTariffs"), "", "TxtGroup, TariffCode", DataViewRowState.CurrentRows)
        xColHeaders.Clear()
        xColHeaders.Add("")
        xColHeaders.Add("Tariff Code")
        xColHeaders.Add("Description")
        xColHeaders.Add("No of Claims")
        xColHeaders.Add("Average Value")
        xColHeaders.Add("Claimed Amount")
        'Change the text of the Heading with the data year
        xHeading = "Tariff Codes during Quarter " & cbQtr.SelectedItem & " - " & cbYear.SelectedItem
        If dv.Count > 0 Then
            ExportTo(1, 1, dv, xColHeaders, xHeading, True, ds.Tables("ValidTariffs").Columns.Count - 1, "Tariffs", "E1")
        Else
            RichTextBox1.Text = RichTextBox1.Text & "No records found " & vbCrLf
        End If

        RichTextBox1.Text = RichTextBox1.Text & "Exporting for Error code sheet" & vbCrLf
        xSQL = "SELECT [ErrCode],[tValue],Sum([RetAmtClaimed]) AmtClaimed FROM [db_PriteBex_Prod].[WH].[LstError] where YY = @YY And Qtr = @Qtr  Group by YY,Qtr,ErrCode,tValue"
        cmdPMTR = New SqlDataAdapter(xSQL, conPMTR)
        cmdPMTR.SelectCommand.Parameters.AddWithValue("@YY", xYear)
        cmdPMTR.SelectCommand.Parameters.AddWithValue("@Qtr", xQtr)
        cmdPMTR.SelectCommand.CommandTimeout = 45
        cmdPMTR.Fill(ds, "ErrorCodes")
        ' Largest claimed amount first; "C1" formats the amount in column C.
        dv = New DataView(ds.Tables("ErrorCodes"), "", "AmtClaimed Desc", DataViewRowState.CurrentRows)
        xColHeaders.Clear()
        xColHeaders.Add("Error Code")
        xColHeaders.Add("Description")
        xColHeaders.Add("Claimed Amount")
        xHeading = "Rejection recorded during Quarter " & xQtr & " " & xYear
        If dv.Count > 0 Then
            ExportTo(1, 1, dv, xColHeaders, xHeading, True, ds.Tables("ErrorCodes").Columns.Count - 1, "PayCodes", "C1")
        Else
            RichTextBox1.Text = RichTextBox1.Text & "No records found " & vbCrLf
        End If

        RichTextBox1.Text = RichTextBox1.Text & "Exporting Top 10 practices" & vbCrLf
        ' Top 10 practices by FenritroAmt. With "E1", columns E to H, including the percentage
        ' column, get the currency format.
        xSQL = "SELECT Top 10 [tPracNo],[Practice Title],[NoOfClaims],[Instances],[FenritroAmtSaved],[FenritroAmt],([FenritroAmtSaved]/FenritroAmt) * 100,Savingswithout585 FROM [db_PriteBex_Prod].[WH].[stats_Practice] where YY = @YY and Qtr =@Qtr Order by FenritroAmt Desc"
        cmdPMTR = New SqlDataAdapter(xSQL, conPMTR)
        cmdPMTR.SelectCommand.Parameters.AddWithValue("@YY", xYear)
        cmdPMTR.SelectCommand.Parameters.AddWithValue("@Qtr", xQtr)
        cmdPMTR.SelectCommand.CommandTimeout = 45
        ' The percentage column divides by FenritroAmt, so a zero amount raises a divide-by-zero
        ' error from this Fill.
        cmdPMTR.Fill(ds, "Top10Practice")
        ' Repeats the SQL ordering so the view stays in descending FenritroAmt order.
        dv = New DataView(ds.Tables("Top10Practice"), "", "FenritroAmt Desc", DataViewRowState.CurrentRows)
        xColHeaders.Clear()
        xColHeaders.Add("Practice Number")
        xColHeaders.Add("Practice Name")
        xColHeaders.Add("Number of Claims")
        xColHeaders.Add("Claim Lines")
        xColHeaders.Add("Rejected Amount")
        xColHeaders.Add("Claimed Amount")
        xColHeaders.Add("Compliancy")
        xColHeaders.Add("Excluding 585")
        xHeading = "Top claiming practices during Quarter " & xQtr & " - " & xYear
        If dv.Count > 0 Then
            ExportTo(1, 1, dv, xColHeaders, xHeading, True, ds.Tables("Top10Practice").Columns.Count - 1, "Providers", "E1")
        Else
            RichTextBox1.Text = RichTextBox1.Text & "No records found " & vbCrLf
        End If

        RichTextBox1.Text = RichTextBox1.Text & "Creating the operational sheet and exporting notes data" & vbCrLf

        'Export the monthly data - Operational per category  Lifes stages

        xSQL = "SELECT Category, MM, Count(id) as NoOfCalls FROM [db_PriteBex_Prod].[WH].[NotesRawData] Group by YY, Qtr, MM, Category Having Qtr = @Qtr and YY = @YY"
        Dim cmdNoteCat As New SqlDataAdapter(xSQL, conPMTR)
        ' This query passes integers, unlike the other quarterly queries, so a non-numeric quarter
        ' or year throws here.
        cmdNoteCat.SelectCommand.Parameters.AddWithValue("@Qtr", CInt(xQtr))
        cmdNoteCat.SelectCommand.Parameters.AddWithValue("@YY", CInt(xYear))
        cmdNoteCat.Fill(ds, "NotesPerCat")
        dv = ds.Tables("NotesPerCat").DefaultView
        xColHeaders.Clear()
        xColHeaders.Add("Category")
        xColHeaders.Add("Month")
        xColHeaders.Add("Number of Calls")
        xHeading = "Call centre calls during Quarter " & xQtr & " - " & xYear
        If dv.Count > 0 Then
            ' No amount format is given, so the call counts stay plain numbers.
            ExportTo(1, 1, dv, xColHeaders, xHeading, True, ds.Tables("NotesPerCat").Columns.Count - 1, "Call Centre", "")
        Else
            RichTextBox1.Text = RichTextBox1.Text & "No records found " & vbCrLf
        End If


        RichTextBox1.Text = RichTextBox1.Text & "Done"


        conPMTR.Close()
        ds.Dispose()
        ' wapp is still Nothing when every table came back empty, because ExportTo never ran; in
        ' that case there is no Excel to show or release.
        If wapp IsNot Nothing Then
            wapp.Visible = True
            ReleaseObject(wapp)
            wapp = Nothing

        Else

        End If
        GC.Collect()
        Me.Cursor = Windows.Forms.Cursors.Default

    End Sub

    Private Sub cbYear0_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cbYear0.Validating
        ' Enables Button1 only when both a month and a monthly year are selected; Len of an
        ' unselected item (Nothing) is 0. The quarterly handlers below set the same button from
        ' their own pair, so whichever control was validated last decides.
        If Len(cbMonth.SelectedItem) > 0 And Len(cbYear0.SelectedItem) > 0 Then
            Button1.Enabled = True
        Else
            Button1.Enabled = False
        End If
    End Sub

    Private Sub cbMonth_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbMonth.SelectionChangeCommitted

        ' Moves focus to the control after Button1 in the tab order. When focus leaves the combo
        ' box, its Validating handler runs at once and Button1 is updated without the user tabbing
        ' away.
        Me.SelectNextControl(Button1, True, False, True, True)
    End Sub

    Private Sub cbMonth_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cbMonth.Validating
        If Len(cbMonth.SelectedItem) > 0 And Len(cbYear0.SelectedItem) > 0 Then
            Button1.Enabled = True
        Else
            Button1.Enabled = False
        End If
    End Sub

    Private Sub cbYear_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cbYear.Validating
        ' Quarterly counterpart: it needs both a quarter and a year from cbYear.
        If Len(cbQtr.SelectedItem) > 0 And Len(cbYear.SelectedItem) > 0 Then
            Button1.Enabled = True
        Else
            Button1.Enabled = False
        End If
    End Sub

    Private Sub cbQtr_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbQtr.SelectionChangeCommitted
        Me.SelectNextControl(Button1, True, False, True, True)
    End Sub

    Private Sub cbQtr_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cbQtr.Validating
        If Len(cbQtr.SelectedItem) > 0 And Len(cbYear.SelectedItem) > 0 Then
            Button1.Enabled = True
        Else
            Button1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Turns a 1-based column number into letters with Chr(index + 64). For 1 to 25, d is 0 and a
    ''' single letter comes back, so 4 gives "D" and 8 gives "H"; 0 gives "@".
    ''' </summary>
    Public Shared Function GetExcelColumn(ByVal index As Integer) As String
        'get the column name for writing to excell
        Dim d As Integer = (index \ 26)
        If d > 0 Then
            Return GetExcelColumn((d - 1)) & Chr(((index Mod 26) + 64)).ToString
        Else
            Return Chr((index + 64)).ToString
        End If
    End Function
End Class
