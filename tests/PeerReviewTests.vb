Imports System.IO
Imports LanneTia

<TestFixture>
Public Class PeerReviewTests
    ''' <summary>
    ''' This is the catalog the harness points the program's conRpt setting at, and every table
    ''' seeded here lives in it.
    ''' </summary>
    Private Const Rpt As String = "db_priteBex_Prod"
    Private Const P As String = "1234567"
    Private Const G As String = "7000001"

    <SetUp>
    Public Sub ClearTables()
        ' Only these four tables are emptied before each test; lstErrors is cleared by the batch
        ' export test itself.
        Db.Clear(Rpt, "lstHCPAddress", "lstPR_AlData", "lstPR_AllErrors", "lstPR_Tariff_0")
    End Sub

    Private Shared Sub AddAddress(grp As String, name As String)
        ' The NULL tPosAd2, the empty tPosAd4 and the empty tCelNo feed the detail test's address
        ' and contact checks: the NULL line is left out, the empty address line stays as a blank
        ' line, and no cell number line appears.
        Db.Exec(Rpt, "INSERT INTO lstHCPAddress (nGrpPracNo, nPracNo, NameOfPractice, tPosAd1, tPosAd2, tPosAd3, tPosAd4, tPosCode, tTelNo, tFaxNo, tCelNo, tEmail) " &
                "VALUES (@p0, @p1, @p2, 'PO Box 1', NULL, 'Pretoria', '', '0001', '012 1', '012 2', '', 'dr@x.co')", grp, P, name)
    End Sub

    Private Shared Sub AddLine(id As Integer, prac As String, treat As String, served As Date, errCode As String)
        ' Each line's member number is "M" plus its id, so grids can be checked by member; a
        ' Nothing error code goes in as NULL through Db.Exec, and only lines with a code count as
        ' rejected.
        Db.Exec(Rpt, "INSERT INTO lstPR_AlData (id, tPracticeNo, tTreatingPracNo, dServIn, tMemberNo, tErrCode) VALUES (@p0, @p1, @p2, @p3, @p4, @p5)",
                id, prac, treat, served, "M" & id, errCode)
    End Sub

    ''' <summary>Opens Peer Review, types the practice number and leaves the box, as a user does; gives the message boxes.</summary>
    Private Shared Function EnterPractice(f As frmPeerReview, practice As String) As List(Of String)
        ' Moving focus from the practice box to the first date picker is what raises the box's
        ' validation; Activate comes first so the focus changes happen in this window, and any
        ' message box raised is answered and collected.
        Return Ui.Answering(Sub()
                                f.Activate()
                                f.TextBox1.Focus()
                                f.TextBox1.Text = practice
                                f.DateTimePicker1.Focus()
                            End Sub)
    End Function

    Private Shared Function ViewDetail(practice As String) As frmPeerReview
        Dim f = Ui.Open(Of frmPeerReview)(MainWindow().PeerReviewToolStripMenuItem)
        ' A known practice must raise no message box before the period is set.
        Assert.IsEmpty(EnterPractice(f, practice))
        ' The period runs from 1 January to 30 June 2023, and Button1 loads the detail for it.
        f.DateTimePicker1.Value = #1/1/2023#
        f.DateTimePicker2.Value = #6/30/2023#
        f.Button1.PerformClick()
        Return f
    End Function

    ''' <summary>
    ''' Columns are found by the field they are bound to, not by name; First throws when no column
    ''' is bound to the field, and Convert.ToString turns an empty cell into an empty string.
    ''' </summary>
    Private Shared Function GridColumn(grid As DataGridView, field As String) As List(Of String)
        Dim col = grid.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.DataPropertyName = field)
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) Convert.ToString(r.Cells(col.Index).Value)).ToList()
    End Function

    ''' <summary>Practice P: three lines in the period (one rejected), one before it; practice Q: one line in the period.</summary>
    Private Shared Sub SeedPractice()
        AddAddress(P, "Dr Venter")
        AddLine(1, P, P, #3/1/2023#, "E01")
        AddLine(2, P, P, #3/2/2023#, Nothing)
        ' This line is served on the period's last day and is still counted, so the end date is
        ' inclusive.
        AddLine(3, P, P, #6/30/2023#, Nothing)
        ' This line falls on the day before the period and stays out of counts and grids.
        AddLine(4, P, P, #12/31/2022#, "E01")
        ' This line belongs to another practice and must not appear in the typed practice's
        ' detail.
        AddLine(5, "9999999", "9999999", #3/1/2023#, "E01")
        ' @p0 fills both the practice and the treating practice, so each error row belongs to that
        ' practice directly.
        Dim errSql = "INSERT INTO lstPR_AllErrors (tPracticeNo, tTreatingPracNo, dServIn, tErrCode, NoOfInstances, Value, tValue) VALUES (@p0, @p0, @p1, @p2, @p3, @p4, 'Bad code')"
        Db.Exec(Rpt, errSql, P, #3/1/2023#, "E01", 1, 150D)
        ' This April row lies inside the period and adds to March's: 1 + 2 instances and 150 + 200
        ' = 350.00, while the December row's 5 and 900 stay out.
        Db.Exec(Rpt, errSql, P, #4/1/2023#, "E01", 2, 200D)
        Db.Exec(Rpt, errSql, P, #12/31/2022#, "E01", 5, 900D)
        Db.Exec(Rpt, errSql, "9999999", #3/1/2023#, "E02", 1, 50D)
        Dim tarSql = "INSERT INTO lstPR_Tariff_0 (tPracticeNo, tTreatingPracNo, dServIn, tTariffCode, Des, Expr1) VALUES (@p0, @p0, @p1, @p2, 'Consult', @p3)"
        Db.Exec(Rpt, tarSql, P, #3/1/2023#, "0190", 1)
        Db.Exec(Rpt, tarSql, P, #3/2/2023#, "0110", 4)
        ' A second 0190 row, so that tariff totals 1 + 2 = 3 while 0110 shows 4.
        Db.Exec(Rpt, tarSql, P, #3/3/2023#, "0190", 2)
        Db.Exec(Rpt, tarSql, "9999999", #3/1/2023#, "0120", 1)
    End Sub

    <Test>
    Public Sub ViewSelectedDetailShowsThePracticesPeriodAndNonCompliance()
        SeedPractice()
        Dim f = ViewDetail(P)
        CollectionAssert.AreEquivalent({"M1", "M2", "M3"}, GridColumn(f.DataGridView1, "tMemberNo"))
        ' The three boxes show lines in the period, rejected lines, and 1 of 3 as a percentage to
        ' two places: 33.33%.
        Assert.AreEqual({"3", "1", "33.33%"}, {f.TextBox2.Text, f.TextBox3.Text, f.TextBox4.Text})
        ' The two in-period E01 rows come back as one combined row.
        Assert.AreEqual({"E01"}, GridColumn(f.DataGridView2, "tErrCode"))
        Assert.AreEqual({"3"}, GridColumn(f.DataGridView2, "NoOfInstances"))
        Assert.AreEqual({"350.00"}, GridColumn(f.DataGridView2, "Value"))
        ' 0120 belongs to the other practice; the two tariffs appear in this order with counts 4
        ' and 3.
        Assert.AreEqual({"0110", "0190"}, GridColumn(f.DataGridView3, "tTariffCode"))
        Assert.AreEqual({"4", "3"}, GridColumn(f.DataGridView3, "Expr1"))
        Assert.AreEqual("Dr Venter", f.TextBox5.Text)
        ' Carriage returns are removed so only the line feeds between address lines are compared.
        Assert.AreEqual("PO Box 1" & vbLf & "Pretoria" & vbLf & vbLf & "0001", f.RichTextBox1.Text.Replace(vbCr, ""))
        ' Labels and values are separated by tabs; the empty cell number adds no line.
        Assert.AreEqual("Telephone" & vbTab & "012 1" & vbLf & "Fax " & vbTab & vbTab & "012 2" & vbLf & "Email " & vbTab & vbTab & "dr@x.co",
                        f.RichTextBox2.Text.Replace(vbCr, ""))
        f.Close()
    End Sub

    <Test>
    Public Sub NoLinesInThePeriodShowsNotApplicable()
        AddAddress(P, "Dr Venter")
        ' The only line lies before the period, so both counts are zero and the percentage reads
        ' N/A.
        AddLine(1, P, P, #12/31/2022#, "E01")
        Dim f = ViewDetail(P)
        Assert.AreEqual({"0", "0", "N/A"}, {f.TextBox2.Text, f.TextBox3.Text, f.TextBox4.Text})
        f.Close()
    End Sub

    <Test>
    Public Sub SeveralGroupPracticesLetTheUserPickOne()
        AddAddress(P, "Own Rooms")
        AddAddress(G, "Group Clinic")
        AddLine(1, G, P, #3/1/2023#, "E01")
        AddLine(2, G, P, #3/2/2023#, Nothing)
        AddLine(3, P, P, #3/3/2023#, Nothing)
        ' One error each: E01 under the group and E09 under the typed practice alone.
        Db.Exec(Rpt, "INSERT INTO lstPR_AllErrors (tPracticeNo, tTreatingPracNo, dServIn, tErrCode, NoOfInstances) VALUES (@p0, @p1, @p2, @p3, 1)", G, P, #3/1/2023#, "E01")
        Db.Exec(Rpt, "INSERT INTO lstPR_AllErrors (tPracticeNo, tTreatingPracNo, dServIn, tErrCode, NoOfInstances) VALUES (@p0, @p1, @p2, @p3, 1)", P, P, #3/3/2023#, "E09")
        Dim f = ViewDetail(P)
        Assert.IsTrue(f.ComboBox1.Visible)
        ' The typed practice has address rows under two group numbers, so the picker lists All and
        ' one entry per group, named from the address rows.
        Assert.AreEqual({"All", G & " - Group Clinic", P & " - Own Rooms"}, f.ComboBox1.Items.Cast(Of String)().ToArray())
        ' Left blank, the picker reports all of the practice's lines and shows "All".
        Assert.AreEqual("All", f.ComboBox1.Text)
        ' All covers the three lines of both groups.
        Assert.AreEqual("3", f.TextBox2.Text)

        ' Index 1 is the group practice entry, and Button1 reloads the detail for it.
        f.ComboBox1.SelectedIndex = 1
        f.Button1.PerformClick()
        CollectionAssert.AreEquivalent({"M1", "M2"}, GridColumn(f.DataGridView1, "tMemberNo"))
        ' One rejected line out of the group's two gives 50%.
        Assert.AreEqual("50%", f.TextBox4.Text)
        ' E09 was recorded against the typed practice alone, so only E01 remains.
        Assert.AreEqual({"E01"}, GridColumn(f.DataGridView2, "tErrCode"))

        ' The entry of the typed practice itself is the whole practice again.
        f.ComboBox1.SelectedIndex = 2
        f.Button1.PerformClick()
        ' This is back to all three lines.
        Assert.AreEqual("3", f.TextBox2.Text)
        f.Close()
    End Sub

    <Test>
    Public Sub UnknownPracticeNumberIsRefusedAndHidesTheGroupPicker()
        AddAddress(P, "Own Rooms")
        AddAddress(G, "Group Clinic")
        Dim f = Ui.Open(Of frmPeerReview)(MainWindow().PeerReviewToolStripMenuItem)
        ' A valid entry comes first, so the picker is showing before the bad number is typed.
        EnterPractice(f, P)
        Assert.IsTrue(f.ComboBox1.Visible)
        ' The unknown number raises exactly one message box.
        Assert.AreEqual({"Invalid practice number entered.  Please correct"}, EnterPractice(f, "7654321"))
        Assert.AreSame(f.TextBox1, f.ActiveControl, "focus stays in the practice number")
        ' The refused number also hides the picker again.
        Assert.IsFalse(f.ComboBox1.Visible)
        ' Close would validate the refused number again (and stay open), so the window is disposed.
        Ui.Answering(AddressOf f.Dispose)
    End Sub

    <Test>
    Public Sub ExportWritesClaimsErrorsTariffsAndSummaryToExcel()
        SeedPractice()
        ' The folder is new for each run and is set before the export, so Single below finds
        ' exactly this run's workbook.
        Dim dir = Path.Combine(Path.GetTempPath(), "peer-xl-" & Guid.NewGuid.ToString("N"))
        Environment.SetEnvironmentVariable("EXCEL_STANDIN_DIR", dir)
        Dim f = ViewDetail(P)
        ' Button2 writes the detail that ViewDetail loaded.
        f.Button2.PerformClick()
        f.Close()
        Dim book = ReadBook(Directory.GetFiles(dir).Single())
        ' ReadBook keeps sheets in tab order, so this checks the order as well as the names.
        Assert.AreEqual({"All Claims", "Error Summary", "Summary", "Tariff Summary"}, book.Keys.ToArray())
        ' A cell absent from the sheet gives Nothing instead of throwing.
        Dim cell = Function(sheet As String, at As String) If(book(sheet).ContainsKey(at), book(sheet)(at), Nothing)
        ' Hidden grid columns leave blank sheet columns: "Service Dt" is the fourth grid column.
        Assert.AreEqual({"Service Dt", "Member No"}, {cell("All Claims", "D1"), cell("All Claims", "E1")})
        ' The three in-period lines fill rows 2 to 4 under the header row, and row 5 stays empty.
        CollectionAssert.AreEquivalent({"M1", "M2", "M3"}, {cell("All Claims", "E2"), cell("All Claims", "E3"), cell("All Claims", "E4")})
        Assert.IsNull(cell("All Claims", "E5"))
        ' The combined E01 row shows 3 instances and 350.00, as in the grid.
        Assert.AreEqual({"E01", "3", "350.00"}, {cell("Error Summary", "D2"), cell("Error Summary", "E2"), cell("Error Summary", "G2")})
        ' Tariffs come in grid order, 0110 with 4 before 0190 with 3.
        Assert.AreEqual({"0110", "4", "0190", "3"}, {cell("Tariff Summary", "A2"), cell("Tariff Summary", "C2"), cell("Tariff Summary", "A3"), cell("Tariff Summary", "C3")})
        ' The summary sheet shows the practice number and the 33.33% rejection rate.
        Assert.AreEqual({P, "33.33%"}, {cell("Summary", "B5"), cell("Summary", "C10")})
    End Sub

    <Test>
    Public Sub ExportBatchReportWritesTheBatchsRowsToPdfAndXls()
        ' lstErrors is not among the tables the setup clears.
        Db.Clear(Rpt, "lstErrors")
        Dim sql = "INSERT INTO lstErrors (tBatchNo, tClaimNo, nLineNo, tErrCode, HeaderID, DetailsID) VALUES (@p0, @p1, @p2, 'E01', 1, @p3)"
        Db.Exec(Rpt, sql, "A/123-4", "C2", 1, 1)
        Db.Exec(Rpt, sql, "A/123-4", "C1", 2, 2)
        ' This row belongs to another batch and must stay out of both files.
        Db.Exec(Rpt, sql, "A/124-4", "C0", 1, 3)
        Db.Exec(Rpt, sql, "A/123-4", "C1", 1, 4)
        ' The trailing slash matters because the expected paths below append the file name
        ' directly to the folder text.
        Dim dir = Path.Combine(Path.GetTempPath(), "peer-batch-" & Guid.NewGuid.ToString("N")) & "/"
        Directory.CreateDirectory(dir)
        LanneTia.My.MySettings.Default.BatchFileDir = dir
        ' The shared message text is reset so the assertion sees only this export's message.
        xMsgTransfer.xMsgStr = ""
        rptClass.ExportBatchReport("A/123-4", True)
        ' The file names take 123 from the batch number A/123-4, and only the PDF is reported.
        Assert.AreEqual(dir & "rptBatch-123.pdf created " & vbNewLine, xMsgTransfer.xMsgStr)
        For Each name In {"rptBatch-123.pdf", "rptBatch-123.xls"}
            Dim lines = File.ReadAllLines(dir & name)
            ' In each file the second line holds the tab-separated field names and data rows start
            ' on the third.
            Dim fields = lines(1).Split(vbTab)
            Dim rows = lines.Skip(2).Select(Function(l) l.Split(vbTab)).ToList()
            ' Rows come sorted by claim and then line number, with the other batch's C0 left out;
            ' columns are located by field name.
            Assert.AreEqual({"C1 1", "C1 2", "C2 1"}, rows.Select(Function(r) r(Array.IndexOf(fields, "tClaimNo")) & " " & r(Array.IndexOf(fields, "nLineNo"))).ToArray(), name)
        Next
    End Sub

    <Test>
    Public Sub ExportBatchReportToAMissingFolderSaysSo()
        ' The folder is never created, so writing the PDF fails.
        Dim dir = Path.Combine(Path.GetTempPath(), "peer-missing-" & Guid.NewGuid.ToString("N")) & "/"
        LanneTia.My.MySettings.Default.BatchFileDir = dir
        ' The failure comes as one message box naming the PDF path, not as an exception.
        Dim messages = Ui.Answering(Sub() rptClass.ExportBatchReport("A/123-4", True))
        Assert.AreEqual(1, messages.Count)
        StringAssert.StartsWith("Error found: ", messages(0))
        StringAssert.Contains(dir & "rptBatch-123.pdf", messages(0))
    End Sub
End Class
