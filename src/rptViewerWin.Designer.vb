<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptViewerWin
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
        components = New System.ComponentModel.Container()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.tblGenClaimHeaderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsGeneralClaims = New LanneTia.dsGeneralClaims()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.tblGenClaimHeaderTableAdapter = New LanneTia.dsGeneralClaimsTableAdapters.tblGenClaimHeaderTableAdapter()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TblSchemeTableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsRpt1 = New LanneTia.dsRpt()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.tb_BatchNo = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Top10_PracticebyAmountTableAdapter1 = New LanneTia.dsRptTableAdapters.Top10_PracticebyAmountTableAdapter()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Top10_PracticebyDependantTableAdapter1 = New LanneTia.dsRptTableAdapters.Top10_PracticebyDependantTableAdapter()
        Me.GenStats_SavingsRepDataTableAdapter1 = New LanneTia.dsRptTableAdapters.GenStats_SavingsRepDataTableAdapter()
        Me.GetTop10ByDependantTableAdapter1 = New LanneTia.dsRptTableAdapters.GetTop10ByDependantTableAdapter()
        Me.Stats_SavingsRepDataTableAdapter1 = New LanneTia.dsRptTableAdapters.stats_SavingsRepDataTableAdapter()
        Me.Main_Top10_PracticsebyAmountTableAdapter1 = New LanneTia.dsRptTableAdapters.Main_Top10_PracticsebyAmountTableAdapter()
        Me.GetMainTop10ByDependantTableAdapter1 = New LanneTia.dsRptTableAdapters.GetMainTop10ByDependantTableAdapter()
        Me.Top10_MostRejectedTableAdapter1 = New LanneTia.dsRptTableAdapters.Top10_MostRejectedTableAdapter()
        Me.Top10_GenMostRejectedTableAdapter1 = New LanneTia.dsRptTableAdapters.Top10_GenMostRejectedTableAdapter()
        Me.GetGenTop10HighestClaimsTableAdapter1 = New LanneTia.dsRptTableAdapters.GetGenTop10HighestClaimsTableAdapter()
        Me.GetTop10HighestClaimsTableAdapter1 = New LanneTia.dsRptTableAdapters.GetTop10HighestClaimsTableAdapter()
        Me.Stats_ClaimsPerMonthTableAdapter1 = New LanneTia.dsRptTableAdapters.Stats_ClaimsPerMonthTableAdapter()
        Me.GenStats_ClaimsPerMonthTableAdapter1 = New LanneTia.dsRptTableAdapters.GenStats_ClaimsPerMonthTableAdapter()
        Me.Stats_ClaimsPerMonthTableAdapter2 = New LanneTia.dsRptTableAdapters.Stats_ClaimsPerMonthTableAdapter()
        Me.TblSchemeTableTableAdapter1 = New LanneTia.dsRptTableAdapters.tblSchemeTableTableAdapter()
        Me.LstHCPAddressTableAdapter1 = New LanneTia.dsRptTableAdapters.lstHCPAddressTableAdapter()
        Me.LstErrorsTableAdapter1 = New LanneTia.dsRptTableAdapters.lstErrorsTableAdapter()
        Me.GenStats_ValuePerTariffTableAdapter1 = New LanneTia.dsRptTableAdapters.GenStats_ValuePerTariffTableAdapter()
        Me.DsEDI1 = New LanneTia.dsEDI()
        Me.LstErrorDetailsTableAdapter1 = New LanneTia.dsEDITableAdapters.lstErrorDetailsTableAdapter()
        Me.LstErrorsHeaderTableAdapter1 = New LanneTia.dsEDITableAdapters.lstErrorsHeaderTableAdapter()
        Me.LstErrorDetailsTableAdapter2 = New LanneTia.dsEDITableAdapters.lstErrorDetailsTableAdapter()
        Me.LstDateFileCreatedTableAdapter1 = New LanneTia.dsRptTableAdapters.lstDateFileCreatedTableAdapter()
        Me.LstDateFileCreatedTableAdapter2 = New LanneTia.dsRptTableAdapters.lstDateFileCreatedTableAdapter()
        Me.DsRpt2 = New LanneTia.dsRpt()
        Me.DsRpt3 = New LanneTia.dsRpt()
        CType(Me.tblGenClaimHeaderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsGeneralClaims, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblSchemeTableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsRpt1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsEDI1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsRpt2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsRpt3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tblGenClaimHeaderBindingSource
        '
        Me.tblGenClaimHeaderBindingSource.DataMember = "tblGenClaimHeader"
        Me.tblGenClaimHeaderBindingSource.DataSource = Me.dsGeneralClaims
        '
        'dsGeneralClaims
        '
        Me.dsGeneralClaims.DataSetName = "dsGeneralClaims"
        Me.dsGeneralClaims.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReportViewer1.AutoSize = True
        ReportDataSource1.Name = "ds"
        ReportDataSource1.Value = Me.tblGenClaimHeaderBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "LanneTia.rptWin_Top10.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 93)
        Me.ReportViewer1.Margin = New System.Windows.Forms.Padding(2)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(900, 334)
        Me.ReportViewer1.TabIndex = 0
        '
        'tblGenClaimHeaderTableAdapter
        '
        Me.tblGenClaimHeaderTableAdapter.ClearBeforeFill = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 36)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(79, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Select Scheme"
        '
        'ComboBox1
        '
        Me.ComboBox1.DataSource = Me.TblSchemeTableBindingSource
        Me.ComboBox1.DisplayMember = "tSchemeName"
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(122, 33)
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(193, 21)
        Me.ComboBox1.TabIndex = 1
        Me.ComboBox1.ValueMember = "tSchemeCode"
        '
        'TblSchemeTableBindingSource
        '
        Me.TblSchemeTableBindingSource.DataMember = "tblSchemeTable"
        Me.TblSchemeTableBindingSource.DataSource = Me.DsRpt1
        '
        'DsRpt1
        '
        Me.DsRpt1.DataSetName = "dsRpt"
        Me.DsRpt1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(400, 36)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Select Claim Year"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(505, 33)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(76, 20)
        Me.TextBox1.TabIndex = 3
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Location = New System.Drawing.Point(784, 26)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(98, 32)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Show Report"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.tb_BatchNo)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.ComboBox2)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker2)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(0, 11)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Size = New System.Drawing.Size(890, 81)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Filters"
        Me.GroupBox1.Visible = False
        '
        'tb_BatchNo
        '
        Me.tb_BatchNo.Location = New System.Drawing.Point(122, 12)
        Me.tb_BatchNo.Margin = New System.Windows.Forms.Padding(2)
        Me.tb_BatchNo.Name = "tb_BatchNo"
        Me.tb_BatchNo.Size = New System.Drawing.Size(76, 20)
        Me.tb_BatchNo.TabIndex = 11
        Me.tb_BatchNo.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(13, 15)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(68, 13)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Select Batch"
        Me.Label5.Visible = False
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(318, 33)
        Me.ComboBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(48, 21)
        Me.ComboBox2.TabIndex = 9
        Me.ComboBox2.Visible = False
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Location = New System.Drawing.Point(473, 63)
        Me.DateTimePicker2.Margin = New System.Windows.Forms.Padding(2)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(151, 20)
        Me.DateTimePicker2.TabIndex = 8
        Me.DateTimePicker2.Visible = False
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(122, 63)
        Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(2)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(151, 20)
        Me.DateTimePicker1.TabIndex = 7
        Me.DateTimePicker1.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(400, 65)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(52, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "End Date"
        Me.Label4.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(13, 65)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(55, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Start Date"
        Me.Label3.Visible = False
        '
        'Top10_PracticebyAmountTableAdapter1
        '
        Me.Top10_PracticebyAmountTableAdapter1.ClearBeforeFill = True
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "Top10_PracticebyAmount"
        Me.BindingSource1.DataSource = Me.DsRpt1
        '
        'Top10_PracticebyDependantTableAdapter1
        '
        Me.Top10_PracticebyDependantTableAdapter1.ClearBeforeFill = True
        '
        'GenStats_SavingsRepDataTableAdapter1
        '
        Me.GenStats_SavingsRepDataTableAdapter1.ClearBeforeFill = True
        '
        'GetTop10ByDependantTableAdapter1
        '
        Me.GetTop10ByDependantTableAdapter1.ClearBeforeFill = True
        '
        'Stats_SavingsRepDataTableAdapter1
        '
        Me.Stats_SavingsRepDataTableAdapter1.ClearBeforeFill = True
        '
        'Main_Top10_PracticsebyAmountTableAdapter1
        '
        Me.Main_Top10_PracticsebyAmountTableAdapter1.ClearBeforeFill = True
        '
        'GetMainTop10ByDependantTableAdapter1
        '
        Me.GetMainTop10ByDependantTableAdapter1.ClearBeforeFill = True
        '
        'Top10_MostRejectedTableAdapter1
        '
        Me.Top10_MostRejectedTableAdapter1.ClearBeforeFill = True
        '
        'Top10_GenMostRejectedTableAdapter1
        '
        Me.Top10_GenMostRejectedTableAdapter1.ClearBeforeFill = True
        '
        'GetGenTop10HighestClaimsTableAdapter1
        '
        Me.GetGenTop10HighestClaimsTableAdapter1.ClearBeforeFill = True
        '
        'GetTop10HighestClaimsTableAdapter1
        '
        Me.GetTop10HighestClaimsTableAdapter1.ClearBeforeFill = True
        '
        'Stats_ClaimsPerMonthTableAdapter1
        '
        Me.Stats_ClaimsPerMonthTableAdapter1.ClearBeforeFill = True
        '
        'GenStats_ClaimsPerMonthTableAdapter1
        '
        Me.GenStats_ClaimsPerMonthTableAdapter1.ClearBeforeFill = True
        '
        'Stats_ClaimsPerMonthTableAdapter2
        '
        Me.Stats_ClaimsPerMonthTableAdapter2.ClearBeforeFill = True
        '
        'TblSchemeTableTableAdapter1
        '
        Me.TblSchemeTableTableAdapter1.ClearBeforeFill = True
        '
        'LstHCPAddressTableAdapter1
        '
        Me.LstHCPAddressTableAdapter1.ClearBeforeFill = True
        '
        'LstErrorsTableAdapter1
        '
        Me.LstErrorsTableAdapter1.ClearBeforeFill = True
        '
        'GenStats_ValuePerTariffTableAdapter1
        '
        Me.GenStats_ValuePerTariffTableAdapter1.ClearBeforeFill = True
        '
        'DsEDI1
        '
        Me.DsEDI1.DataSetName = "dsEDI"
        Me.DsEDI1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LstErrorDetailsTableAdapter1
        '
        Me.LstErrorDetailsTableAdapter1.ClearBeforeFill = True
        '
        'LstErrorsHeaderTableAdapter1
        '
        Me.LstErrorsHeaderTableAdapter1.ClearBeforeFill = True
        '
        'LstErrorDetailsTableAdapter2
        '
        Me.LstErrorDetailsTableAdapter2.ClearBeforeFill = True
        '
        'LstDateFileCreatedTableAdapter1
        '
        Me.LstDateFileCreatedTableAdapter1.ClearBeforeFill = True
        '
        'LstDateFileCreatedTableAdapter2
        '
        Me.LstDateFileCreatedTableAdapter2.ClearBeforeFill = True
        '
        'DsRpt2
        '
        Me.DsRpt2.DataSetName = "dsRpt"
        Me.DsRpt2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsRpt3
        '
        Me.DsRpt3.DataSetName = "dsRpt"
        Me.DsRpt3.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'rptViewerWin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(899, 426)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "rptViewerWin"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "priteBex - Windows Report Viewer"
        CType(Me.tblGenClaimHeaderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsGeneralClaims, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblSchemeTableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsRpt1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsEDI1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsRpt2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsRpt3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents tblGenClaimHeaderBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsGeneralClaims As LanneTia.dsGeneralClaims
    Friend WithEvents tblGenClaimHeaderTableAdapter As LanneTia.dsGeneralClaimsTableAdapters.tblGenClaimHeaderTableAdapter
    Friend WithEvents Top10_PracticebyAmountTableAdapter1 As LanneTia.dsRptTableAdapters.Top10_PracticebyAmountTableAdapter
    Friend WithEvents DsRpt1 As LanneTia.dsRpt
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents Top10_PracticebyDependantTableAdapter1 As LanneTia.dsRptTableAdapters.Top10_PracticebyDependantTableAdapter
    Friend WithEvents GenStats_SavingsRepDataTableAdapter1 As LanneTia.dsRptTableAdapters.GenStats_SavingsRepDataTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GetTop10ByDependantTableAdapter1 As LanneTia.dsRptTableAdapters.GetTop10ByDependantTableAdapter
    Friend WithEvents Stats_SavingsRepDataTableAdapter1 As LanneTia.dsRptTableAdapters.stats_SavingsRepDataTableAdapter
    Friend WithEvents Main_Top10_PracticsebyAmountTableAdapter1 As LanneTia.dsRptTableAdapters.Main_Top10_PracticsebyAmountTableAdapter
    Friend WithEvents GetMainTop10ByDependantTableAdapter1 As LanneTia.dsRptTableAdapters.GetMainTop10ByDependantTableAdapter
    Friend WithEvents Top10_MostRejectedTableAdapter1 As LanneTia.dsRptTableAdapters.Top10_MostRejectedTableAdapter
    Friend WithEvents Top10_GenMostRejectedTableAdapter1 As LanneTia.dsRptTableAdapters.Top10_GenMostRejectedTableAdapter
    Friend WithEvents GetGenTop10HighestClaimsTableAdapter1 As LanneTia.dsRptTableAdapters.GetGenTop10HighestClaimsTableAdapter
    Friend WithEvents GetTop10HighestClaimsTableAdapter1 As LanneTia.dsRptTableAdapters.GetTop10HighestClaimsTableAdapter
    Friend WithEvents Stats_ClaimsPerMonthTableAdapter1 As LanneTia.dsRptTableAdapters.Stats_ClaimsPerMonthTableAdapter
    Friend WithEvents GenStats_ClaimsPerMonthTableAdapter1 As LanneTia.dsRptTableAdapters.GenStats_ClaimsPerMonthTableAdapter
    Friend WithEvents Stats_ClaimsPerMonthTableAdapter2 As LanneTia.dsRptTableAdapters.Stats_ClaimsPerMonthTableAdapter
    Friend WithEvents TblSchemeTableTableAdapter1 As LanneTia.dsRptTableAdapters.tblSchemeTableTableAdapter
    Friend WithEvents TblSchemeTableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LstHCPAddressTableAdapter1 As LanneTia.dsRptTableAdapters.lstHCPAddressTableAdapter
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents LstErrorsTableAdapter1 As LanneTia.dsRptTableAdapters.lstErrorsTableAdapter
    Friend WithEvents tb_BatchNo As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GenStats_ValuePerTariffTableAdapter1 As LanneTia.dsRptTableAdapters.GenStats_ValuePerTariffTableAdapter
    Friend WithEvents DsEDI1 As LanneTia.dsEDI
    Friend WithEvents LstErrorDetailsTableAdapter1 As LanneTia.dsEDITableAdapters.lstErrorDetailsTableAdapter
    Friend WithEvents LstErrorsHeaderTableAdapter1 As LanneTia.dsEDITableAdapters.lstErrorsHeaderTableAdapter
    Friend WithEvents LstErrorDetailsTableAdapter2 As LanneTia.dsEDITableAdapters.lstErrorDetailsTableAdapter
    Friend WithEvents LstDateFileCreatedTableAdapter1 As LanneTia.dsRptTableAdapters.lstDateFileCreatedTableAdapter
    Friend WithEvents LstDateFileCreatedTableAdapter2 As LanneTia.dsRptTableAdapters.lstDateFileCreatedTableAdapter
    Friend WithEvents DsRpt2 As LanneTia.dsRpt
    Friend WithEvents DsRpt3 As LanneTia.dsRpt

End Class
