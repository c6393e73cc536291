''' <summary>Jobs 9-15, 21 and 22: the report windows of the savings, claim and specific reports.</summary>
<TestFixture>
Public Class ClaimReportTests

    ''' <summary>
    ''' Closes every report viewer still open after a test, so windows and their data from one test
    ''' cannot be picked up by the next.
    ''' </summary>
    <TearDown>
    Public Sub CloseReports()
        ' ToList takes a copy first, because each Close removes the form from
        ' Application.OpenForms while the loop would still be walking it.
        For Each f As rptViewerWin In Application.OpenForms.OfType(Of rptViewerWin)().ToList()
            f.Close()
        Next
    End Sub

    ''' <summary>Opens the window from the menu, fills the filter as a user would and clicks Button1.</summary>
    Private Function Run(item As ToolStripMenuItem, fill As Action(Of rptViewerWin)) As rptViewerWin
        Dim win = Open(Of rptViewerWin)(item)
        ' The filter is filled after the window has opened, so the test's own values replace any
        ' the window set while loading.
        fill(win)
        win.Button1.PerformClick()
        ' DoEvents lets the messages queued by the click run before the caller reads the report
        ' rows.
        Application.DoEvents()
        Return win
    End Function

    ''' <summary>Two schemes whose codes differ from their names; the scheme list is read when a window opens.</summary>
    Private Sub TwoSchemes()
        Db.Clear("db_priteBex_Prod", "tblSchemeTable")
        ' Each test that calls this chooses S1 and expects only Alpha Med rows, so a report that
        ' ignored the choice would also show the Beta Health rows inserted beside them.
        Db.Exec("db_priteBex_Prod", "INSERT INTO tblSchemeTable (id, tSchemeCode, tSchemeName) VALUES (1, 'S1', 'Alpha Med'), (2, 'S2', 'Beta Health')")
    End Sub

    Private Sub SchemeAndYear(win As rptViewerWin, year As String)
        ' SelectedValue chooses by the code S1, while some report tables below hold the scheme
        ' name and others the code, so each report must turn the code into what its table holds.
        win.ComboBox1.SelectedValue = "S1"
        win.TextBox1.Text = year
    End Sub

    <Test>
    Public Sub ManagedSavingsShowTheChosenSchemeAndYear()
        TwoSchemes()
        Db.Clear("db_priteBex_Prod", "stats_SavingsRepData")
        Dim sql = "INSERT INTO stats_SavingsRepData (SchemeID, tSchemeName, ClaimYear, Quarter, clmd_Total) VALUES (@p0, @p1, @p2, @p3, 10)"
        Db.Exec("db_priteBex_Prod", sql, 1, "Alpha Med", 2012, "Q2")
        Db.Exec("db_priteBex_Prod", sql, 1, "Alpha Med", 2011, "Q3")
        Db.Exec("db_priteBex_Prod", sql, 2, "Beta Health", 2012, "Q4")
        Db.Exec("db_priteBex_Prod", sql, 1, "Alpha Med", 2012, "Q1")
        ' Of the four rows only Alpha Med 2012 Q2 and Q1 qualify: the 2011 Q3 row fails the year
        ' and the Beta Health row fails the scheme; AreEquivalent leaves their order unchecked.
        Dim win = Run(MainWindow().tsMain_Savings, Sub(w) SchemeAndYear(w, "2012"))
        Dim grid = ReportRows(win.ReportViewer1, "dsRpt")
        CollectionAssert.AreEquivalent({"Q1", "Q2"}, Column(grid, "Quarter"))
        CollectionAssert.AreEqual({"Alpha Med", "Alpha Med"}, Column(grid, "tSchemeName"))
    End Sub

    <Test>
    Public Sub ShadowedSavingsShowTheChosenSchemeAndYear()
        TwoSchemes()
        Db.Clear("db_priteBex_Prod", "GenStats_SavingsRepData")
        Dim sql = "INSERT INTO GenStats_SavingsRepData (SchemeID, tSchemeName, ClaimYear, Quarter, BenefitAmt) VALUES (@p0, @p1, @p2, @p3, 5)"
        Db.Exec("db_priteBex_Prod", sql, 1, "Alpha Med", 2012, "Q3")
        Db.Exec("db_priteBex_Prod", sql, 1, "Alpha Med", 2013, "Q1")
        Db.Exec("db_priteBex_Prod", sql, 2, "Beta Health", 2012, "Q2")
        ' Only Alpha Med 2012 Q3 qualifies here; the 2013 row fails the year and the Beta Health
        ' row the scheme.
        Dim win = Run(MainWindow().tsGen_Savings, Sub(w) SchemeAndYear(w, "2012"))
        Dim grid = ReportRows(win.ReportViewer1, "dsRpt")
        CollectionAssert.AreEqual({"Q3"}, Column(grid, "Quarter"))
        CollectionAssert.AreEqual({"Alpha Med"}, Column(grid, "tSchemeName"))
    End Sub

    <Test>
    Public Sub BatchDetailListsTheBatchLinesByClaimAndLine()
        Db.Clear("db_priteBex_Prod", "lstErrors")
        Dim sql = "INSERT INTO lstErrors (tBatchNo, tClaimNo, nLineNo, tErrCode, HeaderID, DetailsID) VALUES (@p0, @p1, @p2, @p3, 1, @p2)"
        Db.Exec("db_priteBex_Prod", sql, "B100", "C2", 1, "105")
        Db.Exec("db_priteBex_Prod", sql, "B100", "C1", 2, "210")
        Db.Exec("db_priteBex_Prod", sql, "B200", "C0", 1, "105")
        ' A NULL error code still yields a row; it comes back blank, and the Trim below removes
        ' any padding around the codes.
        Db.Exec("db_priteBex_Prod", sql, "B100", "C1", 1, Nothing)
        ' B200's row has the same error code as a B100 row, so only the batch filter keeps it out.
        Dim win = Run(MainWindow().tsBatchDetail, Sub(w) w.tb_BatchNo.Text = "B100")
        Dim grid = ReportRows(win.ReportViewer1, "dsRpt")
        CollectionAssert.AreEqual({"C1", "C1", "C2"}, Column(grid, "tClaimNo"))
        CollectionAssert.AreEqual({"1", "2", "1"}, Column(grid, "nLineNo"))
        CollectionAssert.AreEqual({"", "210", "105"}, Column(grid, "tErrCode").Select(Function(c) Trim(c)))
    End Sub

    <Test>
    Public Sub ManagedClaimsPerMonthShowTheSchemeCodeAndYearByMonth()
        TwoSchemes()
        Db.Clear("db_priteBex_Prod", "Stats_ClaimsPerMonth")
        Dim sql = "INSERT INTO Stats_ClaimsPerMonth (tSchemeCode, ClaimYear, ClaimMonth, NoOfClaims) VALUES (@p0, @p1, @p2, @p3)"
        Db.Exec("db_priteBex_Prod", sql, "S1", 2012, 3, 30)
        Db.Exec("db_priteBex_Prod", sql, "S1", 2012, 1, 10)
        ' The 99 and 98 counts mark the rows the year and scheme filters must drop; the rest go in
        ' as months 3, 1, 2 and must come out 1, 2, 3 with counts 10, 20, 30.
        Db.Exec("db_priteBex_Prod", sql, "S1", 2011, 2, 99)
        Db.Exec("db_priteBex_Prod", sql, "S2", 2012, 2, 98)
        Db.Exec("db_priteBex_Prod", sql, "S1", 2012, 2, 20)
        Dim win = Run(MainWindow().ts_ClaimsPerMonth, Sub(w) SchemeAndYear(w, "2012"))
        Dim grid = ReportRows(win.ReportViewer1, "dsRpt")
        CollectionAssert.AreEqual({"1", "2", "3"}, Column(grid, "ClaimMonth"))
        CollectionAssert.AreEqual({"10", "20", "30"}, Column(grid, "NoOfClaims"))
    End Sub

    <Test>
    Public Sub ShadowedClaimsPerMonthShowTheSchemeCodeAndYearByMonth()
        TwoSchemes()
        Db.Clear("db_priteBex_Prod", "GenStats_ClaimsPerMonth")
        Dim sql = "INSERT INTO GenStats_ClaimsPerMonth (tSchemeCode, ClaimYear, ClaimMonth, NoOfClaims) VALUES (@p0, @p1, @p2, @p3)"
        Db.Exec("db_priteBex_Prod", sql, "S1", 2012, 12, 7)
        Db.Exec("db_priteBex_Prod", sql, "S2", 2012, 5, 98)
        Db.Exec("db_priteBex_Prod", sql, "S1", 2013, 6, 99)
        Db.Exec("db_priteBex_Prod", sql, "S1", 2012, 4, 3)
        Dim win = Run(MainWindow().tsGen_ClaimsperMonth, Sub(w) SchemeAndYear(w, "2012"))
        Dim grid = ReportRows(win.ReportViewer1, "dsRpt")
        ' Month 4 before 12 shows the sort is numeric: as text, "12" would come before "4".
        CollectionAssert.AreEqual({"4", "12"}, Column(grid, "ClaimMonth"))
        CollectionAssert.AreEqual({"3", "7"}, Column(grid, "NoOfClaims"))
    End Sub

    <Test>
    Public Sub TariffSummaryShowsTheSchemeNameAndYearByTariffCode()
        TwoSchemes()
        Db.Clear("db_priteBex_Prod", "GenStats_ValuePerTariff")
        Dim sql = "INSERT INTO GenStats_ValuePerTariff (tSchemeName, ClaimYear, tTariffCode, ValueClaimed) VALUES (@p0, @p1, @p2, 1)"
        Db.Exec("db_priteBex_Prod", sql, "Alpha Med", 2012, "0190")
        ' Only Alpha Med's 2012 codes 0190 and 0110 qualify, and they must come back as 0110 then
        ' 0190.
        Db.Exec("db_priteBex_Prod", sql, "Alpha Med", 2011, "0120")
        Db.Exec("db_priteBex_Prod", sql, "Beta Health", 2012, "0130")
        Db.Exec("db_priteBex_Prod", sql, "Alpha Med", 2012, "0110")
        Dim win = Run(MainWindow().ClaimSummaryPerTariffCodeToolStripMenuItem, Sub(w) SchemeAndYear(w, "2012"))
        CollectionAssert.AreEqual({"0110", "0190"}, Column(ReportRows(win.ReportViewer1, "dsRpt"), "tTariffCode"))
    End Sub

    <Test>
    Public Sub EdiErrorsShowTheBatchHeadersWithTheirDetailLines()
        ' These tables sit in the PriteBexEDI database rather than db_priteBex_Prod.
        Db.Clear("PriteBexEDI", "lstErrorsHeader", "lstErrorDetails")
        Dim head = "INSERT INTO lstErrorsHeader (id, txtBatchNo, txtClaimNo, txtErrDesc) VALUES (@p0, @p1, @p2, 'bad member')"
        Db.Exec("PriteBexEDI", head, 1, "E1", "K1")
        Db.Exec("PriteBexEDI", head, 2, "E2", "K9")
        Db.Exec("PriteBexEDI", head, 3, "E1", "K2")
        ' FK_EDIClaimInputID repeats the id through @p0, and each detail row carries the batch and
        ' claim of one header.
        Dim line = "INSERT INTO lstErrorDetails (id, FK_EDIClaimInputID, txtBatchNo, txtClaimNo, tTariffCode) VALUES (@p0, @p0, @p1, @p2, @p3)"
        Db.Exec("PriteBexEDI", line, 10, "E1", "K1", "0190")
        Db.Exec("PriteBexEDI", line, 11, "E2", "K9", "0999")
        Db.Exec("PriteBexEDI", line, 12, "E1", "K2", "0110")
        Dim win = Run(MainWindow().tsErrorDetail, Sub(w) w.tb_BatchNo.Text = "E1")
        ' The headers and the detail lines arrive in two separate data sources of one report,
        ' dsEDI and ds2EDI, and both must keep only batch E1.
        CollectionAssert.AreEquivalent({"K1", "K2"}, Column(ReportRows(win.ReportViewer1, "dsEDI"), "txtClaimNo"))
        CollectionAssert.AreEquivalent({"0190", "0110"}, Column(ReportRows(win.ReportViewer1, "ds2EDI"), "tTariffCode"))
    End Sub

    <Test>
    Public Sub PractitionersListShowsThePracticesOfTheLetterByName()
        Db.Clear("db_priteBex_Prod", "lstHCPAddress")
        Dim sql = "INSERT INTO lstHCPAddress (FirstLetter, nPracNo, NameOfPractice) VALUES (@p0, @p1, @p2)"
        Db.Exec("db_priteBex_Prod", sql, "B", "0100", "Bravo Clinic")
        Db.Exec("db_priteBex_Prod", sql, "C", "0200", "Charlie Rooms")
        Db.Exec("db_priteBex_Prod", sql, "B", "0300", "Baker Practice")
        ' Letter B takes Bravo Clinic and Baker Practice and leaves Charlie Rooms out; the
        ' expected list puts Baker first, so the report sorts by practice name.
        Dim win = Run(MainWindow().ts_ListDoctors, Sub(w) w.ComboBox2.SelectedItem = "B")
        CollectionAssert.AreEqual({"Baker Practice", "Bravo Clinic"}, Column(ReportRows(win.ReportViewer1, "dsRpt"), "NameOfPractice"))
    End Sub

    ''' <summary>The window opens on today, so the user who wants today's report only clicks.</summary>
    <Test>
    Public Sub SlaReportShowsTodaysClosedFilesOlderFilesCreatedTodayAndOpenFiles()
        Db.Clear("db_priteBex_Prod", "lstDateFileCreated")
        Dim sql = "INSERT INTO lstDateFileCreated (tBatchNo, dBatchReceive, DateFileCreated, tStatus) VALUES (@p0, @p1, @p2, @p3)"
        Dim today = Date.Today
        ' T1 and T2 were both received and created today, but only T1 is Closed, so only it counts
        ' as closed today.
        Db.Exec("db_priteBex_Prod", sql, "T1", today, today, "Closed")
        Db.Exec("db_priteBex_Prod", sql, "T2", today, today, "Posted")
        Db.Exec("db_priteBex_Prod", sql, "Y1", today.AddDays(-1), today, "Posted")
        Db.Exec("db_priteBex_Prod", sql, "Y2", today.AddDays(-3), today.AddDays(-3), "Posted")
        Db.Exec("db_priteBex_Prod", sql, "Y3", today.AddDays(-1), today.AddDays(-1), "Closed")
        ' The callback asserts instead of filling, because the picker must already show today for
        ' a plain click to give today's report.
        Dim win = Run(MainWindow().SLAReportToolStripMenuItem, Sub(w) Assert.AreEqual(today, w.DateTimePicker1.Value))
        CollectionAssert.AreEqual({"T1"}, Column(ReportRows(win.ReportViewer1, "dsRpt"), "tBatchNo"))
        ' Y1 was received yesterday but its file was created today, so it alone fills the second
        ' data source; Y2 and Y3 were created on their own receive dates.
        CollectionAssert.AreEqual({"Y1"}, Column(ReportRows(win.ReportViewer1, "dsRpt1"), "tBatchNo"))
        ' The third data source takes the Posted files received before today, Y1 and Y2; T2 is
        ' Posted but received today and Y3 is Closed.
        CollectionAssert.AreEquivalent({"Y1", "Y2"}, Column(ReportRows(win.ReportViewer1, "dsRpt2"), "tBatchNo"))
    End Sub

    ''' <summary>
    ''' A year that is not a number fails in CInt (savings) or in the Int parameter the tariff
    ''' summary hands it to as text; either way the program's Catch shows its message.
    ''' </summary>
    <Test>
    Public Sub NonNumericYearShowsTheReportCouldNotBeLoaded()
        TwoSchemes()
        ' Both reports run in one test, and item.Text names the one whose assertion fails.
        For Each item In {MainWindow().tsMain_Savings, MainWindow().ClaimSummaryPerTariffCodeToolStripMenuItem}
            Dim win = Open(Of rptViewerWin)(item)
            SchemeAndYear(win, "20x2")
            ' The click is made inside Answering, and exactly one message is expected from it per
            ' report, beginning with the load failure text.
            Dim texts = Answering(Sub() win.Button1.PerformClick())
            Assert.AreEqual(1, texts.Count, item.Text)
            StringAssert.StartsWith("The Report could not be loaded.", texts(0))
        Next
    End Sub

    ''' <summary>
    ''' Nothing chosen (no letter picked; no scheme in the list) goes to the query as NULL and
    ''' gives an empty report, not an error.
    ''' </summary>
    <Test>
    Public Sub NothingChosenGivesAnEmptyReport()
        ' Emptying tblSchemeTable before any window opens leaves the scheme list empty, since the
        ' list is read when the window opens.
        Db.Clear("db_priteBex_Prod", "tblSchemeTable", "lstHCPAddress", "Stats_ClaimsPerMonth")
        Db.Exec("db_priteBex_Prod", "INSERT INTO lstHCPAddress (FirstLetter, NameOfPractice) VALUES ('A', 'Alpha Rooms')")
        ' A practice under A and an S1 claim row for 2012 exist, so an empty report shows the NULL
        ' filter matched nothing, not that the tables were empty.
        Db.Exec("db_priteBex_Prod", "INSERT INTO Stats_ClaimsPerMonth (tSchemeCode, ClaimYear, ClaimMonth) VALUES ('S1', 2012, 1)")
        For Each item In {MainWindow().ts_ListDoctors, MainWindow().ts_ClaimsPerMonth}
            Dim win = Open(Of rptViewerWin)(item)
            ' The year is valid here, so the only missing input is the scheme or letter choice.
            win.TextBox1.Text = "2012"
            Assert.IsEmpty(Answering(Sub() win.Button1.PerformClick()), item.Text)
            ' No message and zero rows together tell an empty report apart from one that failed.
            Assert.AreEqual(0, ReportRows(win.ReportViewer1, "dsRpt").Rows.Count, item.Text)
        Next
    End Sub
End Class
