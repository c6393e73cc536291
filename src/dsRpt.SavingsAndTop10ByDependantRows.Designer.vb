Option Strict Off
Option Explicit On

Partial Public Class dsRpt
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GenStats_SavingsRepDataRow
        Inherits Global.System.Data.DataRow
        
        Private tableGenStats_SavingsRepData As GenStats_SavingsRepDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGenStats_SavingsRepData = CType(Me.Table,GenStats_SavingsRepDataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tSchemeName() As String
            Get
                Return CType(Me(Me.tableGenStats_SavingsRepData.tSchemeNameColumn),String)
            End Get
            Set
                Me(Me.tableGenStats_SavingsRepData.tSchemeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tOtionName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenStats_SavingsRepData.tOtionNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tOtionName' in table 'GenStats_SavingsRepData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenStats_SavingsRepData.tOtionNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClaimYear() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenStats_SavingsRepData.ClaimYearColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClaimYear' in table 'GenStats_SavingsRepData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenStats_SavingsRepData.ClaimYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Quarter() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenStats_SavingsRepData.QuarterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quarter' in table 'GenStats_SavingsRepData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenStats_SavingsRepData.QuarterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property clmd_Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGenStats_SavingsRepData.clmd_TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'clmd_Total' in table 'GenStats_SavingsRepData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenStats_SavingsRepData.clmd_TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property clmd_MemberTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGenStats_SavingsRepData.clmd_MemberTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'clmd_MemberTotal' in table 'GenStats_SavingsRepData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenStats_SavingsRepData.clmd_MemberTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property clmd_BenefitTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGenStats_SavingsRepData.clmd_BenefitTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'clmd_BenefitTotal' in table 'GenStats_SavingsRepData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenStats_SavingsRepData.clmd_BenefitTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NumberOFclaims() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenStats_SavingsRepData.NumberOFclaimsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumberOFclaims' in table 'GenStats_SavingsRepData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenStats_SavingsRepData.NumberOFclaimsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AveClaimVal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGenStats_SavingsRepData.AveClaimValColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AveClaimVal' in table 'GenStats_SavingsRepData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenStats_SavingsRepData.AveClaimValColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nLineAmt_Savings() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGenStats_SavingsRepData.nLineAmt_SavingsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nLineAmt_Savings' in table 'GenStats_SavingsRepData' is DBNull" & _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableGenStats_SavingsRepData.nLineAmt_SavingsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SchemeID() As Long
            Get
                Return CType(Me(Me.tableGenStats_SavingsRepData.SchemeIDColumn),Long)
            End Get
            Set
                Me(Me.tableGenStats_SavingsRepData.SchemeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BenefitAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGenStats_SavingsRepData.BenefitAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BenefitAmt' in table 'GenStats_SavingsRepData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenStats_SavingsRepData.BenefitAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstOtionNameNull() As Boolean
            Return Me.IsNull(Me.tableGenStats_SavingsRepData.tOtionNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettOtionNameNull()
            Me(Me.tableGenStats_SavingsRepData.tOtionNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClaimYearNull() As Boolean
            Return Me.IsNull(Me.tableGenStats_SavingsRepData.ClaimYearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClaimYearNull()
            Me(Me.tableGenStats_SavingsRepData.ClaimYearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsQuarterNull() As Boolean
            Return Me.IsNull(Me.tableGenStats_SavingsRepData.QuarterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetQuarterNull()
            Me(Me.tableGenStats_SavingsRepData.QuarterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isclmd_TotalNull() As Boolean
            Return Me.IsNull(Me.tableGenStats_SavingsRepData.clmd_TotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setclmd_TotalNull()
            Me(Me.tableGenStats_SavingsRepData.clmd_TotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isclmd_MemberTotalNull() As Boolean
            Return Me.IsNull(Me.tableGenStats_SavingsRepData.clmd_MemberTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setclmd_MemberTotalNull()
            Me(Me.tableGenStats_SavingsRepData.clmd_MemberTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isclmd_BenefitTotalNull() As Boolean
            Return Me.IsNull(Me.tableGenStats_SavingsRepData.clmd_BenefitTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setclmd_BenefitTotalNull()
            Me(Me.tableGenStats_SavingsRepData.clmd_BenefitTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNumberOFclaimsNull() As Boolean
            Return Me.IsNull(Me.tableGenStats_SavingsRepData.NumberOFclaimsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNumberOFclaimsNull()
            Me(Me.tableGenStats_SavingsRepData.NumberOFclaimsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAveClaimValNull() As Boolean
            Return Me.IsNull(Me.tableGenStats_SavingsRepData.AveClaimValColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAveClaimValNull()
            Me(Me.tableGenStats_SavingsRepData.AveClaimValColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnLineAmt_SavingsNull() As Boolean
            Return Me.IsNull(Me.tableGenStats_SavingsRepData.nLineAmt_SavingsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnLineAmt_SavingsNull()
            Me(Me.tableGenStats_SavingsRepData.nLineAmt_SavingsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBenefitAmtNull() As Boolean
            Return Me.IsNull(Me.tableGenStats_SavingsRepData.BenefitAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBenefitAmtNull()
            Me(Me.tableGenStats_SavingsRepData.BenefitAmtColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class GetTop10ByDependantRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetTop10ByDependant As GetTop10ByDependantDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetTop10ByDependant = CType(Me.Table,GetTop10ByDependantDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PracticeNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetTop10ByDependant.PracticeNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PracticeNo' in table 'GetTop10ByDependant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetTop10ByDependant.PracticeNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Practice_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetTop10ByDependant.Practice_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Practice Name' in table 'GetTop10ByDependant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetTop10ByDependant.Practice_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NoOfDependants() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetTop10ByDependant.NoOfDependantsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoOfDependants' in table 'GetTop10ByDependant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetTop10ByDependant.NoOfDependantsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Practice_Title() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetTop10ByDependant.Practice_TitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Practice Title' in table 'GetTop10ByDependant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetTop10ByDependant.Practice_TitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tSchemeName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetTop10ByDependant.tSchemeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tSchemeName' in table 'GetTop10ByDependant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetTop10ByDependant.tSchemeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PracticeTitle() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetTop10ByDependant.PracticeTitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PracticeTitle' in table 'GetTop10ByDependant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetTop10ByDependant.PracticeTitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PracticeName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetTop10ByDependant.PracticeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PracticeName' in table 'GetTop10ByDependant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetTop10ByDependant.PracticeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPracticeNoNull() As Boolean
            Return Me.IsNull(Me.tableGetTop10ByDependant.PracticeNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPracticeNoNull()
            Me(Me.tableGetTop10ByDependant.PracticeNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPractice_NameNull() As Boolean
            Return Me.IsNull(Me.tableGetTop10ByDependant.Practice_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPractice_NameNull()
            Me(Me.tableGetTop10ByDependant.Practice_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNoOfDependantsNull() As Boolean
            Return Me.IsNull(Me.tableGetTop10ByDependant.NoOfDependantsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNoOfDependantsNull()
            Me(Me.tableGetTop10ByDependant.NoOfDependantsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPractice_TitleNull() As Boolean
            Return Me.IsNull(Me.tableGetTop10ByDependant.Practice_TitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPractice_TitleNull()
            Me(Me.tableGetTop10ByDependant.Practice_TitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstSchemeNameNull() As Boolean
            Return Me.IsNull(Me.tableGetTop10ByDependant.tSchemeNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettSchemeNameNull()
            Me(Me.tableGetTop10ByDependant.tSchemeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPracticeTitleNull() As Boolean
            Return Me.IsNull(Me.tableGetTop10ByDependant.PracticeTitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPracticeTitleNull()
            Me(Me.tableGetTop10ByDependant.PracticeTitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPracticeNameNull() As Boolean
            Return Me.IsNull(Me.tableGetTop10ByDependant.PracticeNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPracticeNameNull()
            Me(Me.tableGetTop10ByDependant.PracticeNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class stats_SavingsRepDataRow
        Inherits Global.System.Data.DataRow
        
        Private tablestats_SavingsRepData As stats_SavingsRepDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablestats_SavingsRepData = CType(Me.Table,stats_SavingsRepDataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SchemeID() As Long
            Get
                Return CType(Me(Me.tablestats_SavingsRepData.SchemeIDColumn),Long)
            End Get
            Set
                Me(Me.tablestats_SavingsRepData.SchemeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tSchemeName() As String
            Get
                Return CType(Me(Me.tablestats_SavingsRepData.tSchemeNameColumn),String)
            End Get
            Set
                Me(Me.tablestats_SavingsRepData.tSchemeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tOtionName() As String
            Get
                Try 
                    Return CType(Me(Me.tablestats_SavingsRepData.tOtionNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tOtionName' in table 'stats_SavingsRepData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestats_SavingsRepData.tOtionNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClaimYear() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablestats_SavingsRepData.ClaimYearColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClaimYear' in table 'stats_SavingsRepData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestats_SavingsRepData.ClaimYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Quarter() As String
            Get
                Try 
                    Return CType(Me(Me.tablestats_SavingsRepData.QuarterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quarter' in table 'stats_SavingsRepData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestats_SavingsRepData.QuarterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property clmd_Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablestats_SavingsRepData.clmd_TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'clmd_Total' in table 'stats_SavingsRepData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestats_SavingsRepData.clmd_TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property clmd_MemberTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablestats_SavingsRepData.clmd_MemberTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'clmd_MemberTotal' in table 'stats_SavingsRepData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestats_SavingsRepData.clmd_MemberTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property clmd_BenefitTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablestats_SavingsRepData.clmd_BenefitTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'clmd_BenefitTotal' in table 'stats_SavingsRepData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestats_SavingsRepData.clmd_BenefitTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NumberOFclaims() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablestats_SavingsRepData.NumberOFclaimsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumberOFclaims' in table 'stats_SavingsRepData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestats_SavingsRepData.NumberOFclaimsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AveClaimVal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablestats_SavingsRepData.AveClaimValColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AveClaimVal' in table 'stats_SavingsRepData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestats_SavingsRepData.AveClaimValColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BeneficieryAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablestats_SavingsRepData.BeneficieryAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BeneficieryAmt' in table 'stats_SavingsRepData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestats_SavingsRepData.BeneficieryAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nLineAmt_Savings() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablestats_SavingsRepData.nLineAmt_SavingsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nLineAmt_Savings' in table 'stats_SavingsRepData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestats_SavingsRepData.nLineAmt_SavingsColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
