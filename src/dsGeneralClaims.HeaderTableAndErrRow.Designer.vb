Option Strict Off
Option Explicit On

Partial Public Class dsGeneralClaims
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblGenClaimHeaderDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblGenClaimHeaderRow)
        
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblGenClaimHeaderRowChanging As tblGenClaimHeaderRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblGenClaimHeaderRowChanged As tblGenClaimHeaderRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblGenClaimHeaderRowDeleting As tblGenClaimHeaderRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblGenClaimHeaderRowDeleted As tblGenClaimHeaderRowChangeEventHandler
        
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
                    ByVal tLastUser As String, _
                    ByVal dLastUpdate As Date, _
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
        Public Function FindByid(ByVal id As Long) As tblGenClaimHeaderRow
            Return CType(Me.Rows.Find(New Object() {id}),tblGenClaimHeaderRow)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblGenClaimHeaderRowChanged(Me, New tblGenClaimHeaderRowChangeEvent(CType(e.Row,tblGenClaimHeaderRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblGenClaimHeaderRowChanging(Me, New tblGenClaimHeaderRowChangeEvent(CType(e.Row,tblGenClaimHeaderRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblGenClaimHeaderRowDeleted(Me, New tblGenClaimHeaderRowChangeEvent(CType(e.Row,tblGenClaimHeaderRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblGenClaimHeaderRowDeleting(Me, New tblGenClaimHeaderRowChangeEvent(CType(e.Row,tblGenClaimHeaderRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblGenClaimHeaderRow(ByVal row As tblGenClaimHeaderRow)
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
            attribute2.FixedValue = "tblGenClaimHeaderDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblGenClaimErrRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblGenClaimErr As tblGenClaimErrDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblGenClaimErr = CType(Me.Table,tblGenClaimErrDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id() As Long
            Get
                Return CType(Me(Me.tabletblGenClaimErr.idColumn),Long)
            End Get
            Set
                Me(Me.tabletblGenClaimErr.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FK_ClaimHeaderID() As Long
            Get
                Return CType(Me(Me.tabletblGenClaimErr.FK_ClaimHeaderIDColumn),Long)
            End Get
            Set
                Me(Me.tabletblGenClaimErr.FK_ClaimHeaderIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FK_CLaimDetailID() As Long
            Get
                Return CType(Me(Me.tabletblGenClaimErr.FK_CLaimDetailIDColumn),Long)
            End Get
            Set
                Me(Me.tabletblGenClaimErr.FK_CLaimDetailIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FK_ErrorID() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblGenClaimErr.FK_ErrorIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FK_ErrorID' in table 'tblGenClaimErr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenClaimErr.FK_ErrorIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
