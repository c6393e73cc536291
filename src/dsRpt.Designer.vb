Option Strict Off
Option Explicit On

Partial Public Class dsRpt
    Inherits Global.System.Data.DataSet
    
    Private tabletblSchemeTable As tblSchemeTableDataTable
    
    Private tableTop10_PracticebyAmount As Top10_PracticebyAmountDataTable
    
    Private tableTop10_PracticebyDependant As Top10_PracticebyDependantDataTable
    
    Private tableMain_Top10_PracticsebyAmount As Main_Top10_PracticsebyAmountDataTable
    
    Private tabletblGenClaimHeader As tblGenClaimHeaderDataTable
    
    Private tableGenStats_SavingsRepData As GenStats_SavingsRepDataDataTable
    
    Private tableGetTop10ByDependant As GetTop10ByDependantDataTable
    
    Private tablestats_SavingsRepData As stats_SavingsRepDataDataTable
    
    Private tableGetMainTop10ByDependant As GetMainTop10ByDependantDataTable
    
    Private tableTop10_GenMostRejected As Top10_GenMostRejectedDataTable
    
    Private tableTop10_MostRejected As Top10_MostRejectedDataTable
    
    Private tableGenStats_Top10HighestClaims As GenStats_Top10HighestClaimsDataTable
    
    Private tableGetGenTop10HighestClaims As GetGenTop10HighestClaimsDataTable
    
    Private tableGetTop10HighestClaims As GetTop10HighestClaimsDataTable
    
    Private tableStats_ClaimsPerMonth As Stats_ClaimsPerMonthDataTable
    
    Private tableGenStats_ClaimsPerMonth As GenStats_ClaimsPerMonthDataTable
    
    Private tablelstHCPAddress As lstHCPAddressDataTable
    
    Private tablelstErrors As lstErrorsDataTable
    
    Private tableGenStats_ValuePerTariff As GenStats_ValuePerTariffDataTable
    
    Private tablelstDateFileCreated As lstDateFileCreatedDataTable
    
    Private tablelstPR_AlData As lstPR_AlDataDataTable
    
    Private tablelstPR_AllErrors As lstPR_AllErrorsDataTable
    
    Private tablelstPR_Tariff_0 As lstPR_Tariff_0DataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblSchemeTable() As tblSchemeTableDataTable
        Get
            Return Me.tabletblSchemeTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Top10_PracticebyAmount() As Top10_PracticebyAmountDataTable
        Get
            Return Me.tableTop10_PracticebyAmount
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Top10_PracticebyDependant() As Top10_PracticebyDependantDataTable
        Get
            Return Me.tableTop10_PracticebyDependant
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Main_Top10_PracticsebyAmount() As Main_Top10_PracticsebyAmountDataTable
        Get
            Return Me.tableMain_Top10_PracticsebyAmount
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblGenClaimHeader() As tblGenClaimHeaderDataTable
        Get
            Return Me.tabletblGenClaimHeader
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GenStats_SavingsRepData() As GenStats_SavingsRepDataDataTable
        Get
            Return Me.tableGenStats_SavingsRepData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetTop10ByDependant() As GetTop10ByDependantDataTable
        Get
            Return Me.tableGetTop10ByDependant
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property stats_SavingsRepData() As stats_SavingsRepDataDataTable
        Get
            Return Me.tablestats_SavingsRepData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetMainTop10ByDependant() As GetMainTop10ByDependantDataTable
        Get
            Return Me.tableGetMainTop10ByDependant
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Top10_GenMostRejected() As Top10_GenMostRejectedDataTable
        Get
            Return Me.tableTop10_GenMostRejected
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Top10_MostRejected() As Top10_MostRejectedDataTable
        Get
            Return Me.tableTop10_MostRejected
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GenStats_Top10HighestClaims() As GenStats_Top10HighestClaimsDataTable
        Get
            Return Me.tableGenStats_Top10HighestClaims
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetGenTop10HighestClaims() As GetGenTop10HighestClaimsDataTable
        Get
            Return Me.tableGetGenTop10HighestClaims
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetTop10HighestClaims() As GetTop10HighestClaimsDataTable
        Get
            Return Me.tableGetTop10HighestClaims
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Stats_ClaimsPerMonth() As Stats_ClaimsPerMonthDataTable
        Get
            Return Me.tableStats_ClaimsPerMonth
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GenStats_ClaimsPerMonth() As GenStats_ClaimsPerMonthDataTable
        Get
            Return Me.tableGenStats_ClaimsPerMonth
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property lstHCPAddress() As lstHCPAddressDataTable
        Get
            Return Me.tablelstHCPAddress
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property lstErrors() As lstErrorsDataTable
        Get
            Return Me.tablelstErrors
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GenStats_ValuePerTariff() As GenStats_ValuePerTariffDataTable
        Get
            Return Me.tableGenStats_ValuePerTariff
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property lstDateFileCreated() As lstDateFileCreatedDataTable
        Get
            Return Me.tablelstDateFileCreated
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property lstPR_AlData() As lstPR_AlDataDataTable
        Get
            Return Me.tablelstPR_AlData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property lstPR_AllErrors() As lstPR_AllErrorsDataTable
        Get
            Return Me.tablelstPR_AllErrors
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property lstPR_Tariff_0() As lstPR_Tariff_0DataTable
        Get
            Return Me.tablelstPR_Tariff_0
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsRpt = CType(MyBase.Clone,dsRpt)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabletblSchemeTable = CType(MyBase.Tables("tblSchemeTable"),tblSchemeTableDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSchemeTable) Is Nothing) Then
                Me.tabletblSchemeTable.InitVars
            End If
        End If
        Me.tableTop10_PracticebyAmount = CType(MyBase.Tables("Top10_PracticebyAmount"),Top10_PracticebyAmountDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTop10_PracticebyAmount) Is Nothing) Then
                Me.tableTop10_PracticebyAmount.InitVars
            End If
        End If
        Me.tableTop10_PracticebyDependant = CType(MyBase.Tables("Top10_PracticebyDependant"),Top10_PracticebyDependantDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTop10_PracticebyDependant) Is Nothing) Then
                Me.tableTop10_PracticebyDependant.InitVars
            End If
        End If
        Me.tableMain_Top10_PracticsebyAmount = CType(MyBase.Tables("Main_Top10_PracticsebyAmount"),Main_Top10_PracticsebyAmountDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMain_Top10_PracticsebyAmount) Is Nothing) Then
                Me.tableMain_Top10_PracticsebyAmount.InitVars
            End If
        End If
        Me.tabletblGenClaimHeader = CType(MyBase.Tables("tblGenClaimHeader"),tblGenClaimHeaderDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblGenClaimHeader) Is Nothing) Then
                Me.tabletblGenClaimHeader.InitVars
            End If
        End If
        Me.tableGenStats_SavingsRepData = CType(MyBase.Tables("GenStats_SavingsRepData"),GenStats_SavingsRepDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGenStats_SavingsRepData) Is Nothing) Then
                Me.tableGenStats_SavingsRepData.InitVars
            End If
        End If
        Me.tableGetTop10ByDependant = CType(MyBase.Tables("GetTop10ByDependant"),GetTop10ByDependantDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetTop10ByDependant) Is Nothing) Then
                Me.tableGetTop10ByDependant.InitVars
            End If
        End If
        Me.tablestats_SavingsRepData = CType(MyBase.Tables("stats_SavingsRepData"),stats_SavingsRepDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tablestats_SavingsRepData) Is Nothing) Then
                Me.tablestats_SavingsRepData.InitVars
            End If
        End If
        Me.tableGetMainTop10ByDependant = CType(MyBase.Tables("GetMainTop10ByDependant"),GetMainTop10ByDependantDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetMainTop10ByDependant) Is Nothing) Then
                Me.tableGetMainTop10ByDependant.InitVars
            End If
        End If
        Me.tableTop10_GenMostRejected = CType(MyBase.Tables("Top10_GenMostRejected"),Top10_GenMostRejectedDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTop10_GenMostRejected) Is Nothing) Then
                Me.tableTop10_GenMostRejected.InitVars
            End If
        End If
        Me.tableTop10_MostRejected = CType(MyBase.Tables("Top10_MostRejected"),Top10_MostRejectedDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTop10_MostRejected) Is Nothing) Then
                Me.tableTop10_MostRejected.InitVars
            End If
        End If
        Me.tableGenStats_Top10HighestClaims = CType(MyBase.Tables("GenStats_Top10HighestClaims"),GenStats_Top10HighestClaimsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGenStats_Top10HighestClaims) Is Nothing) Then
                Me.tableGenStats_Top10HighestClaims.InitVars
            End If
        End If
        Me.tableGetGenTop10HighestClaims = CType(MyBase.Tables("GetGenTop10HighestClaims"),GetGenTop10HighestClaimsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetGenTop10HighestClaims) Is Nothing) Then
                Me.tableGetGenTop10HighestClaims.InitVars
            End If
        End If
        Me.tableGetTop10HighestClaims = CType(MyBase.Tables("GetTop10HighestClaims"),GetTop10HighestClaimsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetTop10HighestClaims) Is Nothing) Then
                Me.tableGetTop10HighestClaims.InitVars
            End If
        End If
        Me.tableStats_ClaimsPerMonth = CType(MyBase.Tables("Stats_ClaimsPerMonth"),Stats_ClaimsPerMonthDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStats_ClaimsPerMonth) Is Nothing) Then
                Me.tableStats_ClaimsPerMonth.InitVars
            End If
        End If
        Me.tableGenStats_ClaimsPerMonth = CType(MyBase.Tables("GenStats_ClaimsPerMonth"),GenStats_ClaimsPerMonthDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGenStats_ClaimsPerMonth) Is Nothing) Then
                Me.tableGenStats_ClaimsPerMonth.InitVars
            End If
        End If
        Me.tablelstHCPAddress = CType(MyBase.Tables("lstHCPAddress"),lstHCPAddressDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelstHCPAddress) Is Nothing) Then
                Me.tablelstHCPAddress.InitVars
            End If
        End If
        Me.tablelstErrors = CType(MyBase.Tables("lstErrors"),lstErrorsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelstErrors) Is Nothing) Then
                Me.tablelstErrors.InitVars
            End If
        End If
        Me.tableGenStats_ValuePerTariff = CType(MyBase.Tables("GenStats_ValuePerTariff"),GenStats_ValuePerTariffDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGenStats_ValuePerTariff) Is Nothing) Then
                Me.tableGenStats_ValuePerTariff.InitVars
            End If
        End If
        Me.tablelstDateFileCreated = CType(MyBase.Tables("lstDateFileCreated"),lstDateFileCreatedDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelstDateFileCreated) Is Nothing) Then
                Me.tablelstDateFileCreated.InitVars
            End If
        End If
        Me.tablelstPR_AlData = CType(MyBase.Tables("lstPR_AlData"),lstPR_AlDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelstPR_AlData) Is Nothing) Then
                Me.tablelstPR_AlData.InitVars
            End If
        End If
        Me.tablelstPR_AllErrors = CType(MyBase.Tables("lstPR_AllErrors"),lstPR_AllErrorsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelstPR_AllErrors) Is Nothing) Then
                Me.tablelstPR_AllErrors.InitVars
            End If
        End If
        Me.tablelstPR_Tariff_0 = CType(MyBase.Tables("lstPR_Tariff_0"),lstPR_Tariff_0DataTable)
        If (initTable = true) Then
            If (Not (Me.tablelstPR_Tariff_0) Is Nothing) Then
                Me.tablelstPR_Tariff_0.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsRpt"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsRpt.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletblSchemeTable = New tblSchemeTableDataTable()
        MyBase.Tables.Add(Me.tabletblSchemeTable)
        Me.tableTop10_PracticebyAmount = New Top10_PracticebyAmountDataTable()
        MyBase.Tables.Add(Me.tableTop10_PracticebyAmount)
        Me.tableTop10_PracticebyDependant = New Top10_PracticebyDependantDataTable()
        MyBase.Tables.Add(Me.tableTop10_PracticebyDependant)
        Me.tableMain_Top10_PracticsebyAmount = New Main_Top10_PracticsebyAmountDataTable()
        MyBase.Tables.Add(Me.tableMain_Top10_PracticsebyAmount)
        Me.tabletblGenClaimHeader = New tblGenClaimHeaderDataTable()
        MyBase.Tables.Add(Me.tabletblGenClaimHeader)
        Me.tableGenStats_SavingsRepData = New GenStats_SavingsRepDataDataTable()
        MyBase.Tables.Add(Me.tableGenStats_SavingsRepData)
        Me.tableGetTop10ByDependant = New GetTop10ByDependantDataTable()
        MyBase.Tables.Add(Me.tableGetTop10ByDependant)
        Me.tablestats_SavingsRepData = New stats_SavingsRepDataDataTable()
        MyBase.Tables.Add(Me.tablestats_SavingsRepData)
        Me.tableGetMainTop10ByDependant = New GetMainTop10ByDependantDataTable()
        MyBase.Tables.Add(Me.tableGetMainTop10ByDependant)
        Me.tableTop10_GenMostRejected = New Top10_GenMostRejectedDataTable()
        MyBase.Tables.Add(Me.tableTop10_GenMostRejected)
        Me.tableTop10_MostRejected = New Top10_MostRejectedDataTable()
        MyBase.Tables.Add(Me.tableTop10_MostRejected)
        Me.tableGenStats_Top10HighestClaims = New GenStats_Top10HighestClaimsDataTable()
        MyBase.Tables.Add(Me.tableGenStats_Top10HighestClaims)
        Me.tableGetGenTop10HighestClaims = New GetGenTop10HighestClaimsDataTable()
        MyBase.Tables.Add(Me.tableGetGenTop10HighestClaims)
        Me.tableGetTop10HighestClaims = New GetTop10HighestClaimsDataTable()
        MyBase.Tables.Add(Me.tableGetTop10HighestClaims)
        Me.tableStats_ClaimsPerMonth = New Stats_ClaimsPerMonthDataTable()
        MyBase.Tables.Add(Me.tableStats_ClaimsPerMonth)
        Me.tableGenStats_ClaimsPerMonth = New GenStats_ClaimsPerMonthDataTable()
        MyBase.Tables.Add(Me.tableGenStats_ClaimsPerMonth)
        Me.tablelstHCPAddress = New lstHCPAddressDataTable()
        MyBase.Tables.Add(Me.tablelstHCPAddress)
        Me.tablelstErrors = New lstErrorsDataTable()
        MyBase.Tables.Add(Me.tablelstErrors)
        Me.tableGenStats_ValuePerTariff = New GenStats_ValuePerTariffDataTable()
        MyBase.Tables.Add(Me.tableGenStats_ValuePerTariff)
        Me.tablelstDateFileCreated = New lstDateFileCreatedDataTable()
        MyBase.Tables.Add(Me.tablelstDateFileCreated)
        Me.tablelstPR_AlData = New lstPR_AlDataDataTable()
        MyBase.Tables.Add(Me.tablelstPR_AlData)
        Me.tablelstPR_AllErrors = New lstPR_AllErrorsDataTable()
        MyBase.Tables.Add(Me.tablelstPR_AllErrors)
        Me.tablelstPR_Tariff_0 = New lstPR_Tariff_0DataTable()
        MyBase.Tables.Add(Me.tablelstPR_Tariff_0)
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub lstPR_AllErrorsRowChangeEventHandler(ByVal sender As Object, ByVal e As lstPR_AllErrorsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub lstPR_Tariff_0RowChangeEventHandler(ByVal sender As Object, ByVal e As lstPR_Tariff_0RowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblSchemeTableDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblSchemeTableRow)
        
        Private columntSchemeCode As Global.System.Data.DataColumn
        
        Private columntSchemeName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblSchemeTable"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblSchemeTableRow
            Get
                Return CType(Me.Rows(index),tblSchemeTableRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblSchemeTableRow(ByVal row As tblSchemeTableRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblSchemeTableRow(ByVal tSchemeCode As String, ByVal tSchemeName As String) As tblSchemeTableRow
            Dim rowtblSchemeTableRow As tblSchemeTableRow = CType(Me.NewRow,tblSchemeTableRow)
            Dim columnValuesArray() As Object = New Object() {tSchemeCode, tSchemeName}
            rowtblSchemeTableRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblSchemeTableRow)
            Return rowtblSchemeTableRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblSchemeTableDataTable = CType(MyBase.Clone,tblSchemeTableDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblSchemeTableDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columntSchemeCode = MyBase.Columns("tSchemeCode")
            Me.columntSchemeName = MyBase.Columns("tSchemeName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columntSchemeCode = New Global.System.Data.DataColumn("tSchemeCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntSchemeCode)
            Me.columntSchemeName = New Global.System.Data.DataColumn("tSchemeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntSchemeName)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblSchemeTableRow() As tblSchemeTableRow
            Return CType(Me.NewRow,tblSchemeTableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblSchemeTableRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblSchemeTableRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class Top10_PracticebyAmountDataTable
        Inherits Global.System.Data.TypedTableBase(Of Top10_PracticebyAmountRow)
        
        Private columntPracticeNo As Global.System.Data.DataColumn
        
        Private columnPractice_Title As Global.System.Data.DataColumn
        
        Private columnTotal_Amount As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Top10_PracticebyAmount"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Top10_PracticebyAmountRow
            Get
                Return CType(Me.Rows(index),Top10_PracticebyAmountRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTop10_PracticebyAmountRow(ByVal row As Top10_PracticebyAmountRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTop10_PracticebyAmountRow(ByVal tPracticeNo As String, ByVal Practice_Title As String, ByVal Total_Amount As Decimal) As Top10_PracticebyAmountRow
            Dim rowTop10_PracticebyAmountRow As Top10_PracticebyAmountRow = CType(Me.NewRow,Top10_PracticebyAmountRow)
            Dim columnValuesArray() As Object = New Object() {tPracticeNo, Practice_Title, Total_Amount}
            rowTop10_PracticebyAmountRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTop10_PracticebyAmountRow)
            Return rowTop10_PracticebyAmountRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Top10_PracticebyAmountDataTable = CType(MyBase.Clone,Top10_PracticebyAmountDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Top10_PracticebyAmountDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columntPracticeNo = MyBase.Columns("tPracticeNo")
            Me.columnPractice_Title = MyBase.Columns("Practice_Title")
            Me.columnTotal_Amount = MyBase.Columns("Total_Amount")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columntPracticeNo = New Global.System.Data.DataColumn("tPracticeNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPracticeNo)
            Me.columnPractice_Title = New Global.System.Data.DataColumn("Practice_Title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPractice_Title)
            Me.columnTotal_Amount = New Global.System.Data.DataColumn("Total_Amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Amount)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTop10_PracticebyAmountRow() As Top10_PracticebyAmountRow
            Return CType(Me.NewRow,Top10_PracticebyAmountRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Top10_PracticebyAmountRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Top10_PracticebyAmountRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class Top10_PracticebyDependantDataTable
        Inherits Global.System.Data.TypedTableBase(Of Top10_PracticebyDependantRow)
        
        Private columnPractice_Title As Global.System.Data.DataColumn
        
        Private columntMemberNo As Global.System.Data.DataColumn
        
        Private columntDepNo As Global.System.Data.DataColumn
        
        Private columntPracticeNo As Global.System.Data.DataColumn
        
        Private columnInstance As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Top10_PracticebyDependant"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Top10_PracticebyDependantRow
            Get
                Return CType(Me.Rows(index),Top10_PracticebyDependantRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTop10_PracticebyDependantRow(ByVal row As Top10_PracticebyDependantRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTop10_PracticebyDependantRow(ByVal Practice_Title As String, ByVal tMemberNo As String, ByVal tDepNo As Short, ByVal tPracticeNo As String, ByVal Instance As Integer) As Top10_PracticebyDependantRow
            Dim rowTop10_PracticebyDependantRow As Top10_PracticebyDependantRow = CType(Me.NewRow,Top10_PracticebyDependantRow)
            Dim columnValuesArray() As Object = New Object() {Practice_Title, tMemberNo, tDepNo, tPracticeNo, Instance}
            rowTop10_PracticebyDependantRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTop10_PracticebyDependantRow)
            Return rowTop10_PracticebyDependantRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Top10_PracticebyDependantDataTable = CType(MyBase.Clone,Top10_PracticebyDependantDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Top10_PracticebyDependantDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPractice_Title = MyBase.Columns("Practice_Title")
            Me.columntMemberNo = MyBase.Columns("tMemberNo")
            Me.columntDepNo = MyBase.Columns("tDepNo")
            Me.columntPracticeNo = MyBase.Columns("tPracticeNo")
            Me.columnInstance = MyBase.Columns("Instance")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPractice_Title = New Global.System.Data.DataColumn("Practice_Title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPractice_Title)
            Me.columntMemberNo = New Global.System.Data.DataColumn("tMemberNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntMemberNo)
            Me.columntDepNo = New Global.System.Data.DataColumn("tDepNo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntDepNo)
            Me.columntPracticeNo = New Global.System.Data.DataColumn("tPracticeNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPracticeNo)
            Me.columnInstance = New Global.System.Data.DataColumn("Instance", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInstance)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTop10_PracticebyDependantRow() As Top10_PracticebyDependantRow
            Return CType(Me.NewRow,Top10_PracticebyDependantRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Top10_PracticebyDependantRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Top10_PracticebyDependantRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class Main_Top10_PracticsebyAmountDataTable
        Inherits Global.System.Data.TypedTableBase(Of Main_Top10_PracticsebyAmountRow)
        
        Private columntPracticeNo As Global.System.Data.DataColumn
        
        Private columnClaim_Total As Global.System.Data.DataColumn
        
        Private columnLinesInError As Global.System.Data.DataColumn
        
        Private columntSchemeName As Global.System.Data.DataColumn
        
        Private columnClaim_Lines As Global.System.Data.DataColumn
        
        Private columnClaimsInError As Global.System.Data.DataColumn
        
        Private columnAmountInError As Global.System.Data.DataColumn
        
        Private columnSuburb As Global.System.Data.DataColumn
        
        Private columnTotalAmount As Global.System.Data.DataColumn
        
        Private columnPracticeTitle As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Main_Top10_PracticsebyAmount"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Main_Top10_PracticsebyAmountRow
            Get
                Return CType(Me.Rows(index),Main_Top10_PracticsebyAmountRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddMain_Top10_PracticsebyAmountRow(ByVal row As Main_Top10_PracticsebyAmountRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddMain_Top10_PracticsebyAmountRow(ByVal tPracticeNo As String, ByVal Claim_Total As Integer, ByVal LinesInError As Integer, ByVal tSchemeName As String, ByVal Claim_Lines As Integer, ByVal ClaimsInError As Integer, ByVal AmountInError As Decimal, ByVal Suburb As String, ByVal TotalAmount As Decimal, ByVal PracticeTitle As String) As Main_Top10_PracticsebyAmountRow
            Dim rowMain_Top10_PracticsebyAmountRow As Main_Top10_PracticsebyAmountRow = CType(Me.NewRow,Main_Top10_PracticsebyAmountRow)
            Dim columnValuesArray() As Object = New Object() {tPracticeNo, Claim_Total, LinesInError, tSchemeName, Claim_Lines, ClaimsInError, AmountInError, Suburb, TotalAmount, PracticeTitle}
            rowMain_Top10_PracticsebyAmountRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMain_Top10_PracticsebyAmountRow)
            Return rowMain_Top10_PracticsebyAmountRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Main_Top10_PracticsebyAmountDataTable = CType(MyBase.Clone,Main_Top10_PracticsebyAmountDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Main_Top10_PracticsebyAmountDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columntPracticeNo = MyBase.Columns("tPracticeNo")
            Me.columnClaim_Total = MyBase.Columns("Claim_Total")
            Me.columnLinesInError = MyBase.Columns("LinesInError")
            Me.columntSchemeName = MyBase.Columns("tSchemeName")
            Me.columnClaim_Lines = MyBase.Columns("Claim_Lines")
            Me.columnClaimsInError = MyBase.Columns("ClaimsInError")
            Me.columnAmountInError = MyBase.Columns("AmountInError")
            Me.columnSuburb = MyBase.Columns("Suburb")
            Me.columnTotalAmount = MyBase.Columns("TotalAmount")
            Me.columnPracticeTitle = MyBase.Columns("PracticeTitle")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columntPracticeNo = New Global.System.Data.DataColumn("tPracticeNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPracticeNo)
            Me.columnClaim_Total = New Global.System.Data.DataColumn("Claim_Total", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClaim_Total)
            Me.columnLinesInError = New Global.System.Data.DataColumn("LinesInError", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinesInError)
            Me.columntSchemeName = New Global.System.Data.DataColumn("tSchemeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntSchemeName)
            Me.columnClaim_Lines = New Global.System.Data.DataColumn("Claim_Lines", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClaim_Lines)
            Me.columnClaimsInError = New Global.System.Data.DataColumn("ClaimsInError", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClaimsInError)
            Me.columnAmountInError = New Global.System.Data.DataColumn("AmountInError", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountInError)
            Me.columnSuburb = New Global.System.Data.DataColumn("Suburb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuburb)
            Me.columnTotalAmount = New Global.System.Data.DataColumn("TotalAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalAmount)
            Me.columnPracticeTitle = New Global.System.Data.DataColumn("PracticeTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPracticeTitle)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewMain_Top10_PracticsebyAmountRow() As Main_Top10_PracticsebyAmountRow
            Return CType(Me.NewRow,Main_Top10_PracticsebyAmountRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Main_Top10_PracticsebyAmountRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Main_Top10_PracticsebyAmountRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblGenClaimHeaderDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblGenClaimHeaderRow)
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columntBatchNo As Global.System.Data.DataColumn
        
        Private columntClaimNo As Global.System.Data.DataColumn
        
        Private columntMemberNo As Global.System.Data.DataColumn
        
        Private columntPracticeNo As Global.System.Data.DataColumn
        
        Private columntRefPracNo As Global.System.Data.DataColumn
        
        Private columndServIn As Global.System.Data.DataColumn
        
        Private columndServOut As Global.System.Data.DataColumn
        
        Private columntRefNo As Global.System.Data.DataColumn
        
        Private columnnTotAmt As Global.System.Data.DataColumn
        
        Private columnnLineAmtTot As Global.System.Data.DataColumn
        
        Private columntInBalance As Global.System.Data.DataColumn
        
        Private columntLastUser As Global.System.Data.DataColumn
        
        Private columndLastUpdate As Global.System.Data.DataColumn
        
        Private columntPayInd As Global.System.Data.DataColumn
        
        Private columntTariffStructure As Global.System.Data.DataColumn
        
        Private columntPriceStructure As Global.System.Data.DataColumn
        
        Private columntProvPlan As Global.System.Data.DataColumn
        
        Private columntOption As Global.System.Data.DataColumn
        
        Private columntStatus As Global.System.Data.DataColumn
        
        Private _columntClaimRef_ As Global.System.Data.DataColumn
        
        Private columnImportBatchDescriptor As Global.System.Data.DataColumn
        
        Private columnFK_SchemeID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblGenClaimHeader"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tBatchNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntBatchNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tClaimNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntClaimNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tMemberNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntMemberNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tPracticeNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntPracticeNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tRefPracNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntRefPracNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dServInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndServIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dServOutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndServOut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tRefNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntRefNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nTotAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnTotAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nLineAmtTotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnLineAmtTot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tInBalanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntInBalance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tLastUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntLastUser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dLastUpdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndLastUpdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tPayIndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntPayInd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tTariffStructureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntTariffStructure
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tPriceStructureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntPriceStructure
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tProvPlanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntProvPlan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tOptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntOption
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _tClaimRef_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columntClaimRef_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ImportBatchDescriptorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportBatchDescriptor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FK_SchemeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFK_SchemeID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblGenClaimHeaderRow
            Get
                Return CType(Me.Rows(index),tblGenClaimHeaderRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblGenClaimHeaderRow(ByVal row As tblGenClaimHeaderRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblGenClaimHeaderRow( _
                    ByVal tBatchNo As String,  _
                    ByVal tClaimNo As String,  _
                    ByVal tMemberNo As String,  _
                    ByVal tPracticeNo As String,  _
                    ByVal tRefPracNo As String,  _
                    ByVal dServIn As Date,  _
                    ByVal dServOut As Date,  _
                    ByVal tRefNo As String,  _
                    ByVal nTotAmt As Decimal,  _
                    ByVal nLineAmtTot As Decimal,  _
                    ByVal tInBalance As String,  _
                    ByVal tLastUser As String,  _
                    ByVal dLastUpdate As Date,  _
                    ByVal tPayInd As String,  _
                    ByVal tTariffStructure As String,  _
                    ByVal tPriceStructure As String,  _
                    ByVal tProvPlan As String,  _
                    ByVal tOption As String,  _
                    ByVal tStatus As String,  _
                    ByVal _tClaimRef_ As String,  _
                    ByVal ImportBatchDescriptor As String,  _
                    ByVal FK_SchemeID As Long) As tblGenClaimHeaderRow
            Dim rowtblGenClaimHeaderRow As tblGenClaimHeaderRow = CType(Me.NewRow,tblGenClaimHeaderRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, tBatchNo, tClaimNo, tMemberNo, tPracticeNo, tRefPracNo, dServIn, dServOut, tRefNo, nTotAmt, nLineAmtTot, tInBalance, tLastUser, dLastUpdate, tPayInd, tTariffStructure, tPriceStructure, tProvPlan, tOption, tStatus, _tClaimRef_, ImportBatchDescriptor, FK_SchemeID}
            rowtblGenClaimHeaderRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblGenClaimHeaderRow)
            Return rowtblGenClaimHeaderRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblGenClaimHeaderDataTable = CType(MyBase.Clone,tblGenClaimHeaderDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblGenClaimHeaderDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columntBatchNo = MyBase.Columns("tBatchNo")
            Me.columntClaimNo = MyBase.Columns("tClaimNo")
            Me.columntMemberNo = MyBase.Columns("tMemberNo")
            Me.columntPracticeNo = MyBase.Columns("tPracticeNo")
            Me.columntRefPracNo = MyBase.Columns("tRefPracNo")
            Me.columndServIn = MyBase.Columns("dServIn")
            Me.columndServOut = MyBase.Columns("dServOut")
            Me.columntRefNo = MyBase.Columns("tRefNo")
            Me.columnnTotAmt = MyBase.Columns("nTotAmt")
            Me.columnnLineAmtTot = MyBase.Columns("nLineAmtTot")
            Me.columntInBalance = MyBase.Columns("tInBalance")
            Me.columntLastUser = MyBase.Columns("tLastUser")
            Me.columndLastUpdate = MyBase.Columns("dLastUpdate")
            Me.columntPayInd = MyBase.Columns("tPayInd")
            Me.columntTariffStructure = MyBase.Columns("tTariffStructure")
            Me.columntPriceStructure = MyBase.Columns("tPriceStructure")
            Me.columntProvPlan = MyBase.Columns("tProvPlan")
            Me.columntOption = MyBase.Columns("tOption")
            Me.columntStatus = MyBase.Columns("tStatus")
            Me._columntClaimRef_ = MyBase.Columns("tClaimRef#")
            Me.columnImportBatchDescriptor = MyBase.Columns("ImportBatchDescriptor")
            Me.columnFK_SchemeID = MyBase.Columns("FK_SchemeID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columntBatchNo = New Global.System.Data.DataColumn("tBatchNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntBatchNo)
            Me.columntClaimNo = New Global.System.Data.DataColumn("tClaimNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntClaimNo)
            Me.columntMemberNo = New Global.System.Data.DataColumn("tMemberNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntMemberNo)
            Me.columntPracticeNo = New Global.System.Data.DataColumn("tPracticeNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPracticeNo)
            Me.columntRefPracNo = New Global.System.Data.DataColumn("tRefPracNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntRefPracNo)
            Me.columndServIn = New Global.System.Data.DataColumn("dServIn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndServIn)
            Me.columndServOut = New Global.System.Data.DataColumn("dServOut", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndServOut)
            Me.columntRefNo = New Global.System.Data.DataColumn("tRefNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntRefNo)
            Me.columnnTotAmt = New Global.System.Data.DataColumn("nTotAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnTotAmt)
            Me.columnnLineAmtTot = New Global.System.Data.DataColumn("nLineAmtTot", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnLineAmtTot)
            Me.columntInBalance = New Global.System.Data.DataColumn("tInBalance", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntInBalance)
            Me.columntLastUser = New Global.System.Data.DataColumn("tLastUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntLastUser)
            Me.columndLastUpdate = New Global.System.Data.DataColumn("dLastUpdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndLastUpdate)
            Me.columntPayInd = New Global.System.Data.DataColumn("tPayInd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPayInd)
            Me.columntTariffStructure = New Global.System.Data.DataColumn("tTariffStructure", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntTariffStructure)
            Me.columntPriceStructure = New Global.System.Data.DataColumn("tPriceStructure", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPriceStructure)
            Me.columntProvPlan = New Global.System.Data.DataColumn("tProvPlan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntProvPlan)
            Me.columntOption = New Global.System.Data.DataColumn("tOption", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntOption)
            Me.columntStatus = New Global.System.Data.DataColumn("tStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntStatus)
            Me._columntClaimRef_ = New Global.System.Data.DataColumn("tClaimRef#", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columntClaimRef_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columntClaimRef_")
            Me._columntClaimRef_.ExtendedProperties.Add("Generator_UserColumnName", "tClaimRef#")
            MyBase.Columns.Add(Me._columntClaimRef_)
            Me.columnImportBatchDescriptor = New Global.System.Data.DataColumn("ImportBatchDescriptor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportBatchDescriptor)
            Me.columnFK_SchemeID = New Global.System.Data.DataColumn("FK_SchemeID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_SchemeID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
            Me.columntBatchNo.MaxLength = 50
            Me.columntClaimNo.MaxLength = 50
            Me.columntMemberNo.MaxLength = 13
            Me.columntPracticeNo.MaxLength = 13
            Me.columntRefPracNo.MaxLength = 13
            Me.columntRefNo.MaxLength = 50
            Me.columntInBalance.MaxLength = 1
            Me.columntLastUser.MaxLength = 50
            Me.columntPayInd.MaxLength = 1
            Me.columntTariffStructure.MaxLength = 3
            Me.columntPriceStructure.MaxLength = 3
            Me.columntProvPlan.MaxLength = 4
            Me.columntOption.MaxLength = 8
            Me.columntStatus.MaxLength = 10
            Me._columntClaimRef_.MaxLength = 15
            Me.columnImportBatchDescriptor.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblGenClaimHeaderRow() As tblGenClaimHeaderRow
            Return CType(Me.NewRow,tblGenClaimHeaderRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblGenClaimHeaderRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblGenClaimHeaderRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class GenStats_SavingsRepDataDataTable
        Inherits Global.System.Data.TypedTableBase(Of GenStats_SavingsRepDataRow)
        
        Private columnSchemeID As Global.System.Data.DataColumn
        
        Private columntSchemeName As Global.System.Data.DataColumn
        
        Private columntOtionName As Global.System.Data.DataColumn
        
        Private columnClaimYear As Global.System.Data.DataColumn
        
        Private columnQuarter As Global.System.Data.DataColumn
        
        Private columnclmd_Total As Global.System.Data.DataColumn
        
        Private columnclmd_MemberTotal As Global.System.Data.DataColumn
        
        Private columnclmd_BenefitTotal As Global.System.Data.DataColumn
        
        Private columnNumberOFclaims As Global.System.Data.DataColumn
        
        Private columnAveClaimVal As Global.System.Data.DataColumn
        
        Private columnnLineAmt_Savings As Global.System.Data.DataColumn
        
        Private columnBenefitAmt As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GenStats_SavingsRepData"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SchemeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchemeID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tSchemeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntSchemeName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tOtionNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntOtionName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClaimYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClaimYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QuarterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuarter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property clmd_TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclmd_Total
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property clmd_MemberTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclmd_MemberTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property clmd_BenefitTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclmd_BenefitTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NumberOFclaimsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumberOFclaims
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AveClaimValColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAveClaimVal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nLineAmt_SavingsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnLineAmt_Savings
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BenefitAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBenefitAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As GenStats_SavingsRepDataRow
            Get
                Return CType(Me.Rows(index),GenStats_SavingsRepDataRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddGenStats_SavingsRepDataRow(ByVal row As GenStats_SavingsRepDataRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddGenStats_SavingsRepDataRow(ByVal SchemeID As Long, ByVal tSchemeName As String, ByVal tOtionName As String, ByVal ClaimYear As Integer, ByVal Quarter As String, ByVal clmd_Total As Decimal, ByVal clmd_MemberTotal As Decimal, ByVal clmd_BenefitTotal As Decimal, ByVal NumberOFclaims As Integer, ByVal AveClaimVal As Decimal, ByVal nLineAmt_Savings As Decimal, ByVal BenefitAmt As Decimal) As GenStats_SavingsRepDataRow
            Dim rowGenStats_SavingsRepDataRow As GenStats_SavingsRepDataRow = CType(Me.NewRow,GenStats_SavingsRepDataRow)
            Dim columnValuesArray() As Object = New Object() {SchemeID, tSchemeName, tOtionName, ClaimYear, Quarter, clmd_Total, clmd_MemberTotal, clmd_BenefitTotal, NumberOFclaims, AveClaimVal, nLineAmt_Savings, BenefitAmt}
            rowGenStats_SavingsRepDataRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGenStats_SavingsRepDataRow)
            Return rowGenStats_SavingsRepDataRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GenStats_SavingsRepDataDataTable = CType(MyBase.Clone,GenStats_SavingsRepDataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GenStats_SavingsRepDataDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSchemeID = MyBase.Columns("SchemeID")
            Me.columntSchemeName = MyBase.Columns("tSchemeName")
            Me.columntOtionName = MyBase.Columns("tOtionName")
            Me.columnClaimYear = MyBase.Columns("ClaimYear")
            Me.columnQuarter = MyBase.Columns("Quarter")
            Me.columnclmd_Total = MyBase.Columns("clmd_Total")
            Me.columnclmd_MemberTotal = MyBase.Columns("clmd_MemberTotal")
            Me.columnclmd_BenefitTotal = MyBase.Columns("clmd_BenefitTotal")
            Me.columnNumberOFclaims = MyBase.Columns("NumberOFclaims")
            Me.columnAveClaimVal = MyBase.Columns("AveClaimVal")
            Me.columnnLineAmt_Savings = MyBase.Columns("nLineAmt_Savings")
            Me.columnBenefitAmt = MyBase.Columns("BenefitAmt")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSchemeID = New Global.System.Data.DataColumn("SchemeID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchemeID)
            Me.columntSchemeName = New Global.System.Data.DataColumn("tSchemeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntSchemeName)
            Me.columntOtionName = New Global.System.Data.DataColumn("tOtionName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntOtionName)
            Me.columnClaimYear = New Global.System.Data.DataColumn("ClaimYear", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClaimYear)
            Me.columnQuarter = New Global.System.Data.DataColumn("Quarter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuarter)
            Me.columnclmd_Total = New Global.System.Data.DataColumn("clmd_Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclmd_Total)
            Me.columnclmd_MemberTotal = New Global.System.Data.DataColumn("clmd_MemberTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclmd_MemberTotal)
            Me.columnclmd_BenefitTotal = New Global.System.Data.DataColumn("clmd_BenefitTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclmd_BenefitTotal)
            Me.columnNumberOFclaims = New Global.System.Data.DataColumn("NumberOFclaims", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumberOFclaims)
            Me.columnAveClaimVal = New Global.System.Data.DataColumn("AveClaimVal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAveClaimVal)
            Me.columnnLineAmt_Savings = New Global.System.Data.DataColumn("nLineAmt_Savings", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnLineAmt_Savings)
            Me.columnBenefitAmt = New Global.System.Data.DataColumn("BenefitAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBenefitAmt)
            Me.columnSchemeID.AllowDBNull = false
            Me.columntSchemeName.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewGenStats_SavingsRepDataRow() As GenStats_SavingsRepDataRow
            Return CType(Me.NewRow,GenStats_SavingsRepDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GenStats_SavingsRepDataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GenStats_SavingsRepDataRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class GetTop10ByDependantDataTable
        Inherits Global.System.Data.TypedTableBase(Of GetTop10ByDependantRow)
        
        Private columnPracticeNo As Global.System.Data.DataColumn
        
        Private columnPractice_Name As Global.System.Data.DataColumn
        
        Private columnNoOfDependants As Global.System.Data.DataColumn
        
        Private columnPractice_Title As Global.System.Data.DataColumn
        
        Private columntSchemeName As Global.System.Data.DataColumn
        
        Private columnPracticeTitle As Global.System.Data.DataColumn
        
        Private columnPracticeName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GetTop10ByDependant"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PracticeNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPracticeNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Practice_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPractice_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NoOfDependantsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoOfDependants
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Practice_TitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPractice_Title
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tSchemeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntSchemeName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PracticeTitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPracticeTitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PracticeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPracticeName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As GetTop10ByDependantRow
            Get
                Return CType(Me.Rows(index),GetTop10ByDependantRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddGetTop10ByDependantRow(ByVal row As GetTop10ByDependantRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddGetTop10ByDependantRow(ByVal PracticeNo As String, ByVal Practice_Name As String, ByVal NoOfDependants As Integer, ByVal Practice_Title As String, ByVal tSchemeName As String, ByVal PracticeTitle As String, ByVal PracticeName As String) As GetTop10ByDependantRow
            Dim rowGetTop10ByDependantRow As GetTop10ByDependantRow = CType(Me.NewRow,GetTop10ByDependantRow)
            Dim columnValuesArray() As Object = New Object() {PracticeNo, Practice_Name, NoOfDependants, Practice_Title, tSchemeName, PracticeTitle, PracticeName}
            rowGetTop10ByDependantRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGetTop10ByDependantRow)
            Return rowGetTop10ByDependantRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GetTop10ByDependantDataTable = CType(MyBase.Clone,GetTop10ByDependantDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GetTop10ByDependantDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPracticeNo = MyBase.Columns("PracticeNo")
            Me.columnPractice_Name = MyBase.Columns("Practice_Name")
            Me.columnNoOfDependants = MyBase.Columns("NoOfDependants")
            Me.columnPractice_Title = MyBase.Columns("Practice_Title")
            Me.columntSchemeName = MyBase.Columns("tSchemeName")
            Me.columnPracticeTitle = MyBase.Columns("PracticeTitle")
            Me.columnPracticeName = MyBase.Columns("PracticeName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPracticeNo = New Global.System.Data.DataColumn("PracticeNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPracticeNo)
            Me.columnPractice_Name = New Global.System.Data.DataColumn("Practice_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPractice_Name)
            Me.columnNoOfDependants = New Global.System.Data.DataColumn("NoOfDependants", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoOfDependants)
            Me.columnPractice_Title = New Global.System.Data.DataColumn("Practice_Title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPractice_Title)
            Me.columntSchemeName = New Global.System.Data.DataColumn("tSchemeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntSchemeName)
            Me.columnPracticeTitle = New Global.System.Data.DataColumn("PracticeTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPracticeTitle)
            Me.columnPracticeName = New Global.System.Data.DataColumn("PracticeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPracticeName)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewGetTop10ByDependantRow() As GetTop10ByDependantRow
            Return CType(Me.NewRow,GetTop10ByDependantRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GetTop10ByDependantRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GetTop10ByDependantRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class stats_SavingsRepDataDataTable
        Inherits Global.System.Data.TypedTableBase(Of stats_SavingsRepDataRow)
        
        Private columnSchemeID As Global.System.Data.DataColumn
        
        Private columntSchemeName As Global.System.Data.DataColumn
        
        Private columntOtionName As Global.System.Data.DataColumn
        
        Private columnClaimYear As Global.System.Data.DataColumn
        
        Private columnQuarter As Global.System.Data.DataColumn
        
        Private columnclmd_Total As Global.System.Data.DataColumn
        
        Private columnclmd_MemberTotal As Global.System.Data.DataColumn
        
        Private columnclmd_BenefitTotal As Global.System.Data.DataColumn
        
        Private columnNumberOFclaims As Global.System.Data.DataColumn
        
        Private columnAveClaimVal As Global.System.Data.DataColumn
        
        Private columnBeneficieryAmt As Global.System.Data.DataColumn
        
        Private columnnLineAmt_Savings As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "stats_SavingsRepData"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SchemeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchemeID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tSchemeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntSchemeName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tOtionNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntOtionName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClaimYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClaimYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QuarterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuarter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property clmd_TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclmd_Total
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property clmd_MemberTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclmd_MemberTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property clmd_BenefitTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclmd_BenefitTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NumberOFclaimsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumberOFclaims
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AveClaimValColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAveClaimVal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BeneficieryAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBeneficieryAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nLineAmt_SavingsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnLineAmt_Savings
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As stats_SavingsRepDataRow
            Get
                Return CType(Me.Rows(index),stats_SavingsRepDataRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addstats_SavingsRepDataRow(ByVal row As stats_SavingsRepDataRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addstats_SavingsRepDataRow(ByVal SchemeID As Long, ByVal tSchemeName As String, ByVal tOtionName As String, ByVal ClaimYear As Integer, ByVal Quarter As String, ByVal clmd_Total As Decimal, ByVal clmd_MemberTotal As Decimal, ByVal clmd_BenefitTotal As Decimal, ByVal NumberOFclaims As Integer, ByVal AveClaimVal As Decimal, ByVal BeneficieryAmt As Decimal, ByVal nLineAmt_Savings As Decimal) As stats_SavingsRepDataRow
            Dim rowstats_SavingsRepDataRow As stats_SavingsRepDataRow = CType(Me.NewRow,stats_SavingsRepDataRow)
            Dim columnValuesArray() As Object = New Object() {SchemeID, tSchemeName, tOtionName, ClaimYear, Quarter, clmd_Total, clmd_MemberTotal, clmd_BenefitTotal, NumberOFclaims, AveClaimVal, BeneficieryAmt, nLineAmt_Savings}
            rowstats_SavingsRepDataRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowstats_SavingsRepDataRow)
            Return rowstats_SavingsRepDataRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As stats_SavingsRepDataDataTable = CType(MyBase.Clone,stats_SavingsRepDataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New stats_SavingsRepDataDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSchemeID = MyBase.Columns("SchemeID")
            Me.columntSchemeName = MyBase.Columns("tSchemeName")
            Me.columntOtionName = MyBase.Columns("tOtionName")
            Me.columnClaimYear = MyBase.Columns("ClaimYear")
            Me.columnQuarter = MyBase.Columns("Quarter")
            Me.columnclmd_Total = MyBase.Columns("clmd_Total")
            Me.columnclmd_MemberTotal = MyBase.Columns("clmd_MemberTotal")
            Me.columnclmd_BenefitTotal = MyBase.Columns("clmd_BenefitTotal")
            Me.columnNumberOFclaims = MyBase.Columns("NumberOFclaims")
            Me.columnAveClaimVal = MyBase.Columns("AveClaimVal")
            Me.columnBeneficieryAmt = MyBase.Columns("BeneficieryAmt")
            Me.columnnLineAmt_Savings = MyBase.Columns("nLineAmt_Savings")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSchemeID = New Global.System.Data.DataColumn("SchemeID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchemeID)
            Me.columntSchemeName = New Global.System.Data.DataColumn("tSchemeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntSchemeName)
            Me.columntOtionName = New Global.System.Data.DataColumn("tOtionName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntOtionName)
            Me.columnClaimYear = New Global.System.Data.DataColumn("ClaimYear", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClaimYear)
            Me.columnQuarter = New Global.System.Data.DataColumn("Quarter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuarter)
            Me.columnclmd_Total = New Global.System.Data.DataColumn("clmd_Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclmd_Total)
            Me.columnclmd_MemberTotal = New Global.System.Data.DataColumn("clmd_MemberTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclmd_MemberTotal)
            Me.columnclmd_BenefitTotal = New Global.System.Data.DataColumn("clmd_BenefitTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclmd_BenefitTotal)
            Me.columnNumberOFclaims = New Global.System.Data.DataColumn("NumberOFclaims", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumberOFclaims)
            Me.columnAveClaimVal = New Global.System.Data.DataColumn("AveClaimVal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAveClaimVal)
            Me.columnBeneficieryAmt = New Global.System.Data.DataColumn("BeneficieryAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBeneficieryAmt)
            Me.columnnLineAmt_Savings = New Global.System.Data.DataColumn("nLineAmt_Savings", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnLineAmt_Savings)
            Me.columnSchemeID.AllowDBNull = false
            Me.columntSchemeName.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newstats_SavingsRepDataRow() As stats_SavingsRepDataRow
            Return CType(Me.NewRow,stats_SavingsRepDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New stats_SavingsRepDataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(stats_SavingsRepDataRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class GetMainTop10ByDependantDataTable
        Inherits Global.System.Data.TypedTableBase(Of GetMainTop10ByDependantRow)
        
        Private columntSchemeName As Global.System.Data.DataColumn
        
        Private columnPracticeNo As Global.System.Data.DataColumn
        
        Private columnPracticeName As Global.System.Data.DataColumn
        
        Private columnNoOfDependants As Global.System.Data.DataColumn
        
        Private columnPracticeTitle As Global.System.Data.DataColumn
        
        Private columnSuburb As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GetMainTop10ByDependant"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tSchemeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntSchemeName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PracticeNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPracticeNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PracticeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPracticeName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NoOfDependantsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoOfDependants
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PracticeTitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPracticeTitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SuburbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuburb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As GetMainTop10ByDependantRow
            Get
                Return CType(Me.Rows(index),GetMainTop10ByDependantRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddGetMainTop10ByDependantRow(ByVal row As GetMainTop10ByDependantRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddGetMainTop10ByDependantRow(ByVal tSchemeName As String, ByVal PracticeNo As String, ByVal PracticeName As String, ByVal NoOfDependants As Integer, ByVal PracticeTitle As String, ByVal Suburb As String) As GetMainTop10ByDependantRow
            Dim rowGetMainTop10ByDependantRow As GetMainTop10ByDependantRow = CType(Me.NewRow,GetMainTop10ByDependantRow)
            Dim columnValuesArray() As Object = New Object() {tSchemeName, PracticeNo, PracticeName, NoOfDependants, PracticeTitle, Suburb}
            rowGetMainTop10ByDependantRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGetMainTop10ByDependantRow)
            Return rowGetMainTop10ByDependantRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GetMainTop10ByDependantDataTable = CType(MyBase.Clone,GetMainTop10ByDependantDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GetMainTop10ByDependantDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columntSchemeName = MyBase.Columns("tSchemeName")
            Me.columnPracticeNo = MyBase.Columns("PracticeNo")
            Me.columnPracticeName = MyBase.Columns("PracticeName")
            Me.columnNoOfDependants = MyBase.Columns("NoOfDependants")
            Me.columnPracticeTitle = MyBase.Columns("PracticeTitle")
            Me.columnSuburb = MyBase.Columns("Suburb")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columntSchemeName = New Global.System.Data.DataColumn("tSchemeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntSchemeName)
            Me.columnPracticeNo = New Global.System.Data.DataColumn("PracticeNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPracticeNo)
            Me.columnPracticeName = New Global.System.Data.DataColumn("PracticeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPracticeName)
            Me.columnNoOfDependants = New Global.System.Data.DataColumn("NoOfDependants", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoOfDependants)
            Me.columnPracticeTitle = New Global.System.Data.DataColumn("PracticeTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPracticeTitle)
            Me.columnSuburb = New Global.System.Data.DataColumn("Suburb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuburb)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewGetMainTop10ByDependantRow() As GetMainTop10ByDependantRow
            Return CType(Me.NewRow,GetMainTop10ByDependantRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GetMainTop10ByDependantRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GetMainTop10ByDependantRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class Top10_GenMostRejectedDataTable
        Inherits Global.System.Data.TypedTableBase(Of Top10_GenMostRejectedRow)
        
        Private columntPracticeNo As Global.System.Data.DataColumn
        
        Private columnTotClaimamt As Global.System.Data.DataColumn
        
        Private columnSuburb As Global.System.Data.DataColumn
        
        Private columnPracType As Global.System.Data.DataColumn
        
        Private columnPracticeTitle As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Top10_GenMostRejected"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tPracticeNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntPracticeNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotClaimamtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotClaimamt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SuburbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuburb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PracTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPracType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PracticeTitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPracticeTitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Top10_GenMostRejectedRow
            Get
                Return CType(Me.Rows(index),Top10_GenMostRejectedRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTop10_GenMostRejectedRow(ByVal row As Top10_GenMostRejectedRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTop10_GenMostRejectedRow(ByVal tPracticeNo As String, ByVal TotClaimamt As Decimal, ByVal Suburb As String, ByVal PracType As String, ByVal PracticeTitle As String) As Top10_GenMostRejectedRow
            Dim rowTop10_GenMostRejectedRow As Top10_GenMostRejectedRow = CType(Me.NewRow,Top10_GenMostRejectedRow)
            Dim columnValuesArray() As Object = New Object() {tPracticeNo, TotClaimamt, Suburb, PracType, PracticeTitle}
            rowTop10_GenMostRejectedRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTop10_GenMostRejectedRow)
            Return rowTop10_GenMostRejectedRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Top10_GenMostRejectedDataTable = CType(MyBase.Clone,Top10_GenMostRejectedDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Top10_GenMostRejectedDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columntPracticeNo = MyBase.Columns("tPracticeNo")
            Me.columnTotClaimamt = MyBase.Columns("TotClaimamt")
            Me.columnSuburb = MyBase.Columns("Suburb")
            Me.columnPracType = MyBase.Columns("PracType")
            Me.columnPracticeTitle = MyBase.Columns("PracticeTitle")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columntPracticeNo = New Global.System.Data.DataColumn("tPracticeNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPracticeNo)
            Me.columnTotClaimamt = New Global.System.Data.DataColumn("TotClaimamt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotClaimamt)
            Me.columnSuburb = New Global.System.Data.DataColumn("Suburb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuburb)
            Me.columnPracType = New Global.System.Data.DataColumn("PracType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPracType)
            Me.columnPracticeTitle = New Global.System.Data.DataColumn("PracticeTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPracticeTitle)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTop10_GenMostRejectedRow() As Top10_GenMostRejectedRow
            Return CType(Me.NewRow,Top10_GenMostRejectedRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Top10_GenMostRejectedRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Top10_GenMostRejectedRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class Top10_MostRejectedDataTable
        Inherits Global.System.Data.TypedTableBase(Of Top10_MostRejectedRow)
        
        Private columntPracticeNo As Global.System.Data.DataColumn
        
        Private columnTotClaimamt As Global.System.Data.DataColumn
        
        Private columnSuburb As Global.System.Data.DataColumn
        
        Private columnPracType As Global.System.Data.DataColumn
        
        Private columnPracticeTitle As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Top10_MostRejected"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tPracticeNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntPracticeNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotClaimamtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotClaimamt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SuburbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuburb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PracTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPracType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PracticeTitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPracticeTitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Top10_MostRejectedRow
            Get
                Return CType(Me.Rows(index),Top10_MostRejectedRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTop10_MostRejectedRow(ByVal row As Top10_MostRejectedRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTop10_MostRejectedRow(ByVal tPracticeNo As String, ByVal TotClaimamt As Decimal, ByVal Suburb As String, ByVal PracType As String, ByVal PracticeTitle As String) As Top10_MostRejectedRow
            Dim rowTop10_MostRejectedRow As Top10_MostRejectedRow = CType(Me.NewRow,Top10_MostRejectedRow)
            Dim columnValuesArray() As Object = New Object() {tPracticeNo, TotClaimamt, Suburb, PracType, PracticeTitle}
            rowTop10_MostRejectedRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTop10_MostRejectedRow)
            Return rowTop10_MostRejectedRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Top10_MostRejectedDataTable = CType(MyBase.Clone,Top10_MostRejectedDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Top10_MostRejectedDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columntPracticeNo = MyBase.Columns("tPracticeNo")
            Me.columnTotClaimamt = MyBase.Columns("TotClaimamt")
            Me.columnSuburb = MyBase.Columns("Suburb")
            Me.columnPracType = MyBase.Columns("PracType")
            Me.columnPracticeTitle = MyBase.Columns("PracticeTitle")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columntPracticeNo = New Global.System.Data.DataColumn("tPracticeNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPracticeNo)
            Me.columnTotClaimamt = New Global.System.Data.DataColumn("TotClaimamt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotClaimamt)
            Me.columnSuburb = New Global.System.Data.DataColumn("Suburb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuburb)
            Me.columnPracType = New Global.System.Data.DataColumn("PracType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPracType)
            Me.columnPracticeTitle = New Global.System.Data.DataColumn("PracticeTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPracticeTitle)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTop10_MostRejectedRow() As Top10_MostRejectedRow
            Return CType(Me.NewRow,Top10_MostRejectedRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Top10_MostRejectedRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Top10_MostRejectedRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class GenStats_Top10HighestClaimsDataTable
        Inherits Global.System.Data.TypedTableBase(Of GenStats_Top10HighestClaimsRow)
        
        Private columntBatchNo As Global.System.Data.DataColumn
        
        Private columntClaimNo As Global.System.Data.DataColumn
        
        Private columntMemberNo As Global.System.Data.DataColumn
        
        Private columntPracticeNo As Global.System.Data.DataColumn
        
        Private columntTitle As Global.System.Data.DataColumn
        
        Private columntInitials As Global.System.Data.DataColumn
        
        Private columntPracticeName As Global.System.Data.DataColumn
        
        Private columntSurname As Global.System.Data.DataColumn
        
        Private columnfk_Values_Dicipline As Global.System.Data.DataColumn
        
        Private columnClaimedAmount As Global.System.Data.DataColumn
        
        Private columntDepNo As Global.System.Data.DataColumn
        
        Private columntDepName As Global.System.Data.DataColumn
        
        Private columndServIn As Global.System.Data.DataColumn
        
        Private columntTariffCode As Global.System.Data.DataColumn
        
        Private columnnUnits As Global.System.Data.DataColumn
        
        Private columntLineAmt As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GenStats_Top10HighestClaims"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tBatchNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntBatchNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tClaimNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntClaimNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tMemberNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntMemberNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tPracticeNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntPracticeNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tTitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntTitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tInitialsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntInitials
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tPracticeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntPracticeName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tSurnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntSurname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fk_Values_DiciplineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfk_Values_Dicipline
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClaimedAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClaimedAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tDepNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntDepNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tDepNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntDepName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dServInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndServIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tTariffCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntTariffCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tLineAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntLineAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As GenStats_Top10HighestClaimsRow
            Get
                Return CType(Me.Rows(index),GenStats_Top10HighestClaimsRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddGenStats_Top10HighestClaimsRow(ByVal row As GenStats_Top10HighestClaimsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddGenStats_Top10HighestClaimsRow( _
                    ByVal tBatchNo As String,  _
                    ByVal tClaimNo As String,  _
                    ByVal tMemberNo As String,  _
                    ByVal tPracticeNo As String,  _
                    ByVal tTitle As String,  _
                    ByVal tInitials As String,  _
                    ByVal tPracticeName As String,  _
                    ByVal tSurname As String,  _
                    ByVal fk_Values_Dicipline As String,  _
                    ByVal ClaimedAmount As Decimal,  _
                    ByVal tDepNo As Short,  _
                    ByVal tDepName As String,  _
                    ByVal dServIn As Date,  _
                    ByVal tTariffCode As String,  _
                    ByVal nUnits As Decimal,  _
                    ByVal tLineAmt As Decimal) As GenStats_Top10HighestClaimsRow
            Dim rowGenStats_Top10HighestClaimsRow As GenStats_Top10HighestClaimsRow = CType(Me.NewRow,GenStats_Top10HighestClaimsRow)
            Dim columnValuesArray() As Object = New Object() {tBatchNo, tClaimNo, tMemberNo, tPracticeNo, tTitle, tInitials, tPracticeName, tSurname, fk_Values_Dicipline, ClaimedAmount, tDepNo, tDepName, dServIn, tTariffCode, nUnits, tLineAmt}
            rowGenStats_Top10HighestClaimsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGenStats_Top10HighestClaimsRow)
            Return rowGenStats_Top10HighestClaimsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GenStats_Top10HighestClaimsDataTable = CType(MyBase.Clone,GenStats_Top10HighestClaimsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GenStats_Top10HighestClaimsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columntBatchNo = MyBase.Columns("tBatchNo")
            Me.columntClaimNo = MyBase.Columns("tClaimNo")
            Me.columntMemberNo = MyBase.Columns("tMemberNo")
            Me.columntPracticeNo = MyBase.Columns("tPracticeNo")
            Me.columntTitle = MyBase.Columns("tTitle")
            Me.columntInitials = MyBase.Columns("tInitials")
            Me.columntPracticeName = MyBase.Columns("tPracticeName")
            Me.columntSurname = MyBase.Columns("tSurname")
            Me.columnfk_Values_Dicipline = MyBase.Columns("fk_Values_Dicipline")
            Me.columnClaimedAmount = MyBase.Columns("ClaimedAmount")
            Me.columntDepNo = MyBase.Columns("tDepNo")
            Me.columntDepName = MyBase.Columns("tDepName")
            Me.columndServIn = MyBase.Columns("dServIn")
            Me.columntTariffCode = MyBase.Columns("tTariffCode")
            Me.columnnUnits = MyBase.Columns("nUnits")
            Me.columntLineAmt = MyBase.Columns("tLineAmt")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columntBatchNo = New Global.System.Data.DataColumn("tBatchNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntBatchNo)
            Me.columntClaimNo = New Global.System.Data.DataColumn("tClaimNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntClaimNo)
            Me.columntMemberNo = New Global.System.Data.DataColumn("tMemberNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntMemberNo)
            Me.columntPracticeNo = New Global.System.Data.DataColumn("tPracticeNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPracticeNo)
            Me.columntTitle = New Global.System.Data.DataColumn("tTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntTitle)
            Me.columntInitials = New Global.System.Data.DataColumn("tInitials", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntInitials)
            Me.columntPracticeName = New Global.System.Data.DataColumn("tPracticeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPracticeName)
            Me.columntSurname = New Global.System.Data.DataColumn("tSurname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntSurname)
            Me.columnfk_Values_Dicipline = New Global.System.Data.DataColumn("fk_Values_Dicipline", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfk_Values_Dicipline)
            Me.columnClaimedAmount = New Global.System.Data.DataColumn("ClaimedAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClaimedAmount)
            Me.columntDepNo = New Global.System.Data.DataColumn("tDepNo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntDepNo)
            Me.columntDepName = New Global.System.Data.DataColumn("tDepName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntDepName)
            Me.columndServIn = New Global.System.Data.DataColumn("dServIn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndServIn)
            Me.columntTariffCode = New Global.System.Data.DataColumn("tTariffCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntTariffCode)
            Me.columnnUnits = New Global.System.Data.DataColumn("nUnits", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnUnits)
            Me.columntLineAmt = New Global.System.Data.DataColumn("tLineAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntLineAmt)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewGenStats_Top10HighestClaimsRow() As GenStats_Top10HighestClaimsRow
            Return CType(Me.NewRow,GenStats_Top10HighestClaimsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GenStats_Top10HighestClaimsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GenStats_Top10HighestClaimsRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class GetGenTop10HighestClaimsDataTable
        Inherits Global.System.Data.TypedTableBase(Of GetGenTop10HighestClaimsRow)
        
        Private columntBatchNo As Global.System.Data.DataColumn
        
        Private columntClaimNo As Global.System.Data.DataColumn
        
        Private columntMemberNo As Global.System.Data.DataColumn
        
        Private columntPracticeNo As Global.System.Data.DataColumn
        
        Private columntTitle As Global.System.Data.DataColumn
        
        Private columntInitials As Global.System.Data.DataColumn
        
        Private columntPracticeName As Global.System.Data.DataColumn
        
        Private columntSurname As Global.System.Data.DataColumn
        
        Private columnfk_Values_Dicipline As Global.System.Data.DataColumn
        
        Private columnClaimedAmount As Global.System.Data.DataColumn
        
        Private columntDepNo As Global.System.Data.DataColumn
        
        Private columntDepName As Global.System.Data.DataColumn
        
        Private columndServIn As Global.System.Data.DataColumn
        
        Private columntTariffCode As Global.System.Data.DataColumn
        
        Private columnnUnits As Global.System.Data.DataColumn
        
        Private columntLineAmt As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GetGenTop10HighestClaims"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tBatchNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntBatchNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tClaimNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntClaimNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tMemberNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntMemberNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tPracticeNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntPracticeNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tTitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntTitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tInitialsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntInitials
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tPracticeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntPracticeName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tSurnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntSurname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fk_Values_DiciplineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfk_Values_Dicipline
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClaimedAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClaimedAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tDepNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntDepNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tDepNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntDepName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dServInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndServIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tTariffCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntTariffCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tLineAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntLineAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As GetGenTop10HighestClaimsRow
            Get
                Return CType(Me.Rows(index),GetGenTop10HighestClaimsRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddGetGenTop10HighestClaimsRow(ByVal row As GetGenTop10HighestClaimsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddGetGenTop10HighestClaimsRow( _
                    ByVal tBatchNo As String,  _
                    ByVal tClaimNo As String,  _
                    ByVal tMemberNo As String,  _
                    ByVal tPracticeNo As String,  _
                    ByVal tTitle As String,  _
                    ByVal tInitials As String,  _
                    ByVal tPracticeName As String,  _
                    ByVal tSurname As String,  _
                    ByVal fk_Values_Dicipline As String,  _
                    ByVal ClaimedAmount As Decimal,  _
                    ByVal tDepNo As Short,  _
                    ByVal tDepName As String,  _
                    ByVal dServIn As Date,  _
                    ByVal tTariffCode As String,  _
                    ByVal nUnits As Decimal,  _
                    ByVal tLineAmt As Decimal) As GetGenTop10HighestClaimsRow
            Dim rowGetGenTop10HighestClaimsRow As GetGenTop10HighestClaimsRow = CType(Me.NewRow,GetGenTop10HighestClaimsRow)
            Dim columnValuesArray() As Object = New Object() {tBatchNo, tClaimNo, tMemberNo, tPracticeNo, tTitle, tInitials, tPracticeName, tSurname, fk_Values_Dicipline, ClaimedAmount, tDepNo, tDepName, dServIn, tTariffCode, nUnits, tLineAmt}
            rowGetGenTop10HighestClaimsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGetGenTop10HighestClaimsRow)
            Return rowGetGenTop10HighestClaimsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GetGenTop10HighestClaimsDataTable = CType(MyBase.Clone,GetGenTop10HighestClaimsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GetGenTop10HighestClaimsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columntBatchNo = MyBase.Columns("tBatchNo")
            Me.columntClaimNo = MyBase.Columns("tClaimNo")
            Me.columntMemberNo = MyBase.Columns("tMemberNo")
            Me.columntPracticeNo = MyBase.Columns("tPracticeNo")
            Me.columntTitle = MyBase.Columns("tTitle")
            Me.columntInitials = MyBase.Columns("tInitials")
            Me.columntPracticeName = MyBase.Columns("tPracticeName")
            Me.columntSurname = MyBase.Columns("tSurname")
            Me.columnfk_Values_Dicipline = MyBase.Columns("fk_Values_Dicipline")
            Me.columnClaimedAmount = MyBase.Columns("ClaimedAmount")
            Me.columntDepNo = MyBase.Columns("tDepNo")
            Me.columntDepName = MyBase.Columns("tDepName")
            Me.columndServIn = MyBase.Columns("dServIn")
            Me.columntTariffCode = MyBase.Columns("tTariffCode")
            Me.columnnUnits = MyBase.Columns("nUnits")
            Me.columntLineAmt = MyBase.Columns("tLineAmt")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columntBatchNo = New Global.System.Data.DataColumn("tBatchNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntBatchNo)
            Me.columntClaimNo = New Global.System.Data.DataColumn("tClaimNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntClaimNo)
            Me.columntMemberNo = New Global.System.Data.DataColumn("tMemberNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntMemberNo)
            Me.columntPracticeNo = New Global.System.Data.DataColumn("tPracticeNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPracticeNo)
            Me.columntTitle = New Global.System.Data.DataColumn("tTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntTitle)
            Me.columntInitials = New Global.System.Data.DataColumn("tInitials", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntInitials)
            Me.columntPracticeName = New Global.System.Data.DataColumn("tPracticeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPracticeName)
            Me.columntSurname = New Global.System.Data.DataColumn("tSurname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntSurname)
            Me.columnfk_Values_Dicipline = New Global.System.Data.DataColumn("fk_Values_Dicipline", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfk_Values_Dicipline)
            Me.columnClaimedAmount = New Global.System.Data.DataColumn("ClaimedAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClaimedAmount)
            Me.columntDepNo = New Global.System.Data.DataColumn("tDepNo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntDepNo)
            Me.columntDepName = New Global.System.Data.DataColumn("tDepName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntDepName)
            Me.columndServIn = New Global.System.Data.DataColumn("dServIn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndServIn)
            Me.columntTariffCode = New Global.System.Data.DataColumn("tTariffCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntTariffCode)
            Me.columnnUnits = New Global.System.Data.DataColumn("nUnits", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnUnits)
            Me.columntLineAmt = New Global.System.Data.DataColumn("tLineAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntLineAmt)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewGetGenTop10HighestClaimsRow() As GetGenTop10HighestClaimsRow
            Return CType(Me.NewRow,GetGenTop10HighestClaimsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GetGenTop10HighestClaimsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GetGenTop10HighestClaimsRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class GetTop10HighestClaimsDataTable
        Inherits Global.System.Data.TypedTableBase(Of GetTop10HighestClaimsRow)
        
        Private columntBatchNo As Global.System.Data.DataColumn
        
        Private columntClaimNo As Global.System.Data.DataColumn
        
        Private columntMemberNo As Global.System.Data.DataColumn
        
        Private columntPracticeNo As Global.System.Data.DataColumn
        
        Private columntTitle As Global.System.Data.DataColumn
        
        Private columntInitials As Global.System.Data.DataColumn
        
        Private columntPracticeName As Global.System.Data.DataColumn
        
        Private columntSurname As Global.System.Data.DataColumn
        
        Private columnfk_Values_Dicipline As Global.System.Data.DataColumn
        
        Private columnClaimedAmount As Global.System.Data.DataColumn
        
        Private columntDepNo As Global.System.Data.DataColumn
        
        Private columntDepName As Global.System.Data.DataColumn
        
        Private columndServIn As Global.System.Data.DataColumn
        
        Private columntTariffCode As Global.System.Data.DataColumn
        
        Private columnnUnits As Global.System.Data.DataColumn
        
        Private columntLineAmt As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GetTop10HighestClaims"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As GetTop10HighestClaimsRow
            Get
                Return CType(Me.Rows(index),GetTop10HighestClaimsRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddGetTop10HighestClaimsRow(ByVal row As GetTop10HighestClaimsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddGetTop10HighestClaimsRow( _
                    ByVal tBatchNo As String,  _
                    ByVal tClaimNo As String,  _
                    ByVal tMemberNo As String,  _
                    ByVal tPracticeNo As String,  _
                    ByVal tTitle As String,  _
                    ByVal tInitials As String,  _
                    ByVal tPracticeName As String,  _
                    ByVal tSurname As String,  _
                    ByVal fk_Values_Dicipline As String,  _
                    ByVal ClaimedAmount As Decimal,  _
                    ByVal tDepNo As Short,  _
                    ByVal tDepName As String,  _
                    ByVal dServIn As Date,  _
                    ByVal tTariffCode As String,  _
                    ByVal nUnits As Decimal,  _
                    ByVal tLineAmt As Decimal) As GetTop10HighestClaimsRow
            Dim rowGetTop10HighestClaimsRow As GetTop10HighestClaimsRow = CType(Me.NewRow,GetTop10HighestClaimsRow)
            Dim columnValuesArray() As Object = New Object() {tBatchNo, tClaimNo, tMemberNo, tPracticeNo, tTitle, tInitials, tPracticeName, tSurname, fk_Values_Dicipline, ClaimedAmount, tDepNo, tDepName, dServIn, tTariffCode, nUnits, tLineAmt}
            rowGetTop10HighestClaimsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGetTop10HighestClaimsRow)
            Return rowGetTop10HighestClaimsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GetTop10HighestClaimsDataTable = CType(MyBase.Clone,GetTop10HighestClaimsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GetTop10HighestClaimsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columntBatchNo = MyBase.Columns("tBatchNo")
            Me.columntClaimNo = MyBase.Columns("tClaimNo")
            Me.columntMemberNo = MyBase.Columns("tMemberNo")
            Me.columntPracticeNo = MyBase.Columns("tPracticeNo")
            Me.columntTitle = MyBase.Columns("tTitle")
            Me.columntInitials = MyBase.Columns("tInitials")
            Me.columntPracticeName = MyBase.Columns("tPracticeName")
            Me.columntSurname = MyBase.Columns("tSurname")
            Me.columnfk_Values_Dicipline = MyBase.Columns("fk_Values_Dicipline")
            Me.columnClaimedAmount = MyBase.Columns("ClaimedAmount")
            Me.columntDepNo = MyBase.Columns("tDepNo")
            Me.columntDepName = MyBase.Columns("tDepName")
            Me.columndServIn = MyBase.Columns("dServIn")
            Me.columntTariffCode = MyBase.Columns("tTariffCode")
            Me.columnnUnits = MyBase.Columns("nUnits")
            Me.columntLineAmt = MyBase.Columns("tLineAmt")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columntBatchNo = New Global.System.Data.DataColumn("tBatchNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntBatchNo)
            Me.columntClaimNo = New Global.System.Data.DataColumn("tClaimNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntClaimNo)
            Me.columntMemberNo = New Global.System.Data.DataColumn("tMemberNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntMemberNo)
            Me.columntPracticeNo = New Global.System.Data.DataColumn("tPracticeNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPracticeNo)
            Me.columntTitle = New Global.System.Data.DataColumn("tTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntTitle)
            Me.columntInitials = New Global.System.Data.DataColumn("tInitials", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntInitials)
            Me.columntPracticeName = New Global.System.Data.DataColumn("tPracticeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPracticeName)
            Me.columntSurname = New Global.System.Data.DataColumn("tSurname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntSurname)
            Me.columnfk_Values_Dicipline = New Global.System.Data.DataColumn("fk_Values_Dicipline", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfk_Values_Dicipline)
            Me.columnClaimedAmount = New Global.System.Data.DataColumn("ClaimedAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClaimedAmount)
            Me.columntDepNo = New Global.System.Data.DataColumn("tDepNo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntDepNo)
            Me.columntDepName = New Global.System.Data.DataColumn("tDepName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntDepName)
            Me.columndServIn = New Global.System.Data.DataColumn("dServIn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndServIn)
            Me.columntTariffCode = New Global.System.Data.DataColumn("tTariffCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntTariffCode)
            Me.columnnUnits = New Global.System.Data.DataColumn("nUnits", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnUnits)
            Me.columntLineAmt = New Global.System.Data.DataColumn("tLineAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntLineAmt)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewGetTop10HighestClaimsRow() As GetTop10HighestClaimsRow
            Return CType(Me.NewRow,GetTop10HighestClaimsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GetTop10HighestClaimsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GetTop10HighestClaimsRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class Stats_ClaimsPerMonthDataTable
        Inherits Global.System.Data.TypedTableBase(Of Stats_ClaimsPerMonthRow)
        
        Private columntSchemeCode As Global.System.Data.DataColumn
        
        Private columnClaimYear As Global.System.Data.DataColumn
        
        Private columnClaimMonth As Global.System.Data.DataColumn
        
        Private columnNoOfClaims As Global.System.Data.DataColumn
        
        Private columnValueClaimed As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Stats_ClaimsPerMonth"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Stats_ClaimsPerMonthRow
            Get
                Return CType(Me.Rows(index),Stats_ClaimsPerMonthRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddStats_ClaimsPerMonthRow(ByVal row As Stats_ClaimsPerMonthRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddStats_ClaimsPerMonthRow(ByVal tSchemeCode As String, ByVal ClaimYear As Integer, ByVal ClaimMonth As Integer, ByVal NoOfClaims As Integer, ByVal ValueClaimed As Decimal) As Stats_ClaimsPerMonthRow
            Dim rowStats_ClaimsPerMonthRow As Stats_ClaimsPerMonthRow = CType(Me.NewRow,Stats_ClaimsPerMonthRow)
            Dim columnValuesArray() As Object = New Object() {tSchemeCode, ClaimYear, ClaimMonth, NoOfClaims, ValueClaimed}
            rowStats_ClaimsPerMonthRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowStats_ClaimsPerMonthRow)
            Return rowStats_ClaimsPerMonthRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Stats_ClaimsPerMonthDataTable = CType(MyBase.Clone,Stats_ClaimsPerMonthDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Stats_ClaimsPerMonthDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columntSchemeCode = MyBase.Columns("tSchemeCode")
            Me.columnClaimYear = MyBase.Columns("ClaimYear")
            Me.columnClaimMonth = MyBase.Columns("ClaimMonth")
            Me.columnNoOfClaims = MyBase.Columns("NoOfClaims")
            Me.columnValueClaimed = MyBase.Columns("ValueClaimed")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columntSchemeCode = New Global.System.Data.DataColumn("tSchemeCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntSchemeCode)
            Me.columnClaimYear = New Global.System.Data.DataColumn("ClaimYear", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClaimYear)
            Me.columnClaimMonth = New Global.System.Data.DataColumn("ClaimMonth", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClaimMonth)
            Me.columnNoOfClaims = New Global.System.Data.DataColumn("NoOfClaims", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoOfClaims)
            Me.columnValueClaimed = New Global.System.Data.DataColumn("ValueClaimed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueClaimed)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewStats_ClaimsPerMonthRow() As Stats_ClaimsPerMonthRow
            Return CType(Me.NewRow,Stats_ClaimsPerMonthRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Stats_ClaimsPerMonthRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Stats_ClaimsPerMonthRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class GenStats_ClaimsPerMonthDataTable
        Inherits Global.System.Data.TypedTableBase(Of GenStats_ClaimsPerMonthRow)
        
        Private columntSchemeCode As Global.System.Data.DataColumn
        
        Private columnClaimYear As Global.System.Data.DataColumn
        
        Private columnClaimMonth As Global.System.Data.DataColumn
        
        Private columnNoOfClaims As Global.System.Data.DataColumn
        
        Private columnValueClaimed As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GenStats_ClaimsPerMonth"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As GenStats_ClaimsPerMonthRow
            Get
                Return CType(Me.Rows(index),GenStats_ClaimsPerMonthRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddGenStats_ClaimsPerMonthRow(ByVal row As GenStats_ClaimsPerMonthRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddGenStats_ClaimsPerMonthRow(ByVal tSchemeCode As String, ByVal ClaimYear As Integer, ByVal ClaimMonth As Integer, ByVal NoOfClaims As Integer, ByVal ValueClaimed As Decimal) As GenStats_ClaimsPerMonthRow
            Dim rowGenStats_ClaimsPerMonthRow As GenStats_ClaimsPerMonthRow = CType(Me.NewRow,GenStats_ClaimsPerMonthRow)
            Dim columnValuesArray() As Object = New Object() {tSchemeCode, ClaimYear, ClaimMonth, NoOfClaims, ValueClaimed}
            rowGenStats_ClaimsPerMonthRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGenStats_ClaimsPerMonthRow)
            Return rowGenStats_ClaimsPerMonthRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GenStats_ClaimsPerMonthDataTable = CType(MyBase.Clone,GenStats_ClaimsPerMonthDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GenStats_ClaimsPerMonthDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columntSchemeCode = MyBase.Columns("tSchemeCode")
            Me.columnClaimYear = MyBase.Columns("ClaimYear")
            Me.columnClaimMonth = MyBase.Columns("ClaimMonth")
            Me.columnNoOfClaims = MyBase.Columns("NoOfClaims")
            Me.columnValueClaimed = MyBase.Columns("ValueClaimed")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columntSchemeCode = New Global.System.Data.DataColumn("tSchemeCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntSchemeCode)
            Me.columnClaimYear = New Global.System.Data.DataColumn("ClaimYear", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClaimYear)
            Me.columnClaimMonth = New Global.System.Data.DataColumn("ClaimMonth", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClaimMonth)
            Me.columnNoOfClaims = New Global.System.Data.DataColumn("NoOfClaims", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoOfClaims)
            Me.columnValueClaimed = New Global.System.Data.DataColumn("ValueClaimed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueClaimed)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewGenStats_ClaimsPerMonthRow() As GenStats_ClaimsPerMonthRow
            Return CType(Me.NewRow,GenStats_ClaimsPerMonthRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GenStats_ClaimsPerMonthRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GenStats_ClaimsPerMonthRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class lstHCPAddressDataTable
        Inherits Global.System.Data.TypedTableBase(Of lstHCPAddressRow)
        
        Private columnFirstLetter As Global.System.Data.DataColumn
        
        Private columnnGrpPracNo As Global.System.Data.DataColumn
        
        Private columnnPracNo As Global.System.Data.DataColumn
        
        Private columnnPartnerNo As Global.System.Data.DataColumn
        
        Private columnnSAMDONo As Global.System.Data.DataColumn
        
        Private columnNameOfPractice As Global.System.Data.DataColumn
        
        Private columntTitle As Global.System.Data.DataColumn
        
        Private columntInitials As Global.System.Data.DataColumn
        
        Private columntPracticeName As Global.System.Data.DataColumn
        
        Private columntSurname As Global.System.Data.DataColumn
        
        Private columntLanguage As Global.System.Data.DataColumn
        
        Private columntCountry As Global.System.Data.DataColumn
        
        Private columntProvince As Global.System.Data.DataColumn
        
        Private columnfk_Values_Dicipline As Global.System.Data.DataColumn
        
        Private columntPhAd1 As Global.System.Data.DataColumn
        
        Private columntPhAd2 As Global.System.Data.DataColumn
        
        Private columntPhAd3 As Global.System.Data.DataColumn
        
        Private columntPhAd4 As Global.System.Data.DataColumn
        
        Private columntPhPosCode As Global.System.Data.DataColumn
        
        Private columntPosAd1 As Global.System.Data.DataColumn
        
        Private columntPosAd2 As Global.System.Data.DataColumn
        
        Private columntPosAd3 As Global.System.Data.DataColumn
        
        Private columntPosAd4 As Global.System.Data.DataColumn
        
        Private columntPosCode As Global.System.Data.DataColumn
        
        Private columntTelNo As Global.System.Data.DataColumn
        
        Private columntFaxNo As Global.System.Data.DataColumn
        
        Private columntCelNo As Global.System.Data.DataColumn
        
        Private columntEmail As Global.System.Data.DataColumn
        
        Private columntTradingName As Global.System.Data.DataColumn
        
        Private columntPhyCountry As Global.System.Data.DataColumn
        
        Private columntPhyProvince As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "lstHCPAddress"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FirstLetterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirstLetter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nGrpPracNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnGrpPracNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nPracNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnPracNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nPartnerNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnPartnerNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nSAMDONoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnSAMDONo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NameOfPracticeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNameOfPractice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tTitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntTitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tInitialsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntInitials
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tPracticeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntPracticeName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tSurnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntSurname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tLanguageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntLanguage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tCountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntCountry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tProvinceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntProvince
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fk_Values_DiciplineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfk_Values_Dicipline
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tPhAd1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntPhAd1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tPhAd2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntPhAd2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tPhAd3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntPhAd3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tPhAd4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntPhAd4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tPhPosCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntPhPosCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tPosAd1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntPosAd1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tPosAd2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntPosAd2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tPosAd3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntPosAd3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tPosAd4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntPosAd4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tPosCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntPosCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tTelNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntTelNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tFaxNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntFaxNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tCelNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntCelNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tTradingNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntTradingName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tPhyCountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntPhyCountry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tPhyProvinceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntPhyProvince
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As lstHCPAddressRow
            Get
                Return CType(Me.Rows(index),lstHCPAddressRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddlstHCPAddressRow(ByVal row As lstHCPAddressRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddlstHCPAddressRow( _
                    ByVal FirstLetter As String,  _
                    ByVal nGrpPracNo As String,  _
                    ByVal nPracNo As String,  _
                    ByVal nPartnerNo As String,  _
                    ByVal nSAMDONo As String,  _
                    ByVal NameOfPractice As String,  _
                    ByVal tTitle As String,  _
                    ByVal tInitials As String,  _
                    ByVal tPracticeName As String,  _
                    ByVal tSurname As String,  _
                    ByVal tLanguage As String,  _
                    ByVal tCountry As String,  _
                    ByVal tProvince As String,  _
                    ByVal fk_Values_Dicipline As String,  _
                    ByVal tPhAd1 As String,  _
                    ByVal tPhAd2 As String,  _
                    ByVal tPhAd3 As String,  _
                    ByVal tPhAd4 As String,  _
                    ByVal tPhPosCode As String,  _
                    ByVal tPosAd1 As String,  _
                    ByVal tPosAd2 As String,  _
                    ByVal tPosAd3 As String,  _
                    ByVal tPosAd4 As String,  _
                    ByVal tPosCode As String,  _
                    ByVal tTelNo As String,  _
                    ByVal tFaxNo As String,  _
                    ByVal tCelNo As String,  _
                    ByVal tEmail As String,  _
                    ByVal tTradingName As String,  _
                    ByVal tPhyCountry As String,  _
                    ByVal tPhyProvince As String) As lstHCPAddressRow
            Dim rowlstHCPAddressRow As lstHCPAddressRow = CType(Me.NewRow,lstHCPAddressRow)
            Dim columnValuesArray() As Object = New Object() {FirstLetter, nGrpPracNo, nPracNo, nPartnerNo, nSAMDONo, NameOfPractice, tTitle, tInitials, tPracticeName, tSurname, tLanguage, tCountry, tProvince, fk_Values_Dicipline, tPhAd1, tPhAd2, tPhAd3, tPhAd4, tPhPosCode, tPosAd1, tPosAd2, tPosAd3, tPosAd4, tPosCode, tTelNo, tFaxNo, tCelNo, tEmail, tTradingName, tPhyCountry, tPhyProvince}
            rowlstHCPAddressRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowlstHCPAddressRow)
            Return rowlstHCPAddressRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As lstHCPAddressDataTable = CType(MyBase.Clone,lstHCPAddressDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New lstHCPAddressDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnFirstLetter = MyBase.Columns("FirstLetter")
            Me.columnnGrpPracNo = MyBase.Columns("nGrpPracNo")
            Me.columnnPracNo = MyBase.Columns("nPracNo")
            Me.columnnPartnerNo = MyBase.Columns("nPartnerNo")
            Me.columnnSAMDONo = MyBase.Columns("nSAMDONo")
            Me.columnNameOfPractice = MyBase.Columns("NameOfPractice")
            Me.columntTitle = MyBase.Columns("tTitle")
            Me.columntInitials = MyBase.Columns("tInitials")
            Me.columntPracticeName = MyBase.Columns("tPracticeName")
            Me.columntSurname = MyBase.Columns("tSurname")
            Me.columntLanguage = MyBase.Columns("tLanguage")
            Me.columntCountry = MyBase.Columns("tCountry")
            Me.columntProvince = MyBase.Columns("tProvince")
            Me.columnfk_Values_Dicipline = MyBase.Columns("fk_Values_Dicipline")
            Me.columntPhAd1 = MyBase.Columns("tPhAd1")
            Me.columntPhAd2 = MyBase.Columns("tPhAd2")
            Me.columntPhAd3 = MyBase.Columns("tPhAd3")
            Me.columntPhAd4 = MyBase.Columns("tPhAd4")
            Me.columntPhPosCode = MyBase.Columns("tPhPosCode")
            Me.columntPosAd1 = MyBase.Columns("tPosAd1")
            Me.columntPosAd2 = MyBase.Columns("tPosAd2")
            Me.columntPosAd3 = MyBase.Columns("tPosAd3")
            Me.columntPosAd4 = MyBase.Columns("tPosAd4")
            Me.columntPosCode = MyBase.Columns("tPosCode")
            Me.columntTelNo = MyBase.Columns("tTelNo")
            Me.columntFaxNo = MyBase.Columns("tFaxNo")
            Me.columntCelNo = MyBase.Columns("tCelNo")
            Me.columntEmail = MyBase.Columns("tEmail")
            Me.columntTradingName = MyBase.Columns("tTradingName")
            Me.columntPhyCountry = MyBase.Columns("tPhyCountry")
            Me.columntPhyProvince = MyBase.Columns("tPhyProvince")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnFirstLetter = New Global.System.Data.DataColumn("FirstLetter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstLetter)
            Me.columnnGrpPracNo = New Global.System.Data.DataColumn("nGrpPracNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnGrpPracNo)
            Me.columnnPracNo = New Global.System.Data.DataColumn("nPracNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPracNo)
            Me.columnnPartnerNo = New Global.System.Data.DataColumn("nPartnerNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPartnerNo)
            Me.columnnSAMDONo = New Global.System.Data.DataColumn("nSAMDONo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnSAMDONo)
            Me.columnNameOfPractice = New Global.System.Data.DataColumn("NameOfPractice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameOfPractice)
            Me.columntTitle = New Global.System.Data.DataColumn("tTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntTitle)
            Me.columntInitials = New Global.System.Data.DataColumn("tInitials", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntInitials)
            Me.columntPracticeName = New Global.System.Data.DataColumn("tPracticeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPracticeName)
            Me.columntSurname = New Global.System.Data.DataColumn("tSurname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntSurname)
            Me.columntLanguage = New Global.System.Data.DataColumn("tLanguage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntLanguage)
            Me.columntCountry = New Global.System.Data.DataColumn("tCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntCountry)
            Me.columntProvince = New Global.System.Data.DataColumn("tProvince", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntProvince)
            Me.columnfk_Values_Dicipline = New Global.System.Data.DataColumn("fk_Values_Dicipline", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfk_Values_Dicipline)
            Me.columntPhAd1 = New Global.System.Data.DataColumn("tPhAd1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPhAd1)
            Me.columntPhAd2 = New Global.System.Data.DataColumn("tPhAd2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPhAd2)
            Me.columntPhAd3 = New Global.System.Data.DataColumn("tPhAd3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPhAd3)
            Me.columntPhAd4 = New Global.System.Data.DataColumn("tPhAd4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPhAd4)
            Me.columntPhPosCode = New Global.System.Data.DataColumn("tPhPosCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPhPosCode)
            Me.columntPosAd1 = New Global.System.Data.DataColumn("tPosAd1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPosAd1)
            Me.columntPosAd2 = New Global.System.Data.DataColumn("tPosAd2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPosAd2)
            Me.columntPosAd3 = New Global.System.Data.DataColumn("tPosAd3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPosAd3)
            Me.columntPosAd4 = New Global.System.Data.DataColumn("tPosAd4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPosAd4)
            Me.columntPosCode = New Global.System.Data.DataColumn("tPosCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPosCode)
            Me.columntTelNo = New Global.System.Data.DataColumn("tTelNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntTelNo)
            Me.columntFaxNo = New Global.System.Data.DataColumn("tFaxNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntFaxNo)
            Me.columntCelNo = New Global.System.Data.DataColumn("tCelNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntCelNo)
            Me.columntEmail = New Global.System.Data.DataColumn("tEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntEmail)
            Me.columntTradingName = New Global.System.Data.DataColumn("tTradingName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntTradingName)
            Me.columntPhyCountry = New Global.System.Data.DataColumn("tPhyCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPhyCountry)
            Me.columntPhyProvince = New Global.System.Data.DataColumn("tPhyProvince", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPhyProvince)
            Me.columnnPracNo.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewlstHCPAddressRow() As lstHCPAddressRow
            Return CType(Me.NewRow,lstHCPAddressRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lstHCPAddressRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lstHCPAddressRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class lstErrorsDataTable
        Inherits Global.System.Data.TypedTableBase(Of lstErrorsRow)
        
        Private columntBatchNo As Global.System.Data.DataColumn
        
        Private columntClaimNo As Global.System.Data.DataColumn
        
        Private columndServIn As Global.System.Data.DataColumn
        
        Private columntToothNo As Global.System.Data.DataColumn
        
        Private columntTariffCode As Global.System.Data.DataColumn
        
        Private columntErrCode As Global.System.Data.DataColumn
        
        Private columntErrReason As Global.System.Data.DataColumn
        
        Private columntErrMsg As Global.System.Data.DataColumn
        
        Private columndLogDate As Global.System.Data.DataColumn
        
        Private columntLogUser As Global.System.Data.DataColumn
        
        Private columnnLineNo As Global.System.Data.DataColumn
        
        Private columntDepNo As Global.System.Data.DataColumn
        
        Private columntDepName As Global.System.Data.DataColumn
        
        Private columnnUnits As Global.System.Data.DataColumn
        
        Private columntMemberNo As Global.System.Data.DataColumn
        
        Private columnbErr As Global.System.Data.DataColumn
        
        Private columntLineAmt As Global.System.Data.DataColumn
        
        Private columnnLineAmt_Member As Global.System.Data.DataColumn
        
        Private columnnLineAmt_Benefit As Global.System.Data.DataColumn
        
        Private columnFK_SchemeID As Global.System.Data.DataColumn
        
        Private columntOption As Global.System.Data.DataColumn
        
        Private columntSchemeName As Global.System.Data.DataColumn
        
        Private columntOtionName As Global.System.Data.DataColumn
        
        Private columnHeaderID As Global.System.Data.DataColumn
        
        Private columnDetailsID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "lstErrors"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tBatchNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntBatchNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tClaimNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntClaimNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dServInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndServIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tToothNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntToothNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tTariffCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntTariffCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tErrCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntErrCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tErrReasonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntErrReason
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tErrMsgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntErrMsg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dLogDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndLogDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tLogUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntLogUser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nLineNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnLineNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tDepNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntDepNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tDepNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntDepName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tMemberNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntMemberNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bErrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbErr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tLineAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntLineAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nLineAmt_MemberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnLineAmt_Member
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nLineAmt_BenefitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnLineAmt_Benefit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FK_SchemeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFK_SchemeID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tOptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntOption
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tSchemeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntSchemeName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tOtionNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntOtionName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HeaderIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHeaderID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DetailsIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetailsID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As lstErrorsRow
            Get
                Return CType(Me.Rows(index),lstErrorsRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddlstErrorsRow(ByVal row As lstErrorsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddlstErrorsRow( _
                    ByVal tBatchNo As String,  _
                    ByVal tClaimNo As String,  _
                    ByVal dServIn As Date,  _
                    ByVal tToothNo As String,  _
                    ByVal tTariffCode As String,  _
                    ByVal tErrCode As String,  _
                    ByVal tErrReason As String,  _
                    ByVal tErrMsg As String,  _
                    ByVal dLogDate As Date,  _
                    ByVal tLogUser As String,  _
                    ByVal nLineNo As Long,  _
                    ByVal tDepNo As Short,  _
                    ByVal tDepName As String,  _
                    ByVal nUnits As Decimal,  _
                    ByVal tMemberNo As String,  _
                    ByVal bErr As Short,  _
                    ByVal tLineAmt As Decimal,  _
                    ByVal nLineAmt_Member As Decimal,  _
                    ByVal nLineAmt_Benefit As Decimal,  _
                    ByVal FK_SchemeID As Long,  _
                    ByVal tOption As String,  _
                    ByVal tSchemeName As String,  _
                    ByVal tOtionName As String,  _
                    ByVal HeaderID As Long,  _
                    ByVal DetailsID As Long) As lstErrorsRow
            Dim rowlstErrorsRow As lstErrorsRow = CType(Me.NewRow,lstErrorsRow)
            Dim columnValuesArray() As Object = New Object() {tBatchNo, tClaimNo, dServIn, tToothNo, tTariffCode, tErrCode, tErrReason, tErrMsg, dLogDate, tLogUser, nLineNo, tDepNo, tDepName, nUnits, tMemberNo, bErr, tLineAmt, nLineAmt_Member, nLineAmt_Benefit, FK_SchemeID, tOption, tSchemeName, tOtionName, HeaderID, DetailsID}
            rowlstErrorsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowlstErrorsRow)
            Return rowlstErrorsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As lstErrorsDataTable = CType(MyBase.Clone,lstErrorsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New lstErrorsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columntBatchNo = MyBase.Columns("tBatchNo")
            Me.columntClaimNo = MyBase.Columns("tClaimNo")
            Me.columndServIn = MyBase.Columns("dServIn")
            Me.columntToothNo = MyBase.Columns("tToothNo")
            Me.columntTariffCode = MyBase.Columns("tTariffCode")
            Me.columntErrCode = MyBase.Columns("tErrCode")
            Me.columntErrReason = MyBase.Columns("tErrReason")
            Me.columntErrMsg = MyBase.Columns("tErrMsg")
            Me.columndLogDate = MyBase.Columns("dLogDate")
            Me.columntLogUser = MyBase.Columns("tLogUser")
            Me.columnnLineNo = MyBase.Columns("nLineNo")
            Me.columntDepNo = MyBase.Columns("tDepNo")
            Me.columntDepName = MyBase.Columns("tDepName")
            Me.columnnUnits = MyBase.Columns("nUnits")
            Me.columntMemberNo = MyBase.Columns("tMemberNo")
            Me.columnbErr = MyBase.Columns("bErr")
            Me.columntLineAmt = MyBase.Columns("tLineAmt")
            Me.columnnLineAmt_Member = MyBase.Columns("nLineAmt_Member")
            Me.columnnLineAmt_Benefit = MyBase.Columns("nLineAmt_Benefit")
            Me.columnFK_SchemeID = MyBase.Columns("FK_SchemeID")
            Me.columntOption = MyBase.Columns("tOption")
            Me.columntSchemeName = MyBase.Columns("tSchemeName")
            Me.columntOtionName = MyBase.Columns("tOtionName")
            Me.columnHeaderID = MyBase.Columns("HeaderID")
            Me.columnDetailsID = MyBase.Columns("DetailsID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columntBatchNo = New Global.System.Data.DataColumn("tBatchNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntBatchNo)
            Me.columntClaimNo = New Global.System.Data.DataColumn("tClaimNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntClaimNo)
            Me.columndServIn = New Global.System.Data.DataColumn("dServIn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndServIn)
            Me.columntToothNo = New Global.System.Data.DataColumn("tToothNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntToothNo)
            Me.columntTariffCode = New Global.System.Data.DataColumn("tTariffCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntTariffCode)
            Me.columntErrCode = New Global.System.Data.DataColumn("tErrCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntErrCode)
            Me.columntErrReason = New Global.System.Data.DataColumn("tErrReason", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntErrReason)
            Me.columntErrMsg = New Global.System.Data.DataColumn("tErrMsg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntErrMsg)
            Me.columndLogDate = New Global.System.Data.DataColumn("dLogDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndLogDate)
            Me.columntLogUser = New Global.System.Data.DataColumn("tLogUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntLogUser)
            Me.columnnLineNo = New Global.System.Data.DataColumn("nLineNo", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnLineNo)
            Me.columntDepNo = New Global.System.Data.DataColumn("tDepNo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntDepNo)
            Me.columntDepName = New Global.System.Data.DataColumn("tDepName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntDepName)
            Me.columnnUnits = New Global.System.Data.DataColumn("nUnits", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnUnits)
            Me.columntMemberNo = New Global.System.Data.DataColumn("tMemberNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntMemberNo)
            Me.columnbErr = New Global.System.Data.DataColumn("bErr", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbErr)
            Me.columntLineAmt = New Global.System.Data.DataColumn("tLineAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntLineAmt)
            Me.columnnLineAmt_Member = New Global.System.Data.DataColumn("nLineAmt_Member", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnLineAmt_Member)
            Me.columnnLineAmt_Benefit = New Global.System.Data.DataColumn("nLineAmt_Benefit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnLineAmt_Benefit)
            Me.columnFK_SchemeID = New Global.System.Data.DataColumn("FK_SchemeID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_SchemeID)
            Me.columntOption = New Global.System.Data.DataColumn("tOption", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntOption)
            Me.columntSchemeName = New Global.System.Data.DataColumn("tSchemeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntSchemeName)
            Me.columntOtionName = New Global.System.Data.DataColumn("tOtionName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntOtionName)
            Me.columnHeaderID = New Global.System.Data.DataColumn("HeaderID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeaderID)
            Me.columnDetailsID = New Global.System.Data.DataColumn("DetailsID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailsID)
            Me.columnHeaderID.AllowDBNull = false
            Me.columnDetailsID.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewlstErrorsRow() As lstErrorsRow
            Return CType(Me.NewRow,lstErrorsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lstErrorsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lstErrorsRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class GenStats_ValuePerTariffDataTable
        Inherits Global.System.Data.TypedTableBase(Of GenStats_ValuePerTariffRow)
        
        Private columntSchemeName As Global.System.Data.DataColumn
        
        Private columnClaimYear As Global.System.Data.DataColumn
        
        Private columntTariffCode As Global.System.Data.DataColumn
        
        Private columnValueClaimed As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GenStats_ValuePerTariff"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tSchemeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntSchemeName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClaimYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClaimYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tTariffCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntTariffCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ValueClaimedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValueClaimed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As GenStats_ValuePerTariffRow
            Get
                Return CType(Me.Rows(index),GenStats_ValuePerTariffRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddGenStats_ValuePerTariffRow(ByVal row As GenStats_ValuePerTariffRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddGenStats_ValuePerTariffRow(ByVal tSchemeName As String, ByVal ClaimYear As Integer, ByVal tTariffCode As String, ByVal ValueClaimed As Decimal) As GenStats_ValuePerTariffRow
            Dim rowGenStats_ValuePerTariffRow As GenStats_ValuePerTariffRow = CType(Me.NewRow,GenStats_ValuePerTariffRow)
            Dim columnValuesArray() As Object = New Object() {tSchemeName, ClaimYear, tTariffCode, ValueClaimed}
            rowGenStats_ValuePerTariffRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGenStats_ValuePerTariffRow)
            Return rowGenStats_ValuePerTariffRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GenStats_ValuePerTariffDataTable = CType(MyBase.Clone,GenStats_ValuePerTariffDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GenStats_ValuePerTariffDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columntSchemeName = MyBase.Columns("tSchemeName")
            Me.columnClaimYear = MyBase.Columns("ClaimYear")
            Me.columntTariffCode = MyBase.Columns("tTariffCode")
            Me.columnValueClaimed = MyBase.Columns("ValueClaimed")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columntSchemeName = New Global.System.Data.DataColumn("tSchemeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntSchemeName)
            Me.columnClaimYear = New Global.System.Data.DataColumn("ClaimYear", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClaimYear)
            Me.columntTariffCode = New Global.System.Data.DataColumn("tTariffCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntTariffCode)
            Me.columnValueClaimed = New Global.System.Data.DataColumn("ValueClaimed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueClaimed)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewGenStats_ValuePerTariffRow() As GenStats_ValuePerTariffRow
            Return CType(Me.NewRow,GenStats_ValuePerTariffRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GenStats_ValuePerTariffRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GenStats_ValuePerTariffRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class lstDateFileCreatedDataTable
        Inherits Global.System.Data.TypedTableBase(Of lstDateFileCreatedRow)
        
        Private columntBatchNo As Global.System.Data.DataColumn
        
        Private columntBatchUse As Global.System.Data.DataColumn
        
        Private columndBatchReceive As Global.System.Data.DataColumn
        
        Private columntFileName As Global.System.Data.DataColumn
        
        Private columnDateFileCreated As Global.System.Data.DataColumn
        
        Private columntxtBatchNo As Global.System.Data.DataColumn
        
        Private columntStatus As Global.System.Data.DataColumn
        
        Private columntLogDate As Global.System.Data.DataColumn
        
        Private columntLogUser As Global.System.Data.DataColumn
        
        Private columnNoOfClaims As Global.System.Data.DataColumn
        
        Private columntxtFileName As Global.System.Data.DataColumn
        
        Private columntBatchType As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "lstDateFileCreated"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tBatchNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntBatchNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tBatchUseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntBatchUse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dBatchReceiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndBatchReceive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tFileNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntFileName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DateFileCreatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateFileCreated
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property txtBatchNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntxtBatchNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tLogDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntLogDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tLogUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntLogUser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NoOfClaimsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoOfClaims
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property txtFileNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntxtFileName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tBatchTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntBatchType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As lstDateFileCreatedRow
            Get
                Return CType(Me.Rows(index),lstDateFileCreatedRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddlstDateFileCreatedRow(ByVal row As lstDateFileCreatedRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddlstDateFileCreatedRow(ByVal tBatchNo As String, ByVal tBatchUse As String, ByVal dBatchReceive As Date, ByVal tFileName As String, ByVal DateFileCreated As Date, ByVal txtBatchNo As String, ByVal tStatus As String, ByVal tLogDate As Date, ByVal tLogUser As String, ByVal NoOfClaims As Integer, ByVal txtFileName As String, ByVal tBatchType As String) As lstDateFileCreatedRow
            Dim rowlstDateFileCreatedRow As lstDateFileCreatedRow = CType(Me.NewRow,lstDateFileCreatedRow)
            Dim columnValuesArray() As Object = New Object() {tBatchNo, tBatchUse, dBatchReceive, tFileName, DateFileCreated, txtBatchNo, tStatus, tLogDate, tLogUser, NoOfClaims, txtFileName, tBatchType}
            rowlstDateFileCreatedRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowlstDateFileCreatedRow)
            Return rowlstDateFileCreatedRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As lstDateFileCreatedDataTable = CType(MyBase.Clone,lstDateFileCreatedDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New lstDateFileCreatedDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columntBatchNo = MyBase.Columns("tBatchNo")
            Me.columntBatchUse = MyBase.Columns("tBatchUse")
            Me.columndBatchReceive = MyBase.Columns("dBatchReceive")
            Me.columntFileName = MyBase.Columns("tFileName")
            Me.columnDateFileCreated = MyBase.Columns("DateFileCreated")
            Me.columntxtBatchNo = MyBase.Columns("txtBatchNo")
            Me.columntStatus = MyBase.Columns("tStatus")
            Me.columntLogDate = MyBase.Columns("tLogDate")
            Me.columntLogUser = MyBase.Columns("tLogUser")
            Me.columnNoOfClaims = MyBase.Columns("NoOfClaims")
            Me.columntxtFileName = MyBase.Columns("txtFileName")
            Me.columntBatchType = MyBase.Columns("tBatchType")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columntBatchNo = New Global.System.Data.DataColumn("tBatchNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntBatchNo)
            Me.columntBatchUse = New Global.System.Data.DataColumn("tBatchUse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntBatchUse)
            Me.columndBatchReceive = New Global.System.Data.DataColumn("dBatchReceive", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndBatchReceive)
            Me.columntFileName = New Global.System.Data.DataColumn("tFileName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntFileName)
            Me.columnDateFileCreated = New Global.System.Data.DataColumn("DateFileCreated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateFileCreated)
            Me.columntxtBatchNo = New Global.System.Data.DataColumn("txtBatchNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxtBatchNo)
            Me.columntStatus = New Global.System.Data.DataColumn("tStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntStatus)
            Me.columntLogDate = New Global.System.Data.DataColumn("tLogDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntLogDate)
            Me.columntLogUser = New Global.System.Data.DataColumn("tLogUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntLogUser)
            Me.columnNoOfClaims = New Global.System.Data.DataColumn("NoOfClaims", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoOfClaims)
            Me.columntxtFileName = New Global.System.Data.DataColumn("txtFileName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxtFileName)
            Me.columntBatchType = New Global.System.Data.DataColumn("tBatchType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntBatchType)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewlstDateFileCreatedRow() As lstDateFileCreatedRow
            Return CType(Me.NewRow,lstDateFileCreatedRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lstDateFileCreatedRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lstDateFileCreatedRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class lstPR_AlDataDataTable
        Inherits Global.System.Data.TypedTableBase(Of lstPR_AlDataRow)
        
        Private columntPracticeNo As Global.System.Data.DataColumn
        
        Private columntTreatingPracNo As Global.System.Data.DataColumn
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columndServIn As Global.System.Data.DataColumn
        
        Private columntTariffCode As Global.System.Data.DataColumn
        
        Private columnnUnits As Global.System.Data.DataColumn
        
        Private columntLineAmt As Global.System.Data.DataColumn
        
        Private columntErrCode As Global.System.Data.DataColumn
        
        Private columntDepNo As Global.System.Data.DataColumn
        
        Private columndDepBirthdate As Global.System.Data.DataColumn
        
        Private columntMemberNo As Global.System.Data.DataColumn
        
        Private columnnDepAge As Global.System.Data.DataColumn
        
        Private columntToothNo As Global.System.Data.DataColumn
        
        Private columntICDCode As Global.System.Data.DataColumn
        
        Private columnnLineAmt_Member As Global.System.Data.DataColumn
        
        Private columnnLineAmt_Benefit As Global.System.Data.DataColumn
        
        Private columntSchemeCode As Global.System.Data.DataColumn
        
        Private columntSchemeName As Global.System.Data.DataColumn
        
        Private columntOtionName As Global.System.Data.DataColumn
        
        Private columntValue As Global.System.Data.DataColumn
        
        Private columntICD As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "lstPR_AlData"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tPracticeNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntPracticeNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tTreatingPracNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntTreatingPracNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dServInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndServIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tTariffCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntTariffCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tLineAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntLineAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tErrCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntErrCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tDepNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntDepNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dDepBirthdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndDepBirthdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tMemberNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntMemberNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nDepAgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnDepAge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tToothNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntToothNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tICDCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntICDCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nLineAmt_MemberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnLineAmt_Member
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nLineAmt_BenefitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnLineAmt_Benefit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tSchemeCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntSchemeCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tSchemeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntSchemeName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tOtionNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntOtionName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tICDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntICD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As lstPR_AlDataRow
            Get
                Return CType(Me.Rows(index),lstPR_AlDataRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddlstPR_AlDataRow(ByVal row As lstPR_AlDataRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddlstPR_AlDataRow( _
                    ByVal tPracticeNo As String,  _
                    ByVal tTreatingPracNo As String,  _
                    ByVal id As Long,  _
                    ByVal dServIn As Date,  _
                    ByVal tTariffCode As String,  _
                    ByVal nUnits As Decimal,  _
                    ByVal tLineAmt As Decimal,  _
                    ByVal tErrCode As String,  _
                    ByVal tDepNo As Short,  _
                    ByVal dDepBirthdate As Date,  _
                    ByVal tMemberNo As String,  _
                    ByVal nDepAge As Short,  _
                    ByVal tToothNo As String,  _
                    ByVal tICDCode As String,  _
                    ByVal nLineAmt_Member As Decimal,  _
                    ByVal nLineAmt_Benefit As Decimal,  _
                    ByVal tSchemeCode As String,  _
                    ByVal tSchemeName As String,  _
                    ByVal tOtionName As String,  _
                    ByVal tValue As String,  _
                    ByVal tICD As String) As lstPR_AlDataRow
            Dim rowlstPR_AlDataRow As lstPR_AlDataRow = CType(Me.NewRow,lstPR_AlDataRow)
            Dim columnValuesArray() As Object = New Object() {tPracticeNo, tTreatingPracNo, id, dServIn, tTariffCode, nUnits, tLineAmt, tErrCode, tDepNo, dDepBirthdate, tMemberNo, nDepAge, tToothNo, tICDCode, nLineAmt_Member, nLineAmt_Benefit, tSchemeCode, tSchemeName, tOtionName, tValue, tICD}
            rowlstPR_AlDataRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowlstPR_AlDataRow)
            Return rowlstPR_AlDataRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As lstPR_AlDataDataTable = CType(MyBase.Clone,lstPR_AlDataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New lstPR_AlDataDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columntPracticeNo = MyBase.Columns("tPracticeNo")
            Me.columntTreatingPracNo = MyBase.Columns("tTreatingPracNo")
            Me.columnid = MyBase.Columns("id")
            Me.columndServIn = MyBase.Columns("dServIn")
            Me.columntTariffCode = MyBase.Columns("tTariffCode")
            Me.columnnUnits = MyBase.Columns("nUnits")
            Me.columntLineAmt = MyBase.Columns("tLineAmt")
            Me.columntErrCode = MyBase.Columns("tErrCode")
            Me.columntDepNo = MyBase.Columns("tDepNo")
            Me.columndDepBirthdate = MyBase.Columns("dDepBirthdate")
            Me.columntMemberNo = MyBase.Columns("tMemberNo")
            Me.columnnDepAge = MyBase.Columns("nDepAge")
            Me.columntToothNo = MyBase.Columns("tToothNo")
            Me.columntICDCode = MyBase.Columns("tICDCode")
            Me.columnnLineAmt_Member = MyBase.Columns("nLineAmt_Member")
            Me.columnnLineAmt_Benefit = MyBase.Columns("nLineAmt_Benefit")
            Me.columntSchemeCode = MyBase.Columns("tSchemeCode")
            Me.columntSchemeName = MyBase.Columns("tSchemeName")
            Me.columntOtionName = MyBase.Columns("tOtionName")
            Me.columntValue = MyBase.Columns("tValue")
            Me.columntICD = MyBase.Columns("tICD")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columntPracticeNo = New Global.System.Data.DataColumn("tPracticeNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPracticeNo)
            Me.columntTreatingPracNo = New Global.System.Data.DataColumn("tTreatingPracNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntTreatingPracNo)
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columndServIn = New Global.System.Data.DataColumn("dServIn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndServIn)
            Me.columntTariffCode = New Global.System.Data.DataColumn("tTariffCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntTariffCode)
            Me.columnnUnits = New Global.System.Data.DataColumn("nUnits", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnUnits)
            Me.columntLineAmt = New Global.System.Data.DataColumn("tLineAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntLineAmt)
            Me.columntErrCode = New Global.System.Data.DataColumn("tErrCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntErrCode)
            Me.columntDepNo = New Global.System.Data.DataColumn("tDepNo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntDepNo)
            Me.columndDepBirthdate = New Global.System.Data.DataColumn("dDepBirthdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndDepBirthdate)
            Me.columntMemberNo = New Global.System.Data.DataColumn("tMemberNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntMemberNo)
            Me.columnnDepAge = New Global.System.Data.DataColumn("nDepAge", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDepAge)
            Me.columntToothNo = New Global.System.Data.DataColumn("tToothNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntToothNo)
            Me.columntICDCode = New Global.System.Data.DataColumn("tICDCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntICDCode)
            Me.columnnLineAmt_Member = New Global.System.Data.DataColumn("nLineAmt_Member", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnLineAmt_Member)
            Me.columnnLineAmt_Benefit = New Global.System.Data.DataColumn("nLineAmt_Benefit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnLineAmt_Benefit)
            Me.columntSchemeCode = New Global.System.Data.DataColumn("tSchemeCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntSchemeCode)
            Me.columntSchemeName = New Global.System.Data.DataColumn("tSchemeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntSchemeName)
            Me.columntOtionName = New Global.System.Data.DataColumn("tOtionName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntOtionName)
            Me.columntValue = New Global.System.Data.DataColumn("tValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntValue)
            Me.columntICD = New Global.System.Data.DataColumn("tICD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntICD)
            Me.columnid.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewlstPR_AlDataRow() As lstPR_AlDataRow
            Return CType(Me.NewRow,lstPR_AlDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lstPR_AlDataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lstPR_AlDataRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class lstPR_AllErrorsDataTable
        Inherits Global.System.Data.TypedTableBase(Of lstPR_AllErrorsRow)
        
        Private columntPracticeNo As Global.System.Data.DataColumn
        
        Private columnExpr1 As Global.System.Data.DataColumn
        
        Private columntTreatingPracNo As Global.System.Data.DataColumn
        
        Private columnNoOfInstances As Global.System.Data.DataColumn
        
        Private columndServIn As Global.System.Data.DataColumn
        
        Private columntErrCode As Global.System.Data.DataColumn
        
        Private columnValue As Global.System.Data.DataColumn
        
        Private columntValue As Global.System.Data.DataColumn
        
        Private columntErrReason As Global.System.Data.DataColumn
        
        Private columntErrMsg As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "lstPR_AllErrors"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event lstPR_AllErrorsRowChanging As lstPR_AllErrorsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event lstPR_AllErrorsRowChanged As lstPR_AllErrorsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event lstPR_AllErrorsRowDeleting As lstPR_AllErrorsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event lstPR_AllErrorsRowDeleted As lstPR_AllErrorsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddlstPR_AllErrorsRow(ByVal row As lstPR_AllErrorsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddlstPR_AllErrorsRow(ByVal tPracticeNo As String, ByVal Expr1 As String, ByVal tTreatingPracNo As String, ByVal NoOfInstances As Integer, ByVal dServIn As Date, ByVal tErrCode As String, ByVal Value As Decimal, ByVal tValue As String, ByVal tErrReason As String, ByVal tErrMsg As String) As lstPR_AllErrorsRow
            Dim rowlstPR_AllErrorsRow As lstPR_AllErrorsRow = CType(Me.NewRow,lstPR_AllErrorsRow)
            Dim columnValuesArray() As Object = New Object() {tPracticeNo, Expr1, tTreatingPracNo, NoOfInstances, dServIn, tErrCode, Value, tValue, tErrReason, tErrMsg}
            rowlstPR_AllErrorsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowlstPR_AllErrorsRow)
            Return rowlstPR_AllErrorsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As lstPR_AllErrorsDataTable = CType(MyBase.Clone,lstPR_AllErrorsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New lstPR_AllErrorsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columntPracticeNo = MyBase.Columns("tPracticeNo")
            Me.columnExpr1 = MyBase.Columns("Expr1")
            Me.columntTreatingPracNo = MyBase.Columns("tTreatingPracNo")
            Me.columnNoOfInstances = MyBase.Columns("NoOfInstances")
            Me.columndServIn = MyBase.Columns("dServIn")
            Me.columntErrCode = MyBase.Columns("tErrCode")
            Me.columnValue = MyBase.Columns("Value")
            Me.columntValue = MyBase.Columns("tValue")
            Me.columntErrReason = MyBase.Columns("tErrReason")
            Me.columntErrMsg = MyBase.Columns("tErrMsg")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columntPracticeNo = New Global.System.Data.DataColumn("tPracticeNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPracticeNo)
            Me.columnExpr1 = New Global.System.Data.DataColumn("Expr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr1)
            Me.columntTreatingPracNo = New Global.System.Data.DataColumn("tTreatingPracNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntTreatingPracNo)
            Me.columnNoOfInstances = New Global.System.Data.DataColumn("NoOfInstances", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoOfInstances)
            Me.columndServIn = New Global.System.Data.DataColumn("dServIn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndServIn)
            Me.columntErrCode = New Global.System.Data.DataColumn("tErrCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntErrCode)
            Me.columnValue = New Global.System.Data.DataColumn("Value", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValue)
            Me.columntValue = New Global.System.Data.DataColumn("tValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntValue)
            Me.columntErrReason = New Global.System.Data.DataColumn("tErrReason", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntErrReason)
            Me.columntErrMsg = New Global.System.Data.DataColumn("tErrMsg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntErrMsg)
            Me.columntPracticeNo.MaxLength = 13
            Me.columnExpr1.MaxLength = 13
            Me.columntTreatingPracNo.MaxLength = 13
            Me.columntErrCode.MaxLength = 3
            Me.columntValue.MaxLength = 75
            Me.columntErrReason.MaxLength = 2147483647
            Me.columntErrMsg.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewlstPR_AllErrorsRow() As lstPR_AllErrorsRow
            Return CType(Me.NewRow,lstPR_AllErrorsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lstPR_AllErrorsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lstPR_AllErrorsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.lstPR_AllErrorsRowChangedEvent) Is Nothing) Then
                RaiseEvent lstPR_AllErrorsRowChanged(Me, New lstPR_AllErrorsRowChangeEvent(CType(e.Row,lstPR_AllErrorsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.lstPR_AllErrorsRowChangingEvent) Is Nothing) Then
                RaiseEvent lstPR_AllErrorsRowChanging(Me, New lstPR_AllErrorsRowChangeEvent(CType(e.Row,lstPR_AllErrorsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.lstPR_AllErrorsRowDeletedEvent) Is Nothing) Then
                RaiseEvent lstPR_AllErrorsRowDeleted(Me, New lstPR_AllErrorsRowChangeEvent(CType(e.Row,lstPR_AllErrorsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.lstPR_AllErrorsRowDeletingEvent) Is Nothing) Then
                RaiseEvent lstPR_AllErrorsRowDeleting(Me, New lstPR_AllErrorsRowChangeEvent(CType(e.Row,lstPR_AllErrorsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovelstPR_AllErrorsRow(ByVal row As lstPR_AllErrorsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsRpt = New dsRpt()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "lstPR_AllErrorsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class lstPR_Tariff_0DataTable
        Inherits Global.System.Data.TypedTableBase(Of lstPR_Tariff_0Row)
        
        Private columntPracticeNo As Global.System.Data.DataColumn
        
        Private columntTreatingPracNo As Global.System.Data.DataColumn
        
        Private columndServIn As Global.System.Data.DataColumn
        
        Private columntTariffCode As Global.System.Data.DataColumn
        
        Private columnDes As Global.System.Data.DataColumn
        
        Private columnExpr1 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "lstPR_Tariff_0"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tPracticeNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntPracticeNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tTreatingPracNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntTreatingPracNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dServInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndServIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tTariffCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntTariffCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Expr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As lstPR_Tariff_0Row
            Get
                Return CType(Me.Rows(index),lstPR_Tariff_0Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event lstPR_Tariff_0RowChanging As lstPR_Tariff_0RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event lstPR_Tariff_0RowChanged As lstPR_Tariff_0RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event lstPR_Tariff_0RowDeleting As lstPR_Tariff_0RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event lstPR_Tariff_0RowDeleted As lstPR_Tariff_0RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddlstPR_Tariff_0Row(ByVal row As lstPR_Tariff_0Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddlstPR_Tariff_0Row(ByVal tPracticeNo As String, ByVal tTreatingPracNo As String, ByVal dServIn As Date, ByVal tTariffCode As String, ByVal Des As String, ByVal Expr1 As Integer) As lstPR_Tariff_0Row
            Dim rowlstPR_Tariff_0Row As lstPR_Tariff_0Row = CType(Me.NewRow,lstPR_Tariff_0Row)
            Dim columnValuesArray() As Object = New Object() {tPracticeNo, tTreatingPracNo, dServIn, tTariffCode, Des, Expr1}
            rowlstPR_Tariff_0Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowlstPR_Tariff_0Row)
            Return rowlstPR_Tariff_0Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As lstPR_Tariff_0DataTable = CType(MyBase.Clone,lstPR_Tariff_0DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New lstPR_Tariff_0DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columntPracticeNo = MyBase.Columns("tPracticeNo")
            Me.columntTreatingPracNo = MyBase.Columns("tTreatingPracNo")
            Me.columndServIn = MyBase.Columns("dServIn")
            Me.columntTariffCode = MyBase.Columns("tTariffCode")
            Me.columnDes = MyBase.Columns("Des")
            Me.columnExpr1 = MyBase.Columns("Expr1")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columntPracticeNo = New Global.System.Data.DataColumn("tPracticeNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPracticeNo)
            Me.columntTreatingPracNo = New Global.System.Data.DataColumn("tTreatingPracNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntTreatingPracNo)
            Me.columndServIn = New Global.System.Data.DataColumn("dServIn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndServIn)
            Me.columntTariffCode = New Global.System.Data.DataColumn("tTariffCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntTariffCode)
            Me.columnDes = New Global.System.Data.DataColumn("Des", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDes)
            Me.columnExpr1 = New Global.System.Data.DataColumn("Expr1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr1)
            Me.columntPracticeNo.MaxLength = 13
            Me.columntTreatingPracNo.MaxLength = 13
            Me.columntTariffCode.MaxLength = 8
            Me.columnDes.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewlstPR_Tariff_0Row() As lstPR_Tariff_0Row
            Return CType(Me.NewRow,lstPR_Tariff_0Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lstPR_Tariff_0Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lstPR_Tariff_0Row)
        End Function
        
    End Class
    
End Class
