Imports System.IO

''' <summary>Jobs 16-20: the Scheme 12 and Scheme 10 Excel exports and Errors Corrected by practice.</summary>
<TestFixture>
Public Class ExportTests
    ''' <summary>
    ''' Report database holding every Scheme12, warehouse and claim table used here; only
    ''' DrperProvince and DrperTown live in db_iProvNet_Prod.
    ''' </summary>
    Private Const Rpt As String = "db_priteBex_Prod"

    ''' <summary>Picks two combo items as a user does; leaving the second box enables the export button.</summary>
    Private Sub Choose(first As ComboBox, firstItem As String, second As ComboBox, secondItem As String)
        ' Each box gets focus before its item is set, so focus changes raise the same Enter and
        ' Leave events a user's choice would.
        first.Focus() : first.SelectedItem = firstItem
        second.Focus() : second.SelectedItem = secondItem
        ' Focusing the first box again is what makes the second box lose focus; without it the
        ' export button stays disabled and Export's first assertion fails.
        first.Focus()
        ' DoEvents lets any messages queued by the focus changes run before the caller goes on.
        Application.DoEvents()
    End Sub

    ''' <summary>Clicks the export button and reads back the workbook the Excel stand-in wrote (Nothing if none).</summary>
    Private Function Export(button As Button, Optional ByRef messages As List(Of String) = Nothing) As Dictionary(Of String, Dictionary(Of String, String))
        Assert.IsTrue(button.Enabled, "the export button stays disabled")
        ' A new GUID folder per call means no workbook from an earlier export or test can be read
        ' back by mistake.
        Dim dir As String = Path.Combine(Path.GetTempPath(), "tests-exports", Guid.NewGuid().ToString("N"))
        ' The folder is set before the click so the export sees it; the variable stays set
        ' afterwards, and each later call replaces it.
        Environment.SetEnvironmentVariable("EXCEL_STANDIN_DIR", dir)
        messages = Answering(Sub() button.PerformClick())
        ' With no workbook written the folder may never have been created, so an empty array is
        ' used and the function returns Nothing.
        Dim files() As String = If(Directory.Exists(dir), Directory.GetFiles(dir), {})
        ' More than one file would make files(0) an arbitrary pick, so the check stops the test
        ' there.
        Assert.LessOrEqual(files.Length, 1)
        Return If(files.Length = 0, Nothing, ReadBook(files(0)))
    End Function

    Private Sub ClearScheme12()
        ' Claim Summary needs brackets because its name has a space; the Scheme10 monthly export
        ' reads these same Scheme12 tables, so its test clears them too.
        Db.Clear(Rpt, "Scheme12.ClaimRawData", "Scheme12.TariffSummary", "[Scheme12].[Claim Summary]", "Scheme12.NotesRawData", "Scheme12.NotesCount")
        Db.Clear("db_iProvNet_Prod", "DrperProvince", "DrperTown")
    End Sub

    <Test>
    Public Sub Scheme12MonthlyExport()
        ClearScheme12()
        ' April's claim, tariff and note, and p003's claim with bErr set, are left out.
        Db.Exec(Rpt, "INSERT INTO Scheme12.ClaimRawData VALUES (1,'p001',100,3,2014,1,NULL),(2,'p001',200,3,2014,1,NULL),(3,'p002',300,3,2014,1,NULL),(4,'p002',400,4,2014,2,NULL),(5,'p003',50,3,2014,1,1)")
        Db.Exec(Rpt, "INSERT INTO Scheme12.TariffSummary VALUES ('0101',120,'Y',3,2014,1),('0190',60,'Y',3,2014,1),('0101',999,'Y',4,2014,2),('8101',30,'N',3,2014,1)")
        Db.Exec(Rpt, "INSERT INTO [Scheme12].[Claim Summary] VALUES ('p001',3,2014,1,1000,4,50,30,70,0),('p002',3,2014,1,0,1,0,0,0,0),('p009',3,2014,1,800,2,0,0,0,800)")
        Db.Exec(Rpt, "INSERT INTO Scheme12.NotesRawData VALUES (1,3,3,2014,1,'Claims'),(2,3,3,2014,1,'Claims'),(3,4,3,2014,1,'Benefits'),(4,3,4,2014,2,'Claims')")
        Db.Exec("db_iProvNet_Prod", "INSERT INTO DrperProvince VALUES ('gauteng',12)")
        Dim win = Open(Of LanneTia.Form1)(MainWindow().ts_Scheme12)
        ' CheckBox1 picks the monthly export with cbMonth and cbYear0; CheckBox2 in the quarterly
        ' tests pairs with cbQtr and cbYear.
        win.CheckBox1.Checked = True
        Choose(win.cbMonth, "March", win.cbYear0, "2014")
        Dim messages As List(Of String) = Nothing
        Dim book = Export(win.Button1, messages)
        win.Close()

        ' No message box may appear during a successful export.
        CollectionAssert.IsEmpty(messages)
        ' Key order is checked, so the sheets must appear as Operational, Compliancy, Coverage and
        ' Utilisation ahead of Sheet2 and Sheet3.
        CollectionAssert.AreEqual({"Operational", "Compliancy", "Coverage", "Utilisation", "Sheet2", "Sheet3"}, book.Keys)
        Dim u = book("Utilisation")
        Assert.AreEqual("Total number of claims received during March 2014", u("A1"))
        ' March leaves p001's two claims and p002's one, p003's flagged claim aside, so the counts
        ' are 2, 1 and a total of 3; practice numbers are written in capitals.
        CollectionAssert.AreEqual({"P001", "2", "P002", "1", "3"}, {u("A3"), u("B3"), u("A4"), u("B4"), u("B5")})
        ' Network tariffs 120 + 60 over the month's 600 claimed; non-network 30 / 600.
        Assert.AreEqual({"Total", 180, 0.3}, {u("D6"), Val(u("E6")), Val(u("E7"))})
        ' Non-network tariff 8101 gives 30, and 30 over the same 600 claimed is 0.05.
        Assert.AreEqual({30, 0.05}, {Val(u("H5")), Val(u("H6"))})
        ' The province is written capitalised, 'gauteng' becoming Gauteng, with its count 12
        ' beside it.
        Assert.AreEqual({"Gauteng", "12"}, {book("Coverage")("B5"), book("Coverage")("C5")})
        ' p009 has non-network errors and is left out; compliancy (1 - (50 + 30) / 1000) * 100, and N/A for p002's zero amount.
        Dim c = book("Compliancy")
        Assert.AreEqual("Network Providers Claims - Excluded non-network providers claims during March 2014", c("A1"))
        ' p001 gives (1 - 80 / 1000) * 100 = 92; the total row adds p001's 1000 and p002's 0 to
        ' 1000.
        Assert.AreEqual({"p001", 1000, 92, "p002", "N/A", "Total", 1000}, {c("A4"), Val(c("B4")), Val(c("F4")), c("A5"), c("F5"), c("A6"), Val(c("B6"))})
        ' Three of the four notes carry month 3 of 2014, whatever their category, so the
        ' Operational total is 3.
        Assert.AreEqual({"Total", 3}, {book("Operational")("A6"), Val(book("Operational")("C6"))})
    End Sub

    <Test>
    Public Sub Scheme12QuarterlyExport()
        ClearScheme12()
        ' In quarter 1 p001 has claims in March and February and p002 one in January; p002's April
        ' claim lies in quarter 2.
        Db.Exec(Rpt, "INSERT INTO Scheme12.ClaimRawData VALUES (1,'p001',100,3,2014,1,NULL),(2,'p001',200,2,2014,1,NULL),(3,'p002',300,1,2014,1,NULL),(4,'p002',400,4,2014,2,NULL)")
        Db.Exec(Rpt, "INSERT INTO Scheme12.TariffSummary VALUES ('0101',120,'Y',3,2014,1),('0101',80,'Y',2,2014,1),('0101',999,'Y',4,2014,2)")
        Db.Exec(Rpt, "INSERT INTO [Scheme12].[Claim Summary] VALUES ('p001',3,2014,1,1000,4,50,30,70,0),('p001',2,2014,1,500,2,0,0,0,0),('p001',4,2014,2,700,2,0,0,0,0)")
        Dim win = Open(Of LanneTia.Form1)(MainWindow().ts_Scheme12)
        win.CheckBox2.Checked = True
        Choose(win.cbQtr, "1", win.cbYear, "2014")
        Dim book = Export(win.Button1)
        win.Close()

        CollectionAssert.AreEqual({"Operational", "Compliancy", "Coverage", "Utilisation", "Sheet2", "Sheet3"}, book.Keys)
        Dim u = book("Utilisation")
        ' Claims are counted over the whole quarter: p001's two and p002's one make 3, though they
        ' fall in three different months.
        CollectionAssert.AreEqual({"P001", "2", "P002", "1", "3"}, {u("A3"), u("B3"), u("A4"), u("B4"), u("B5")})
        ' Tariff 0101 summed over February and March (April left out), over the quarter's 600 claimed.
        Assert.AreEqual({"0101", 200, 200, 0.3333}, {u("D4"), Val(u("E4")), Val(u("E5")), Val(u("E6"))})
        ' p001's March 1000 and February 500 add to 1500; April's 700 lies outside the quarter,
        ' and with one practice the Total row follows straight after at A5.
        Assert.AreEqual({"p001", 1500, "Total"}, {book("Compliancy")("A4"), Val(book("Compliancy")("B4")), book("Compliancy")("A5")})
    End Sub

    <Test>
    Public Sub Scheme12TariffCompliancyIsNotApplicableWithoutClaims()
        ClearScheme12()
        ' Only a tariff row exists, with no claims, so there is no amount claimed to divide by.
        Db.Exec(Rpt, "INSERT INTO Scheme12.TariffSummary VALUES ('0101',120,'Y',3,2014,1)")
        Dim win = Open(Of LanneTia.Form1)(MainWindow().ts_Scheme12)
        win.CheckBox1.Checked = True
        Choose(win.cbMonth, "March", win.cbYear0, "2014")
        Dim u = Export(win.Button1)("Utilisation")
        win.Close()
        ' The tariff still shows 120, but the compliancy share, which needs the amount claimed, is
        ' written as N/A.
        Assert.AreEqual({120, "Compliancy", "N/A"}, {Val(u("E5")), u("D6"), u("E6")})
    End Sub

    <Test>
    Public Sub Scheme10MonthlyExport()
        ClearScheme12()
        Db.Exec(Rpt, "INSERT INTO Scheme12.ClaimRawData VALUES (1,'p001',100,3,2014,1,NULL),(2,'p001',200,3,2014,1,NULL),(3,'p002',300,3,2014,1,NULL),(4,'p003',400,4,2014,2,NULL)")
        Db.Exec(Rpt, "INSERT INTO Scheme12.TariffSummary VALUES ('0101',120,'Y',3,2014,1)")
        Db.Exec(Rpt, "INSERT INTO [Scheme12].[Claim Summary] VALUES ('p001',3,2014,1,1000,4,50,30,70,0)")
        Db.Exec(Rpt, "INSERT INTO Scheme12.NotesRawData VALUES (1,3,3,2014,1,'Claims')")
        Db.Exec("db_iProvNet_Prod", "INSERT INTO DrperProvince VALUES ('gauteng',12)")
        ' This selector opens from its own menu item but reads the same Scheme12 tables filled
        ' above.
        Dim win = Open(Of LanneTia.Scheme10RepSelector)(MainWindow().Scheme10ExportToolStripMenuItem)
        win.CheckBox1.Checked = True
        Choose(win.cbMonth, "March", win.cbYear0, "2014")
        Dim messages As List(Of String) = Nothing
        Dim book = Export(win.Button1, messages)
        win.Close()

        ' The month's tables with rows are written beside each other; the empty ones are only logged.
        CollectionAssert.IsEmpty(messages)
        ' Unlike the Scheme12 book, this one keeps the name Sheet1 for the claims and tariffs.
        CollectionAssert.AreEqual({"Operational", "Compliancy", "Coverage", "Sheet1", "Sheet2", "Sheet3"}, book.Keys)
        Dim s = book("Sheet1")
        ' The heading gives the month as its number, 3, where the Scheme12 export writes March.
        Assert.AreEqual("Total number of claims received during 3 2014", s("A1"))
        ' P001's two claims of 100 and 200 and P002's one of 300 each total 300.
        Assert.AreEqual({"P001", "2", 300, "P002", "1", 300}, {s("A3"), s("B3"), Val(s("C3")), s("A4"), s("B4"), Val(s("C4"))})
        ' The total cell holds an Excel formula rather than a number, so only its start is
        ' checked.
        StringAssert.StartsWith("=Sum(", s("B6"))
        ' ContainsValue scans every cell of the sheet, so P003, whose only claim is in April,
        ' appears nowhere.
        Assert.IsFalse(s.ContainsValue("P003"))
        ' The tariff table sits beside the claims, starting in column D on the same rows.
        Assert.AreEqual({"0101", 120}, {s("D3"), Val(s("E3"))})
        Assert.AreEqual({"Gauteng", "12"}, {book("Coverage")("A3"), book("Coverage")("B3")})
        Assert.AreEqual({"P001", 1000}, {book("Compliancy")("A3"), Val(book("Compliancy")("C3"))})
        Assert.AreEqual({"3", "1", "Claims", "1"}, {book("Operational")("B3"), book("Operational")("C3"), book("Operational")("E3"), book("Operational")("F3")})
    End Sub

    Private Sub ClearWarehouse()
        ' Six WH tables feed the Scheme10 quarterly export; the test without data relies on all of
        ' them being empty.
        Db.Clear(Rpt, "WH.SavingsReport", "WH.PracticeTypeProvince", "WH.stats_Tariffs", "WH.LstError", "WH.stats_Practice", "WH.NotesRawData")
    End Sub

    <Test>
    Public Sub Scheme10QuarterlyExport()
        ClearWarehouse()
        ' The second-quarter rows are left out.
        Db.Exec(Rpt, "INSERT INTO WH.SavingsReport (YY, Qtr, MM, tSchemeName, tOptionGroup, Ret_AmtClaimed, NoOfClaimDetail, NoOfClaimHeaders, DentalType) VALUES " &
                "('2014','1','2','S10','Classic',1000,4,2,'D'),('2014','1','3','S10','Classic',500,2,1,'D'),('2014','2','4','S10','Classic',9000,9,9,'D')")
        Db.Exec(Rpt, "INSERT INTO WH.PracticeTypeProvince VALUES ('gauteng','GP',10,4,800,2014,1)")
        Db.Exec(Rpt, "INSERT INTO WH.stats_Tariffs VALUES ('consult','0190','Consultation',4,400,2014,1)")
        Db.Exec(Rpt, "INSERT INTO WH.LstError VALUES ('105','Duplicate',250,2014,1)")
        Db.Exec(Rpt, "INSERT INTO WH.stats_Practice VALUES ('p001','Dr A',3,5,50,200,20,2014,1)")
        ' Two notes fall in month 2 of quarter 1 and one in quarter 2, stored in lower case.
        Db.Exec(Rpt, "INSERT INTO WH.NotesRawData VALUES (1,5,2,2014,1,'claims'),(2,6,2,2014,1,'claims'),(3,1,4,2014,2,'claims')")
        Dim win = Open(Of LanneTia.Scheme10RepSelector)(MainWindow().Scheme10ExportToolStripMenuItem)
        win.CheckBox2.Checked = True
        Choose(win.cbQtr, "1", win.cbYear, "2014")
        Dim messages As List(Of String) = Nothing
        Dim book = Export(win.Button1, messages)
        win.Close()

        CollectionAssert.IsEmpty(messages)
        ' The quarterly export writes a different set of sheets from the monthly one, in this
        ' order, ahead of Sheet2 and Sheet3.
        CollectionAssert.AreEqual({"Call Centre", "Providers", "PayCodes", "Tariffs", "Demographics", "Savings", "Sheet2", "Sheet3"}, book.Keys)
        Dim s = book("Savings")
        ' The Classic row adds the two first-quarter months: 4 + 2 = 6 claim lines, 2 + 1 = 3
        ' headers and 1000 + 500 = 1500 claimed; the second-quarter 9000 is left out.
        Assert.AreEqual({"Classic", 6, 3, 1500}, {s("A3"), Val(s("B3")), Val(s("C3")), Val(s("D3"))})
        StringAssert.StartsWith("=Sum(", s("B5"))
        Assert.AreEqual({"Gauteng", "0190", 100, "105", 25}, {book("Demographics")("A3"), book("Tariffs")("B3"),
                        Val(book("Tariffs")("E3")), book("PayCodes")("A3"), Val(book("Providers")("G3"))})
        ' The two first-quarter notes give the 2s, written as Claims from the stored 'claims'.
        Assert.AreEqual({"Claims", "2", "2"}, {book("Call Centre")("A3"), book("Call Centre")("B3"), book("Call Centre")("C3")})
    End Sub

    <Test>
    Public Sub Scheme10QuarterWithoutDataWritesNoWorkbook()
        ClearWarehouse()
        Dim win = Open(Of LanneTia.Scheme10RepSelector)(MainWindow().Scheme10ExportToolStripMenuItem)
        win.CheckBox2.Checked = True
        ' Quarter 3 of 2014 has no row in any WH table.
        Choose(win.cbQtr, "3", win.cbYear, "2014")
        Assert.IsNull(Export(win.Button1))
        ' Splitting on the phrase gives one more part than it has occurrences, so the count of 6
        ' means six "No records found" entries in the log.
        Assert.AreEqual(6, win.RichTextBox1.Text.Split({"No records found"}, StringSplitOptions.None).Length - 1)
        win.Close()
    End Sub

    ''' <summary>One claim line of member M1 at practice P1, dependant 1, with its own header.</summary>
    Private Sub ClaimLine(id As Integer, scheme As Integer, servIn As Date, tariff As String, updated As Date, amount As Decimal, Optional errCode As String = Nothing)
        ' Header and detail share the id, so each line has its own header; the error row reuses
        ' the id for both its header and detail keys.
        Db.Exec(Rpt, "INSERT INTO tblClaimHeader (id, tMemberNo, tPracticeNo, FK_SchemeID) VALUES (@p0, 'M1', 'P1', @p1)", id, scheme)
        Db.Exec(Rpt, "INSERT INTO tblClaimDetail (id, FK_HeaderID, tDepNo, dServIn, tTariffCode, dUpdateDate, tLineAmt) VALUES (@p0, @p0, 1, @p1, @p2, @p3, @p4)", id, servIn, tariff, updated, amount)
        ' The error is logged at the same moment the line was updated.
        If errCode IsNot Nothing Then Db.Exec(Rpt, "INSERT INTO tblClaimErr (id, FK_ClaimHeaderID, FK_CLaimDetailID, tErrCode, dLogDate) VALUES (@p0, @p0, @p0, @p1, @p2)", id, errCode, updated)
    End Sub

    ''' <summary>Runs Errors Corrected by practice and reads the workbook it saves on the Desktop.</summary>
    Private Function ErrorsCorrected(ByRef messages As List(Of String)) As Dictionary(Of String, String)
        ' The export saves to the Desktop under a fixed name, so the file is deleted first to keep
        ' an older workbook from being read.
        Dim desktop As String = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
        ' CreateDirectory does nothing if the Desktop folder exists and creates it where it does
        ' not.
        Directory.CreateDirectory(desktop)
        Dim file As String = Path.Combine(desktop, "FenritroSavingsAdjustment.xls")
        If IO.File.Exists(file) Then IO.File.Delete(file)
        Dim main = MainWindow()
        ' The menu item's click runs the export with no window to fill, and Answering collects the
        ' messages it raises.
        messages = Answering(Sub() main.ErrorsCorrectedByPracticeToolStripMenuItem.PerformClick())
        Return ReadBook(file)("Sheet1")
    End Function

    Private Sub ClearClaims()
        Db.Clear(Rpt, "tblClaimErr", "tblClaimDetail", "tblClaimHeader", "tblSchemeTable")
        ' Schemes 7 and 8 share code 10 and name Scheme X and differ only in the last column,
        ' Classic or Plus, which the report shows as the option name.
        Db.Exec(Rpt, "INSERT INTO tblSchemeTable VALUES (7,'10','Scheme X','Classic'),(8,'10','Scheme X','Plus')")
    End Sub

    <Test>
    Public Sub ErrorsCorrectedByPracticeExport()
        ClearClaims()
        ClaimLine(1, 7, #3/3/2014#, "8101", #3/5/2014 10:00:00 AM#, 100, "105")
        ' The same member, practice, dependant, service date and tariff come back two days later
        ' without an error, so the 100 rejected on the 5th counts as corrected.
        ClaimLine(2, 7, #3/3/2014#, "8101", #3/7/2014 9:00:00 AM#, 100)
        Dim messages As List(Of String) = Nothing
        Dim s = ErrorsCorrected(messages)

        CollectionAssert.AreEqual({"Export done"}, messages)
        Assert.AreEqual("Determine Rejections corrected with late claim submissions", s("A1"))
        CollectionAssert.AreEqual({"Option Number", "Option Name", "Scheme Name", "Total Rejected", "Total Corrected"}, {s("A3"), s("B3"), s("C3"), s("D3"), s("E3")})
        Assert.AreEqual({"7", "Classic", "Scheme X", 100, 100}, {s("A4"), s("B4"), s("C4"), Val(s("D4")), Val(s("E4"))})
        ' Eleven cells are one title, five headings and five values, so no other row is written.
        Assert.AreEqual(11, s.Count)
    End Sub

    <Test>
    Public Sub ErrorsCorrectedCountsOnlyCorrectionsFromTheNextDayOn()
        ClearClaims()
        ' Corrected the next morning: counts. Corrected later the same day: does not.
        ClaimLine(1, 7, #3/3/2014#, "8101", #3/5/2014 10:00:00 PM#, 100, "105")
        ClaimLine(2, 7, #3/3/2014#, "8101", #3/6/2014 8:00:00 AM#, 100)
        ClaimLine(3, 7, #3/10/2014#, "8102", #3/12/2014 9:00:00 AM#, 40, "105")
        ClaimLine(4, 7, #3/10/2014#, "8102", #3/12/2014 5:00:00 PM#, 40)
        ' Other error codes are no rejection; scheme 8's rejection is never corrected.
        ClaimLine(5, 7, #3/11/2014#, "8103", #3/12/2014 9:00:00 AM#, 500, "104")
        ClaimLine(6, 8, #3/20/2014#, "8101", #3/21/2014 9:00:00 AM#, 30, "105")
        Dim s = ErrorsCorrected(Nothing)

        ' Rejected adds the two 105 lines, 100 + 40 = 140, and corrected only the 100 of the
        ' next-day resubmission.
        Assert.AreEqual({"7", 140, 100}, {s("A4"), Val(s("D4")), Val(s("E4"))})
        Assert.AreEqual({"8", "Plus", 30, 0}, {s("A5"), s("B5"), Val(s("D5")), Val(s("E5"))})
    End Sub

    <Test>
    Public Sub ErrorsCorrectedCountsACorrectionOfTwoAlikeRejectionsOnce()
        ClearClaims()
        ClaimLine(1, 7, #3/3/2014#, "8101", #3/5/2014 10:00:00 AM#, 100, "105")
        ClaimLine(2, 7, #3/3/2014#, "8101", #3/5/2014 11:00:00 AM#, 100, "105")
        ClaimLine(3, 7, #3/3/2014#, "8101", #3/7/2014 9:00:00 AM#, 100)
        Dim s = ErrorsCorrected(Nothing)

        ' Both 105 rejections count, 100 + 100 = 200, but the one resubmission corrects them once,
        ' giving 100.
        Assert.AreEqual({"7", 200, 100}, {s("A4"), Val(s("D4")), Val(s("E4"))})
    End Sub

    <Test>
    Public Sub ErrorsCorrectedWithoutRejectionsExportsOnlyTheHeadings()
        ClearClaims()
        ClaimLine(1, 7, #3/3/2014#, "8101", #3/5/2014 10:00:00 AM#, 100, "104")
        Dim messages As List(Of String) = Nothing
        Dim s = ErrorsCorrected(messages)

        ' The message appears even when no rejections exist.
        CollectionAssert.AreEqual({"Export done"}, messages)
        Assert.AreEqual("Option Number", s("A3"))
        ' With only a 104 error there is no rejection, so nothing is written below the headings in
        ' row 3.
        Assert.IsFalse(s.ContainsKey("A4"))
    End Sub
End Class
