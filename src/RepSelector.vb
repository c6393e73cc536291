' Builds Excel reports from SQL Server data. Button1_Click runs either a quarterly savings export
' or a monthly export, chosen by two check boxes that clear each other. Each export fills a
' DataSet with SqlDataAdapter queries and writes the tables into a new workbook through COM
' interop. ExportTo must run first because it creates the Excel instance, workbook and first sheet
' in the shared fields wapp, wbook and wsheet. The table helpers always write to whatever wsheet
' currently points at. At the end Excel is made visible and the COM reference is released, and if
' an export throws, Button1_Click quits the hidden instance.
Imports Excel = Microsoft.Office.Interop.Excel
Imports System.Data.SqlClient

Public Class RepSelector

    Inherits Form1
    ''' <summary>
    ''' These three fields are shared by every writer method. ExportTo assigns all three,
    ''' MakeMonthlyExport repoints wsheet at each newly added sheet, and the table helpers read
    ''' wsheet without checking it.
    ''' </summary>
    Dim wapp As Excel.Application
    Dim wsheet As Excel.Worksheet
    Dim wbook As Excel.Workbook
    ''' <summary>
    ''' Sum of ClaimAmt over the monthly claim summary, set in MakeMonthlyExport. It is the
    ''' denominator of the Compliancy row that MakeExcellTable and MakeExcellTable2 write when
    ''' xNewSheet is False.
    ''' </summary>
    Dim xTotClaimAmt As Decimal
    ''' <summary>
    ''' Starts a new Excel instance and workbook, names the active sheet, and writes the heading and
    ''' bold column headers from xStartRow and xStartCol. Data rows are written from row 3, column
    ''' 1, whatever start position is passed. xNoOfCols is the last zero-based column index and is
    ''' included, so 1 writes the first two columns and 9 writes ten.
    ''' </summary>
    Private Sub ExportTo(ByVal xStartRow As Integer, ByVal xStartCol As Integer, ByVal dv As DataView, ByVal xColHeaders As ArrayList, ByVal xHeading As String, ByVal xNewSheet As Boolean, ByVal xNoOfCols As Integer)

        wapp = New Excel.Application()
        wbook = wapp.Workbooks.Add
        wsheet = wbook.ActiveSheet()
        wsheet.Name = "Savings"
        wsheet.Cells(xStartRow, xStartCol).Value = xHeading
        Dim xRow As Integer = xStartRow + 1
        Dim xCol As Integer = xStartCol
        Dim i As Integer
        Dim j As Integer
        Dim k As Integer

        For i = 0 To xColHeaders.Count - 1

            wsheet.Cells(xStartRow + 1, xStartCol + i).Value = xColHeaders(i)
            wsheet.Cells(xStartRow + 1, xStartCol + i).font.bold = True
        Next


        Dim rows As Integer = dv.Count()


        For j = 0 To dv.Count - 1

            ' The upper bound is included, so xNoOfCols = 1 runs k through 0 and 1 and fills
            ' columns A and B.
            For k = 0 To xNoOfCols
                wsheet.Cells(j + 3, k + 1).value = dv.Item(j).Item(k).ToString

            Next
            ' After the inner loop k is xNoOfCols + 1, and resetting it here makes the total
            ' formula below land in column B (k + 2 = 2).
            k = 0

        Next

        ' After the outer loop j equals dv.Count, so the formula goes on the row after the last
        ' data row. For example, 5 rows fill rows 3 to 7, and B8 gets =SUM(B3:B7).
        wsheet.Cells(j + 3, k + 2).formula = "=SUM(B3:B" & (j + 2) & ")"

    End Sub
    ''' <summary>
    ''' Runs the quarterly export when CheckBox2 is checked and a year is chosen, then the monthly
    ''' export when CheckBox1 is checked. The CheckedChanged handlers uncheck the other box, so
    ''' normally only one export runs per click.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        RichTextBox1.Visible = True
        RichTextBox1.Text = String.Empty
        Dim xMonthInt As Integer = 99
        Dim xYear, xQtr As String
        xYear = String.Empty
        xQtr = String.Empty
        ' The previous export has already handed its Excel instance to the user.
        wapp = Nothing
        Try

        If CheckBox2.Checked AndAlso cbYear.SelectedItem IsNot Nothing Then
            xQtr = cbQtr.SelectedItem
            xYear = cbYear.SelectedItem.ToString
            MakeQuarterlyExport(xYear, xQtr)
        End If

        If CheckBox1.Checked Then


            Dim mydatetime As DateTime
            ' "MMMM" under the invariant culture, as the cbMonth items are full English month
            ' names. The result is a month number from 1 to 12.
            mydatetime = DateTime.ParseExact(cbMonth.SelectedItem, "MMMM", System.Globalization.CultureInfo.InvariantCulture)
            xMonthInt = mydatetime.Month
            xYear = cbYear0.SelectedItem.ToString
            ' The month is passed to a String parameter, so it arrives as its digits, for example
            ' "3" for March, and goes into the @MM query parameters and the headings.
            MakeMonthlyExport(xYear, xMonthInt)


        End If
        Catch
            ' Close the hidden Excel instance left by an incomplete export.
            If wapp IsNot Nothing Then
                ' Turning alerts off lets Quit close the unsaved workbook without a save prompt.
                wapp.DisplayAlerts = False
                wapp.Quit()
                ReleaseObject(wapp)
                wapp = Nothing
                ' Forcing a collection lets any remaining runtime wrappers around Excel objects be
                ' finalised, so the process can exit.
                GC.Collect()
            End If
            ' A bare Throw rethrows the original exception with its stack trace after cleanup.
            Throw
        End Try

    End Sub

    ''' <summary>
    ''' Writes the heading at the start cell and bold headers on the next row, leaves one blank row,
    ''' then writes data from row xStartRow + 3. The header count (2, 3 or 4) picks how many view
    ''' columns are copied. The last copied column is summed into xAmt.
    ''' </summary>
    Private Sub MakeExcellTable(ByVal xStartRow As Integer, ByVal xStartCol As Integer, ByVal dv As DataView, ByVal xColHeaders As ArrayList, ByVal xHeading As String, ByVal xNewSheet As Boolean)


        Dim xRow As Integer = xStartRow + 1
        Dim xCol As Integer = xStartCol
        Dim i As Integer
        Dim fixedCol As Integer = xStartCol
        Dim j As Integer
        'row headings and price headings

        wsheet.Cells(xStartRow, xStartCol).Value = xHeading

        For i = 0 To xColHeaders.Count - 1

            wsheet.Cells(xStartRow + 1, xStartCol + i).Value = xColHeaders(i)
            wsheet.Cells(xStartRow + 1, xStartCol + i).font.bold = True
        Next


        Dim rows As Integer = dv.Count()

        Dim xAmt As Decimal

        ' The running total turns each cell's text back into a number through implicit conversion,
        ' so the summed column must hold numeric values in every row.
        If xColHeaders.Count = 2 Then

            For j = 0 To dv.Count - 1
               
                wsheet.Cells(j + xStartRow + 3, fixedCol).value = dv.Item(j).Item(0).ToString
                wsheet.Cells(j + xStartRow + 3, fixedCol + 1).value = dv.Item(j).Item(1).ToString
                xAmt = xAmt + dv.Item(j).Item(1).ToString
                
            Next

        End If

        If xColHeaders.Count = 3 Then

            For j = 0 To dv.Count - 1
                wsheet.Cells(j + xStartRow + 3, fixedCol).value = dv.Item(j).Item(0).ToString
                wsheet.Cells(j + xStartRow + 3, fixedCol + 1).value = dv.Item(j).Item(1).ToString
                wsheet.Cells(j + xStartRow + 3, fixedCol + 2).value = dv.Item(j).Item(2).ToString
                xAmt = xAmt + dv.Item(j).Item(2).ToString
            Next

        End If

        If xColHeaders.Count = 4 Then

            For j = 0 To dv.Count - 1
                wsheet.Cells(j + xStartRow + 3, fixedCol).value = dv.Item(j).Item(0).ToString
                wsheet.Cells(j + xStartRow + 3, fixedCol + 1).value = dv.Item(j).Item(1).ToString
                wsheet.Cells(j + xStartRow + 3, fixedCol + 2).value = dv.Item(j).Item(2).ToString
                wsheet.Cells(j + xStartRow + 3, fixedCol + 3).value = dv.Item(j).Item(3).ToString
                xAmt = xAmt + dv.Item(j).Item(3).ToString

            Next

        End If

        ' j equals dv.Count here, so the Total row sits directly under the data. With xStartRow 1
        ' and 4 rows, data fills rows 4 to 7, Total is row 8 and Compliancy is row 9.
        wsheet.Cells(j + xStartRow + 3, fixedCol).value = "Total"
        wsheet.Cells(j + xStartRow + 3, fixedCol + 1).value = xAmt

        If xNewSheet = False Then

            wsheet.Cells(j + xStartRow + 4, fixedCol).value = "Compliancy"
            ' The table's total as a percentage of the month's claim total, rounded to 2 places.
            ' For example, 2,500 against an xTotClaimAmt of 10,000 gives 25.
            wsheet.Cells(j + xStartRow + 4, fixedCol + 1).value = Math.Round(((xAmt / xTotClaimAmt) * 100), 2)

        End If

    End Sub
    ''' <summary>
    ''' Fixed layout for the Compliancy query, read by column index in that query's SELECT order. 0
    ''' is Practice, 2 is ClaimAmt, 4 is Overcharge, 5 is Tariff Error and 6 is Clinical Error. The
    ''' output has six columns: Practice, ClaimAmt, column 5, column 4, column 6 minus column 5, and
    ''' a per-row compliancy figure.
    ''' </summary>
    Private Sub MakeExcellTable2(ByVal xStartRow As Integer, ByVal xStartCol As Integer, ByVal dv As DataView, ByVal xColHeaders As ArrayList, ByVal xHeading As String, ByVal xNewSheet As Boolean)


        Dim xRow As Integer = xStartRow + 1
        Dim xCol As Integer = xStartCol
        Dim i As Integer
        Dim fixedCol As Integer = xStartCol
        Dim j As Integer
        'row headings and price headings

        wsheet.Cells(xStartRow, xStartCol).Value = xHeading

        For i = 0 To xColHeaders.Count - 1

            wsheet.Cells(xStartRow + 1, xStartCol + i).Value = xColHeaders(i)
            wsheet.Cells(xStartRow + 1, xStartCol + i).font.bold = True
        Next

        Dim rows As Integer = dv.Count()

        Dim xAmt As Decimal

        For j = 0 To dv.Count - 1
            wsheet.Cells(j + xStartRow + 3, fixedCol).value = dv.Item(j).Item(0).ToString
            wsheet.Cells(j + xStartRow + 3, fixedCol + 1).value = dv.Item(j).Item(2).ToString
            wsheet.Cells(j + xStartRow + 3, fixedCol + 2).value = dv.Item(j).Item(5).ToString
            wsheet.Cells(j + xStartRow + 3, fixedCol + 3).value = dv.Item(j).Item(4).ToString
            ' The subtraction is done on the raw values before conversion to text. Clinical Error
            ' 300 with Tariff Error 100 writes 200.
            wsheet.Cells(j + xStartRow + 3, fixedCol + 4).value = (dv.Item(j).Item(6) - dv.Item(j).Item(5)).ToString
            ' Compliancy is 100 minus the share of Overcharge plus Tariff Error in ClaimAmt. For
            ' example, ClaimAmt 1000, Overcharge 50 and Tariff Error 150 give (1 - 200/1000) * 100
            ' = 80.
            ' A zero ClaimAmt is shown as N/A.
            If dv.Item(j).Item(2) = 0 Then
                wsheet.Cells(j + xStartRow + 3, fixedCol + 5).value = "N/A"
            Else
                wsheet.Cells(j + xStartRow + 3, fixedCol + 5).value = (1 - ((dv.Item(j).Item(4) + dv.Item(j).Item(5)) / dv.Item(j).Item(2))) * 100
            End If
            ' The total sums ClaimAmt (column 2), and it becomes the Total row's figure.
            xAmt = xAmt + dv.Item(j).Item(2).ToString
        Next

        wsheet.Cells(j + xStartRow + 3, fixedCol).value = "Total"
        wsheet.Cells(j + xStartRow + 3, fixedCol + 1).value = xAmt

        If xNewSheet = False Then
            wsheet.Cells(j + xStartRow + 4, fixedCol).value = "Compliancy"
            wsheet.Cells(j + xStartRow + 4, fixedCol + 1).value = Math.Round(((xAmt / xTotClaimAmt) * 100), 2)
        End If


    End Sub
    Private Sub MakeDynamicColumnTable(ByVal xStartRow As Integer, ByVal xStartCol As Integer, ByVal dv As DataView, ByVal xColHeaders As ArrayList, ByVal xHeading As String, ByVal xNewSheet As Boolean)


        Dim xRow As Integer = xStartRow + 1
        Dim xCol As Integer = xStartCol
        Dim i As Integer
        Dim fixedCol As Integer = xStartCol
        Dim j As Integer
        'row headings and price headings

        wsheet.Cells(xStartRow, xStartCol).Value = xHeading

        For i = 0 To xColHeaders.Count - 1

            wsheet.Cells(xStartRow + 1, xStartCol + i).Value = xColHeaders(i)
            wsheet.Cells(xStartRow + 1, xStartCol + i).font.bold = True
        Next

        Dim rows As Integer = dv.Count()

        Dim xAmt As Decimal

        ' j is still 0 here, so the label goes on the same row as the values written below.
        wsheet.Cells(j + xStartRow + 3, fixedCol).value = "Total Calls"

        For j = 0 To dv.Count - 1

            wsheet.Cells(xStartRow + 3, fixedCol + j + 1).value = dv.Item(j).Item(2).ToString

        Next

    End Sub
    ''' <summary>
    ''' Calls ReleaseComObject until the wrapper's reference count reaches zero, and ignores any
    ''' exception. Setting o to Nothing only clears this ByVal copy, so callers that keep the object
    ''' in a field must clear that field themselves.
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
    ''' Checking the monthly box shows its group and unchecks CheckBox2, which raises that box's
    ''' handler and hides GroupBox2. The two modes are therefore mutually exclusive. sender.checked
    ''' is resolved at run time.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If sender.checked = True Then
            GroupBox1.Visible = True
            CheckBox2.Checked = False
            GroupBox2.Visible = False
        Else
            GroupBox1.Visible = False
        End If
    End Sub

    Private Sub CheckBox2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If sender.checked = True Then
            ' GroupBox2 is placed at x = 22 each time it is shown.
            GroupBox2.Left = 22
            GroupBox2.Visible = True
            CheckBox1.Checked = False
            GroupBox1.Visible = False
        Else
            GroupBox2.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Monthly flow. One DataSet collects every query under its own table name. The "Savings" sheet
    ''' gets claims per practice and two tariff tables side by side, then the "Coverage",
    ''' "Compliancy" and "Operational" sheets are each added and made current before being written.
    ''' conRpt serves claim and notes data, and conProv serves provider counts. Fill opens and
    ''' closes each connection itself.
    ''' </summary>
    Private Sub MakeMonthlyExport(ByVal xYear As String, ByVal xMonth As String)

        RichTextBox1.Text = RichTextBox1.Text & "Exporting data for " & cbMonth.SelectedItem & vbCrLf
        RichTextBox1.Refresh()
        Dim ds As DataSet
        Dim dv As DataView
        Dim str As String
        ' Occurances counts distinct claim ids per practice. HAVING keeps only groups for the
        ' chosen month and year with a null bErr, and the largest practices come first.
        str = "SELECT Practice," & _
                 "Count(Distinct [id]) as Occurances, Sum(tLineAmt) as ClaimAmt " & _
               "FROM [db_PriteBex_Prod].[Scheme12].[ClaimRawData] Group by Practice,MM, YY, bErr " & _
               "having MM = @MM And YY = @YY and bErr is Null Order by Occurances Desc"
        ds = New DataSet()

        Dim sqlConn As New SqlConnection(My.Settings.conRpt)

        Dim da As New SqlDataAdapter(str, sqlConn)
        da.SelectCommand.Parameters.AddWithValue("@MM", xMonth)
        da.SelectCommand.Parameters.AddWithValue("@YY", xYear)
        da.Fill(ds, "ClaimSummary")

        ' The total must be reset and summed before the MakeExcellTable calls with xNewSheet
        ' False, which divide by it. Practices with 4,000 and 6,000 give 10,000.
        xTotClaimAmt = 0
        For Each xClaimRow As DataRow In ds.Tables("ClaimSummary").Rows
            xTotClaimAmt = xTotClaimAmt + xClaimRow.Item("ClaimAmt")
        Next

        dv = ds.Tables("ClaimSummary").DefaultView

        Dim xHeaders As New ArrayList()
        Dim xHeading As String

        xHeaders.Add("Provider Number")
        xHeaders.Add("Number of claims")
        xHeading = "Total number of claims received during " & xMonth & " " & xYear

        ' ExportTo must run first: it creates wapp, wbook and the "Savings" sheet that the next
        ' two tables are written onto. Passing 1 writes the Practice and Occurances columns.
        ExportTo(1, 1, dv, xHeaders, xHeading, True, 1)

        RichTextBox1.Text = RichTextBox1.Text & "Creating Utilisation sheet and exporting All claims data" & vbCrLf
        'ValidtariffReport

        str = "SELECT [tTariffCode],[Claimed Amt] FROM [db_PriteBex_Prod].[Scheme12].[TariffSummary] " & _
            "Where [Network Tariff] = 'Y' and MM = @MM and YY = @YY order by tTariffCode"


        Dim da2 As New SqlDataAdapter(str, sqlConn)
        da2.SelectCommand.Parameters.AddWithValue("@MM", xMonth)
        da2.SelectCommand.Parameters.AddWithValue("@YY", xYear)
        da2.Fill(ds, "ValidTariffs")

        dv = ds.Tables("ValidTariffs").DefaultView

        xHeaders.Clear()
       
        xHeaders.Add("Tariff Code")
        xHeaders.Add("Claimed Amount")

        xHeading = "Network allowed Tariff Codes during " & xMonth & " " & xYear

        ' Columns 4 and 7 place the two tariff tables in D to E and G to H, beside ExportTo's
        ' columns A and B. With xNewSheet False, each also gets a Compliancy row against
        ' xTotClaimAmt.
        MakeExcellTable(1, 4, dv, xHeaders, xHeading, False)

        RichTextBox1.Text = RichTextBox1.Text & "Exporting allowed tariffs" & vbCrLf
        'Invalid Tariff Report

        str = "SELECT [tTariffCode],[Claimed Amt] FROM [db_PriteBex_Prod].[Scheme12].[TariffSummary] " & _
        "Where [Network Tariff] = 'N' and MM = @MM and YY = @YY order by tTariffCode"


        Dim da3 As New SqlDataAdapter(str, sqlConn)
        da3.SelectCommand.Parameters.AddWithValue("@MM", xMonth)
        da3.SelectCommand.Parameters.AddWithValue("@YY", xYear)
        da3.Fill(ds, "InValidTariffs")

        dv = ds.Tables("InValidTariffs").DefaultView

        xHeaders.Clear()
        
        xHeaders.Add("Tariff Code")
        xHeaders.Add("Claimed Amount")

        xHeading = "Non-network Tariff Codes during " & xMonth & " " & xYear

        MakeExcellTable(1, 7, dv, xHeaders, xHeading, False)

        RichTextBox1.Text = RichTextBox1.Text & "Exporting non network tariffs" & vbCrLf
        ' Sheets.Add makes the new sheet active, and rereading ActiveSheet points wsheet at it
        ' before it is named and written.
        wsheet = wbook.Sheets.Add()
        wsheet = wbook.ActiveSheet()
        wsheet.Name = "Coverage"

        str = "SELECT [ProvinceName],[Expr1] FROM [db_iProvNet_Prod].[dbo].[DrperProvince]"
        Dim sqlConn2 As New SqlConnection(My.Settings.conProv)

        Dim da4 As New SqlDataAdapter(str, sqlConn2)
        ' These provider queries take no month or year parameters, so the Coverage sheet is the
        ' same for any month chosen.
        da4.Fill(ds, "PracticePerProvince")

        dv = ds.Tables("PracticePerProvince").DefaultView

        xHeaders.Clear()
    
        xHeaders.Add("Province")
        xHeaders.Add("Number of Providers")

        xHeading = ""

        ' xNewSheet True writes only the Total row. The two coverage tables go in B to C and E to
        ' F.
        MakeExcellTable(2, 2, dv, xHeaders, xHeading, True)

        RichTextBox1.Text = RichTextBox1.Text & "Creating coverage sheet and exporting iProvNet stats" & vbCrLf
        'providers per areas

        str = "SELECT [tPhAd4],[Expr1] FROM [db_iProvNet_Prod].[dbo].[DrperTown] order by Expr1 Desc"
        Dim da5 As New SqlDataAdapter(str, sqlConn2)
        da5.Fill(ds, "DrPerProvince")

        dv = ds.Tables("DrPerProvince").DefaultView

        xHeaders.Clear()
     
        xHeaders.Add("Area")
        xHeaders.Add("Number of Providers")

        xHeading = ""

        MakeExcellTable(2, 5, dv, xHeaders, xHeading, True)

        wsheet = wbook.Sheets.Add()
        wsheet = wbook.ActiveSheet()
        wsheet.Name = "Compliancy"

        'compliant report
        str = "SELECT [Practice], [MM],Sum([Claim Amt]) as ClaimAmt" & _
                " ,Sum([Occurances]) as Occurances " & _
                " ,Sum([Partial Rej Amount]) as Overcharge" & _
                " ,Sum([Tariff Error]) as [Tariff Error]" & _
                " ,Sum([Clinical Error]) as [Clinical Error]  ,Sum([NonNetwork Error]) as [Non Network]" & _
              " FROM [db_PriteBex_Prod].[Scheme12].[Claim Summary]" & _
              " Group by practice,mm, YY,[NonNetwork Error]" & _
              " Having(MM = @MM and YY = @YY) AND [NonNetwork Error] = 0" & _
              " Order by Practice"
        ' HAVING keeps only groups whose NonNetwork Error is 0, which is why that column is also
        ' in GROUP BY.
        Dim da6 As New SqlDataAdapter(str, sqlConn)
        da6.SelectCommand.Parameters.AddWithValue("@MM", xMonth)
        da6.SelectCommand.Parameters.AddWithValue("@YY", xYear)
        da6.Fill(ds, "Compliancy")

        dv = ds.Tables("Compliancy").DefaultView
        xHeaders.Clear()

        xHeaders.Add("Practice Number")
        xHeaders.Add("Amount Claimed")
        xHeaders.Add("Non-Network Claims")
        xHeaders.Add("Overcharged Amount")
        xHeaders.Add("Clinically Rejected")
        xHeaders.Add("Compliancy")

        xHeading = "Network Providers Claims - Excluded non-network providers claims during " & xMonth & " " & xYear

        ' MakeExcellTable2 reads these columns by position, so reordering the SELECT above changes
        ' what each output column shows.
        MakeExcellTable2(1, 1, dv, xHeaders, xHeading, True)

        RichTextBox1.Text = RichTextBox1.Text & "Creating the compliancy sheet and exporting data ..." & vbCrLf
        wsheet = wbook.Sheets.Add()
        wsheet = wbook.ActiveSheet()
        wsheet.Name = "Operational"

        ' Builds DD/MM/YY as text and converts it with style 103 (day first), so DATENAME returns
        ' the weekday. DD 3 and MM 2 are read as 3 February of that year.
        str = "SELECT " & _
        "DATENAME( dw, CONVERT( date, ( Cast([DD] as varchar) + '/' + Cast([MM] as varchar) + '/'+ Cast([YY] as varchar) ), 103 ) ) As MyDay, " & _
            "[DD],Count(id) as Calls FROM [db_PriteBex_Prod].[Scheme12].[NotesRawData] " & _
            "Group by YY,mm,dd Having MM = @MM and YY = @YY"

        Dim da7 As New SqlDataAdapter(str, sqlConn)
        da7.SelectCommand.Parameters.AddWithValue("@MM", xMonth)
        da7.SelectCommand.Parameters.AddWithValue("@YY", xYear)
        da7.Fill(ds, "NotesPerDay")

        dv = ds.Tables("NotesPerDay").DefaultView

        xHeaders.Clear()

        xHeaders.Add("Day")
        xHeaders.Add("Date")
        xHeaders.Add("Calls Received")

        xHeading = ""

        ' Three headers select the three-column branch, which writes MyDay, DD and Calls and
        ' totals Calls.
        MakeExcellTable(1, 1, dv, xHeaders, xHeading, True)
        RichTextBox1.Text = RichTextBox1.Text & "Creating the operational sheet and exporting notes data" & vbCrLf
        'calls per category

        str = "SELECT Category, Count(id) as NoOfCalls FROM [db_PriteBex_Prod].[Scheme12].[NotesRawData] " & _
            "Group by YY, mm,Category Having MM = @MM and YY = @YY"
        Dim da8 As New SqlDataAdapter(str, sqlConn)
        da8.SelectCommand.Parameters.AddWithValue("@MM", xMonth)
        da8.SelectCommand.Parameters.AddWithValue("@YY", xYear)
        da8.Fill(ds, "NotesPerCat")

        dv = ds.Tables("NotesPerCat").DefaultView

        xHeaders.Clear()

        xHeaders.Add("Category")
        xHeaders.Add("Number of Calls")

        xHeading = ""

        MakeExcellTable(1, 5, dv, xHeaders, xHeading, True)

        'NotesCount

        str = "Select MM, xCount, SUM(xCount) AS Expr1 FROM Scheme12.NotesCount " & _
                "GROUP BY YY,MM, xCount  Having MM = @MM and YY = @YY"

        Dim da9 As New SqlDataAdapter(str, sqlConn)
        da9.SelectCommand.Parameters.AddWithValue("@MM", xMonth)
        da9.SelectCommand.Parameters.AddWithValue("@YY", xYear)
        da9.Fill(ds, "NotesCount")
        dv = ds.Tables("NotesCount").DefaultView


        xHeaders.Clear()

        xHeaders.Add("Number of Repeats")

        ' After the label header, one header is added per NotesCount row from its xCount column.
        ' This matches MakeDynamicColumnTable writing each row's value one column to the right of
        ' the label.
        For Each rows As DataRow In ds.Tables("NotesCount").Rows
            xHeaders.Add(rows.Item(1))
        Next
        
        xHeading = ""

        MakeDynamicColumnTable(1, 8, dv, xHeaders, xHeading, True)
        RichTextBox1.Text = RichTextBox1.Text & "Done"

        ' Making Excel visible hands the workbook to the user. Releasing the reference then drops
        ' this process's hold on it without closing Excel.
        wapp.Visible = True

        ReleaseObject(wapp)

        GC.Collect()

    End Sub

    ''' <summary>
    ''' Quarterly flow: a single query summed per option group for the chosen quarter and year,
    ''' written with ExportTo. The last column index passed is Columns.Count - 1, which is 9 for the
    ''' ten selected columns, so all of them fill A to J with a SUM under column B.
    ''' </summary>
    Private Sub MakeQuarterlyExport(ByVal xYear As String, ByVal xQtr As String)

        RichTextBox1.Text = RichTextBox1.Text & "Exporting Savings Data for Quarter " & cbQtr.SelectedItem & vbCrLf
        RichTextBox1.Refresh()
        Dim ds As DataSet
        Dim dv As DataView

        Dim str As String
        str = "SELECT tOptionGroup, Sum(NoOfClaimDetail) as NoOfClaimDetail, " & _
            "Sum(NoOfClaimHeaders) as NoOfClaimHeaders, Sum(Ret_AmtClaimed) as Ret_AmtClaimed, " & _
            "Sum(Ret_AmtMemberBenefit) as Ret_AmtMemberBenefit, " & _
            "Sum(Ret_AmtMemberSavings) as Ret_AmtMemberSavings, Sum(Ret_AmtMemberLiability) as Ret_AmtMemberLiability, " & _
            "Sum(Ret_AmtHealthSaver) as Ret_AmtHealthSaver, Sum(Rejections_FenritroClaimedAmt) as Rejections_FenritroClaimedAmt, " & _
            "Sum(Rejections_RetAcceptedAmt) as Rejections_RetAcceptedAmt " & _
            "FROM [db_PriteBex_Prod].[WH].[SavingsReport] " & _
            "Group by YY,Qtr,tOptionGroup having Qtr = @Qtr And YY = @YY "

        ds = New DataSet()

        Dim sqlConn As New SqlConnection(My.Settings.conRpt)

        Dim da As New SqlDataAdapter(str, sqlConn)
        da.SelectCommand.Parameters.AddWithValue("@Qtr", xQtr)
        da.SelectCommand.Parameters.AddWithValue("@YY", xYear)
        da.Fill(ds, "SavingsRep")

        dv = ds.Tables("SavingsRep").DefaultView

        Dim xHeaders As New ArrayList()
        Dim xHeading As String

        xHeaders.Add("Option Name")
        xHeaders.Add("Number of claims lines")
        xHeaders.Add("Number of claims")
        xHeaders.Add("Claimed Amount")
        xHeaders.Add("Paid from Scheme")
        xHeaders.Add("Paid from Member savings")
        xHeaders.Add("Not paid")
        xHeaders.Add("Paid from HealthSaver")
        xHeaders.Add("Fenritro savings")
        xHeaders.Add("Paid despite being rejected")
        xHeading = "Savings Report for Quarter" & cbQtr.SelectedItem & " " & cbYear.SelectedItem
        ExportTo(1, 1, dv, xHeaders, xHeading, True, ds.Tables("SavingsRep").Columns.Count - 1)

        RichTextBox1.Text = RichTextBox1.Text & "Done"

        wapp.Visible = True

        ReleaseObject(wapp)

        GC.Collect()

    End Sub

    ''' <summary>
    ''' Button1 is enabled only when both a month and a year are selected. Len of an unselected item
    ''' (Nothing) is 0, which disables it.
    ''' </summary>
    Private Sub cbYear0_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles cbYear0.Validating
        If Len(cbMonth.SelectedItem) > 0 And Len(cbYear0.SelectedItem) > 0 Then
            Button1.Enabled = True
        Else
            Button1.Enabled = False
        End If
    End Sub


    Private Sub cbMonth_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles cbMonth.SelectionChangeCommitted
        ' Moves focus to the control after Button1 in tab order, wrapping if needed. Leaving the
        ' combo box raises its Validating handler, which updates Button1.Enabled.
        SelectNextControl(Button1, True, False, True, True)
    End Sub

    Private Sub cbMonth_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles cbMonth.Validating
        If Len(cbMonth.SelectedItem) > 0 And Len(cbYear0.SelectedItem) > 0 Then
            Button1.Enabled = True
        Else
            Button1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Quarterly counterpart: Button1 needs both a quarter and a year selected.
    ''' </summary>
    Private Sub cbYear_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles cbYear.Validating
        If Len(cbQtr.SelectedItem) > 0 And Len(cbYear.SelectedItem) > 0 Then
            Button1.Enabled = True
        Else
            Button1.Enabled = False
        End If
    End Sub

    Private Sub cbQtr_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles cbQtr.SelectionChangeCommitted
        SelectNextControl(Button1, True, False, True, True)
    End Sub

    Private Sub cbQtr_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles cbQtr.Validating
        If Len(cbQtr.SelectedItem) > 0 And Len(cbYear.SelectedItem) > 0 Then
            Button1.Enabled = True
        Else
            Button1.Enabled = False
        End If
    End Sub
End Class
