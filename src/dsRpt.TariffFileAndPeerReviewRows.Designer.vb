Option Strict Off
Option Explicit On

Partial Public Class dsRpt
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GenStats_ValuePerTariffRow
        Inherits Global.System.Data.DataRow
        
        Private tableGenStats_ValuePerTariff As GenStats_ValuePerTariffDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGenStats_ValuePerTariff = CType(Me.Table,GenStats_ValuePerTariffDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tSchemeName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenStats_ValuePerTariff.tSchemeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tSchemeName' in table 'GenStats_ValuePerTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenStats_ValuePerTariff.tSchemeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClaimYear() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGenStats_ValuePerTariff.ClaimYearColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClaimYear' in table 'GenStats_ValuePerTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenStats_ValuePerTariff.ClaimYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tTariffCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenStats_ValuePerTariff.tTariffCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tTariffCode' in table 'GenStats_ValuePerTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenStats_ValuePerTariff.tTariffCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ValueClaimed() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGenStats_ValuePerTariff.ValueClaimedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValueClaimed' in table 'GenStats_ValuePerTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenStats_ValuePerTariff.ValueClaimedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetValueClaimedNull()
            Me(Me.tableGenStats_ValuePerTariff.ValueClaimedColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class lstDateFileCreatedRow
        Inherits Global.System.Data.DataRow
        
        Private tablelstDateFileCreated As lstDateFileCreatedDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelstDateFileCreated = CType(Me.Table,lstDateFileCreatedDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tBatchNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstDateFileCreated.tBatchNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tBatchNo' in table 'lstDateFileCreated' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstDateFileCreated.tBatchNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tBatchUse() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstDateFileCreated.tBatchUseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tBatchUse' in table 'lstDateFileCreated' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstDateFileCreated.tBatchUseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dBatchReceive() As Date
            Get
                Try 
                    Return CType(Me(Me.tablelstDateFileCreated.dBatchReceiveColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dBatchReceive' in table 'lstDateFileCreated' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstDateFileCreated.dBatchReceiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tFileName() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstDateFileCreated.tFileNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tFileName' in table 'lstDateFileCreated' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstDateFileCreated.tFileNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DateFileCreated() As Date
            Get
                Try 
                    Return CType(Me(Me.tablelstDateFileCreated.DateFileCreatedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateFileCreated' in table 'lstDateFileCreated' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstDateFileCreated.DateFileCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property txtBatchNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstDateFileCreated.txtBatchNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txtBatchNo' in table 'lstDateFileCreated' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstDateFileCreated.txtBatchNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstDateFileCreated.tStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tStatus' in table 'lstDateFileCreated' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstDateFileCreated.tStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tLogDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablelstDateFileCreated.tLogDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tLogDate' in table 'lstDateFileCreated' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstDateFileCreated.tLogDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tLogUser() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstDateFileCreated.tLogUserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tLogUser' in table 'lstDateFileCreated' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstDateFileCreated.tLogUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NoOfClaims() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablelstDateFileCreated.NoOfClaimsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoOfClaims' in table 'lstDateFileCreated' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstDateFileCreated.NoOfClaimsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property txtFileName() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstDateFileCreated.txtFileNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txtFileName' in table 'lstDateFileCreated' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstDateFileCreated.txtFileNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tBatchType() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstDateFileCreated.tBatchTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tBatchType' in table 'lstDateFileCreated' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstDateFileCreated.tBatchTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstBatchNoNull() As Boolean
            Return Me.IsNull(Me.tablelstDateFileCreated.tBatchNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettBatchNoNull()
            Me(Me.tablelstDateFileCreated.tBatchNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstBatchUseNull() As Boolean
            Return Me.IsNull(Me.tablelstDateFileCreated.tBatchUseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettBatchUseNull()
            Me(Me.tablelstDateFileCreated.tBatchUseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdBatchReceiveNull() As Boolean
            Return Me.IsNull(Me.tablelstDateFileCreated.dBatchReceiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdBatchReceiveNull()
            Me(Me.tablelstDateFileCreated.dBatchReceiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstFileNameNull() As Boolean
            Return Me.IsNull(Me.tablelstDateFileCreated.tFileNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettFileNameNull()
            Me(Me.tablelstDateFileCreated.tFileNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDateFileCreatedNull() As Boolean
            Return Me.IsNull(Me.tablelstDateFileCreated.DateFileCreatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDateFileCreatedNull()
            Me(Me.tablelstDateFileCreated.DateFileCreatedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstxtBatchNoNull() As Boolean
            Return Me.IsNull(Me.tablelstDateFileCreated.txtBatchNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettxtBatchNoNull()
            Me(Me.tablelstDateFileCreated.txtBatchNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstStatusNull() As Boolean
            Return Me.IsNull(Me.tablelstDateFileCreated.tStatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettStatusNull()
            Me(Me.tablelstDateFileCreated.tStatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstLogDateNull() As Boolean
            Return Me.IsNull(Me.tablelstDateFileCreated.tLogDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettLogDateNull()
            Me(Me.tablelstDateFileCreated.tLogDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstLogUserNull() As Boolean
            Return Me.IsNull(Me.tablelstDateFileCreated.tLogUserColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettLogUserNull()
            Me(Me.tablelstDateFileCreated.tLogUserColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNoOfClaimsNull() As Boolean
            Return Me.IsNull(Me.tablelstDateFileCreated.NoOfClaimsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNoOfClaimsNull()
            Me(Me.tablelstDateFileCreated.NoOfClaimsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstxtFileNameNull() As Boolean
            Return Me.IsNull(Me.tablelstDateFileCreated.txtFileNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettxtFileNameNull()
            Me(Me.tablelstDateFileCreated.txtFileNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstBatchTypeNull() As Boolean
            Return Me.IsNull(Me.tablelstDateFileCreated.tBatchTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettBatchTypeNull()
            Me(Me.tablelstDateFileCreated.tBatchTypeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class lstPR_AlDataRow
        Inherits Global.System.Data.DataRow
        
        Private tablelstPR_AlData As lstPR_AlDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelstPR_AlData = CType(Me.Table,lstPR_AlDataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tPracticeNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstPR_AlData.tPracticeNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tPracticeNo' in table 'lstPR_AlData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstPR_AlData.tPracticeNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tTreatingPracNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstPR_AlData.tTreatingPracNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tTreatingPracNo' in table 'lstPR_AlData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstPR_AlData.tTreatingPracNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id() As Long
            Get
                Return CType(Me(Me.tablelstPR_AlData.idColumn),Long)
            End Get
            Set
                Me(Me.tablelstPR_AlData.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dServIn() As Date
            Get
                Try 
                    Return CType(Me(Me.tablelstPR_AlData.dServInColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dServIn' in table 'lstPR_AlData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstPR_AlData.dServInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tTariffCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstPR_AlData.tTariffCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tTariffCode' in table 'lstPR_AlData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstPR_AlData.tTariffCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nUnits() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablelstPR_AlData.nUnitsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nUnits' in table 'lstPR_AlData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstPR_AlData.nUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tLineAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablelstPR_AlData.tLineAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tLineAmt' in table 'lstPR_AlData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstPR_AlData.tLineAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tErrCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstPR_AlData.tErrCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tErrCode' in table 'lstPR_AlData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstPR_AlData.tErrCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tDepNo() As Short
            Get
                Try 
                    Return CType(Me(Me.tablelstPR_AlData.tDepNoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tDepNo' in table 'lstPR_AlData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstPR_AlData.tDepNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dDepBirthdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablelstPR_AlData.dDepBirthdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dDepBirthdate' in table 'lstPR_AlData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstPR_AlData.dDepBirthdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tMemberNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstPR_AlData.tMemberNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tMemberNo' in table 'lstPR_AlData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstPR_AlData.tMemberNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDepAge() As Short
            Get
                Try 
                    Return CType(Me(Me.tablelstPR_AlData.nDepAgeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDepAge' in table 'lstPR_AlData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstPR_AlData.nDepAgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tToothNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstPR_AlData.tToothNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tToothNo' in table 'lstPR_AlData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstPR_AlData.tToothNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tICDCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstPR_AlData.tICDCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tICDCode' in table 'lstPR_AlData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstPR_AlData.tICDCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nLineAmt_Member() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablelstPR_AlData.nLineAmt_MemberColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nLineAmt_Member' in table 'lstPR_AlData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstPR_AlData.nLineAmt_MemberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nLineAmt_Benefit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablelstPR_AlData.nLineAmt_BenefitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nLineAmt_Benefit' in table 'lstPR_AlData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstPR_AlData.nLineAmt_BenefitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tSchemeCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstPR_AlData.tSchemeCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tSchemeCode' in table 'lstPR_AlData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstPR_AlData.tSchemeCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tSchemeName() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstPR_AlData.tSchemeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tSchemeName' in table 'lstPR_AlData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstPR_AlData.tSchemeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tOtionName() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstPR_AlData.tOtionNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tOtionName' in table 'lstPR_AlData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstPR_AlData.tOtionNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tValue() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstPR_AlData.tValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tValue' in table 'lstPR_AlData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstPR_AlData.tValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tICD() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstPR_AlData.tICDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tICD' in table 'lstPR_AlData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstPR_AlData.tICDColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblSchemeTableRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblSchemeTable As tblSchemeTableDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblSchemeTable = CType(Me.Table,tblSchemeTableDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Top10_PracticebyAmountRow
        Inherits Global.System.Data.DataRow
        
        Private tableTop10_PracticebyAmount As Top10_PracticebyAmountDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTop10_PracticebyAmount = CType(Me.Table,Top10_PracticebyAmountDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Top10_PracticebyDependantRow
        Inherits Global.System.Data.DataRow
        
        Private tableTop10_PracticebyDependant As Top10_PracticebyDependantDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTop10_PracticebyDependant = CType(Me.Table,Top10_PracticebyDependantDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Main_Top10_PracticsebyAmountRow
        Inherits Global.System.Data.DataRow
        
        Private tableMain_Top10_PracticsebyAmount As Main_Top10_PracticsebyAmountDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMain_Top10_PracticsebyAmount = CType(Me.Table,Main_Top10_PracticsebyAmountDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class GetTop10HighestClaimsRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetTop10HighestClaims As GetTop10HighestClaimsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetTop10HighestClaims = CType(Me.Table,GetTop10HighestClaimsDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Stats_ClaimsPerMonthRow
        Inherits Global.System.Data.DataRow
        
        Private tableStats_ClaimsPerMonth As Stats_ClaimsPerMonthDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableStats_ClaimsPerMonth = CType(Me.Table,Stats_ClaimsPerMonthDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class GenStats_ClaimsPerMonthRow
        Inherits Global.System.Data.DataRow
        
        Private tableGenStats_ClaimsPerMonth As GenStats_ClaimsPerMonthDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGenStats_ClaimsPerMonth = CType(Me.Table,GenStats_ClaimsPerMonthDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class lstPR_AllErrorsRow
        Inherits Global.System.Data.DataRow
        
        Private tablelstPR_AllErrors As lstPR_AllErrorsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelstPR_AllErrors = CType(Me.Table,lstPR_AllErrorsDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class lstPR_Tariff_0Row
        Inherits Global.System.Data.DataRow
        
        Private tablelstPR_Tariff_0 As lstPR_Tariff_0DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelstPR_Tariff_0 = CType(Me.Table,lstPR_Tariff_0DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class lstPR_AllErrorsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As lstPR_AllErrorsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As lstPR_AllErrorsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As lstPR_AllErrorsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class lstPR_Tariff_0RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As lstPR_Tariff_0Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As lstPR_Tariff_0Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As lstPR_Tariff_0Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class
