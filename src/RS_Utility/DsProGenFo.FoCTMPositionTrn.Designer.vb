Option Strict Off
Option Explicit On

Namespace RS_Utility
Partial Public Class DsProGenFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FoCTMPositionTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of FoCTMPositionTrnRow)
        
        Private columnqCTMID As Global.System.Data.DataColumn
        
        Private columnqBlockID As Global.System.Data.DataColumn
        
        Private columnqAllocationID As Global.System.Data.DataColumn
        
        Private columnBrokerBIC As Global.System.Data.DataColumn
        
        Private columnClientBIC As Global.System.Data.DataColumn
        
        Private columnqProductType As Global.System.Data.DataColumn
        
        Private columnqTrnCode As Global.System.Data.DataColumn
        
        Private columnTradeDate As Global.System.Data.DataColumn
        
        Private columnqStockCode As Global.System.Data.DataColumn
        
        Private columnDealPrice As Global.System.Data.DataColumn
        
        Private columnSettleDate As Global.System.Data.DataColumn
        
        Private columnSettCurrency As Global.System.Data.DataColumn
        
        Private columnBlock_Quantity As Global.System.Data.DataColumn
        
        Private columnBlock_GrossProceed As Global.System.Data.DataColumn
        
        Private columnBlock_Commission As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnAllocationQuantity As Global.System.Data.DataColumn
        
        Private columnAllocationGrossProceed As Global.System.Data.DataColumn
        
        Private columnAllocationNetProceed As Global.System.Data.DataColumn
        
        Private columnAllocationCommission As Global.System.Data.DataColumn
        
        Private columnClearingFee As Global.System.Data.DataColumn
        
        Private columnStampDuty As Global.System.Data.DataColumn
        
        Private columnGST As Global.System.Data.DataColumn
        
        Private columnAccInt As Global.System.Data.DataColumn
        
        Private columnOtherFee As Global.System.Data.DataColumn
        
        Private columnMatchStatus As Global.System.Data.DataColumn
        
        Private columnSource As Global.System.Data.DataColumn
        
        Private columnRemarks As Global.System.Data.DataColumn
        
        Private columnBrokerRefNo As Global.System.Data.DataColumn
        
        Private columnCycle As Global.System.Data.DataColumn
        
        Private columnValidated As Global.System.Data.DataColumn
        
        Private columnValidatedDate As Global.System.Data.DataColumn
        
        Private columnValidatedBy As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ValidatedByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValidatedBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As FoCTMPositionTrnRow
            Get
                Return CType(Me.Rows(index),FoCTMPositionTrnRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FoCTMPositionTrnRowChanging As FoCTMPositionTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FoCTMPositionTrnRowChanged As FoCTMPositionTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FoCTMPositionTrnRowDeleting As FoCTMPositionTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FoCTMPositionTrnRowDeleted As FoCTMPositionTrnRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddFoCTMPositionTrnRow(ByVal row As FoCTMPositionTrnRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddFoCTMPositionTrnRow(ByVal qCTMID As String, ByVal qBlockID As String, ByVal qAllocationID As String, ByVal BrokerBIC As String, ByVal ClientBIC As String, ByVal qProductType As String, ByVal qTrnCode As String, ByVal TradeDate As Date, ByVal qStockCode As String, ByVal DealPrice As Double, ByVal SettleDate As Date, ByVal SettCurrency As String, ByVal Block_Quantity As Decimal, ByVal Block_GrossProceed As Decimal, ByVal Block_Commission As Decimal, ByVal qFundCode As String, ByVal AllocationQuantity As Decimal, ByVal AllocationGrossProceed As Decimal, ByVal AllocationNetProceed As Decimal, ByVal AllocationCommission As Decimal, ByVal ClearingFee As Decimal, ByVal StampDuty As Decimal, ByVal GST As Decimal, ByVal AccInt As Decimal, ByVal OtherFee As Decimal, ByVal MatchStatus As String, ByVal Source As String, ByVal Remarks As String, ByVal BrokerRefNo As String, ByVal Cycle As Integer, ByVal Validated As Boolean, ByVal ValidatedDate As Date, ByVal ValidatedBy As String) As FoCTMPositionTrnRow
            Dim rowFoCTMPositionTrnRow As FoCTMPositionTrnRow = CType(Me.NewRow,FoCTMPositionTrnRow)
            Dim columnValuesArray() As Object = New Object() {qCTMID, qBlockID, qAllocationID, BrokerBIC, ClientBIC, qProductType, qTrnCode, TradeDate, qStockCode, DealPrice, SettleDate, SettCurrency, Block_Quantity, Block_GrossProceed, Block_Commission, qFundCode, AllocationQuantity, AllocationGrossProceed, AllocationNetProceed, AllocationCommission, ClearingFee, StampDuty, GST, AccInt, OtherFee, MatchStatus, Source, Remarks, BrokerRefNo, Cycle, Validated, ValidatedDate, ValidatedBy}
            rowFoCTMPositionTrnRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFoCTMPositionTrnRow)
            Return rowFoCTMPositionTrnRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByqCTMID(ByVal qCTMID As String) As FoCTMPositionTrnRow
            Return CType(Me.Rows.Find(New Object() {qCTMID}),FoCTMPositionTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FoCTMPositionTrnDataTable = CType(MyBase.Clone,FoCTMPositionTrnDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FoCTMPositionTrnDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqCTMID = MyBase.Columns("qCTMID")
            Me.columnqBlockID = MyBase.Columns("qBlockID")
            Me.columnqAllocationID = MyBase.Columns("qAllocationID")
            Me.columnBrokerBIC = MyBase.Columns("BrokerBIC")
            Me.columnClientBIC = MyBase.Columns("ClientBIC")
            Me.columnqProductType = MyBase.Columns("qProductType")
            Me.columnqTrnCode = MyBase.Columns("qTrnCode")
            Me.columnTradeDate = MyBase.Columns("TradeDate")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnDealPrice = MyBase.Columns("DealPrice")
            Me.columnSettleDate = MyBase.Columns("SettleDate")
            Me.columnSettCurrency = MyBase.Columns("SettCurrency")
            Me.columnBlock_Quantity = MyBase.Columns("Block_Quantity")
            Me.columnBlock_GrossProceed = MyBase.Columns("Block_GrossProceed")
            Me.columnBlock_Commission = MyBase.Columns("Block_Commission")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnAllocationQuantity = MyBase.Columns("AllocationQuantity")
            Me.columnAllocationGrossProceed = MyBase.Columns("AllocationGrossProceed")
            Me.columnAllocationNetProceed = MyBase.Columns("AllocationNetProceed")
            Me.columnAllocationCommission = MyBase.Columns("AllocationCommission")
            Me.columnClearingFee = MyBase.Columns("ClearingFee")
            Me.columnStampDuty = MyBase.Columns("StampDuty")
            Me.columnGST = MyBase.Columns("GST")
            Me.columnAccInt = MyBase.Columns("AccInt")
            Me.columnOtherFee = MyBase.Columns("OtherFee")
            Me.columnMatchStatus = MyBase.Columns("MatchStatus")
            Me.columnSource = MyBase.Columns("Source")
            Me.columnRemarks = MyBase.Columns("Remarks")
            Me.columnBrokerRefNo = MyBase.Columns("BrokerRefNo")
            Me.columnCycle = MyBase.Columns("Cycle")
            Me.columnValidated = MyBase.Columns("Validated")
            Me.columnValidatedDate = MyBase.Columns("ValidatedDate")
            Me.columnValidatedBy = MyBase.Columns("ValidatedBy")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqCTMID = New Global.System.Data.DataColumn("qCTMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCTMID)
            Me.columnqBlockID = New Global.System.Data.DataColumn("qBlockID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqBlockID)
            Me.columnqAllocationID = New Global.System.Data.DataColumn("qAllocationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAllocationID)
            Me.columnBrokerBIC = New Global.System.Data.DataColumn("BrokerBIC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrokerBIC)
            Me.columnClientBIC = New Global.System.Data.DataColumn("ClientBIC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientBIC)
            Me.columnqProductType = New Global.System.Data.DataColumn("qProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqProductType)
            Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTrnCode)
            Me.columnTradeDate = New Global.System.Data.DataColumn("TradeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeDate)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnDealPrice = New Global.System.Data.DataColumn("DealPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDealPrice)
            Me.columnSettleDate = New Global.System.Data.DataColumn("SettleDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleDate)
            Me.columnSettCurrency = New Global.System.Data.DataColumn("SettCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettCurrency)
            Me.columnBlock_Quantity = New Global.System.Data.DataColumn("Block_Quantity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlock_Quantity)
            Me.columnBlock_GrossProceed = New Global.System.Data.DataColumn("Block_GrossProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlock_GrossProceed)
            Me.columnBlock_Commission = New Global.System.Data.DataColumn("Block_Commission", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlock_Commission)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnAllocationQuantity = New Global.System.Data.DataColumn("AllocationQuantity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllocationQuantity)
            Me.columnAllocationGrossProceed = New Global.System.Data.DataColumn("AllocationGrossProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllocationGrossProceed)
            Me.columnAllocationNetProceed = New Global.System.Data.DataColumn("AllocationNetProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllocationNetProceed)
            Me.columnAllocationCommission = New Global.System.Data.DataColumn("AllocationCommission", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllocationCommission)
            Me.columnClearingFee = New Global.System.Data.DataColumn("ClearingFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClearingFee)
            Me.columnStampDuty = New Global.System.Data.DataColumn("StampDuty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStampDuty)
            Me.columnGST = New Global.System.Data.DataColumn("GST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGST)
            Me.columnAccInt = New Global.System.Data.DataColumn("AccInt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccInt)
            Me.columnOtherFee = New Global.System.Data.DataColumn("OtherFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherFee)
            Me.columnMatchStatus = New Global.System.Data.DataColumn("MatchStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatchStatus)
            Me.columnSource = New Global.System.Data.DataColumn("Source", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSource)
            Me.columnRemarks = New Global.System.Data.DataColumn("Remarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemarks)
            Me.columnBrokerRefNo = New Global.System.Data.DataColumn("BrokerRefNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrokerRefNo)
            Me.columnCycle = New Global.System.Data.DataColumn("Cycle", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCycle)
            Me.columnValidated = New Global.System.Data.DataColumn("Validated", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValidated)
            Me.columnValidatedDate = New Global.System.Data.DataColumn("ValidatedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValidatedDate)
            Me.columnValidatedBy = New Global.System.Data.DataColumn("ValidatedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValidatedBy)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqCTMID}, true))
            Me.columnqCTMID.AllowDBNull = false
            Me.columnqCTMID.Unique = true
            Me.columnqCTMID.MaxLength = 19
            Me.columnqBlockID.AllowDBNull = false
            Me.columnqBlockID.MaxLength = 19
            Me.columnqAllocationID.AllowDBNull = false
            Me.columnqAllocationID.MaxLength = 19
            Me.columnBrokerBIC.AllowDBNull = false
            Me.columnBrokerBIC.MaxLength = 50
            Me.columnClientBIC.AllowDBNull = false
            Me.columnClientBIC.MaxLength = 50
            Me.columnqProductType.AllowDBNull = false
            Me.columnqProductType.MaxLength = 3
            Me.columnqTrnCode.AllowDBNull = false
            Me.columnqTrnCode.MaxLength = 2
            Me.columnTradeDate.AllowDBNull = false
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            Me.columnDealPrice.AllowDBNull = false
            Me.columnSettleDate.AllowDBNull = false
            Me.columnSettCurrency.AllowDBNull = false
            Me.columnSettCurrency.MaxLength = 3
            Me.columnBlock_Quantity.AllowDBNull = false
            Me.columnBlock_GrossProceed.AllowDBNull = false
            Me.columnBlock_Commission.AllowDBNull = false
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnAllocationQuantity.AllowDBNull = false
            Me.columnAllocationGrossProceed.AllowDBNull = false
            Me.columnAllocationNetProceed.AllowDBNull = false
            Me.columnAllocationCommission.AllowDBNull = false
            Me.columnClearingFee.AllowDBNull = false
            Me.columnStampDuty.AllowDBNull = false
            Me.columnGST.AllowDBNull = false
            Me.columnAccInt.AllowDBNull = false
            Me.columnOtherFee.AllowDBNull = false
            Me.columnMatchStatus.AllowDBNull = false
            Me.columnMatchStatus.MaxLength = 25
            Me.columnSource.AllowDBNull = false
            Me.columnSource.MaxLength = 3
            Me.columnRemarks.AllowDBNull = false
            Me.columnRemarks.MaxLength = 2147483647
            Me.columnBrokerRefNo.AllowDBNull = false
            Me.columnBrokerRefNo.MaxLength = 50
            Me.columnCycle.AllowDBNull = false
            Me.columnValidated.AllowDBNull = false
            Me.columnValidatedDate.AllowDBNull = false
            Me.columnValidatedBy.AllowDBNull = false
            Me.columnValidatedBy.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewFoCTMPositionTrnRow() As FoCTMPositionTrnRow
            Return CType(Me.NewRow,FoCTMPositionTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FoCTMPositionTrnRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FoCTMPositionTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent FoCTMPositionTrnRowChanged(Me, New FoCTMPositionTrnRowChangeEvent(CType(e.Row,FoCTMPositionTrnRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent FoCTMPositionTrnRowChanging(Me, New FoCTMPositionTrnRowChangeEvent(CType(e.Row,FoCTMPositionTrnRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent FoCTMPositionTrnRowDeleted(Me, New FoCTMPositionTrnRowChangeEvent(CType(e.Row,FoCTMPositionTrnRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent FoCTMPositionTrnRowDeleting(Me, New FoCTMPositionTrnRowChangeEvent(CType(e.Row,FoCTMPositionTrnRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveFoCTMPositionTrnRow(ByVal row As FoCTMPositionTrnRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProGenFo = New DsProGenFo()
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
            attribute2.FixedValue = "FoCTMPositionTrnDataTable"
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
    
End Class
End Namespace
