Option Strict Off
Option Explicit On

Namespace RS_RadarReport
Partial Public Class dsSDFTran
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaAAASecuritySdfDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaAAASecuritySdfRow)
        
        Private columnqStockCode As Global.System.Data.DataColumn
        
        Private columnqEqtLink As Global.System.Data.DataColumn
        
        Private columnqBndLink As Global.System.Data.DataColumn
        
        Private columnqCshLink As Global.System.Data.DataColumn
        
        Private columnqDerLink As Global.System.Data.DataColumn
        
        Private columnISINCode As Global.System.Data.DataColumn
        
        Private columnqAssetClass As Global.System.Data.DataColumn
        
        Private columnComplianceAssetClass As Global.System.Data.DataColumn
        
        Private columnStockName As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnqProductType As Global.System.Data.DataColumn
        
        Private columnIssuedSize As Global.System.Data.DataColumn
        
        Private columnqIssuerCode As Global.System.Data.DataColumn
        
        Private columnqKLSESector As Global.System.Data.DataColumn
        
        Private columnqIntSector As Global.System.Data.DataColumn
        
        Private columnqAssetAccType As Global.System.Data.DataColumn
        
        Private columnStockCurrency As Global.System.Data.DataColumn
        
        Private columnqCountryID As Global.System.Data.DataColumn
        
        Private columnInactive As Global.System.Data.DataColumn
        
        Private columnStockCycle As Global.System.Data.DataColumn
        
        Private columnLowCostMV As Global.System.Data.DataColumn
        
        Private columnListedFlag As Global.System.Data.DataColumn
        
        Private columnIslamicFlag As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        Private columnRebatableFlag As Global.System.Data.DataColumn
        
        Private columnRebateFeeRate As Global.System.Data.DataColumn
        
        Private columnIDSource As Global.System.Data.DataColumn
        
        Private columnValMethod As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event aaAAASecuritySdfRowChanging As aaAAASecuritySdfRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event aaAAASecuritySdfRowChanged As aaAAASecuritySdfRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event aaAAASecuritySdfRowDeleting As aaAAASecuritySdfRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event aaAAASecuritySdfRowDeleted As aaAAASecuritySdfRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddaaAAASecuritySdfRow(ByVal row As aaAAASecuritySdfRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddaaAAASecuritySdfRow( _
                    ByVal qStockCode As String,  _
                    ByVal qEqtLink As String,  _
                    ByVal qBndLink As String,  _
                    ByVal qCshLink As String,  _
                    ByVal qDerLink As String,  _
                    ByVal ISINCode As String,  _
                    ByVal qAssetClass As String,  _
                    ByVal ComplianceAssetClass As String,  _
                    ByVal StockName As String,  _
                    ByVal Description As String,  _
                    ByVal qProductType As String,  _
                    ByVal IssuedSize As Double,  _
                    ByVal qIssuerCode As String,  _
                    ByVal qKLSESector As Short,  _
                    ByVal qIntSector As Short,  _
                    ByVal qAssetAccType As String,  _
                    ByVal StockCurrency As String,  _
                    ByVal qCountryID As String,  _
                    ByVal Inactive As Short,  _
                    ByVal StockCycle As Integer,  _
                    ByVal LowCostMV As Integer,  _
                    ByVal ListedFlag As Short,  _
                    ByVal IslamicFlag As Short,  _
                    ByVal KeyInDate As Date,  _
                    ByVal KeyInBy As String,  _
                    ByVal RebatableFlag As Boolean,  _
                    ByVal RebateFeeRate As Decimal,  _
                    ByVal IDSource As Integer,  _
                    ByVal ValMethod As String) As aaAAASecuritySdfRow
            Dim rowaaAAASecuritySdfRow As aaAAASecuritySdfRow = CType(Me.NewRow,aaAAASecuritySdfRow)
            Dim columnValuesArray() As Object = New Object() {qStockCode, qEqtLink, qBndLink, qCshLink, qDerLink, ISINCode, qAssetClass, ComplianceAssetClass, StockName, Description, qProductType, IssuedSize, qIssuerCode, qKLSESector, qIntSector, qAssetAccType, StockCurrency, qCountryID, Inactive, StockCycle, LowCostMV, ListedFlag, IslamicFlag, KeyInDate, KeyInBy, RebatableFlag, RebateFeeRate, IDSource, ValMethod}
            rowaaAAASecuritySdfRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowaaAAASecuritySdfRow)
            Return rowaaAAASecuritySdfRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByqStockCode(ByVal qStockCode As String) As aaAAASecuritySdfRow
            Return CType(Me.Rows.Find(New Object() {qStockCode}),aaAAASecuritySdfRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As aaAAASecuritySdfDataTable = CType(MyBase.Clone,aaAAASecuritySdfDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New aaAAASecuritySdfDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnqEqtLink = MyBase.Columns("qEqtLink")
            Me.columnqBndLink = MyBase.Columns("qBndLink")
            Me.columnqCshLink = MyBase.Columns("qCshLink")
            Me.columnqDerLink = MyBase.Columns("qDerLink")
            Me.columnISINCode = MyBase.Columns("ISINCode")
            Me.columnqAssetClass = MyBase.Columns("qAssetClass")
            Me.columnComplianceAssetClass = MyBase.Columns("ComplianceAssetClass")
            Me.columnStockName = MyBase.Columns("StockName")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnqProductType = MyBase.Columns("qProductType")
            Me.columnIssuedSize = MyBase.Columns("IssuedSize")
            Me.columnqIssuerCode = MyBase.Columns("qIssuerCode")
            Me.columnqKLSESector = MyBase.Columns("qKLSESector")
            Me.columnqIntSector = MyBase.Columns("qIntSector")
            Me.columnqAssetAccType = MyBase.Columns("qAssetAccType")
            Me.columnStockCurrency = MyBase.Columns("StockCurrency")
            Me.columnqCountryID = MyBase.Columns("qCountryID")
            Me.columnInactive = MyBase.Columns("Inactive")
            Me.columnStockCycle = MyBase.Columns("StockCycle")
            Me.columnLowCostMV = MyBase.Columns("LowCostMV")
            Me.columnListedFlag = MyBase.Columns("ListedFlag")
            Me.columnIslamicFlag = MyBase.Columns("IslamicFlag")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnRebatableFlag = MyBase.Columns("RebatableFlag")
            Me.columnRebateFeeRate = MyBase.Columns("RebateFeeRate")
            Me.columnIDSource = MyBase.Columns("IDSource")
            Me.columnValMethod = MyBase.Columns("ValMethod")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnqEqtLink = New Global.System.Data.DataColumn("qEqtLink", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqEqtLink)
            Me.columnqBndLink = New Global.System.Data.DataColumn("qBndLink", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqBndLink)
            Me.columnqCshLink = New Global.System.Data.DataColumn("qCshLink", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCshLink)
            Me.columnqDerLink = New Global.System.Data.DataColumn("qDerLink", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqDerLink)
            Me.columnISINCode = New Global.System.Data.DataColumn("ISINCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISINCode)
            Me.columnqAssetClass = New Global.System.Data.DataColumn("qAssetClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAssetClass)
            Me.columnComplianceAssetClass = New Global.System.Data.DataColumn("ComplianceAssetClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComplianceAssetClass)
            Me.columnStockName = New Global.System.Data.DataColumn("StockName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockName)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnqProductType = New Global.System.Data.DataColumn("qProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqProductType)
            Me.columnIssuedSize = New Global.System.Data.DataColumn("IssuedSize", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIssuedSize)
            Me.columnqIssuerCode = New Global.System.Data.DataColumn("qIssuerCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqIssuerCode)
            Me.columnqKLSESector = New Global.System.Data.DataColumn("qKLSESector", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqKLSESector)
            Me.columnqIntSector = New Global.System.Data.DataColumn("qIntSector", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqIntSector)
            Me.columnqAssetAccType = New Global.System.Data.DataColumn("qAssetAccType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAssetAccType)
            Me.columnStockCurrency = New Global.System.Data.DataColumn("StockCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockCurrency)
            Me.columnqCountryID = New Global.System.Data.DataColumn("qCountryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCountryID)
            Me.columnInactive = New Global.System.Data.DataColumn("Inactive", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInactive)
            Me.columnStockCycle = New Global.System.Data.DataColumn("StockCycle", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockCycle)
            Me.columnLowCostMV = New Global.System.Data.DataColumn("LowCostMV", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLowCostMV)
            Me.columnListedFlag = New Global.System.Data.DataColumn("ListedFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnListedFlag)
            Me.columnIslamicFlag = New Global.System.Data.DataColumn("IslamicFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIslamicFlag)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnRebatableFlag = New Global.System.Data.DataColumn("RebatableFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRebatableFlag)
            Me.columnRebateFeeRate = New Global.System.Data.DataColumn("RebateFeeRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRebateFeeRate)
            Me.columnIDSource = New Global.System.Data.DataColumn("IDSource", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDSource)
            Me.columnValMethod = New Global.System.Data.DataColumn("ValMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValMethod)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqStockCode}, true))
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.Unique = true
            Me.columnqStockCode.MaxLength = 50
            Me.columnqEqtLink.AllowDBNull = false
            Me.columnqEqtLink.MaxLength = 50
            Me.columnqBndLink.AllowDBNull = false
            Me.columnqBndLink.MaxLength = 50
            Me.columnqCshLink.AllowDBNull = false
            Me.columnqCshLink.MaxLength = 50
            Me.columnqDerLink.AllowDBNull = false
            Me.columnqDerLink.MaxLength = 50
            Me.columnISINCode.AllowDBNull = false
            Me.columnISINCode.MaxLength = 50
            Me.columnqAssetClass.AllowDBNull = false
            Me.columnqAssetClass.MaxLength = 10
            Me.columnComplianceAssetClass.AllowDBNull = false
            Me.columnComplianceAssetClass.MaxLength = 10
            Me.columnStockName.AllowDBNull = false
            Me.columnStockName.MaxLength = 50
            Me.columnDescription.AllowDBNull = false
            Me.columnDescription.MaxLength = 70
            Me.columnqProductType.AllowDBNull = false
            Me.columnqProductType.MaxLength = 3
            Me.columnIssuedSize.AllowDBNull = false
            Me.columnqIssuerCode.AllowDBNull = false
            Me.columnqIssuerCode.MaxLength = 20
            Me.columnqKLSESector.AllowDBNull = false
            Me.columnqIntSector.AllowDBNull = false
            Me.columnqAssetAccType.AllowDBNull = false
            Me.columnqAssetAccType.MaxLength = 3
            Me.columnStockCurrency.AllowDBNull = false
            Me.columnStockCurrency.MaxLength = 3
            Me.columnqCountryID.AllowDBNull = false
            Me.columnqCountryID.MaxLength = 2
            Me.columnInactive.AllowDBNull = false
            Me.columnStockCycle.AllowDBNull = false
            Me.columnLowCostMV.AllowDBNull = false
            Me.columnListedFlag.AllowDBNull = false
            Me.columnIslamicFlag.AllowDBNull = false
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
            Me.columnRebatableFlag.AllowDBNull = false
            Me.columnRebateFeeRate.AllowDBNull = false
            Me.columnIDSource.AllowDBNull = false
            Me.columnValMethod.MaxLength = 3
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewaaAAASecuritySdfRow() As aaAAASecuritySdfRow
            Return CType(Me.NewRow,aaAAASecuritySdfRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New aaAAASecuritySdfRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(aaAAASecuritySdfRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent aaAAASecuritySdfRowChanged(Me, New aaAAASecuritySdfRowChangeEvent(CType(e.Row,aaAAASecuritySdfRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent aaAAASecuritySdfRowChanging(Me, New aaAAASecuritySdfRowChangeEvent(CType(e.Row,aaAAASecuritySdfRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent aaAAASecuritySdfRowDeleted(Me, New aaAAASecuritySdfRowChangeEvent(CType(e.Row,aaAAASecuritySdfRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent aaAAASecuritySdfRowDeleting(Me, New aaAAASecuritySdfRowChangeEvent(CType(e.Row,aaAAASecuritySdfRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveaaAAASecuritySdfRow(ByVal row As aaAAASecuritySdfRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsSDFTran = New dsSDFTran()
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
            attribute2.FixedValue = "aaAAASecuritySdfDataTable"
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
