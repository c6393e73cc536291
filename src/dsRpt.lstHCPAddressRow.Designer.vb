Option Strict Off
Option Explicit On

Partial Public Class dsRpt
    Inherits Global.System.Data.DataSet
    
    Partial Public Class lstHCPAddressRow
        Inherits Global.System.Data.DataRow
        
        Private tablelstHCPAddress As lstHCPAddressDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelstHCPAddress = CType(Me.Table,lstHCPAddressDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FirstLetter() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstHCPAddress.FirstLetterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirstLetter' in table 'lstHCPAddress' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstHCPAddress.FirstLetterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nGrpPracNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstHCPAddress.nGrpPracNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nGrpPracNo' in table 'lstHCPAddress' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstHCPAddress.nGrpPracNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nPracNo() As String
            Get
                Return CType(Me(Me.tablelstHCPAddress.nPracNoColumn),String)
            End Get
            Set
                Me(Me.tablelstHCPAddress.nPracNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nPartnerNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstHCPAddress.nPartnerNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nPartnerNo' in table 'lstHCPAddress' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstHCPAddress.nPartnerNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nSAMDONo() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstHCPAddress.nSAMDONoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nSAMDONo' in table 'lstHCPAddress' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstHCPAddress.nSAMDONoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NameOfPractice() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstHCPAddress.NameOfPracticeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NameOfPractice' in table 'lstHCPAddress' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstHCPAddress.NameOfPracticeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tTitle() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstHCPAddress.tTitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tTitle' in table 'lstHCPAddress' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstHCPAddress.tTitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tInitials() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstHCPAddress.tInitialsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tInitials' in table 'lstHCPAddress' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstHCPAddress.tInitialsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tPracticeName() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstHCPAddress.tPracticeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tPracticeName' in table 'lstHCPAddress' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstHCPAddress.tPracticeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tSurname() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstHCPAddress.tSurnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tSurname' in table 'lstHCPAddress' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstHCPAddress.tSurnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tLanguage() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstHCPAddress.tLanguageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tLanguage' in table 'lstHCPAddress' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstHCPAddress.tLanguageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tCountry() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstHCPAddress.tCountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tCountry' in table 'lstHCPAddress' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstHCPAddress.tCountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tProvince() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstHCPAddress.tProvinceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tProvince' in table 'lstHCPAddress' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstHCPAddress.tProvinceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fk_Values_Dicipline() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstHCPAddress.fk_Values_DiciplineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fk_Values_Dicipline' in table 'lstHCPAddress' is DBNull." & _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablelstHCPAddress.fk_Values_DiciplineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tPhAd1() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstHCPAddress.tPhAd1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tPhAd1' in table 'lstHCPAddress' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstHCPAddress.tPhAd1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tPhAd2() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstHCPAddress.tPhAd2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tPhAd2' in table 'lstHCPAddress' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstHCPAddress.tPhAd2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tPhAd3() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstHCPAddress.tPhAd3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tPhAd3' in table 'lstHCPAddress' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstHCPAddress.tPhAd3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tPhAd4() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstHCPAddress.tPhAd4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tPhAd4' in table 'lstHCPAddress' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstHCPAddress.tPhAd4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tPhPosCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstHCPAddress.tPhPosCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tPhPosCode' in table 'lstHCPAddress' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstHCPAddress.tPhPosCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tPosAd1() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstHCPAddress.tPosAd1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tPosAd1' in table 'lstHCPAddress' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstHCPAddress.tPosAd1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tPosAd2() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstHCPAddress.tPosAd2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tPosAd2' in table 'lstHCPAddress' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstHCPAddress.tPosAd2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tPosAd3() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstHCPAddress.tPosAd3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tPosAd3' in table 'lstHCPAddress' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstHCPAddress.tPosAd3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tPosAd4() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstHCPAddress.tPosAd4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tPosAd4' in table 'lstHCPAddress' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstHCPAddress.tPosAd4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tPosCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstHCPAddress.tPosCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tPosCode' in table 'lstHCPAddress' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstHCPAddress.tPosCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tTelNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstHCPAddress.tTelNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tTelNo' in table 'lstHCPAddress' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstHCPAddress.tTelNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tFaxNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstHCPAddress.tFaxNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tFaxNo' in table 'lstHCPAddress' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstHCPAddress.tFaxNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tCelNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstHCPAddress.tCelNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tCelNo' in table 'lstHCPAddress' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstHCPAddress.tCelNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstHCPAddress.tEmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tEmail' in table 'lstHCPAddress' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstHCPAddress.tEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tTradingName() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstHCPAddress.tTradingNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tTradingName' in table 'lstHCPAddress' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstHCPAddress.tTradingNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tPhyCountry() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstHCPAddress.tPhyCountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tPhyCountry' in table 'lstHCPAddress' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstHCPAddress.tPhyCountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tPhyProvince() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstHCPAddress.tPhyProvinceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tPhyProvince' in table 'lstHCPAddress' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstHCPAddress.tPhyProvinceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFirstLetterNull() As Boolean
            Return Me.IsNull(Me.tablelstHCPAddress.FirstLetterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFirstLetterNull()
            Me(Me.tablelstHCPAddress.FirstLetterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnGrpPracNoNull() As Boolean
            Return Me.IsNull(Me.tablelstHCPAddress.nGrpPracNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnGrpPracNoNull()
            Me(Me.tablelstHCPAddress.nGrpPracNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnPartnerNoNull() As Boolean
            Return Me.IsNull(Me.tablelstHCPAddress.nPartnerNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnPartnerNoNull()
            Me(Me.tablelstHCPAddress.nPartnerNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnSAMDONoNull() As Boolean
            Return Me.IsNull(Me.tablelstHCPAddress.nSAMDONoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnSAMDONoNull()
            Me(Me.tablelstHCPAddress.nSAMDONoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNameOfPracticeNull() As Boolean
            Return Me.IsNull(Me.tablelstHCPAddress.NameOfPracticeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNameOfPracticeNull()
            Me(Me.tablelstHCPAddress.NameOfPracticeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstTitleNull() As Boolean
            Return Me.IsNull(Me.tablelstHCPAddress.tTitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettTitleNull()
            Me(Me.tablelstHCPAddress.tTitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstInitialsNull() As Boolean
            Return Me.IsNull(Me.tablelstHCPAddress.tInitialsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettInitialsNull()
            Me(Me.tablelstHCPAddress.tInitialsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstPracticeNameNull() As Boolean
            Return Me.IsNull(Me.tablelstHCPAddress.tPracticeNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettPracticeNameNull()
            Me(Me.tablelstHCPAddress.tPracticeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstSurnameNull() As Boolean
            Return Me.IsNull(Me.tablelstHCPAddress.tSurnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettSurnameNull()
            Me(Me.tablelstHCPAddress.tSurnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstLanguageNull() As Boolean
            Return Me.IsNull(Me.tablelstHCPAddress.tLanguageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettLanguageNull()
            Me(Me.tablelstHCPAddress.tLanguageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstCountryNull() As Boolean
            Return Me.IsNull(Me.tablelstHCPAddress.tCountryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettCountryNull()
            Me(Me.tablelstHCPAddress.tCountryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstProvinceNull() As Boolean
            Return Me.IsNull(Me.tablelstHCPAddress.tProvinceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettProvinceNull()
            Me(Me.tablelstHCPAddress.tProvinceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isfk_Values_DiciplineNull() As Boolean
            Return Me.IsNull(Me.tablelstHCPAddress.fk_Values_DiciplineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setfk_Values_DiciplineNull()
            Me(Me.tablelstHCPAddress.fk_Values_DiciplineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstPhAd1Null() As Boolean
            Return Me.IsNull(Me.tablelstHCPAddress.tPhAd1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettPhAd1Null()
            Me(Me.tablelstHCPAddress.tPhAd1Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
