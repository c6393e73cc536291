' Shows one of many local RDLC reports, chosen by the string held in the form's Tag. On Load, the
' Tag decides which parameter controls in GroupBox1 are visible, and the viewer is hidden. Button1
' then reads those controls and fills a typed dataset table through its table adapter. It binds
' the table as a named report data source and points the viewer at an embedded report definition.
' Tag must be set before Load runs and must match in both Select Case blocks, and the Error
' listing report also adds a subreport handler that loads error details by batch number.
Imports Microsoft.Reporting.WinForms

Public Class rptViewerWin

    Private Sub rptViewerWin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Turning off constraint checking lets single tables of the shared dataset be filled on
        ' their own; with it on, rows that break a key, relation or non-null rule defined in the
        ' dataset would raise a ConstraintException during Fill.
        DsRpt1.EnforceConstraints = False

        ' Filled before the Select, so the scheme table is loaded whatever the Tag is, including
        ' Tags that match no case.
        Me.TblSchemeTableTableAdapter1.Fill(Me.DsRpt1.tblSchemeTable)

        ' Tag is compared as a plain string. A Tag that matches no case leaves the form in its
        ' designer layout with the viewer still visible, and Button1 will then do nothing. Every
        ' matched case hides the viewer until Button1 is clicked.
        Select Case Me.Tag
            
            ' Date-range reports use ShowDateGroupbox: scheme combo plus two date pickers, with
            ' the start date set to 1 January of the current year.
            Case "PractionerByAmount"

                ShowDateGroupbox()

                Me.ReportViewer1.Visible = False

            ' Batch-based reports show only the batch number text box, which Button1 later passes
            ' to the adapter as raw text.
            Case "BatchListing"

                ShowBatchOnly()

                Me.ReportViewer1.Visible = False

            Case "ErrorListing"

                ShowBatchOnly()

                Me.ReportViewer1.Visible = False

            Case "PractionerByDependantsSeen"

                ShowDateGroupbox()

                Me.ReportViewer1.Visible = False

            Case "GenTop10_HighestClaimDetails"

                ShowDateGroupbox()

                Me.ReportViewer1.Visible = False

            Case "Top10_HighestClaimDetails"

                ShowDateGroupbox()

                Me.ReportViewer1.Visible = False

            Case "GenSavingRep"

                ' Only the group box is made visible here; the controls inside keep whatever
                ' visibility the designer gave them. Button1 reads ComboBox1.Text as the scheme
                ' and TextBox1 as the year.
                Me.ReportViewer1.Reset()

                Me.GroupBox1.Visible = True

                Me.ReportViewer1.Visible = False

            Case "SavingRep"

                Me.ReportViewer1.Reset()

                Me.GroupBox1.Visible = True

                Me.ReportViewer1.Visible = False

            Case "Main_ByAmount"

                Me.ReportViewer1.Reset()

                ShowDateGroupbox()

                Me.ReportViewer1.Visible = False

            Case "Main_ByDependant"

                Me.ReportViewer1.Reset()

                ShowDateGroupbox()

                Me.ReportViewer1.Visible = False

            Case "Top10_MostRejected"

                Me.ReportViewer1.Reset()

                ShowDateGroupbox()

                Me.ReportViewer1.Visible = False

            Case "Top10_GenMostRejected"

                Me.ReportViewer1.Reset()

                ShowDateGroupbox()

                Me.ReportViewer1.Visible = False

            ' Same layout as the saving reports; Button1 converts TextBox1 with CInt, so it must
            ' hold a whole number.
            Case "ClaimsPerMonth"

                Me.ReportViewer1.Reset()

                GroupBox1.Visible = True

                Me.ReportViewer1.Visible = False

            Case "Gen_ClaimsPerMonth"

                Me.ReportViewer1.Reset()

                GroupBox1.Visible = True

                Me.ReportViewer1.Visible = False

            Case "Gen_TariffListing"

                Me.ReportViewer1.Reset()

                GroupBox1.Visible = True

                Me.ReportViewer1.Visible = False

            ' Starts from the date layout, then hides the scheme combo and the end-date picker.
            ' Only DateTimePicker1 stays, and it is used as a single day. Setting it to today
            ' overrides the 1 January start that ShowDateGroupbox just assigned.
            Case "SLAReport"

                ShowDateGroupbox()

                Me.ReportViewer1.Visible = False

                Me.Label1.Visible = False

                Me.ComboBox1.Visible = False

                Me.Label4.Visible = False

                Me.DateTimePicker2.Visible = False

                Me.DateTimePicker1.Value = Date.Today

                Me.GroupBox1.Refresh()

            ' ComboBox2 replaces ComboBox1 as the input here, and Label1 is relabelled to describe
            ' it.
            Case "ListDoctors"

                Me.ReportViewer1.Reset()

                Me.GroupBox1.Visible = True

                Me.ComboBox2.Visible = True

                Me.ComboBox1.Visible = False

                Me.TextBox1.Visible = False

                Me.Label2.Visible = False

                Me.Label1.Text = "Select Letter of Alphabet"

                ' GetAlphabet is declared As Object; the assignment works because the returned
                ' object really is an ArrayList.
                Dim alphabetArray As ArrayList = GetAlphabet()

                For iCount As Integer = 0 To alphabetArray.Count - 1

                    ' Items are appended, not replaced, so ComboBox2 ends up holding "A" to "Z"
                    ' after any items it already had.
                    Me.ComboBox2.Items.Add(alphabetArray(iCount))

                Next

                Me.ReportViewer1.Visible = False
        End Select

    End Sub

    ''' <summary>
    ''' Builds the 26 capital letters as one-character strings. The loop runs from code 65 ("A") to
    ''' 90 ("Z") inclusive and stops once the counter reaches 91.
    ''' </summary>
    Private Function GetAlphabet() As Object

        Dim AlphabetArray As New ArrayList

        Dim iCount As Integer = 65

        Do Until iCount > 90


            AlphabetArray.Add(ChrW(iCount).ToString)

            iCount = iCount + 1

        Loop

        Return AlphabetArray


    End Function

    ''' <summary>
    ''' Runs when the ErrorListing report processes a subreport, so it must be attached before
    ''' RefreshReport. The fill uses only tb_BatchNo, not anything in e, so every subreport instance
    ''' receives the same error-detail rows for that batch.
    ''' </summary>
    Sub Subreport2ProcessingEventHandler(ByVal sender As Object, ByVal e As SubreportProcessingEventArgs)

        Me.LstErrorDetailsTableAdapter1.Fill(DsEDI1.lstErrorDetails, tb_BatchNo.Text)


        ' SET UP SUBREPORT DATA SOURCE
        Dim subsetds As New ReportDataSource

        subsetds.Name = "ds2EDI"

        subsetds.Value = DsEDI1.lstErrorDetails

        ' The source actually added looks the table up by name in DsEDI1, which is the table
        ' filled above. Its name "ds2EDI" must match the dataset name inside the subreport
        ' definition.
        Dim theSubReportDataSource As New ReportDataSource("ds2EDI", DsEDI1.Tables("lstErrorDetails"))

        e.DataSources.Add(theSubReportDataSource)
    End Sub

  
    ''' <summary>
    ''' Each case follows the same order: show the viewer, Reset, fill a table, clear the data
    ''' sources, add the named source, select Local mode, set the embedded resource, then
    ''' RefreshReport. Any exception inside, such as a failed CInt, an empty SelectedValue or a
    ''' database error, is caught below and shown to the user.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Try

            Select Case Me.Tag
                ' Unlike most cases this one does not call Reset. The scheme is taken from
                ' ComboBox1.Text, the displayed text, and CInt throws on a non-numeric year, which
                ' the Catch reports.
                Case "GenSavingRep"

                    Me.ReportViewer1.Visible = True

                    Me.GenStats_SavingsRepDataTableAdapter1.FillBySchemeYear(Me.DsRpt1.GenStats_SavingsRepData, ComboBox1.Text, CInt(TextBox1.Text))

                    Dim ReportDataSource1 As New ReportDataSource

                    ReportDataSource1.Name = "dsRpt"

                    ReportDataSource1.Value = Me.DsRpt1.GenStats_SavingsRepData

                    Me.ReportViewer1.LocalReport.DataSources.Clear()

                    Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)

                    Me.ReportViewer1.ProcessingMode = Microsoft.Reporting.WinForms.ProcessingMode.Local

                    Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "LanneTia.rptWin_GenSavingRepData.rdlc"

                    Me.ReportViewer1.RefreshReport()
                Case "PractionerByAmount"

                    Me.ReportViewer1.Visible = True

                    ' Reset discards the previous report definition and its data sources. It must
                    ' come before the data sources are added here; reversing the order would wipe
                    ' the newly added source.
                    Me.ReportViewer1.Reset()

                    Me.Top10_PracticebyAmountTableAdapter1.Fill(Me.DsRpt1.Top10_PracticebyAmount, DateTimePicker1.Value, DateTimePicker2.Value)

                    Dim ReportDataSource1 As New ReportDataSource

                    ReportDataSource1.Name = "dsRpt"

                    ReportDataSource1.Value = Me.DsRpt1.Top10_PracticebyAmount

                    Me.ReportViewer1.LocalReport.DataSources.Clear()

                    Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)

                    Me.ReportViewer1.ProcessingMode = Microsoft.Reporting.WinForms.ProcessingMode.Local

                    ' The data source name "dsRpt" used throughout must equal the dataset name
                    ' inside each .rdlc, or processing fails with a missing-data-source error.
                    Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "LanneTia.rptWin_Top10.rdlc"

                    Me.ReportViewer1.RefreshReport()

                Case "PractionerByDependantsSeen"

                    Me.ReportViewer1.Visible = True

                    Me.ReportViewer1.Reset()

                    Me.GetTop10ByDependantTableAdapter1.Fill(Me.DsRpt1.GetTop10ByDependant, DateTimePicker1.Value, DateTimePicker2.Value)

                    Dim ReportDataSource1 As New ReportDataSource

                    ReportDataSource1.Name = "dsRpt"

                    ReportDataSource1.Value = Me.DsRpt1.GetTop10ByDependant

                    Me.ReportViewer1.LocalReport.DataSources.Clear()

                    Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)

                    Me.ReportViewer1.ProcessingMode = Microsoft.Reporting.WinForms.ProcessingMode.Local

                    Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "LanneTia.rptWin_Top10byDependantSeen.rdlc"

                    Me.ReportViewer1.RefreshReport()

                Case "SavingRep"

                    Me.ReportViewer1.Visible = True

                    Me.Stats_SavingsRepDataTableAdapter1.Fill(Me.DsRpt1.stats_SavingsRepData, ComboBox1.Text, CInt(TextBox1.Text))

                    Dim ReportDataSource1 As New ReportDataSource

                    ReportDataSource1.Name = "dsRpt"

                    ReportDataSource1.Value = Me.DsRpt1.stats_SavingsRepData

                    Me.ReportViewer1.LocalReport.DataSources.Clear()

                    Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)

                    Me.ReportViewer1.ProcessingMode = Microsoft.Reporting.WinForms.ProcessingMode.Local

                    Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "LanneTia.Report1.rdlc"

                    Me.ReportViewer1.RefreshReport()

                Case "Main_ByAmount"

                    Me.ReportViewer1.Visible = True

                    Me.ReportViewer1.Reset()

                    ' SelectedValue is Nothing when no scheme is selected, and ToString then
                    ' throws; the Catch turns that into the message box.
                    Dim Scheme As String = ComboBox1.SelectedValue.ToString

                    ' The pickers are passed in the order DateTimePicker2, DateTimePicker1, the
                    ' reverse of the neighbouring cases. Any change to this adapter's parameter
                    ' order must keep that mapping.
                    Me.Main_Top10_PracticsebyAmountTableAdapter1.Fill(Me.DsRpt1.Main_Top10_PracticsebyAmount, DateTimePicker2.Value, DateTimePicker1.Value, Scheme)


                    Dim ReportDataSource1 As New ReportDataSource

                    ReportDataSource1.Name = "dsRpt"

                    ReportDataSource1.Value = Me.DsRpt1.Main_Top10_PracticsebyAmount

                    Me.ReportViewer1.LocalReport.DataSources.Clear()

                    Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)

                    Me.ReportViewer1.ProcessingMode = Microsoft.Reporting.WinForms.ProcessingMode.Local

                    Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "LanneTia.rptWin_Top10_Main.rdlc"

                    Me.ReportViewer1.RefreshReport()

                Case "Main_ByDependant"

                    Me.ReportViewer1.Visible = True

                    Me.ReportViewer1.Reset()

                    Dim Scheme As String = ComboBox1.SelectedValue.ToString

                    Me.GetMainTop10ByDependantTableAdapter1.Fill(Me.DsRpt1.GetMainTop10ByDependant, DateTimePicker1.Value, DateTimePicker2.Value, Scheme)


                    Dim ReportDataSource1 As New ReportDataSource

                    ReportDataSource1.Name = "dsRpt"

                    ReportDataSource1.Value = Me.DsRpt1.GetMainTop10ByDependant

                    Me.ReportViewer1.LocalReport.DataSources.Clear()

                    Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)

                    Me.ReportViewer1.ProcessingMode = Microsoft.Reporting.WinForms.ProcessingMode.Local

                    Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "LanneTia.rptWin_Top10_MainbyDependantSeen.rdlc"

                    Me.ReportViewer1.RefreshReport()

                Case "Top10_MostRejected"

                    Me.ReportViewer1.Visible = True

                    Me.ReportViewer1.Reset()

                    Dim SchemeCode As String = ComboBox1.SelectedValue.ToString

                    Me.Top10_MostRejectedTableAdapter1.Fill(Me.DsRpt1.Top10_MostRejected, DateTimePicker1.Value, DateTimePicker2.Value, SchemeCode)


                    Dim ReportDataSource1 As New ReportDataSource

                    ReportDataSource1.Name = "dsRpt"

                    ReportDataSource1.Value = Me.DsRpt1.Top10_MostRejected

                    Me.ReportViewer1.LocalReport.DataSources.Clear()

                    Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)

                    Me.ReportViewer1.ProcessingMode = Microsoft.Reporting.WinForms.ProcessingMode.Local

                    Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "LanneTia.rptWin_Top10_MostRejected.rdlc"

                    Me.ReportViewer1.RefreshReport()

                Case "Top10_GenMostRejected"

                    Me.ReportViewer1.Visible = True

                    Me.ReportViewer1.Reset()

                    Me.Top10_GenMostRejectedTableAdapter1.Fill(Me.DsRpt1.Top10_GenMostRejected, DateTimePicker1.Value, DateTimePicker2.Value)


                    Dim ReportDataSource1 As New ReportDataSource

                    ReportDataSource1.Name = "dsRPT"

                    ReportDataSource1.Value = Me.DsRpt1.Top10_GenMostRejected

                    Me.ReportViewer1.LocalReport.DataSources.Clear()

                    Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)

                    Me.ReportViewer1.ProcessingMode = Microsoft.Reporting.WinForms.ProcessingMode.Local

                    Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "LanneTia.rptWin_Top10_GenMostRejected.rdlc"

                    Me.ReportViewer1.RefreshReport()

                Case "GenTop10_HighestClaimDetails"

                    Me.ReportViewer1.Visible = True

                    Me.ReportViewer1.Reset()

                    Me.GetGenTop10HighestClaimsTableAdapter1.Fill(Me.DsRpt1.GetGenTop10HighestClaims, DateTimePicker1.Value, DateTimePicker2.Value)


                    Dim ReportDataSource1 As New ReportDataSource

                    ReportDataSource1.Name = "dsRpt"

                    ReportDataSource1.Value = Me.DsRpt1.GetGenTop10HighestClaims

                    Me.ReportViewer1.LocalReport.DataSources.Clear()

                    Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)

                    Me.ReportViewer1.ProcessingMode = Microsoft.Reporting.WinForms.ProcessingMode.Local

                    Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "LanneTia.rptWIN_GenTop10_HighestClaimsSummary.rdlc"

                    Me.ReportViewer1.RefreshReport()

                Case "Top10_HighestClaimDetails"

                    Me.ReportViewer1.Visible = True

                    Me.ReportViewer1.Reset()

                    Dim Scheme As String = ComboBox1.SelectedValue.ToString

                    Me.GetTop10HighestClaimsTableAdapter1.Fill(Me.DsRpt1.GetTop10HighestClaims, DateTimePicker1.Value, DateTimePicker2.Value, Scheme)


                    Dim ReportDataSource1 As New ReportDataSource

                    ReportDataSource1.Name = "dsRpt"

                    ReportDataSource1.Value = Me.DsRpt1.GetTop10HighestClaims

                    Me.ReportViewer1.LocalReport.DataSources.Clear()

                    Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)

                    Me.ReportViewer1.ProcessingMode = Microsoft.Reporting.WinForms.ProcessingMode.Local

                    ' Uses the same report definition as GenTop10_HighestClaimDetails, so
                    ' GetTop10HighestClaims must supply the fields that report reads under the
                    ' name "dsRpt".
                    Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "LanneTia.rptWIN_GenTop10_HighestClaimsSummary.rdlc"

                    Me.ReportViewer1.RefreshReport()

                Case "ClaimsPerMonth"

                    Me.ReportViewer1.Visible = True

                    Me.ReportViewer1.Reset()

                    ' SelectedValue is passed as an Object without ToString, so an empty selection
                    ' reaches the adapter as Nothing instead of failing here.
                    Me.Stats_ClaimsPerMonthTableAdapter1.Fill(Me.DsRpt1.Stats_ClaimsPerMonth, CInt(TextBox1.Text), ComboBox1.SelectedValue)


                    Dim ReportDataSource1 As New ReportDataSource

                    ReportDataSource1.Name = "dsRpt"

                    ReportDataSource1.Value = Me.DsRpt1.Stats_ClaimsPerMonth

                    Me.ReportViewer1.LocalReport.DataSources.Clear()

                    Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)

                    Me.ReportViewer1.ProcessingMode = Microsoft.Reporting.WinForms.ProcessingMode.Local

                    Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "LanneTia.rptWin_ClaimsPerMonth.rdlc"

                    Me.ReportViewer1.RefreshReport()

                Case "Gen_ClaimsPerMonth"

                    Me.ReportViewer1.Visible = True

                    Me.ReportViewer1.Reset()

                    Me.GenStats_ClaimsPerMonthTableAdapter1.Fill(Me.DsRpt1.GenStats_ClaimsPerMonth, CInt(TextBox1.Text), ComboBox1.SelectedValue)


                    Dim ReportDataSource1 As New ReportDataSource

                    ReportDataSource1.Name = "dsRpt"

                    ReportDataSource1.Value = Me.DsRpt1.GenStats_ClaimsPerMonth

                    Me.ReportViewer1.LocalReport.DataSources.Clear()

                    Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)

                    Me.ReportViewer1.ProcessingMode = Microsoft.Reporting.WinForms.ProcessingMode.Local

                    Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "LanneTia.rptWin_ClaimsPerMonth.rdlc"

                    Me.ReportViewer1.RefreshReport()

                Case "ListDoctors"

                    Me.ReportViewer1.Visible = True

                    Me.ReportViewer1.Reset()

                    ' SelectedItem is one of the letter strings from GetAlphabet, or Nothing if no
                    ' letter has been picked.
                    Me.LstHCPAddressTableAdapter1.Fill(Me.DsRpt1.lstHCPAddress, ComboBox2.SelectedItem)


                    Dim ReportDataSource1 As New ReportDataSource

                    ReportDataSource1.Name = "dsRpt"

                    ReportDataSource1.Value = Me.DsRpt1.lstHCPAddress

                    Me.ReportViewer1.LocalReport.DataSources.Clear()

                    Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)

                    Me.ReportViewer1.ProcessingMode = Microsoft.Reporting.WinForms.ProcessingMode.Local

                    Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "LanneTia.rptWin_ListHCP.rdlc"

                    Me.ReportViewer1.RefreshReport()

                Case "BatchListing"

                    Me.ReportViewer1.Visible = True

                    Me.ReportViewer1.Reset()

                    Me.LstErrorsTableAdapter1.Fill(Me.DsRpt1.lstErrors, tb_BatchNo.Text)


                    Dim ReportDataSource1 As New ReportDataSource

                    ReportDataSource1.Name = "dsRpt"

                    ReportDataSource1.Value = Me.DsRpt1.lstErrors

                    Me.ReportViewer1.LocalReport.DataSources.Clear()

                    Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)

                    Me.ReportViewer1.ProcessingMode = Microsoft.Reporting.WinForms.ProcessingMode.Local

                    Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "LanneTia.rptWIN_BatchListing.rdlc"

                    Me.ReportViewer1.RefreshReport()

                Case "SLAReport"

                    Me.ReportViewer1.Visible = True

                    Me.ReportViewer1.Reset()

                    ' The SLA report needs three data sources, all shaped like lstDateFileCreated.
                    ' Each is filled into its own dataset (DsRpt1, DsRpt2, DsRpt3) because one
                    ' dataset holds only one set of rows per table name. They bind as "dsRpt",
                    ' "dsRpt1" and "dsRpt2", and only DateTimePicker1 drives all three queries.
                    Me.LstDateFileCreatedTableAdapter1.FillByDaysFiles(Me.DsRpt1.lstDateFileCreated, DateTimePicker1.Value)


                    Dim ReportDataSource1 As New ReportDataSource

                    ReportDataSource1.Name = "dsRpt"

                    ReportDataSource1.Value = Me.DsRpt1.lstDateFileCreated

                    ' Clear runs once, before the first Add; the two later sources are appended to
                    ' it, so no Clear may be inserted between these adds.
                    Me.ReportViewer1.LocalReport.DataSources.Clear()

                    Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)

                    ' The same adapter instance fills both DsRpt2 and DsRpt3, each through a
                    ' different query method.
                    Me.LstDateFileCreatedTableAdapter2.FillByOldToday(Me.DsRpt2.lstDateFileCreated, DateTimePicker1.Value)

                    Dim rptDataSourceBar As New ReportDataSource

                    rptDataSourceBar.Name = "dsRpt1"

                    rptDataSourceBar.Value = Me.DsRpt2.lstDateFileCreated

                    Me.ReportViewer1.LocalReport.DataSources.Add(rptDataSourceBar)

                    Me.LstDateFileCreatedTableAdapter2.FillByOS(Me.DsRpt3.lstDateFileCreated, DateTimePicker1.Value)

                    Dim rptPieData As New ReportDataSource

                    rptPieData.Name = "dsRpt2"

                    rptPieData.Value = Me.DsRpt3.lstDateFileCreated

                    Me.ReportViewer1.LocalReport.DataSources.Add(rptPieData)

                    Me.ReportViewer1.ProcessingMode = Microsoft.Reporting.WinForms.ProcessingMode.Local

                    Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "LanneTia.SLAReport.rdlc"

                    Me.ReportViewer1.RefreshReport()

                Case "ErrorListing"

                    Me.ReportViewer1.Visible = True

                    Me.ReportViewer1.Reset()

                    ' Only the header table is bound to the main report; the detail rows arrive
                    ' through Subreport2ProcessingEventHandler, which reads the same tb_BatchNo.
                    Me.LstErrorsHeaderTableAdapter1.Fill(Me.DsEDI1.lstErrorsHeader, tb_BatchNo.Text)

                    Dim ReportDataSource1 As New ReportDataSource

                    ReportDataSource1.Name = "dsEDI"

                    ReportDataSource1.Value = Me.DsEDI1.lstErrorsHeader

                    With Me.ReportViewer1.LocalReport

                        ' The handler must be attached before RefreshReport so the subreport finds
                        ' its data source when it is processed.
                        AddHandler Me.ReportViewer1.LocalReport.SubreportProcessing, AddressOf Subreport2ProcessingEventHandler

                    End With


                    Me.ReportViewer1.LocalReport.DataSources.Clear()

                    Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)

                    Me.ReportViewer1.ProcessingMode = Microsoft.Reporting.WinForms.ProcessingMode.Local

                    Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "LanneTia.dsRptWin_ListErrors.rdlc"

                    Me.ReportViewer1.RefreshReport()

                Case "Gen_TariffListing"

                    Me.ReportViewer1.Visible = True

                    Me.ReportViewer1.Reset()

                    ' The year goes in as the raw TextBox1 string rather than through CInt, so any
                    ' conversion is left to the adapter's parameter type.
                    Me.GenStats_ValuePerTariffTableAdapter1.FillBySchemeYear(Me.DsRpt1.GenStats_ValuePerTariff, ComboBox1.Text, TextBox1.Text)


                    Dim ReportDataSource1 As New ReportDataSource

                    ReportDataSource1.Name = "dsRpt"

                    ReportDataSource1.Value = Me.DsRpt1.GenStats_ValuePerTariff


                    Me.ReportViewer1.LocalReport.DataSources.Clear()

                    Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)

                    Me.ReportViewer1.ProcessingMode = Microsoft.Reporting.WinForms.ProcessingMode.Local

                    Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "LanneTia.rptWin_GenPerTariff.rdlc"

                    Me.ReportViewer1.RefreshReport()
            End Select


        Catch myExcept As Exception

            ' Only the exception message is shown; the viewer stays visible with whatever state
            ' the failed case had reached.
            MsgBox("The Report could not be loaded.  See attached message " & vbNewLine & myExcept.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Switches the group box to the scheme-and-date-range layout, hiding the year text box and
    ''' Label2. DateTimePicker1 is set to the start of the current year, and DateTimePicker2 keeps
    ''' its current value.
    ''' </summary>
    Private Sub ShowDateGroupbox()

        Me.GroupBox1.Visible = True

        Me.Label1.Visible = True

        Me.Label2.Visible = False

        Me.ComboBox1.Visible = True

        Me.TextBox1.Visible = False

        Me.Label3.Visible = True

        Me.Label4.Visible = True

        Me.DateTimePicker1.Visible = True

        Me.DateTimePicker2.Visible = True

        Dim sYear As String = Now.Year.ToString

        Dim lowDate As Date

        ' CDate parses with the current culture. With day and month both "01", the string reads as
        ' 1 January whether the culture puts day or month first.
        lowDate = CDate("01/01/" + sYear)

        Me.DateTimePicker1.Value = lowDate

    End Sub


    ''' <summary>
    ''' Snaps this form against frmReportSelector when it is dragged close. Assigning Location
    ''' raises this handler again, but on that pass the form is already at the snapped point, so the
    ''' same value is assigned.
    ''' </summary>
    Private Sub rptViewerWin_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LocationChanged

        ' frmReportSelector is the Visual Basic default instance of that form, so its current
        ' position is read without holding a reference.
        Dim parentForm As Form = frmReportSelector

        ' With R as the parent's right edge, the test holds when R-15 < X < R+15. Example: parent
        ' at X=100, width 400, so R=500. A drop at X=510 lies inside the range 485 to 515 and is
        ' moved to X=505, leaving a 5-pixel gap.
        If Me.Location.X - (parentForm.Location.X + parentForm.Width) < 15 And parentForm.Location.X + parentForm.Width - 15 < Me.Location.X Then
            Me.Location = New System.Drawing.Point(parentForm.Location.X + parentForm.Width + 5, Me.Location.Y)
        End If


        ' The vertical snap aligns with the parent's top edge, not its bottom. A top within 15
        ' pixels either side of the parent's top is set to parent top plus 5.
        If Me.Location.Y - parentForm.Location.Y < 15 And parentForm.Location.Y - 15 < Me.Location.Y Then
            Me.Location = New System.Drawing.Point(Me.Location.X, parentForm.Location.Y + 5)
        End If
    End Sub

    ''' <summary>
    ''' Leaves only Label5 and tb_BatchNo visible in the group box. Label3 and Label4 are first
    ''' moved to Label1's row and keep that position for the rest of the form's life, even if a
    ''' later layout shows them.
    ''' </summary>
    Private Sub ShowBatchOnly()

        Me.GroupBox1.Visible = True

        Dim YLabelLocation As Integer = Me.Label1.Location.Y

        Me.Label3.Location = New System.Drawing.Point(Me.Label3.Location.X, YLabelLocation)

        Me.Label4.Location = New System.Drawing.Point(Me.Label4.Location.X, YLabelLocation)

        Me.Label1.Visible = False

        Me.Label2.Visible = False

        Me.ComboBox1.Visible = False

        Me.TextBox1.Visible = False

        Me.Label3.Visible = False

        Me.Label4.Visible = False

        Me.DateTimePicker1.Visible = False

        Me.DateTimePicker2.Visible = False

        Me.Label5.Visible = True

        Me.tb_BatchNo.Visible = True

    End Sub

  
End Class
