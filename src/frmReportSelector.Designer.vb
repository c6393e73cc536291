<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReportSelector
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.Top10ReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ts10_Managed = New System.Windows.Forms.ToolStripMenuItem
        Me.TS10_Amount = New System.Windows.Forms.ToolStripMenuItem
        Me.ts10_Dependants = New System.Windows.Forms.ToolStripMenuItem
        Me.ts10_MostRejected = New System.Windows.Forms.ToolStripMenuItem
        Me.ts10_HighestClaims = New System.Windows.Forms.ToolStripMenuItem
        Me.ts10_Shadowed = New System.Windows.Forms.ToolStripMenuItem
        Me.ts10_GenAmounts = New System.Windows.Forms.ToolStripMenuItem
        Me.ts10_GenDependants = New System.Windows.Forms.ToolStripMenuItem
        Me.ts10_GenMostRejected = New System.Windows.Forms.ToolStripMenuItem
        Me.tsGen_HighestClaimValue = New System.Windows.Forms.ToolStripMenuItem
        Me.SavingsReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.tsMain_Savings = New System.Windows.Forms.ToolStripMenuItem
        Me.tsGen_Savings = New System.Windows.Forms.ToolStripMenuItem
        Me.ClaimReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.tsBatchDetail = New System.Windows.Forms.ToolStripMenuItem
        Me.ClaimSummaryPerMonthToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ts_ClaimsPerMonth = New System.Windows.Forms.ToolStripMenuItem
        Me.tsGen_ClaimsperMonth = New System.Windows.Forms.ToolStripMenuItem
        Me.ClaimSummaryPerTariffCodeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.tsErrorDetail = New System.Windows.Forms.ToolStripMenuItem
        Me.ts_Scheme12 = New System.Windows.Forms.ToolStripMenuItem
        Me.Scheme10ExportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StatisticalReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ErrorsCorrectedByPracticeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SpecificReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ts_ListDoctors = New System.Windows.Forms.ToolStripMenuItem
        Me.SLAReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PeerReviewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Top10ReportsToolStripMenuItem, Me.SavingsReportsToolStripMenuItem, Me.ClaimReportsToolStripMenuItem, Me.StatisticalReportsToolStripMenuItem, Me.SpecificReportsToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(4, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(762, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'Top10ReportsToolStripMenuItem
        '
        Me.Top10ReportsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ts10_Managed, Me.ts10_Shadowed})
        Me.Top10ReportsToolStripMenuItem.Name = "Top10ReportsToolStripMenuItem"
        Me.Top10ReportsToolStripMenuItem.Size = New System.Drawing.Size(98, 20)
        Me.Top10ReportsToolStripMenuItem.Text = "Top 10 Reports"
        '
        'ts10_Managed
        '
        Me.ts10_Managed.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TS10_Amount, Me.ts10_Dependants, Me.ts10_MostRejected, Me.ts10_HighestClaims})
        Me.ts10_Managed.Name = "ts10_Managed"
        Me.ts10_Managed.Size = New System.Drawing.Size(178, 22)
        Me.ts10_Managed.Text = "Managed schemes"
        '
        'TS10_Amount
        '
        Me.TS10_Amount.Name = "TS10_Amount"
        Me.TS10_Amount.Size = New System.Drawing.Size(244, 22)
        Me.TS10_Amount.Text = "By Practice by amount"
        '
        'ts10_Dependants
        '
        Me.ts10_Dependants.Name = "ts10_Dependants"
        Me.ts10_Dependants.Size = New System.Drawing.Size(244, 22)
        Me.ts10_Dependants.Text = "By Practice by no of dependants"
        '
        'ts10_MostRejected
        '
        Me.ts10_MostRejected.Name = "ts10_MostRejected"
        Me.ts10_MostRejected.Size = New System.Drawing.Size(244, 22)
        Me.ts10_MostRejected.Text = "By Practice - Most rejected"
        '
        'ts10_HighestClaims
        '
        Me.ts10_HighestClaims.Name = "ts10_HighestClaims"
        Me.ts10_HighestClaims.Size = New System.Drawing.Size(244, 22)
        Me.ts10_HighestClaims.Text = "Top 10 Highest Claims"
        '
        'ts10_Shadowed
        '
        Me.ts10_Shadowed.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ts10_GenAmounts, Me.ts10_GenDependants, Me.ts10_GenMostRejected, Me.tsGen_HighestClaimValue})
        Me.ts10_Shadowed.Name = "ts10_Shadowed"
        Me.ts10_Shadowed.Size = New System.Drawing.Size(178, 22)
        Me.ts10_Shadowed.Text = "Shadowed schemes"
        '
        'ts10_GenAmounts
        '
        Me.ts10_GenAmounts.Name = "ts10_GenAmounts"
        Me.ts10_GenAmounts.Size = New System.Drawing.Size(244, 22)
        Me.ts10_GenAmounts.Text = "By Practice by Amount"
        '
        'ts10_GenDependants
        '
        Me.ts10_GenDependants.Name = "ts10_GenDependants"
        Me.ts10_GenDependants.Size = New System.Drawing.Size(244, 22)
        Me.ts10_GenDependants.Text = "By Practice by no of dependants"
        '
        'ts10_GenMostRejected
        '
        Me.ts10_GenMostRejected.Name = "ts10_GenMostRejected"
        Me.ts10_GenMostRejected.Size = New System.Drawing.Size(244, 22)
        Me.ts10_GenMostRejected.Text = "By Practice - Most Rejected"
        '
        'tsGen_HighestClaimValue
        '
        Me.tsGen_HighestClaimValue.Name = "tsGen_HighestClaimValue"
        Me.tsGen_HighestClaimValue.Size = New System.Drawing.Size(244, 22)
        Me.tsGen_HighestClaimValue.Text = "Highest claim value by practice"
        '
        'SavingsReportsToolStripMenuItem
        '
        Me.SavingsReportsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsMain_Savings, Me.tsGen_Savings})
        Me.SavingsReportsToolStripMenuItem.Name = "SavingsReportsToolStripMenuItem"
        Me.SavingsReportsToolStripMenuItem.Size = New System.Drawing.Size(102, 20)
        Me.SavingsReportsToolStripMenuItem.Text = "Savings Reports"
        '
        'tsMain_Savings
        '
        Me.tsMain_Savings.Name = "tsMain_Savings"
        Me.tsMain_Savings.Size = New System.Drawing.Size(179, 22)
        Me.tsMain_Savings.Text = "Managed Schemes"
        '
        'tsGen_Savings
        '
        Me.tsGen_Savings.Name = "tsGen_Savings"
        Me.tsGen_Savings.Size = New System.Drawing.Size(179, 22)
        Me.tsGen_Savings.Text = "Shadowed Schemes"
        '
        'ClaimReportsToolStripMenuItem
        '
        Me.ClaimReportsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsBatchDetail, Me.ClaimSummaryPerMonthToolStripMenuItem, Me.ClaimSummaryPerTariffCodeToolStripMenuItem, Me.tsErrorDetail, Me.ts_Scheme12, Me.Scheme10ExportToolStripMenuItem})
        Me.ClaimReportsToolStripMenuItem.Name = "ClaimReportsToolStripMenuItem"
        Me.ClaimReportsToolStripMenuItem.Size = New System.Drawing.Size(93, 20)
        Me.ClaimReportsToolStripMenuItem.Text = "Claim Reports"
        '
        'tsBatchDetail
        '
        Me.tsBatchDetail.Name = "tsBatchDetail"
        Me.tsBatchDetail.Size = New System.Drawing.Size(241, 22)
        Me.tsBatchDetail.Text = "Batch detail report"
        '
        'ClaimSummaryPerMonthToolStripMenuItem
        '
        Me.ClaimSummaryPerMonthToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ts_ClaimsPerMonth, Me.tsGen_ClaimsperMonth})
        Me.ClaimSummaryPerMonthToolStripMenuItem.Name = "ClaimSummaryPerMonthToolStripMenuItem"
        Me.ClaimSummaryPerMonthToolStripMenuItem.Size = New System.Drawing.Size(241, 22)
        Me.ClaimSummaryPerMonthToolStripMenuItem.Text = "Claim Summary per Month"
        '
        'ts_ClaimsPerMonth
        '
        Me.ts_ClaimsPerMonth.Name = "ts_ClaimsPerMonth"
        Me.ts_ClaimsPerMonth.Size = New System.Drawing.Size(174, 22)
        Me.ts_ClaimsPerMonth.Text = "Managed Schemes"
        '
        'tsGen_ClaimsperMonth
        '
        Me.tsGen_ClaimsperMonth.Name = "tsGen_ClaimsperMonth"
        Me.tsGen_ClaimsperMonth.Size = New System.Drawing.Size(174, 22)
        Me.tsGen_ClaimsperMonth.Text = "Shadowed Scheme"
        '
        'ClaimSummaryPerTariffCodeToolStripMenuItem
        '
        Me.ClaimSummaryPerTariffCodeToolStripMenuItem.Name = "ClaimSummaryPerTariffCodeToolStripMenuItem"
        Me.ClaimSummaryPerTariffCodeToolStripMenuItem.Size = New System.Drawing.Size(241, 22)
        Me.ClaimSummaryPerTariffCodeToolStripMenuItem.Text = "Claim Summary per Tariff Code"
        '
        'tsErrorDetail
        '
        Me.tsErrorDetail.Name = "tsErrorDetail"
        Me.tsErrorDetail.Size = New System.Drawing.Size(241, 22)
        Me.tsErrorDetail.Text = "Claim EDI Errors"
        '
        'ts_Scheme12
        '
        Me.ts_Scheme12.Name = "ts_Scheme12"
        Me.ts_Scheme12.Size = New System.Drawing.Size(241, 22)
        Me.ts_Scheme12.Text = "Scheme 12 Export"
        '
        'Scheme10ExportToolStripMenuItem
        '
        Me.Scheme10ExportToolStripMenuItem.Name = "Scheme10ExportToolStripMenuItem"
        Me.Scheme10ExportToolStripMenuItem.Size = New System.Drawing.Size(241, 22)
        Me.Scheme10ExportToolStripMenuItem.Text = "Scheme 10 Export"
        '
        'StatisticalReportsToolStripMenuItem
        '
        Me.StatisticalReportsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ErrorsCorrectedByPracticeToolStripMenuItem})
        Me.StatisticalReportsToolStripMenuItem.Name = "StatisticalReportsToolStripMenuItem"
        Me.StatisticalReportsToolStripMenuItem.Size = New System.Drawing.Size(112, 20)
        Me.StatisticalReportsToolStripMenuItem.Text = "Statistical Reports"
        '
        'ErrorsCorrectedByPracticeToolStripMenuItem
        '
        Me.ErrorsCorrectedByPracticeToolStripMenuItem.Name = "ErrorsCorrectedByPracticeToolStripMenuItem"
        Me.ErrorsCorrectedByPracticeToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.ErrorsCorrectedByPracticeToolStripMenuItem.Text = "Errors Corrected by practice"
        '
        'SpecificReportsToolStripMenuItem
        '
        Me.SpecificReportsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ts_ListDoctors, Me.SLAReportToolStripMenuItem, Me.PeerReviewToolStripMenuItem})
        Me.SpecificReportsToolStripMenuItem.Name = "SpecificReportsToolStripMenuItem"
        Me.SpecificReportsToolStripMenuItem.Size = New System.Drawing.Size(103, 20)
        Me.SpecificReportsToolStripMenuItem.Text = "Specific Reports"
        '
        'ts_ListDoctors
        '
        Me.ts_ListDoctors.Name = "ts_ListDoctors"
        Me.ts_ListDoctors.Size = New System.Drawing.Size(206, 22)
        Me.ts_ListDoctors.Text = "List Medical Practitioners"
        '
        'SLAReportToolStripMenuItem
        '
        Me.SLAReportToolStripMenuItem.Name = "SLAReportToolStripMenuItem"
        Me.SLAReportToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.SLAReportToolStripMenuItem.Text = "SLA Report"
        '
        'PeerReviewToolStripMenuItem
        '
        Me.PeerReviewToolStripMenuItem.Name = "PeerReviewToolStripMenuItem"
        Me.PeerReviewToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.PeerReviewToolStripMenuItem.Text = "Peer Review"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(52, 20)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.TextBox4)
        Me.GroupBox1.Controls.Add(Me.TextBox3)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Location = New System.Drawing.Point(31, 126)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(663, 159)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GroupBox1"
        Me.GroupBox1.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(18, 100)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(30, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Foler"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(140, 97)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(496, 20)
        Me.TextBox4.TabIndex = 6
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(140, 71)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(496, 20)
        Me.TextBox3.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(18, 74)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(102, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Settings Connection"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(18, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(91, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Connection String"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(140, 45)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(496, 20)
        Me.TextBox2.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(18, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Computer"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(140, 19)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(496, 20)
        Me.TextBox1.TabIndex = 0
        '
        'frmReportSelector
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(762, 365)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "frmReportSelector"
        Me.Text = "lanneTia"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents Top10ReportsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ts10_Managed As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ts10_Shadowed As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SavingsReportsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsMain_Savings As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsGen_Savings As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClaimReportsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsBatchDetail As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatisticalReportsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpecificReportsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TS10_Amount As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ts10_Dependants As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ts10_MostRejected As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ts10_GenAmounts As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ts10_GenDependants As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ts10_GenMostRejected As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsGen_HighestClaimValue As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ts10_HighestClaims As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClaimSummaryPerMonthToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ts_ClaimsPerMonth As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsGen_ClaimsperMonth As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ts_ListDoctors As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClaimSummaryPerTariffCodeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsErrorDetail As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ErrorsCorrectedByPracticeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SLAReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents PeerReviewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ts_Scheme12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Scheme10ExportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
