Option Strict Off
Option Explicit On

Partial Public Class dsGeneralClaims
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblGenClaimDetailDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblGenClaimDetailRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblGenClaimDetailRowChanged As tblGenClaimDetailRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblGenClaimDetailRowDeleting As tblGenClaimDetailRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblGenClaimDetailRowDeleted As tblGenClaimDetailRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblGenClaimDetailRow(ByVal row As tblGenClaimDetailRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblGenClaimDetailRow(ByVal FK_HeaderID As Long, ByVal nLineNo As Long, ByVal tDepNo As Short, ByVal tDepName As String, ByVal dServIn As Date, ByVal dServOut As Date, ByVal tTariffCode As String, ByVal nUnits As Decimal, ByVal tOperator As String, ByVal tFlagModifier As String, ByVal tModifier As String, ByVal tFlagHosp As String, ByVal tICDCode As String, ByVal tICD As String, ByVal TCPTCode As String, ByVal tAuthCode As String, ByVal tRefNo As String, ByVal tToothNo As String, ByVal tLineAmt As Decimal, ByVal tLineAmt1 As Decimal, ByVal tLineAmt2 As Decimal, ByVal tFlagPMB As String, ByVal tStatus As String, ByVal tFlagMed As String, ByVal tUser As String, ByVal dUpdateDate As Date, ByVal bErr As Short, ByVal ImportBatchDescriptor As String, ByVal nLineAmt_Member As Decimal, ByVal nLineAmt_Benefit As Decimal, ByVal nDepAge As Short, ByVal dDepBirthdate As Date, ByVal tError_Clinical As String) As tblGenClaimDetailRow
            Dim rowtblGenClaimDetailRow As tblGenClaimDetailRow = CType(Me.NewRow, tblGenClaimDetailRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, FK_HeaderID, nLineNo, tDepNo, tDepName, dServIn, dServOut, tTariffCode, nUnits, tOperator, tFlagModifier, tModifier, tFlagHosp, tICDCode, tICD, TCPTCode, tAuthCode, tRefNo, tToothNo, tLineAmt, tLineAmt1, tLineAmt2, tFlagPMB, tStatus, tFlagMed, tUser, dUpdateDate, bErr, ImportBatchDescriptor, nLineAmt_Member, nLineAmt_Benefit, nDepAge, dDepBirthdate, tError_Clinical}
            rowtblGenClaimDetailRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblGenClaimDetailRow)
            Return rowtblGenClaimDetailRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByid(ByVal id As Long) As tblGenClaimDetailRow
            Return CType(Me.Rows.Find(New Object() {id}), tblGenClaimDetailRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblGenClaimDetailDataTable = CType(MyBase.Clone, tblGenClaimDetailDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblGenClaimDetailDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnFK_HeaderID = MyBase.Columns("FK_HeaderID")
            Me.columnnLineNo = MyBase.Columns("nLineNo")
            Me.columntDepNo = MyBase.Columns("tDepNo")
            Me.columntDepName = MyBase.Columns("tDepName")
            Me.columndServIn = MyBase.Columns("dServIn")
            Me.columndServOut = MyBase.Columns("dServOut")
            Me.columntTariffCode = MyBase.Columns("tTariffCode")
            Me.columnnUnits = MyBase.Columns("nUnits")
            Me.columntOperator = MyBase.Columns("tOperator")
            Me.columntFlagModifier = MyBase.Columns("tFlagModifier")
            Me.columntModifier = MyBase.Columns("tModifier")
            Me.columntFlagHosp = MyBase.Columns("tFlagHosp")
            Me.columntICDCode = MyBase.Columns("tICDCode")
            Me.columntICD = MyBase.Columns("tICD")
            Me.columnTCPTCode = MyBase.Columns("TCPTCode")
            Me.columntAuthCode = MyBase.Columns("tAuthCode")
            Me.columntRefNo = MyBase.Columns("tRefNo")
            Me.columntToothNo = MyBase.Columns("tToothNo")
            Me.columntLineAmt = MyBase.Columns("tLineAmt")
            Me.columntLineAmt1 = MyBase.Columns("tLineAmt1")
            Me.columntLineAmt2 = MyBase.Columns("tLineAmt2")
            Me.columntFlagPMB = MyBase.Columns("tFlagPMB")
            Me.columntStatus = MyBase.Columns("tStatus")
            Me.columntFlagMed = MyBase.Columns("tFlagMed")
            Me.columntUser = MyBase.Columns("tUser")
            Me.columndUpdateDate = MyBase.Columns("dUpdateDate")
            Me.columnbErr = MyBase.Columns("bErr")
            Me.columnImportBatchDescriptor = MyBase.Columns("ImportBatchDescriptor")
            Me.columnnLineAmt_Member = MyBase.Columns("nLineAmt_Member")
            Me.columnnLineAmt_Benefit = MyBase.Columns("nLineAmt_Benefit")
            Me.columnnDepAge = MyBase.Columns("nDepAge")
            Me.columndDepBirthdate = MyBase.Columns("dDepBirthdate")
            Me.columntError_Clinical = MyBase.Columns("tError_Clinical")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnFK_HeaderID = New Global.System.Data.DataColumn("FK_HeaderID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_HeaderID)
            Me.columnnLineNo = New Global.System.Data.DataColumn("nLineNo", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnLineNo)
            Me.columntDepNo = New Global.System.Data.DataColumn("tDepNo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntDepNo)
            Me.columntDepName = New Global.System.Data.DataColumn("tDepName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntDepName)
            Me.columndServIn = New Global.System.Data.DataColumn("dServIn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndServIn)
            Me.columndServOut = New Global.System.Data.DataColumn("dServOut", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndServOut)
            Me.columntTariffCode = New Global.System.Data.DataColumn("tTariffCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntTariffCode)
            Me.columnnUnits = New Global.System.Data.DataColumn("nUnits", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnUnits)
            Me.columntOperator = New Global.System.Data.DataColumn("tOperator", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntOperator)
            Me.columntFlagModifier = New Global.System.Data.DataColumn("tFlagModifier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntFlagModifier)
            Me.columntModifier = New Global.System.Data.DataColumn("tModifier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntModifier)
            Me.columntFlagHosp = New Global.System.Data.DataColumn("tFlagHosp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntFlagHosp)
            Me.columntICDCode = New Global.System.Data.DataColumn("tICDCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntICDCode)
            Me.columntICD = New Global.System.Data.DataColumn("tICD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntICD)
            Me.columnTCPTCode = New Global.System.Data.DataColumn("TCPTCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTCPTCode)
            Me.columntAuthCode = New Global.System.Data.DataColumn("tAuthCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntAuthCode)
            Me.columntRefNo = New Global.System.Data.DataColumn("tRefNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntRefNo)
            Me.columntToothNo = New Global.System.Data.DataColumn("tToothNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntToothNo)
            Me.columntLineAmt = New Global.System.Data.DataColumn("tLineAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntLineAmt)
            Me.columntLineAmt1 = New Global.System.Data.DataColumn("tLineAmt1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntLineAmt1)
            Me.columntLineAmt2 = New Global.System.Data.DataColumn("tLineAmt2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntLineAmt2)
            Me.columntFlagPMB = New Global.System.Data.DataColumn("tFlagPMB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntFlagPMB)
            Me.columntStatus = New Global.System.Data.DataColumn("tStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntStatus)
            Me.columntFlagMed = New Global.System.Data.DataColumn("tFlagMed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntFlagMed)
            Me.columntUser = New Global.System.Data.DataColumn("tUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntUser)
            Me.columndUpdateDate = New Global.System.Data.DataColumn("dUpdateDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndUpdateDate)
            Me.columnbErr = New Global.System.Data.DataColumn("bErr", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbErr)
            Me.columnImportBatchDescriptor = New Global.System.Data.DataColumn("ImportBatchDescriptor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportBatchDescriptor)
            Me.columnnLineAmt_Member = New Global.System.Data.DataColumn("nLineAmt_Member", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnLineAmt_Member)
            Me.columnnLineAmt_Benefit = New Global.System.Data.DataColumn("nLineAmt_Benefit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnLineAmt_Benefit)
            Me.columnnDepAge = New Global.System.Data.DataColumn("nDepAge", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDepAge)
            Me.columndDepBirthdate = New Global.System.Data.DataColumn("dDepBirthdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndDepBirthdate)
            Me.columntError_Clinical = New Global.System.Data.DataColumn("tError_Clinical", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntError_Clinical)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
            Me.columntDepName.MaxLength = 50
            Me.columntTariffCode.MaxLength = 8
            Me.columntOperator.MaxLength = 5
            Me.columntFlagModifier.MaxLength = 1
            Me.columntModifier.MaxLength = 50
            Me.columntFlagHosp.MaxLength = 1
            Me.columntICDCode.MaxLength = 1
            Me.columntICD.MaxLength = 50
            Me.columnTCPTCode.MaxLength = 1
            Me.columntAuthCode.MaxLength = 15
            Me.columntRefNo.MaxLength = 50
            Me.columntToothNo.MaxLength = 2147483647
            Me.columntFlagPMB.MaxLength = 1
            Me.columntStatus.MaxLength = 10
            Me.columntFlagMed.MaxLength = 1
            Me.columntUser.MaxLength = 2147483647
            Me.columnImportBatchDescriptor.MaxLength = 50
            Me.columntError_Clinical.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblGenClaimDetailRow() As tblGenClaimDetailRow
            Return CType(Me.NewRow, tblGenClaimDetailRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblGenClaimDetailRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblGenClaimDetailRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblGenClaimDetailRowChangedEvent) Is Nothing) Then
                RaiseEvent tblGenClaimDetailRowChanged(Me, New tblGenClaimDetailRowChangeEvent(CType(e.Row,tblGenClaimDetailRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblGenClaimDetailRowChangingEvent) Is Nothing) Then
                RaiseEvent tblGenClaimDetailRowChanging(Me, New tblGenClaimDetailRowChangeEvent(CType(e.Row,tblGenClaimDetailRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblGenClaimDetailRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblGenClaimDetailRowDeleted(Me, New tblGenClaimDetailRowChangeEvent(CType(e.Row,tblGenClaimDetailRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblGenClaimDetailRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblGenClaimDetailRowDeleting(Me, New tblGenClaimDetailRowChangeEvent(CType(e.Row,tblGenClaimDetailRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblGenClaimDetailRow(ByVal row As tblGenClaimDetailRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsGeneralClaims = New dsGeneralClaims()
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
            attribute2.FixedValue = "tblGenClaimDetailDataTable"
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
    Partial Public Class tblGenClaimHeaderDataTable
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
        
    End Class
    
End Class
