' Gives the main menu of the reporting program: each report item opens a new report viewer window
' marked with a report key in its Tag, and other items open further selector forms or show
' settings. One item instead builds a spreadsheet directly. It loads rejected claim lines, looks
' up for each one a later error-free line for the same claim details, totals both sets per scheme,
' adds scheme and option names, and exports the table.
Imports System.Data.SqlClient

Public Class frmReportSelector

    ''' <summary>
    ''' Stretches the active MDI child over the client area of the MDI container; if there is no
    ''' active child, the resulting error is swallowed and nothing changes.
    ''' </summary>
    Private Sub FillActiveChildFormToClient()
        Dim m_activeform As Form = Me.ActiveMdiChild
        Dim m_rect As Rectangle = Rectangle.Empty
        Try
            ' If several MdiClient controls were present the last one's rectangle wins; with none,
            ' the rectangle stays Empty and the child is given zero size.
            For Each ctl As Control In Controls
                If TypeOf ctl Is MdiClient Then
                    m_rect = ctl.ClientRectangle
                End If
            Next

            m_activeform.Bounds = m_rect
        Catch ex As Exception
            'ignore
        End Try

    End Sub
    ''' <summary>
    ''' Every report handler below follows this pattern and differs only in the key string placed in
    ''' the viewer's Tag before Show is called; any exception while opening the viewer is dropped
    ''' without a message.
    ''' </summary>
    Private Sub ts10_Amount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TS10_Amount.Click
        Dim rpt As New rptViewerWin
        Try
            rpt.Tag = "Main_ByAmount"
            rpt.Show()
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub
    Private Sub ts10_Dependants_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts10_Dependants.Click
        Dim rpt As New rptViewerWin
        Try
            rpt.Tag = "Main_ByDependant"
            rpt.Show()
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub
    Private Sub tsGen_Savings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsGen_Savings.Click
        Dim rpt As New rptViewerWin
        Try
            rpt.Tag = "GenSavingRep"
            rpt.Show()
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub
    Private Sub ts10_GenDependants_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts10_GenDependants.Click
        Dim rpt As New rptViewerWin
        Try
            rpt.Tag = "PractionerByDependantsSeen"
            rpt.Show()
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub
    Private Sub ts10_GenAmounts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts10_GenAmounts.Click
        Dim rpt As New rptViewerWin
        Try
            rpt.Tag = "PractionerByAmount"
            rpt.Show()
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub
    Private Sub tsMain_Savings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsMain_Savings.Click
        Dim rpt As New rptViewerWin
        Try
            rpt.Tag = "SavingRep"
            rpt.Show()
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub
    Private Sub ts10_GenMostRejected_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts10_GenMostRejected.Click
        Dim rpt As New rptViewerWin
        Try
            rpt.Tag = "Top10_GenMostRejected"
            rpt.Show()
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub
    Private Sub ts10_MostRejected_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts10_MostRejected.Click
        Dim rpt As New rptViewerWin
        Try
            rpt.Tag = "Top10_MostRejected"
            rpt.Show()
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub
    Private Sub ts10_HighestClaims_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts10_HighestClaims.Click
        Dim rpt As New rptViewerWin
        Try
            rpt.Tag = "Top10_HighestClaimDetails"
            rpt.Show()
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub
    Private Sub tsGen_HighestClaimValue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsGen_HighestClaimValue.Click
        Dim rpt As New rptViewerWin
        Try
            rpt.Tag = "GenTop10_HighestClaimDetails"
            rpt.Show()
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub
    Private Sub tsGen_ClaimsperMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsGen_ClaimsperMonth.Click
        Dim rpt As New rptViewerWin
        Try
            rpt.Tag = "Gen_ClaimsPerMonth"
            rpt.Show()
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub
    Private Sub ts_ClaimsPerMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_ClaimsPerMonth.Click
        Dim rpt As New rptViewerWin
        Try
            rpt.Tag = "ClaimsPerMonth"
            rpt.Show()
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub
    Private Sub ts_ListDoctors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_ListDoctors.Click
        Dim rpt As New rptViewerWin
        Try
            rpt.Tag = "ListDoctors"
            rpt.Show()
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub
    Private Sub tsBatchDetail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsBatchDetail.Click
        Dim rpt As New rptViewerWin
        Try
            rpt.Tag = "BatchListing"
            rpt.Show()
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub
    Private Sub ClaimSummaryPerTariffCodeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClaimSummaryPerTariffCodeToolStripMenuItem.Click
        Dim rpt As New rptViewerWin
        Try
            rpt.Tag = "Gen_TariffListing"
            rpt.Show()
        Catch ex As Exception
            Exit Sub
        End Try

    End Sub
    Private Sub tsErrorDetail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsErrorDetail.Click
        Dim rpt As New rptViewerWin
        Try
            rpt.Tag = "ErrorListing"
            rpt.Show()
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' Runs entirely on the UI thread and is not wrapped in a Try, so a database or conversion
    ''' failure surfaces as an unhandled exception.
    ''' </summary>
    Private Sub ErrorsCorrectedByPracticeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ErrorsCorrectedByPracticeToolStripMenuItem.Click
        Dim I As Integer
        Dim J As Integer
        Dim xSQL As String
        Dim xErrSQL As String
        Dim xDS As New DataSet
        Dim strDependants, strTariffCode, strPracticeNumber, strMemberNumber As String
        Dim strEndDate, strStartDate As String

        strDependants = String.Empty
        strTariffCode = String.Empty
        xErrSQL = String.Empty
        ' Base set: every claim line with an error row of code 105 whose log date and service date
        ' both fall on or after a fixed cutoff, one row per matching error.
        xSQL = "SELECT dbo.tblClaimErr.tErrCode, " & _
               "dbo.tblClaimHeader.tPracticeNo, " & _
               "dbo.tblClaimHeader.tMemberNo, " & _
               "dbo.tblClaimDetail.tDepNo, " & _
               "dbo.tblClaimDetail.dServIn, " & _
               "dbo.tblClaimDetail.tTariffCode, " & _
               "dbo.tblClaimDetail.dUpdateDate, " & _
               "dbo.tblClaimDetail.tLineAmt, " & _
               "dbo.tblClaimHeader.FK_SchemeID " & _
               "From dbo.tblClaimHeader INNER JOIN " & _
               "dbo.tblClaimDetail ON dbo.tblClaimHeader.id = dbo.tblClaimDetail.FK_HeaderID INNER JOIN " & _
               " dbo.tblClaimErr ON dbo.tblClaimHeader.id = dbo.tblClaimErr.FK_ClaimHeaderID AND " & _
               "dbo.tblClaimDetail.id = dbo.tblClaimErr.FK_CLaimDetailID " & _
               "WHERE (dbo.tblClaimErr.tErrCode = N'105') " & _
               "AND (dbo.tblClaimErr.dLogDate >= CONVERT(DATETIME, '2011-08-01 00:00:00', 102)) " & _
               "AND (dbo.tblClaimDetail.dServIn >= CONVERT(DATETIME, '2011-08-01 00:00:00', 102)) " & _
               "ORDER BY dbo.tblClaimDetail.dServIn,  dbo.tblClaimHeader.tMemberNo, dbo.tblClaimDetail.tDepNo, " & _
               "dbo.tblClaimHeader.tPracticeNo, " & _
               "dbo.tblClaimDetail.tTariffCode"
        ' One connection serves both adapters; Fill opens and closes it itself when it is closed.
        Dim xCNNSTR As New SqlConnection(My.Settings.conRpt)
        Dim xDA As New SqlDataAdapter(xSQL, xCNNSTR)
        ' Created with an empty command text, which is replaced per base row before each Fill.
        Dim xErrDA As New SqlDataAdapter(xErrSQL, xCNNSTR)
        Dim xCMD As New SqlCommand(xSQL, xCNNSTR)
        xDA.Fill(xDS, "tblBase")
        ' tblErr takes the shape of tblBase plus the detail line id, which keys it so that a
        ' correcting line matched by several rejected lines is held once.
        Dim xErrTable As DataTable = xDS.Tables("tblBase").Clone()
        xErrTable.TableName = "tblErr"
        xErrTable.PrimaryKey = New DataColumn() {xErrTable.Columns.Add("DetailID")}
        xDS.Tables.Add(xErrTable)
        ' With no base rows the loop is skipped, tblErr stays empty and every later step works on
        ' empty tables.
        Dim xaRows As Integer = xDS.Tables("tblBase").Rows.Count
        For I = 0 To xaRows - 1
            Dim xEndDate As Date
            ' .Date keeps only the date part of the update date.
            ' For example, an update of 2011/08/15 14:30 becomes 2011/08/15, plus one day is
            ' 2011/08/16, so only lines updated from the next day on count as corrections.
            xEndDate = DateAdd(DateInterval.Day, 1, CDate(xDS.Tables("tblBase").Rows(I)("dUpdateDate")).Date)

            ' These column values are assigned to String variables, so they rely on implicit
            ' conversion and a DBNull in any of them would throw.
            strMemberNumber = xDS.Tables("tblBase").Rows(I)("tMemberNo")
            strPracticeNumber = xDS.Tables("tblBase").Rows(I)("tPracticeNo")
            strTariffCode = xDS.Tables("tblBase").Rows(I)("tTariffCode")
            ' The service date keeps only its date part and is passed as text, so the lookup
            ' compares it by exact equality with the stored service date.
            strStartDate = CDate(xDS.Tables("tblBase").Rows(I)("dServIn")).Date
            strEndDate = xEndDate.ToString
            strDependants = xDS.Tables("tblBase").Rows(I)("tDepNo")
            ' Lookup: lines for the same member, dependant, practice, tariff code and service
            ' date, updated on or after the computed end date, with no error row at all (the LEFT
            ' JOIN leaves tErrCode null only when no error row exists).
            xErrSQL = "SELECt dbo.tblClaimErr.tErrCode, dbo.tblClaimHeader.tPracticeNo, dbo.tblClaimHeader.tMemberNo, dbo.tblClaimDetail.tDepNo, dbo.tblClaimDetail.dServIn, dbo.tblClaimDetail.tTariffCode, dbo.tblClaimDetail.dUpdateDate, dbo.tblClaimDetail.tLineAmt, dbo.tblClaimHeader.FK_SchemeID, dbo.tblClaimDetail.id AS DetailID FROM dbo.tblClaimHeader INNER JOIN dbo.tblClaimDetail ON dbo.tblClaimHeader.id = dbo.tblClaimDetail.FK_HeaderID LEFT OUTER JOIN dbo.tblClaimErr ON dbo.tblClaimHeader.id = dbo.tblClaimErr.FK_ClaimHeaderID AND dbo.tblClaimDetail.id = dbo.tblClaimErr.FK_CLaimDetailID WHERE dbo.tblClaimDetail.dUpdateDate >= @EndDate AND dbo.tblClaimDetail.dServIn = @StartDate " & _
                         "And dbo.tblClaimDetail.tDepNo = @DepNo and dbo.tblClaimDetail.tTariffCode = @TariffCode" & _
                         " and dbo.tblClaimHeader.tMemberNo = @MemberNo and dbo.tblClaimHeader.tPracticeNo = @PracticeNo and (dbo.tblClaimErr.tErrCode is null)"
            xErrDA.SelectCommand.CommandText = xErrSQL
            ' Cleared each pass so only the current row's six values are bound; otherwise the
            ' names would be added again on the second pass.
            xErrDA.SelectCommand.Parameters.Clear()
            xErrDA.SelectCommand.Parameters.AddWithValue("@EndDate", strEndDate)
            xErrDA.SelectCommand.Parameters.AddWithValue("@StartDate", strStartDate)
            xErrDA.SelectCommand.Parameters.AddWithValue("@DepNo", strDependants)
            xErrDA.SelectCommand.Parameters.AddWithValue("@TariffCode", strTariffCode)
            xErrDA.SelectCommand.Parameters.AddWithValue("@MemberNo", strMemberNumber)
            xErrDA.SelectCommand.Parameters.AddWithValue("@PracticeNo", strPracticeNumber)
            ' Fill adds to the same tblErr table on every pass, so tblErr collects the matches
            ' for all rejected lines; a line already held is refreshed, not added again.
            xErrDA.Fill(xDS, "tblErr")

        Next
        ' tblErr is created before the loop, so this line also works with no base rows.
        Dim xErrCount As Integer = xDS.Tables("tblErr").Rows.Count


        'trap unique schemes
        Dim arrScheme As ArrayList
        ' Schemes come from the rejected lines only, so a scheme with corrections but no
        ' rejections in tblBase would not get a row.
        arrScheme = GetDistinctScheme(xDS.Tables("tblBase"))

        'now loop schemes and aggregate value
        Dim xTable As New DataTable
        Dim xRow As DataRow
        xTable.Columns.Add("Option Number")
        xTable.Columns.Add("Option Name")
        xTable.Columns.Add("Scheme Name")
        xTable.Columns.Add("Total Rejected")
        xTable.Columns.Add("Total Corrected")
        ' Builds one output row per scheme, holding the scheme id and the two sums; the name
        ' columns are filled in the next loop.
        For J = 0 To arrScheme.Count - 1
            Dim strFilter As String
            Dim bdrdValue, bdrdErrValue As Decimal
            Dim intSchemeID As Integer
            intSchemeID = arrScheme.Item(J)
            ' For example, scheme id 7 gives the filter "FK_SchemeID = 7", applied to both tables.
            strFilter = "FK_SchemeID = " & intSchemeID
            ' The scheme came from tblBase, so this filter always matches at least one base row.
            bdrdValue = xDS.Tables("tblBase").Compute("Sum(tLineAmt)", strFilter)
            ' Compute returns DBNull when no tblErr row matches the scheme, which is the normal
            ' case for a scheme with no corrections, so that case is mapped to 0.
            If IsDBNull(xDS.Tables("tblErr").Compute("Sum(tLineAmt)", strFilter)) Then
                bdrdErrValue = 0
            Else
                bdrdErrValue = xDS.Tables("tblErr").Compute("Sum(tLineAmt)", strFilter)
            End If

            xRow = xTable.NewRow
            xRow("Option Number") = intSchemeID
            xRow("Total Rejected") = bdrdValue
            xRow("Total Corrected") = bdrdErrValue
            xTable.Rows.Add(xRow)

        Next
        I = 0
        ' Resolves names one scheme at a time, making one lookup call per output row.
        For I = 0 To xTable.Rows.Count - 1
            Dim xStr As String, xOptn As Object
            ' The returned text is split on '|' and its second and third parts are taken as the
            ' scheme name and option name; a reply with fewer than three parts would throw an
            ' index error.
            xStr = bdQuickFind(xCNNSTR.ConnectionString, "id", xTable.Rows(I)("Option Number"), "tblSchemeTable", "", "", "tSchemeName", "tOtionName")
            xOptn = xStr.Split("|"c)
            xTable.Rows(I)("Scheme Name") = xOptn(1)
            xTable.Rows(I)("Option Name") = xOptn(2)
        Next

        ' The finished table, with one row per scheme and the rejected and corrected totals, is
        ' handed to the export routine with the label "Header".
        ExportTable2xls(xTable, "Header")
    End Sub
    ''' <summary>
    ''' Returns each distinct FK_SchemeID value once, in the order first seen. ArrayList.Contains
    ''' compares with Equals, so boxed numbers match by value; the linear search makes this
    ''' quadratic in the row count.
    ''' </summary>
    Private Function GetDistinctScheme(ByVal xTable As DataTable) As ArrayList
        Dim xList As New ArrayList
        For Each xr As DataRow In xTable.Rows
            If xList.Contains(xr("FK_SchemeID")) Then
                'do nothing
            Else
                xList.Add(xr("FK_SchemeID"))
            End If
        Next
        Return xList
    End Function
    Private Sub SLAReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SLAReportToolStripMenuItem.Click
        Dim rpt As New rptViewerWin
        Try
            rpt.Tag = "SLAReport"
            rpt.Show()
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' Reveals the hidden group box and fills it with the machine name and two application
    ''' settings: the report connection string and the template folder.
    ''' </summary>
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        GroupBox1.Visible = True

        TextBox1.Text = My.Computer.Name
        TextBox3.Text = My.Settings.conRpt
        TextBox4.Text = My.Settings.TemplateFolder
    End Sub
    ''' <summary>
    ''' These three handlers each open a new, separate instance of another form on every click,
    ''' without checking for one already open.
    ''' </summary>
    Private Sub PeerReviewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PeerReviewToolStripMenuItem.Click
        Dim m_frPR As New frmPeerReview
        m_frPR.Show()
    End Sub
    Private Sub ts_Scheme12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_Scheme12.Click
        Dim m_frPR As New Form1
        m_frPR.Show()
    End Sub
    Private Sub Scheme10ExportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Scheme10ExportToolStripMenuItem.Click
        Dim m_frPR As New Scheme10RepSelector
        m_frPR.Show()
    End Sub
End Class
