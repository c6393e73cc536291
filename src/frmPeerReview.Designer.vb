<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPeerReview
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.LstHCPAddressTableAdapter1 = New LanneTia.dsRptTableAdapters.lstHCPAddressTableAdapter()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.TPracticeNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TTreatingPracNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DServInDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TMemberNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TDepNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NDepAgeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TTariffCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TToothNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TICDCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NUnitsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TLineAmtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NLineAmtMemberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NLineAmtBenefitDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TErrCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TValueDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DDepBirthdateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TSchemeCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TSchemeNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TOtionNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LstPRAlDataBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsRpt1 = New LanneTia.dsRpt()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.TPracticeNoDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Expr1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TTreatingPracNoDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TErrCodeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NoOfInstancesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DServInDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ValueDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TValueDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TErrReasonDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TErrMsgDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LstPRAllErrorsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.TTariffCodeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Expr1DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LstPRTariff0BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.LstPR_AlDataTableAdapter1 = New LanneTia.dsRptTableAdapters.lstPR_AlDataTableAdapter()
        Me.LstPRAlDataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LstPR_AllErrorsTableAdapter1 = New LanneTia.dsRptTableAdapters.lstPR_AllErrorsTableAdapter()
        Me.LstPR_Tariff_0TableAdapter1 = New LanneTia.dsRptTableAdapters.lstPR_Tariff_0TableAdapter()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.LstHCPAddressTableAdapter2 = New LanneTia.dsRptTableAdapters.lstHCPAddressTableAdapter()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LstPRAlDataBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsRpt1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LstPRAllErrorsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LstPRTariff0BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LstPRAlDataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LstHCPAddressTableAdapter1
        '
        Me.LstHCPAddressTableAdapter1.ClearBeforeFill = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(129, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Enter the practice number"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(250, 12)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(16, 71)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(94, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Start Service Date"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(386, 71)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(46, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "To Date"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CustomFormat = "dd-MMM-yyyy"
        Me.DateTimePicker1.Location = New System.Drawing.Point(250, 68)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(120, 20)
        Me.DateTimePicker1.TabIndex = 4
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Location = New System.Drawing.Point(442, 68)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(120, 20)
        Me.DateTimePicker2.TabIndex = 5
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Location = New System.Drawing.Point(15, 207)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1019, 339)
        Me.TabControl1.TabIndex = 15
        Me.TabControl1.Visible = False
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.TextBox4)
        Me.TabPage1.Controls.Add(Me.TextBox3)
        Me.TabPage1.Controls.Add(Me.TextBox2)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1011, 313)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Non compliancy"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.Crimson
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.ForeColor = System.Drawing.Color.White
        Me.TextBox4.Location = New System.Drawing.Point(341, 164)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(177, 44)
        Me.TextBox4.TabIndex = 8
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(341, 101)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(100, 20)
        Me.TextBox3.TabIndex = 7
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(341, 68)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(100, 20)
        Me.TextBox2.TabIndex = 6
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(97, 185)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(141, 13)
        Me.Label12.TabIndex = 5
        Me.Label12.Text = "Non-Compliancy percentage"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(97, 104)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(67, 13)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "Lines in error"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(97, 71)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(126, 13)
        Me.Label10.TabIndex = 3
        Me.Label10.Text = "Total Claim lines in period"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.DataGridView1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1011, 313)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "All claims"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TPracticeNoDataGridViewTextBoxColumn, Me.TTreatingPracNoDataGridViewTextBoxColumn, Me.IdDataGridViewTextBoxColumn, Me.DServInDataGridViewTextBoxColumn, Me.TMemberNoDataGridViewTextBoxColumn, Me.TDepNoDataGridViewTextBoxColumn, Me.NDepAgeDataGridViewTextBoxColumn, Me.TTariffCodeDataGridViewTextBoxColumn, Me.TToothNoDataGridViewTextBoxColumn, Me.TICDCodeDataGridViewTextBoxColumn, Me.NUnitsDataGridViewTextBoxColumn, Me.TLineAmtDataGridViewTextBoxColumn, Me.NLineAmtMemberDataGridViewTextBoxColumn, Me.NLineAmtBenefitDataGridViewTextBoxColumn, Me.TErrCodeDataGridViewTextBoxColumn, Me.TValueDataGridViewTextBoxColumn, Me.DDepBirthdateDataGridViewTextBoxColumn, Me.TSchemeCodeDataGridViewTextBoxColumn, Me.TSchemeNameDataGridViewTextBoxColumn, Me.TOtionNameDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.LstPRAlDataBindingSource1
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(3, 3)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(1005, 307)
        Me.DataGridView1.TabIndex = 0
        '
        'TPracticeNoDataGridViewTextBoxColumn
        '
        Me.TPracticeNoDataGridViewTextBoxColumn.DataPropertyName = "tPracticeNo"
        Me.TPracticeNoDataGridViewTextBoxColumn.HeaderText = "tPracticeNo"
        Me.TPracticeNoDataGridViewTextBoxColumn.Name = "TPracticeNoDataGridViewTextBoxColumn"
        Me.TPracticeNoDataGridViewTextBoxColumn.ReadOnly = True
        Me.TPracticeNoDataGridViewTextBoxColumn.Visible = False
        '
        'TTreatingPracNoDataGridViewTextBoxColumn
        '
        Me.TTreatingPracNoDataGridViewTextBoxColumn.DataPropertyName = "tTreatingPracNo"
        Me.TTreatingPracNoDataGridViewTextBoxColumn.HeaderText = "tTreatingPracNo"
        Me.TTreatingPracNoDataGridViewTextBoxColumn.Name = "TTreatingPracNoDataGridViewTextBoxColumn"
        Me.TTreatingPracNoDataGridViewTextBoxColumn.ReadOnly = True
        Me.TTreatingPracNoDataGridViewTextBoxColumn.Visible = False
        '
        'IdDataGridViewTextBoxColumn
        '
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
        Me.IdDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdDataGridViewTextBoxColumn.Visible = False
        '
        'DServInDataGridViewTextBoxColumn
        '
        Me.DServInDataGridViewTextBoxColumn.DataPropertyName = "dServIn"
        Me.DServInDataGridViewTextBoxColumn.HeaderText = "Service Dt"
        Me.DServInDataGridViewTextBoxColumn.Name = "DServInDataGridViewTextBoxColumn"
        Me.DServInDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TMemberNoDataGridViewTextBoxColumn
        '
        Me.TMemberNoDataGridViewTextBoxColumn.DataPropertyName = "tMemberNo"
        Me.TMemberNoDataGridViewTextBoxColumn.HeaderText = "Member No"
        Me.TMemberNoDataGridViewTextBoxColumn.Name = "TMemberNoDataGridViewTextBoxColumn"
        Me.TMemberNoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TDepNoDataGridViewTextBoxColumn
        '
        Me.TDepNoDataGridViewTextBoxColumn.DataPropertyName = "tDepNo"
        Me.TDepNoDataGridViewTextBoxColumn.HeaderText = "Dep No"
        Me.TDepNoDataGridViewTextBoxColumn.Name = "TDepNoDataGridViewTextBoxColumn"
        Me.TDepNoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NDepAgeDataGridViewTextBoxColumn
        '
        Me.NDepAgeDataGridViewTextBoxColumn.DataPropertyName = "nDepAge"
        Me.NDepAgeDataGridViewTextBoxColumn.HeaderText = "Age"
        Me.NDepAgeDataGridViewTextBoxColumn.Name = "NDepAgeDataGridViewTextBoxColumn"
        Me.NDepAgeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TTariffCodeDataGridViewTextBoxColumn
        '
        Me.TTariffCodeDataGridViewTextBoxColumn.DataPropertyName = "tTariffCode"
        Me.TTariffCodeDataGridViewTextBoxColumn.HeaderText = "Tariff Code"
        Me.TTariffCodeDataGridViewTextBoxColumn.Name = "TTariffCodeDataGridViewTextBoxColumn"
        Me.TTariffCodeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TToothNoDataGridViewTextBoxColumn
        '
        Me.TToothNoDataGridViewTextBoxColumn.DataPropertyName = "tToothNo"
        Me.TToothNoDataGridViewTextBoxColumn.HeaderText = "Tooth No"
        Me.TToothNoDataGridViewTextBoxColumn.Name = "TToothNoDataGridViewTextBoxColumn"
        Me.TToothNoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TICDCodeDataGridViewTextBoxColumn
        '
        Me.TICDCodeDataGridViewTextBoxColumn.DataPropertyName = "tICD"
        Me.TICDCodeDataGridViewTextBoxColumn.HeaderText = "ICD"
        Me.TICDCodeDataGridViewTextBoxColumn.Name = "TICDCodeDataGridViewTextBoxColumn"
        Me.TICDCodeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NUnitsDataGridViewTextBoxColumn
        '
        Me.NUnitsDataGridViewTextBoxColumn.DataPropertyName = "nUnits"
        Me.NUnitsDataGridViewTextBoxColumn.HeaderText = "nUnits"
        Me.NUnitsDataGridViewTextBoxColumn.Name = "NUnitsDataGridViewTextBoxColumn"
        Me.NUnitsDataGridViewTextBoxColumn.ReadOnly = True
        Me.NUnitsDataGridViewTextBoxColumn.Visible = False
        '
        'TLineAmtDataGridViewTextBoxColumn
        '
        Me.TLineAmtDataGridViewTextBoxColumn.DataPropertyName = "tLineAmt"
        Me.TLineAmtDataGridViewTextBoxColumn.HeaderText = "tLineAmt"
        Me.TLineAmtDataGridViewTextBoxColumn.Name = "TLineAmtDataGridViewTextBoxColumn"
        Me.TLineAmtDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NLineAmtMemberDataGridViewTextBoxColumn
        '
        Me.NLineAmtMemberDataGridViewTextBoxColumn.DataPropertyName = "nLineAmt_Member"
        Me.NLineAmtMemberDataGridViewTextBoxColumn.HeaderText = "nLineAmt_Member"
        Me.NLineAmtMemberDataGridViewTextBoxColumn.Name = "NLineAmtMemberDataGridViewTextBoxColumn"
        Me.NLineAmtMemberDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NLineAmtBenefitDataGridViewTextBoxColumn
        '
        Me.NLineAmtBenefitDataGridViewTextBoxColumn.DataPropertyName = "nLineAmt_Benefit"
        Me.NLineAmtBenefitDataGridViewTextBoxColumn.HeaderText = "nLineAmt_Benefit"
        Me.NLineAmtBenefitDataGridViewTextBoxColumn.Name = "NLineAmtBenefitDataGridViewTextBoxColumn"
        Me.NLineAmtBenefitDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TErrCodeDataGridViewTextBoxColumn
        '
        Me.TErrCodeDataGridViewTextBoxColumn.DataPropertyName = "tErrCode"
        Me.TErrCodeDataGridViewTextBoxColumn.HeaderText = "Rej Code"
        Me.TErrCodeDataGridViewTextBoxColumn.Name = "TErrCodeDataGridViewTextBoxColumn"
        Me.TErrCodeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TValueDataGridViewTextBoxColumn
        '
        Me.TValueDataGridViewTextBoxColumn.DataPropertyName = "tValue"
        Me.TValueDataGridViewTextBoxColumn.HeaderText = "Description"
        Me.TValueDataGridViewTextBoxColumn.Name = "TValueDataGridViewTextBoxColumn"
        Me.TValueDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DDepBirthdateDataGridViewTextBoxColumn
        '
        Me.DDepBirthdateDataGridViewTextBoxColumn.DataPropertyName = "dDepBirthdate"
        Me.DDepBirthdateDataGridViewTextBoxColumn.HeaderText = "dDepBirthdate"
        Me.DDepBirthdateDataGridViewTextBoxColumn.Name = "DDepBirthdateDataGridViewTextBoxColumn"
        Me.DDepBirthdateDataGridViewTextBoxColumn.ReadOnly = True
        Me.DDepBirthdateDataGridViewTextBoxColumn.Visible = False
        '
        'TSchemeCodeDataGridViewTextBoxColumn
        '
        Me.TSchemeCodeDataGridViewTextBoxColumn.DataPropertyName = "tSchemeCode"
        Me.TSchemeCodeDataGridViewTextBoxColumn.HeaderText = "Scheme Code"
        Me.TSchemeCodeDataGridViewTextBoxColumn.Name = "TSchemeCodeDataGridViewTextBoxColumn"
        Me.TSchemeCodeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TSchemeNameDataGridViewTextBoxColumn
        '
        Me.TSchemeNameDataGridViewTextBoxColumn.DataPropertyName = "tSchemeName"
        Me.TSchemeNameDataGridViewTextBoxColumn.HeaderText = "Scheme Name"
        Me.TSchemeNameDataGridViewTextBoxColumn.Name = "TSchemeNameDataGridViewTextBoxColumn"
        Me.TSchemeNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TOtionNameDataGridViewTextBoxColumn
        '
        Me.TOtionNameDataGridViewTextBoxColumn.DataPropertyName = "tOtionName"
        Me.TOtionNameDataGridViewTextBoxColumn.HeaderText = "Option"
        Me.TOtionNameDataGridViewTextBoxColumn.Name = "TOtionNameDataGridViewTextBoxColumn"
        Me.TOtionNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'LstPRAlDataBindingSource1
        '
        Me.LstPRAlDataBindingSource1.DataMember = "lstPR_AlData"
        Me.LstPRAlDataBindingSource1.DataSource = Me.DsRpt1
        '
        'DsRpt1
        '
        Me.DsRpt1.DataSetName = "dsRpt"
        Me.DsRpt1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.DataGridView2)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1011, 313)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "All rejections"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TPracticeNoDataGridViewTextBoxColumn1, Me.Expr1DataGridViewTextBoxColumn, Me.TTreatingPracNoDataGridViewTextBoxColumn1, Me.TErrCodeDataGridViewTextBoxColumn1, Me.NoOfInstancesDataGridViewTextBoxColumn, Me.DServInDataGridViewTextBoxColumn1, Me.ValueDataGridViewTextBoxColumn, Me.TValueDataGridViewTextBoxColumn1, Me.TErrReasonDataGridViewTextBoxColumn, Me.TErrMsgDataGridViewTextBoxColumn})
        Me.DataGridView2.DataSource = Me.LstPRAllErrorsBindingSource
        Me.DataGridView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView2.Location = New System.Drawing.Point(3, 3)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.Size = New System.Drawing.Size(826, 307)
        Me.DataGridView2.TabIndex = 0
        '
        'TPracticeNoDataGridViewTextBoxColumn1
        '
        Me.TPracticeNoDataGridViewTextBoxColumn1.DataPropertyName = "tPracticeNo"
        Me.TPracticeNoDataGridViewTextBoxColumn1.HeaderText = "tPracticeNo"
        Me.TPracticeNoDataGridViewTextBoxColumn1.Name = "TPracticeNoDataGridViewTextBoxColumn1"
        Me.TPracticeNoDataGridViewTextBoxColumn1.ReadOnly = True
        Me.TPracticeNoDataGridViewTextBoxColumn1.Visible = False
        '
        'Expr1DataGridViewTextBoxColumn
        '
        Me.Expr1DataGridViewTextBoxColumn.DataPropertyName = "Expr1"
        Me.Expr1DataGridViewTextBoxColumn.HeaderText = "Expr1"
        Me.Expr1DataGridViewTextBoxColumn.Name = "Expr1DataGridViewTextBoxColumn"
        Me.Expr1DataGridViewTextBoxColumn.ReadOnly = True
        Me.Expr1DataGridViewTextBoxColumn.Visible = False
        '
        'TTreatingPracNoDataGridViewTextBoxColumn1
        '
        Me.TTreatingPracNoDataGridViewTextBoxColumn1.DataPropertyName = "tTreatingPracNo"
        Me.TTreatingPracNoDataGridViewTextBoxColumn1.HeaderText = "tTreatingPracNo"
        Me.TTreatingPracNoDataGridViewTextBoxColumn1.Name = "TTreatingPracNoDataGridViewTextBoxColumn1"
        Me.TTreatingPracNoDataGridViewTextBoxColumn1.ReadOnly = True
        Me.TTreatingPracNoDataGridViewTextBoxColumn1.Visible = False
        '
        'TErrCodeDataGridViewTextBoxColumn1
        '
        Me.TErrCodeDataGridViewTextBoxColumn1.DataPropertyName = "tErrCode"
        Me.TErrCodeDataGridViewTextBoxColumn1.HeaderText = "Error Code"
        Me.TErrCodeDataGridViewTextBoxColumn1.Name = "TErrCodeDataGridViewTextBoxColumn1"
        Me.TErrCodeDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'NoOfInstancesDataGridViewTextBoxColumn
        '
        Me.NoOfInstancesDataGridViewTextBoxColumn.DataPropertyName = "NoOfInstances"
        Me.NoOfInstancesDataGridViewTextBoxColumn.HeaderText = "No Of Instances"
        Me.NoOfInstancesDataGridViewTextBoxColumn.Name = "NoOfInstancesDataGridViewTextBoxColumn"
        Me.NoOfInstancesDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DServInDataGridViewTextBoxColumn1
        '
        Me.DServInDataGridViewTextBoxColumn1.DataPropertyName = "dServIn"
        Me.DServInDataGridViewTextBoxColumn1.HeaderText = "dServIn"
        Me.DServInDataGridViewTextBoxColumn1.Name = "DServInDataGridViewTextBoxColumn1"
        Me.DServInDataGridViewTextBoxColumn1.ReadOnly = True
        Me.DServInDataGridViewTextBoxColumn1.Visible = False
        '
        'ValueDataGridViewTextBoxColumn
        '
        Me.ValueDataGridViewTextBoxColumn.DataPropertyName = "Value"
        Me.ValueDataGridViewTextBoxColumn.HeaderText = "Rand Value"
        Me.ValueDataGridViewTextBoxColumn.Name = "ValueDataGridViewTextBoxColumn"
        Me.ValueDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TValueDataGridViewTextBoxColumn1
        '
        Me.TValueDataGridViewTextBoxColumn1.DataPropertyName = "tValue"
        Me.TValueDataGridViewTextBoxColumn1.HeaderText = "Default Desc"
        Me.TValueDataGridViewTextBoxColumn1.Name = "TValueDataGridViewTextBoxColumn1"
        Me.TValueDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'TErrReasonDataGridViewTextBoxColumn
        '
        Me.TErrReasonDataGridViewTextBoxColumn.DataPropertyName = "tErrReason"
        Me.TErrReasonDataGridViewTextBoxColumn.HeaderText = "Reason"
        Me.TErrReasonDataGridViewTextBoxColumn.Name = "TErrReasonDataGridViewTextBoxColumn"
        Me.TErrReasonDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TErrMsgDataGridViewTextBoxColumn
        '
        Me.TErrMsgDataGridViewTextBoxColumn.DataPropertyName = "tErrMsg"
        Me.TErrMsgDataGridViewTextBoxColumn.HeaderText = "Message"
        Me.TErrMsgDataGridViewTextBoxColumn.Name = "TErrMsgDataGridViewTextBoxColumn"
        Me.TErrMsgDataGridViewTextBoxColumn.ReadOnly = True
        '
        'LstPRAllErrorsBindingSource
        '
        Me.LstPRAllErrorsBindingSource.DataMember = "lstPR_AllErrors"
        Me.LstPRAllErrorsBindingSource.DataSource = Me.DsRpt1
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.DataGridView3)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(1011, 313)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "All tariffs"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AllowUserToDeleteRows = False
        Me.DataGridView3.AutoGenerateColumns = False
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TTariffCodeDataGridViewTextBoxColumn1, Me.DesDataGridViewTextBoxColumn, Me.Expr1DataGridViewTextBoxColumn1})
        Me.DataGridView3.DataSource = Me.LstPRTariff0BindingSource
        Me.DataGridView3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView3.Location = New System.Drawing.Point(3, 3)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.ReadOnly = True
        Me.DataGridView3.Size = New System.Drawing.Size(826, 307)
        Me.DataGridView3.TabIndex = 0
        '
        'TTariffCodeDataGridViewTextBoxColumn1
        '
        Me.TTariffCodeDataGridViewTextBoxColumn1.DataPropertyName = "tTariffCode"
        Me.TTariffCodeDataGridViewTextBoxColumn1.HeaderText = "Tariff Code"
        Me.TTariffCodeDataGridViewTextBoxColumn1.Name = "TTariffCodeDataGridViewTextBoxColumn1"
        Me.TTariffCodeDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DesDataGridViewTextBoxColumn
        '
        Me.DesDataGridViewTextBoxColumn.DataPropertyName = "Des"
        Me.DesDataGridViewTextBoxColumn.HeaderText = "Tariff Description"
        Me.DesDataGridViewTextBoxColumn.Name = "DesDataGridViewTextBoxColumn"
        Me.DesDataGridViewTextBoxColumn.ReadOnly = True
        Me.DesDataGridViewTextBoxColumn.Width = 300
        '
        'Expr1DataGridViewTextBoxColumn1
        '
        Me.Expr1DataGridViewTextBoxColumn1.DataPropertyName = "Expr1"
        DataGridViewCellStyle1.Format = "N0"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.Expr1DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle1
        Me.Expr1DataGridViewTextBoxColumn1.HeaderText = "No of instances"
        Me.Expr1DataGridViewTextBoxColumn1.Name = "Expr1DataGridViewTextBoxColumn1"
        Me.Expr1DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'LstPRTariff0BindingSource
        '
        Me.LstPRTariff0BindingSource.DataMember = "lstPR_Tariff_0"
        Me.LstPRTariff0BindingSource.DataSource = Me.DsRpt1
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(16, 43)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(209, 13)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Select Group Practice or leave blank for all"
        Me.Label9.Visible = False
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(250, 40)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(312, 21)
        Me.ComboBox1.TabIndex = 2
        Me.ComboBox1.Visible = False
        '
        'Button1
        '
        Me.Button1.AutoEllipsis = True
        Me.Button1.BackColor = System.Drawing.Color.Wheat
        Me.Button1.Location = New System.Drawing.Point(15, 178)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(276, 23)
        Me.Button1.TabIndex = 17
        Me.Button1.Text = "View Selected Detail"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'LstPR_AlDataTableAdapter1
        '
        Me.LstPR_AlDataTableAdapter1.ClearBeforeFill = True
        '
        'LstPRAlDataBindingSource
        '
        Me.LstPRAlDataBindingSource.DataMember = "lstPR_AlData"
        Me.LstPRAlDataBindingSource.DataSource = Me.DsRpt1
        '
        'LstPR_AllErrorsTableAdapter1
        '
        Me.LstPR_AllErrorsTableAdapter1.ClearBeforeFill = True
        '
        'LstPR_Tariff_0TableAdapter1
        '
        Me.LstPR_Tariff_0TableAdapter1.ClearBeforeFill = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.DarkGray
        Me.GroupBox1.Controls.Add(Me.RichTextBox2)
        Me.GroupBox1.Controls.Add(Me.RichTextBox1)
        Me.GroupBox1.Controls.Add(Me.TextBox5)
        Me.GroupBox1.Location = New System.Drawing.Point(600, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(424, 189)
        Me.GroupBox1.TabIndex = 18
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Name and Address"
        '
        'RichTextBox2
        '
        Me.RichTextBox2.Location = New System.Drawing.Point(6, 115)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(411, 68)
        Me.RichTextBox2.TabIndex = 4
        Me.RichTextBox2.Text = ""
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(6, 46)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(411, 62)
        Me.RichTextBox1.TabIndex = 3
        Me.RichTextBox1.Text = ""
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(6, 19)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(412, 20)
        Me.TextBox5.TabIndex = 2
        '
        'Button2
        '
        Me.Button2.AutoEllipsis = True
        Me.Button2.BackColor = System.Drawing.Color.Wheat
        Me.Button2.Location = New System.Drawing.Point(297, 178)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(276, 23)
        Me.Button2.TabIndex = 19
        Me.Button2.Text = "Export to excell"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'LstHCPAddressTableAdapter2
        '
        Me.LstHCPAddressTableAdapter2.ClearBeforeFill = True
        '
        'frmPeerReview
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1036, 558)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label1)
        Me.Name = "frmPeerReview"
        Me.Text = "priteBex Peer Review "
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LstPRAlDataBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsRpt1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LstPRAllErrorsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LstPRTariff0BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LstPRAlDataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LstHCPAddressTableAdapter1 As LanneTia.dsRptTableAdapters.lstHCPAddressTableAdapter
    Friend WithEvents Label1 As Label
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents DateTimePicker2 As DateTimePicker
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents TabPage4 As TabPage
    Friend WithEvents Label9 As Label
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents DsRpt1 As LanneTia.dsRpt
    Friend WithEvents TextBox4 As TextBox
    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents LstPR_AlDataTableAdapter1 As LanneTia.dsRptTableAdapters.lstPR_AlDataTableAdapter
    Friend WithEvents LstPRAlDataBindingSource As BindingSource
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents LstPRAlDataBindingSource1 As BindingSource
    Friend WithEvents TPracticeNoDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TTreatingPracNoDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents IdDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DServInDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TMemberNoDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TDepNoDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents NDepAgeDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TTariffCodeDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TToothNoDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TICDCodeDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents NUnitsDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TLineAmtDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents NLineAmtMemberDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents NLineAmtBenefitDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TErrCodeDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TValueDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DDepBirthdateDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TSchemeCodeDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TSchemeNameDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TOtionNameDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents LstPR_AllErrorsTableAdapter1 As LanneTia.dsRptTableAdapters.lstPR_AllErrorsTableAdapter
    Friend WithEvents DataGridView2 As DataGridView
    Friend WithEvents TPracticeNoDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents Expr1DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TTreatingPracNoDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents TErrCodeDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents NoOfInstancesDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DServInDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents ValueDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TValueDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents TErrReasonDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TErrMsgDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents LstPRAllErrorsBindingSource As BindingSource
    Friend WithEvents LstPR_Tariff_0TableAdapter1 As LanneTia.dsRptTableAdapters.lstPR_Tariff_0TableAdapter
    Friend WithEvents DataGridView3 As DataGridView
    Friend WithEvents LstPRTariff0BindingSource As BindingSource
    Friend WithEvents TTariffCodeDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DesDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents Expr1DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents RichTextBox2 As RichTextBox
    Friend WithEvents RichTextBox1 As RichTextBox
    Friend WithEvents TextBox5 As TextBox
    Friend WithEvents Button2 As Button
    Friend WithEvents LstHCPAddressTableAdapter2 As LanneTia.dsRptTableAdapters.lstHCPAddressTableAdapter
End Class
