Option Strict Off
Option Explicit On

Partial Public Class dsRpt
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GetMainTop10ByDependantRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetMainTop10ByDependant As GetMainTop10ByDependantDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetMainTop10ByDependant = CType(Me.Table,GetMainTop10ByDependantDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tSchemeName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetMainTop10ByDependant.tSchemeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tSchemeName' in table 'GetMainTop10ByDependant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetMainTop10ByDependant.tSchemeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PracticeNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetMainTop10ByDependant.PracticeNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PracticeNo' in table 'GetMainTop10ByDependant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetMainTop10ByDependant.PracticeNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PracticeName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetMainTop10ByDependant.PracticeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PracticeName' in table 'GetMainTop10ByDependant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetMainTop10ByDependant.PracticeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NoOfDependants() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetMainTop10ByDependant.NoOfDependantsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoOfDependants' in table 'GetMainTop10ByDependant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetMainTop10ByDependant.NoOfDependantsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PracticeTitle() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetMainTop10ByDependant.PracticeTitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PracticeTitle' in table 'GetMainTop10ByDependant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetMainTop10ByDependant.PracticeTitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Suburb() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetMainTop10ByDependant.SuburbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Suburb' in table 'GetMainTop10ByDependant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetMainTop10ByDependant.SuburbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettSchemeNameNull()
            Me(Me.tableGetMainTop10ByDependant.tSchemeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPracticeNoNull() As Boolean
            Return Me.IsNull(Me.tableGetMainTop10ByDependant.PracticeNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPracticeNoNull()
            Me(Me.tableGetMainTop10ByDependant.PracticeNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPracticeNameNull() As Boolean
            Return Me.IsNull(Me.tableGetMainTop10ByDependant.PracticeNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPracticeNameNull()
            Me(Me.tableGetMainTop10ByDependant.PracticeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNoOfDependantsNull() As Boolean
            Return Me.IsNull(Me.tableGetMainTop10ByDependant.NoOfDependantsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNoOfDependantsNull()
            Me(Me.tableGetMainTop10ByDependant.NoOfDependantsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPracticeTitleNull() As Boolean
            Return Me.IsNull(Me.tableGetMainTop10ByDependant.PracticeTitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPracticeTitleNull()
            Me(Me.tableGetMainTop10ByDependant.PracticeTitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSuburbNull() As Boolean
            Return Me.IsNull(Me.tableGetMainTop10ByDependant.SuburbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSuburbNull()
            Me(Me.tableGetMainTop10ByDependant.SuburbColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Top10_GenMostRejectedRow
        Inherits Global.System.Data.DataRow
        
        Private tableTop10_GenMostRejected As Top10_GenMostRejectedDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTop10_GenMostRejected = CType(Me.Table,Top10_GenMostRejectedDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tPracticeNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTop10_GenMostRejected.tPracticeNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tPracticeNo' in table 'Top10_GenMostRejected' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTop10_GenMostRejected.tPracticeNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotClaimamt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTop10_GenMostRejected.TotClaimamtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotClaimamt' in table 'Top10_GenMostRejected' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTop10_GenMostRejected.TotClaimamtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Suburb() As String
            Get
                Try 
                    Return CType(Me(Me.tableTop10_GenMostRejected.SuburbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Suburb' in table 'Top10_GenMostRejected' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTop10_GenMostRejected.SuburbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PracType() As String
            Get
                Try 
                    Return CType(Me(Me.tableTop10_GenMostRejected.PracTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PracType' in table 'Top10_GenMostRejected' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTop10_GenMostRejected.PracTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PracticeTitle() As String
            Get
                Try 
                    Return CType(Me(Me.tableTop10_GenMostRejected.PracticeTitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PracticeTitle' in table 'Top10_GenMostRejected' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTop10_GenMostRejected.PracticeTitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstPracticeNoNull() As Boolean
            Return Me.IsNull(Me.tableTop10_GenMostRejected.tPracticeNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettPracticeNoNull()
            Me(Me.tableTop10_GenMostRejected.tPracticeNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTotClaimamtNull() As Boolean
            Return Me.IsNull(Me.tableTop10_GenMostRejected.TotClaimamtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTotClaimamtNull()
            Me(Me.tableTop10_GenMostRejected.TotClaimamtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSuburbNull() As Boolean
            Return Me.IsNull(Me.tableTop10_GenMostRejected.SuburbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSuburbNull()
            Me(Me.tableTop10_GenMostRejected.SuburbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPracTypeNull() As Boolean
            Return Me.IsNull(Me.tableTop10_GenMostRejected.PracTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPracTypeNull()
            Me(Me.tableTop10_GenMostRejected.PracTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPracticeTitleNull() As Boolean
            Return Me.IsNull(Me.tableTop10_GenMostRejected.PracticeTitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPracticeTitleNull()
            Me(Me.tableTop10_GenMostRejected.PracticeTitleColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Top10_MostRejectedRow
        Inherits Global.System.Data.DataRow
        
        Private tableTop10_MostRejected As Top10_MostRejectedDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTop10_MostRejected = CType(Me.Table,Top10_MostRejectedDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tPracticeNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTop10_MostRejected.tPracticeNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tPracticeNo' in table 'Top10_MostRejected' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTop10_MostRejected.tPracticeNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotClaimamt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTop10_MostRejected.TotClaimamtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotClaimamt' in table 'Top10_MostRejected' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTop10_MostRejected.TotClaimamtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Suburb() As String
            Get
                Try 
                    Return CType(Me(Me.tableTop10_MostRejected.SuburbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Suburb' in table 'Top10_MostRejected' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTop10_MostRejected.SuburbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PracType() As String
            Get
                Try 
                    Return CType(Me(Me.tableTop10_MostRejected.PracTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PracType' in table 'Top10_MostRejected' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTop10_MostRejected.PracTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PracticeTitle() As String
            Get
                Try 
                    Return CType(Me(Me.tableTop10_MostRejected.PracticeTitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PracticeTitle' in table 'Top10_MostRejected' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTop10_MostRejected.PracticeTitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstPracticeNoNull() As Boolean
            Return Me.IsNull(Me.tableTop10_MostRejected.tPracticeNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettPracticeNoNull()
            Me(Me.tableTop10_MostRejected.tPracticeNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTotClaimamtNull() As Boolean
            Return Me.IsNull(Me.tableTop10_MostRejected.TotClaimamtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTotClaimamtNull()
            Me(Me.tableTop10_MostRejected.TotClaimamtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSuburbNull() As Boolean
            Return Me.IsNull(Me.tableTop10_MostRejected.SuburbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSuburbNull()
            Me(Me.tableTop10_MostRejected.SuburbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPracTypeNull() As Boolean
            Return Me.IsNull(Me.tableTop10_MostRejected.PracTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPracTypeNull()
            Me(Me.tableTop10_MostRejected.PracTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPracticeTitleNull() As Boolean
            Return Me.IsNull(Me.tableTop10_MostRejected.PracticeTitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPracticeTitleNull()
            Me(Me.tableTop10_MostRejected.PracticeTitleColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class GenStats_Top10HighestClaimsRow
        Inherits Global.System.Data.DataRow
        
        Private tableGenStats_Top10HighestClaims As GenStats_Top10HighestClaimsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGenStats_Top10HighestClaims = CType(Me.Table,GenStats_Top10HighestClaimsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tBatchNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenStats_Top10HighestClaims.tBatchNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tBatchNo' in table 'GenStats_Top10HighestClaims' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenStats_Top10HighestClaims.tBatchNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tClaimNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenStats_Top10HighestClaims.tClaimNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tClaimNo' in table 'GenStats_Top10HighestClaims' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenStats_Top10HighestClaims.tClaimNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tMemberNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenStats_Top10HighestClaims.tMemberNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tMemberNo' in table 'GenStats_Top10HighestClaims' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenStats_Top10HighestClaims.tMemberNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tPracticeNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenStats_Top10HighestClaims.tPracticeNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tPracticeNo' in table 'GenStats_Top10HighestClaims' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenStats_Top10HighestClaims.tPracticeNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tTitle() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenStats_Top10HighestClaims.tTitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tTitle' in table 'GenStats_Top10HighestClaims' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenStats_Top10HighestClaims.tTitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tInitials() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenStats_Top10HighestClaims.tInitialsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tInitials' in table 'GenStats_Top10HighestClaims' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenStats_Top10HighestClaims.tInitialsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tPracticeName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenStats_Top10HighestClaims.tPracticeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tPracticeName' in table 'GenStats_Top10HighestClaims' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenStats_Top10HighestClaims.tPracticeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tSurname() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenStats_Top10HighestClaims.tSurnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tSurname' in table 'GenStats_Top10HighestClaims' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenStats_Top10HighestClaims.tSurnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fk_Values_Dicipline() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenStats_Top10HighestClaims.fk_Values_DiciplineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fk_Values_Dicipline' in table 'GenStats_Top10HighestClaims'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenStats_Top10HighestClaims.fk_Values_DiciplineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClaimedAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGenStats_Top10HighestClaims.ClaimedAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClaimedAmount' in table 'GenStats_Top10HighestClaims' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenStats_Top10HighestClaims.ClaimedAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tDepNo() As Short
            Get
                Try 
                    Return CType(Me(Me.tableGenStats_Top10HighestClaims.tDepNoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tDepNo' in table 'GenStats_Top10HighestClaims' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenStats_Top10HighestClaims.tDepNoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
