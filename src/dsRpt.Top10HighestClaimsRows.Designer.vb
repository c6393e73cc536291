Partial Public Class dsRpt
    Inherits Global.System.Data.DataSet

    Partial Public Class GetGenTop10HighestClaimsRow
        Inherits Global.System.Data.DataRow

        Private tableGetGenTop10HighestClaims As GetGenTop10HighestClaimsDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetGenTop10HighestClaims = CType(Me.Table, GetGenTop10HighestClaimsDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property tBatchNo() As String
            Get
                Try
                    Return CType(Me(Me.tableGetGenTop10HighestClaims.tBatchNoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tBatchNo' in table 'GetGenTop10HighestClaims' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableGetGenTop10HighestClaims.tBatchNoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property tClaimNo() As String
            Get
                Try
                    Return CType(Me(Me.tableGetGenTop10HighestClaims.tClaimNoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tClaimNo' in table 'GetGenTop10HighestClaims' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableGetGenTop10HighestClaims.tClaimNoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property tMemberNo() As String
            Get
                Try
                    Return CType(Me(Me.tableGetGenTop10HighestClaims.tMemberNoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tMemberNo' in table 'GetGenTop10HighestClaims' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableGetGenTop10HighestClaims.tMemberNoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property tPracticeNo() As String
            Get
                Try
                    Return CType(Me(Me.tableGetGenTop10HighestClaims.tPracticeNoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tPracticeNo' in table 'GetGenTop10HighestClaims' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableGetGenTop10HighestClaims.tPracticeNoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property tTitle() As String
            Get
                Try
                    Return CType(Me(Me.tableGetGenTop10HighestClaims.tTitleColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tTitle' in table 'GetGenTop10HighestClaims' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableGetGenTop10HighestClaims.tTitleColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property tInitials() As String
            Get
                Try
                    Return CType(Me(Me.tableGetGenTop10HighestClaims.tInitialsColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tInitials' in table 'GetGenTop10HighestClaims' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableGetGenTop10HighestClaims.tInitialsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property tPracticeName() As String
            Get
                Try
                    Return CType(Me(Me.tableGetGenTop10HighestClaims.tPracticeNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tPracticeName' in table 'GetGenTop10HighestClaims' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableGetGenTop10HighestClaims.tPracticeNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property tSurname() As String
            Get
                Try
                    Return CType(Me(Me.tableGetGenTop10HighestClaims.tSurnameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tSurname' in table 'GetGenTop10HighestClaims' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableGetGenTop10HighestClaims.tSurnameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property fk_Values_Dicipline() As String
            Get
                Try
                    Return CType(Me(Me.tableGetGenTop10HighestClaims.fk_Values_DiciplineColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fk_Values_Dicipline' in table 'GetGenTop10HighestClaims' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableGetGenTop10HighestClaims.fk_Values_DiciplineColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property ClaimedAmount() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableGetGenTop10HighestClaims.ClaimedAmountColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClaimedAmount' in table 'GetGenTop10HighestClaims' is DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableGetGenTop10HighestClaims.ClaimedAmountColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property tDepNo() As Short
            Get
                Try
                    Return CType(Me(Me.tableGetGenTop10HighestClaims.tDepNoColumn), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tDepNo' in table 'GetGenTop10HighestClaims' is DBNull.", e)
                End Try
            End Get
            Set(value As Short)
                Me(Me.tableGetGenTop10HighestClaims.tDepNoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property tDepName() As String
            Get
                Try
                    Return CType(Me(Me.tableGetGenTop10HighestClaims.tDepNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tDepName' in table 'GetGenTop10HighestClaims' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableGetGenTop10HighestClaims.tDepNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property dServIn() As Date
            Get
                Try
                    Return CType(Me(Me.tableGetGenTop10HighestClaims.dServInColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dServIn' in table 'GetGenTop10HighestClaims' is DBNull.", e)
                End Try
            End Get
            Set(value As Date)
                Me(Me.tableGetGenTop10HighestClaims.dServInColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property tTariffCode() As String
            Get
                Try
                    Return CType(Me(Me.tableGetGenTop10HighestClaims.tTariffCodeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tTariffCode' in table 'GetGenTop10HighestClaims' is DBNull." & _
                            "", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableGetGenTop10HighestClaims.tTariffCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property nUnits() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableGetGenTop10HighestClaims.nUnitsColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nUnits' in table 'GetGenTop10HighestClaims' is DBNull.", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableGetGenTop10HighestClaims.nUnitsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property tLineAmt() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableGetGenTop10HighestClaims.tLineAmtColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tLineAmt' in table 'GetGenTop10HighestClaims' is DBNull.", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableGetGenTop10HighestClaims.tLineAmtColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function IstBatchNoNull() As Boolean
            Return Me.IsNull(Me.tableGetGenTop10HighestClaims.tBatchNoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub SettBatchNoNull()
            Me(Me.tableGetGenTop10HighestClaims.tBatchNoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class GenStats_Top10HighestClaimsRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property tDepName() As String
            Get
                Try
                    Return CType(Me(Me.tableGenStats_Top10HighestClaims.tDepNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tDepName' in table 'GenStats_Top10HighestClaims' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableGenStats_Top10HighestClaims.tDepNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property dServIn() As Date
            Get
                Try
                    Return CType(Me(Me.tableGenStats_Top10HighestClaims.dServInColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dServIn' in table 'GenStats_Top10HighestClaims' is DBNull.", e)
                End Try
            End Get
            Set(value As Date)
                Me(Me.tableGenStats_Top10HighestClaims.dServInColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property tTariffCode() As String
            Get
                Try
                    Return CType(Me(Me.tableGenStats_Top10HighestClaims.tTariffCodeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tTariffCode' in table 'GenStats_Top10HighestClaims' is DBNul" & _
                            "l.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableGenStats_Top10HighestClaims.tTariffCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property nUnits() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableGenStats_Top10HighestClaims.nUnitsColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nUnits' in table 'GenStats_Top10HighestClaims' is DBNull.", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableGenStats_Top10HighestClaims.nUnitsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property tLineAmt() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableGenStats_Top10HighestClaims.tLineAmtColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tLineAmt' in table 'GenStats_Top10HighestClaims' is DBNull.", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableGenStats_Top10HighestClaims.tLineAmtColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function IstBatchNoNull() As Boolean
            Return Me.IsNull(Me.tableGenStats_Top10HighestClaims.tBatchNoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub SettBatchNoNull()
            Me(Me.tableGenStats_Top10HighestClaims.tBatchNoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function IstClaimNoNull() As Boolean
            Return Me.IsNull(Me.tableGenStats_Top10HighestClaims.tClaimNoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub SettClaimNoNull()
            Me(Me.tableGenStats_Top10HighestClaims.tClaimNoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function IstMemberNoNull() As Boolean
            Return Me.IsNull(Me.tableGenStats_Top10HighestClaims.tMemberNoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub SettMemberNoNull()
            Me(Me.tableGenStats_Top10HighestClaims.tMemberNoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function IstPracticeNoNull() As Boolean
            Return Me.IsNull(Me.tableGenStats_Top10HighestClaims.tPracticeNoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub SettPracticeNoNull()
            Me(Me.tableGenStats_Top10HighestClaims.tPracticeNoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function IstTitleNull() As Boolean
            Return Me.IsNull(Me.tableGenStats_Top10HighestClaims.tTitleColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub SettTitleNull()
            Me(Me.tableGenStats_Top10HighestClaims.tTitleColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function IstInitialsNull() As Boolean
            Return Me.IsNull(Me.tableGenStats_Top10HighestClaims.tInitialsColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub SettInitialsNull()
            Me(Me.tableGenStats_Top10HighestClaims.tInitialsColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function IstPracticeNameNull() As Boolean
            Return Me.IsNull(Me.tableGenStats_Top10HighestClaims.tPracticeNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub SettPracticeNameNull()
            Me(Me.tableGenStats_Top10HighestClaims.tPracticeNameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function IstSurnameNull() As Boolean
            Return Me.IsNull(Me.tableGenStats_Top10HighestClaims.tSurnameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub SettSurnameNull()
            Me(Me.tableGenStats_Top10HighestClaims.tSurnameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function Isfk_Values_DiciplineNull() As Boolean
            Return Me.IsNull(Me.tableGenStats_Top10HighestClaims.fk_Values_DiciplineColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub Setfk_Values_DiciplineNull()
            Me(Me.tableGenStats_Top10HighestClaims.fk_Values_DiciplineColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function IsClaimedAmountNull() As Boolean
            Return Me.IsNull(Me.tableGenStats_Top10HighestClaims.ClaimedAmountColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub SetClaimedAmountNull()
            Me(Me.tableGenStats_Top10HighestClaims.ClaimedAmountColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function IstDepNoNull() As Boolean
            Return Me.IsNull(Me.tableGenStats_Top10HighestClaims.tDepNoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub SettDepNoNull()
            Me(Me.tableGenStats_Top10HighestClaims.tDepNoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function IstDepNameNull() As Boolean
            Return Me.IsNull(Me.tableGenStats_Top10HighestClaims.tDepNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub SettDepNameNull()
            Me(Me.tableGenStats_Top10HighestClaims.tDepNameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function IsdServInNull() As Boolean
            Return Me.IsNull(Me.tableGenStats_Top10HighestClaims.dServInColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub SetdServInNull()
            Me(Me.tableGenStats_Top10HighestClaims.dServInColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function IstTariffCodeNull() As Boolean
            Return Me.IsNull(Me.tableGenStats_Top10HighestClaims.tTariffCodeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub SettTariffCodeNull()
            Me(Me.tableGenStats_Top10HighestClaims.tTariffCodeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function IsnUnitsNull() As Boolean
            Return Me.IsNull(Me.tableGenStats_Top10HighestClaims.nUnitsColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub SetnUnitsNull()
            Me(Me.tableGenStats_Top10HighestClaims.nUnitsColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function IstLineAmtNull() As Boolean
            Return Me.IsNull(Me.tableGenStats_Top10HighestClaims.tLineAmtColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub SettLineAmtNull()
            Me(Me.tableGenStats_Top10HighestClaims.tLineAmtColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

End Class
