Imports LanneTia

''' <summary>
''' Jobs 1-8: Top 10 Reports for managed schemes (tblClaim*) and shadowed schemes (tblGenClaim*),
''' each run from the main window's menu with the period March 2023.
''' </summary>
<TestFixture>
Public Class TopTenReportTests

    ''' <summary>
    ''' Every table below lives in the catalog the harness points conRpt at.
    ''' </summary>
    Private Const Rpt As String = "db_priteBex_Prod"

    ''' <summary>
    ''' The same claims in the managed (kind "") or shadowed (kind "Gen") tables. In March 2023 scheme 12 "Alpha Health" has P1 (member M1,
    ''' dependants 1 and 2, 100.00 + 200.00 all rejected) and P2 (member M2, 650.50 + 150.25
    ''' rejected); scheme 10 "Beta Care" has P3 (dependants 1-3, 9000.00, 4000.00 rejected).
    ''' P2's rejected 5000.00 of 28 Feb and P1's 70.00 of 1 Apr lie outside the period.
    ''' </summary>
    Private Shared Sub ClaimRows(kind As String)
        ' Kind "" gives tblClaimHeader and its siblings; "Gen" gives tblGenClaimHeader and so on.
        Dim header = "tbl" & kind & "ClaimHeader", detail = "tbl" & kind & "ClaimDetail", err = "tbl" & kind & "ClaimErr"
        ' The lookup tables are emptied along with the claim tables, so reports see only these
        ' rows.
        Db.Clear(Rpt, "tblSchemeTable", "lstDistinctHCPPractice", "stats_ListClaimswithError", header, detail, err)
        ' Scheme ids 1 and 2 are what headers store in FK_SchemeID, while the reports pick schemes
        ' by name.
        Db.Exec(Rpt, "INSERT INTO tblSchemeTable (id, tSchemeCode, tSchemeName) VALUES (1, '12', 'Alpha Health'), (2, '10', 'Beta Care')")
        ' Practice title, suburb and type are looked up by practice number; P3's type Dentist
        ' shows in the shadowed most-rejected report.
        Db.Exec(Rpt, "INSERT INTO lstDistinctHCPPractice (nPracNo, [Practice Title], Suburb, PracType) VALUES ('P1', 'Dr One', 'Hatfield', 'GP'), ('P2', 'Dr Two', 'Arcadia', 'GP'), ('P3', 'Dr Three', 'Brooklyn', 'Dentist')")
        ' header id, scheme id, practice, member, day; lines: line id, header id, dependant, amount, rejected
        Dim claims = {New Object() {1, 1, "P1", "M1", New Date(2023, 3, 1)}, New Object() {2, 1, "P2", "M2", New Date(2023, 3, 31)},
                      New Object() {3, 1, "P2", "M3", New Date(2023, 2, 28)}, New Object() {4, 2, "P3", "M4", New Date(2023, 3, 15)},
                      New Object() {5, 1, "P1", "M5", New Date(2023, 4, 1)}}
        ' Claim totals in March are P1 100 + 200 = 300.00, P2 650.50 + 150.25 = 800.75, and P3
        ' 4000 + 3000 + 2000 = 9000.00, of which 4000.00 is rejected.
        Dim lines = {New Object() {1, 1, 1, 100D, True}, New Object() {2, 1, 2, 200D, True}, New Object() {3, 2, 1, 650.5D, False},
                     New Object() {4, 2, 1, 150.25D, True}, New Object() {5, 3, 1, 5000D, True}, New Object() {6, 4, 1, 4000D, True},
                     New Object() {7, 4, 2, 3000D, False}, New Object() {8, 4, 3, 2000D, False}, New Object() {9, 5, 1, 70D, False}}
        ' Claim numbers are C plus the header id, C1 to C5.
        For Each c In claims
            Db.Exec(Rpt, "INSERT INTO " & header & " (id, FK_SchemeID, tPracticeNo, tMemberNo, dServIn, tClaimNo) VALUES (@p0, @p1, @p2, @p3, @p4, @p5)", c(0), c(1), c(2), c(3), c(4), "C" & c(0))
        Next
        For Each l In lines
            ' Header ids are 1-based positions in claims, so each line takes its header's service
            ' date.
            Dim c = claims(CInt(l(1)) - 1)
            Db.Exec(Rpt, "INSERT INTO " & detail & " (id, FK_HeaderID, tDepNo, dServIn, tLineAmt) VALUES (@p0, @p1, @p2, @p3, @p4)", l(0), l(1), l(2), c(4), l(3))
            ' Only rejected lines get an error row, whose id and detail key both reuse the line id
            ' through @p0.
            If CBool(l(4)) Then Db.Exec(Rpt, "INSERT INTO " & err & " (id, FK_ClaimHeaderID, FK_CLaimDetailID, tErrCode) VALUES (@p0, @p1, @p0, 'E1')", l(0), l(1))
        Next
    End Sub

    ''' <summary>
    ''' ClaimRows, the practices' addresses, and nine one-line claims X1-X9 of P1 in scheme 12 on
    ''' 10 March 2023 of 10.00 to 90.00, so that more than ten claims fall in the period.
    ''' </summary>
    Private Shared Sub HighestClaimRows(kind As String)
        ClaimRows(kind)
        ' tSurname for the highest-claims reports comes from these rows.
        Db.Clear(Rpt, "lstHCPAddress")
        Db.Exec(Rpt, "INSERT INTO lstHCPAddress (nPracNo, tTitle, tSurname) VALUES ('P1', 'Dr', 'One'), ('P2', 'Dr', 'Two'), ('P3', 'Prof', 'Three')")
        For i = 1 To 9
            ' Headers 101 to 109 carry claim numbers X1 to X9 and no error rows.
            Db.Exec(Rpt, "INSERT INTO tbl" & kind & "ClaimHeader (id, FK_SchemeID, tPracticeNo, tMemberNo, dServIn, tClaimNo) VALUES (@p0, 1, 'P1', 'M9', @p1, @p2)", 100 + i, New Date(2023, 3, 10), "X" & i)
            ' Each header gets one line with the same id, worth 10.00 times i, so X1 is 10.00 and
            ' X9 is 90.00.
            Db.Exec(Rpt, "INSERT INTO tbl" & kind & "ClaimDetail (id, FK_HeaderID, tDepNo, dServIn, tLineAmt) VALUES (@p0, @p0, 1, @p1, @p2)", 100 + i, New Date(2023, 3, 10), 10D * i)
        Next
    End Sub

    ''' <summary>
    ''' Opens a report from its menu item, picks the scheme by name (Nothing: leaves it), sets March
    ''' 2023, clicks Show Report (no message may come) and gives each row's fields joined by spaces.
    ''' </summary>
    Private Shared Function ShowReport(item As ToolStripMenuItem, scheme As String, dataSet As String, ParamArray fields() As String) As List(Of String)
        Dim win = Ui.Open(Of rptViewerWin)(item)
        Try
            ' FindStringExact gives -1 for an unknown name, which leaves no scheme selected.
            If scheme IsNot Nothing Then win.ComboBox1.SelectedIndex = win.ComboBox1.FindStringExact(scheme)
            ' March 2023 is inclusive: the 31 March claim counts, while the 28 February and 1
            ' April ones do not.
            win.DateTimePicker1.Value = New Date(2023, 3, 1)
            win.DateTimePicker2.Value = New Date(2023, 3, 31)
            ' Any message box raised by Show Report fails the test.
            Assert.IsEmpty(Ui.Answering(AddressOf win.Button1.PerformClick))
            ' ReportRows fails the test if the viewer shows an error instead of the grid.
            Dim grid = Ui.ReportRows(win.ReportViewer1, dataSet)
            Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) String.Join(" ", fields.Select(Function(f) CStr(r.Cells(f).Value)))).ToList()
        Finally
            ' The window is closed in Finally so a failed assertion does not leave it open.
            win.Close()
        End Try
    End Function

    <Test>
    Public Sub ManagedByAmountRanksTheSchemesPracticesByClaimedAmount()
        ClaimRows("")
        ' Beta Care's P3 is filtered out by the scheme, and P2's 800.75 ranks above P1's 300.00.
        Assert.AreEqual({"P2 Dr Two Alpha Health 800.75", "P1 Dr One Alpha Health 300.00"},
                        ShowReport(MainWindow().TS10_Amount, "Alpha Health", "dsRpt", "tPracticeNo", "PracticeTitle", "tSchemeName", "TotalAmount"))
    End Sub

    <Test>
    Public Sub ManagedByDependantsCountsDistinctDependantsPerPractice()
        ClaimRows("")
        ' P1 has dependants 1 and 2, while P2's two lines share dependant 1, so it counts once.
        Assert.AreEqual({"P1 Dr One 2", "P2 Dr Two 1"},
                        ShowReport(MainWindow().ts10_Dependants, "Alpha Health", "dsRpt", "PracticeNo", "PracticeName", "NoOfDependants"))
    End Sub

    <Test>
    Public Sub ManagedMostRejectedSumsOnlyRejectedLines()
        ClaimRows("")
        ' P2's unrejected 650.50 is left out, leaving 150.25, while both of P1's lines are
        ' rejected.
        Assert.AreEqual({"P1 Dr One 300.00", "P2 Dr Two 150.25"},
                        ShowReport(MainWindow().ts10_MostRejected, "Alpha Health", "dsRpt", "tPracticeNo", "PracticeTitle", "TotClaimamt"))
    End Sub

    <Test>
    Public Sub ManagedHighestClaimsListsTheTenHighestClaimsOfTheSchemeWithTheirLines()
        HighestClaimRows("")
        ' Alpha Health has eleven claims in March: C2, C1 and X1 to X9; the ten highest drop X1 at
        ' 10.00.
        Dim rows = ShowReport(MainWindow().ts10_HighestClaims, "Alpha Health", "dsRpt", "tClaimNo", "ClaimedAmount", "tLineAmt", "tSurname")
        ' Distinct keeps first appearance, so this checks claim order by amount, highest first.
        Assert.AreEqual({"C2", "C1", "X9", "X8", "X7", "X6", "X5", "X4", "X3", "X2"}, rows.Select(Function(r) r.Split(" "c)(0)).Distinct())
        CollectionAssert.IsSupersetOf(rows, {"C2 800.75 650.50 Two", "C2 800.75 150.25 Two", "C1 300.00 100.00 One", "C1 300.00 200.00 One", "X2 20.00 20.00 One"})
        ' There is one row per line, two each for C2 and C1 and one for each of X2 to X9: 2 + 2 +
        ' 8 = 12.
        Assert.AreEqual(12, rows.Count)
    End Sub

    <Test>
    Public Sub ShadowedByAmountRanksAllSchemesPractices()
        ClaimRows("Gen")
        ' With no scheme filter, P3's 9000.00 from Beta Care leads.
        Assert.AreEqual({"P3 Dr Three 9000.00", "P2 Dr Two 800.75", "P1 Dr One 300.00"},
                        ShowReport(MainWindow().ts10_GenAmounts, Nothing, "dsRpt", "tPracticeNo", "Practice_Title", "Total_Amount"))
    End Sub

    <Test>
    Public Sub ShadowedByDependantsCountsDistinctDependantsPerPractice()
        ClaimRows("Gen")
        ' P3's three lines have dependants 1, 2 and 3.
        Assert.AreEqual({"P3 Dr Three 3", "P1 Dr One 2", "P2 Dr Two 1"},
                        ShowReport(MainWindow().ts10_GenDependants, Nothing, "dsRpt", "PracticeNo", "Practice_Name", "NoOfDependants"))
    End Sub

    <Test>
    Public Sub ShadowedMostRejectedSumsOnlyRejectedLines()
        ClaimRows("Gen")
        ' Rows show the practice type, and P3's only rejected line is 4000.00.
        Assert.AreEqual({"P3 Dentist 4000.00", "P1 GP 300.00", "P2 GP 150.25"},
                        ShowReport(MainWindow().ts10_GenMostRejected, Nothing, "dsRPT", "tPracticeNo", "PracType", "TotClaimamt"))
    End Sub

    <Test>
    Public Sub ShadowedHighestClaimsListsTheTenHighestClaimsOfAllSchemes()
        HighestClaimRows("Gen")
        ' Over all schemes the top ten are C4, C2, C1 and X9 to X3, giving 3 + 2 + 2 + 7 = 14 line
        ' rows while X2 and X1 drop out.
        Dim rows = ShowReport(MainWindow().tsGen_HighestClaimValue, Nothing, "dsRpt", "tClaimNo", "tPracticeNo", "ClaimedAmount", "tSurname")
        Assert.AreEqual({"C4 P3 9000.00 Three", "C4 P3 9000.00 Three", "C4 P3 9000.00 Three", "C2 P2 800.75 Two", "C2 P2 800.75 Two", "C1 P1 300.00 One", "C1 P1 300.00 One",
                         "X9 P1 90.00 One", "X8 P1 80.00 One", "X7 P1 70.00 One", "X6 P1 60.00 One", "X5 P1 50.00 One", "X4 P1 40.00 One", "X3 P1 30.00 One"}, rows)
    End Sub

    ''' <summary>The filter opens on 1 January of this year to now.</summary>
    <Test>
    Public Sub DefaultPeriodRunsFromFirstJanuaryToNow()
        Db.Clear(Rpt, "tblGenClaimHeader", "tblGenClaimDetail")
        ' The days are the eve of this year, 1 January, today and tomorrow, and only the middle
        ' two fall in the default period.
        Dim days = {New Date(Now.Year - 1, 12, 31), New Date(Now.Year, 1, 1), Date.Today, Date.Today.AddDays(1)}
        For i = 0 To 3
            ' No scheme id is set, since this shadowed report runs without one.
            Db.Exec(Rpt, "INSERT INTO tblGenClaimHeader (id, tPracticeNo, dServIn) VALUES (@p0, @p1, @p2)", i + 1, "P" & (i + 1), days(i))
            Db.Exec(Rpt, "INSERT INTO tblGenClaimDetail (id, FK_HeaderID, tLineAmt) VALUES (@p0, @p0, @p1)", i + 1, 10D * (i + 1))
        Next
        Dim win = Ui.Open(Of rptViewerWin)(MainWindow().ts10_GenAmounts)
        Try
            ' The pickers are left as opened, so the default period is used.
            Assert.IsEmpty(Ui.Answering(AddressOf win.Button1.PerformClick))
            ' P3 (today, 30.00) ranks above P2 (1 January, 20.00).
            Assert.AreEqual({"P3", "P2"}, Ui.Column(Ui.ReportRows(win.ReportViewer1, "dsRpt"), "tPracticeNo"))
        Finally
            win.Close()
        End Try
    End Sub

    ''' <summary>With no scheme to pick, each managed report shows the program's message.</summary>
    <Test>
    Public Sub ManagedReportsWithoutASchemeShowTheMessage()
        ' Without scheme rows the managed reports have no scheme to pick.
        Db.Clear(Rpt, "tblSchemeTable")
        Dim main = MainWindow()
        ' Each of the four managed menu items is opened in turn.
        For Each item In {main.TS10_Amount, main.ts10_Dependants, main.ts10_MostRejected, main.ts10_HighestClaims}
            Dim win = Ui.Open(Of rptViewerWin)(item)
            Try
                ' Each click must raise exactly one message box, starting with the load-failure
                ' text.
                Dim texts = Ui.Answering(AddressOf win.Button1.PerformClick)
                Assert.AreEqual(1, texts.Count, item.Text)
                StringAssert.StartsWith("The Report could not be loaded.", texts(0))
            Finally
                ' The window is closed even when an assertion fails, before the next item opens
                ' its own.
                win.Close()
            End Try
        Next
    End Sub

End Class
