Partial Public Class dsGeneralClaims
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblGenClaimErrRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tErrCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblGenClaimErr.tErrCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tErrCode' in table 'tblGenClaimErr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenClaimErr.tErrCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nCount() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblGenClaimErr.nCountColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nCount' in table 'tblGenClaimErr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenClaimErr.nCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tErrReason() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblGenClaimErr.tErrReasonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tErrReason' in table 'tblGenClaimErr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenClaimErr.tErrReasonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tErrMsg() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblGenClaimErr.tErrMsgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tErrMsg' in table 'tblGenClaimErr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenClaimErr.tErrMsgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dLogDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblGenClaimErr.dLogDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dLogDate' in table 'tblGenClaimErr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenClaimErr.dLogDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tLogUser() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblGenClaimErr.tLogUserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tLogUser' in table 'tblGenClaimErr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenClaimErr.tLogUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tLogMachine() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblGenClaimErr.tLogMachineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tLogMachine' in table 'tblGenClaimErr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenClaimErr.tLogMachineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tErrType() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblGenClaimErr.tErrTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tErrType' in table 'tblGenClaimErr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenClaimErr.tErrTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFK_ErrorIDNull() As Boolean
            Return Me.IsNull(Me.tabletblGenClaimErr.FK_ErrorIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFK_ErrorIDNull()
            Me(Me.tabletblGenClaimErr.FK_ErrorIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstErrCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblGenClaimErr.tErrCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettErrCodeNull()
            Me(Me.tabletblGenClaimErr.tErrCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnCountNull() As Boolean
            Return Me.IsNull(Me.tabletblGenClaimErr.nCountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnCountNull()
            Me(Me.tabletblGenClaimErr.nCountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstErrReasonNull() As Boolean
            Return Me.IsNull(Me.tabletblGenClaimErr.tErrReasonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettErrReasonNull()
            Me(Me.tabletblGenClaimErr.tErrReasonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstErrMsgNull() As Boolean
            Return Me.IsNull(Me.tabletblGenClaimErr.tErrMsgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettErrMsgNull()
            Me(Me.tabletblGenClaimErr.tErrMsgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdLogDateNull() As Boolean
            Return Me.IsNull(Me.tabletblGenClaimErr.dLogDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdLogDateNull()
            Me(Me.tabletblGenClaimErr.dLogDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstLogUserNull() As Boolean
            Return Me.IsNull(Me.tabletblGenClaimErr.tLogUserColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettLogUserNull()
            Me(Me.tabletblGenClaimErr.tLogUserColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstLogMachineNull() As Boolean
            Return Me.IsNull(Me.tabletblGenClaimErr.tLogMachineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettLogMachineNull()
            Me(Me.tabletblGenClaimErr.tLogMachineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstErrTypeNull() As Boolean
            Return Me.IsNull(Me.tabletblGenClaimErr.tErrTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettErrTypeNull()
            Me(Me.tabletblGenClaimErr.tErrTypeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblGenClaimDetailRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblGenClaimDetail As tblGenClaimDetailDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblGenClaimDetail = CType(Me.Table,tblGenClaimDetailDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id() As Long
            Get
                Return CType(Me(Me.tabletblGenClaimDetail.idColumn),Long)
            End Get
            Set
                Me(Me.tabletblGenClaimDetail.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FK_HeaderID() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblGenClaimDetail.FK_HeaderIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FK_HeaderID' in table 'tblGenClaimDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenClaimDetail.FK_HeaderIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nLineNo() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblGenClaimDetail.nLineNoColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nLineNo' in table 'tblGenClaimDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenClaimDetail.nLineNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tDepNo() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblGenClaimDetail.tDepNoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tDepNo' in table 'tblGenClaimDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenClaimDetail.tDepNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tDepName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblGenClaimDetail.tDepNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tDepName' in table 'tblGenClaimDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenClaimDetail.tDepNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dServIn() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblGenClaimDetail.dServInColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dServIn' in table 'tblGenClaimDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenClaimDetail.dServInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dServOut() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblGenClaimDetail.dServOutColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dServOut' in table 'tblGenClaimDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenClaimDetail.dServOutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tTariffCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblGenClaimDetail.tTariffCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tTariffCode' in table 'tblGenClaimDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenClaimDetail.tTariffCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nUnits() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblGenClaimDetail.nUnitsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nUnits' in table 'tblGenClaimDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenClaimDetail.nUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tOperator() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblGenClaimDetail.tOperatorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tOperator' in table 'tblGenClaimDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenClaimDetail.tOperatorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tFlagModifier() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblGenClaimDetail.tFlagModifierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tFlagModifier' in table 'tblGenClaimDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenClaimDetail.tFlagModifierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tModifier() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblGenClaimDetail.tModifierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tModifier' in table 'tblGenClaimDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenClaimDetail.tModifierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tFlagHosp() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblGenClaimDetail.tFlagHospColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tFlagHosp' in table 'tblGenClaimDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenClaimDetail.tFlagHospColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tICDCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblGenClaimDetail.tICDCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tICDCode' in table 'tblGenClaimDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenClaimDetail.tICDCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tICD() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblGenClaimDetail.tICDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tICD' in table 'tblGenClaimDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenClaimDetail.tICDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TCPTCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblGenClaimDetail.TCPTCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TCPTCode' in table 'tblGenClaimDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenClaimDetail.TCPTCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tAuthCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblGenClaimDetail.tAuthCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tAuthCode' in table 'tblGenClaimDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenClaimDetail.tAuthCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tRefNo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblGenClaimDetail.tRefNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tRefNo' in table 'tblGenClaimDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenClaimDetail.tRefNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tToothNo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblGenClaimDetail.tToothNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tToothNo' in table 'tblGenClaimDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenClaimDetail.tToothNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tLineAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblGenClaimDetail.tLineAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tLineAmt' in table 'tblGenClaimDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenClaimDetail.tLineAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tLineAmt1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblGenClaimDetail.tLineAmt1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tLineAmt1' in table 'tblGenClaimDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenClaimDetail.tLineAmt1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
