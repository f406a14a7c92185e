Option Compare Text
Option Strict Off
Option Explicit On

Namespace RS_RadarReport
Partial Public Class dsSDFTran
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_aaAAASecuritySDFAllDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_aaAAASecuritySDFAllRow)
        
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
            Me.columnTypeInvt = New Global.System.Data.DataColumn("TypeInvt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypeInvt)
            Me.columnSG1 = New Global.System.Data.DataColumn("SG1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSG1)
            Me.columnEQTBeta = New Global.System.Data.DataColumn("EQTBeta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEQTBeta)
            Me.columnFormAClass = New Global.System.Data.DataColumn("FormAClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormAClass)
            Me.columnRiskFactor = New Global.System.Data.DataColumn("RiskFactor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiskFactor)
            Me.columnLOAdmitedAsset = New Global.System.Data.DataColumn("LOAdmitedAsset", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOAdmitedAsset)
            Me.columnEqtCustAddDesc = New Global.System.Data.DataColumn("EqtCustAddDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEqtCustAddDesc)
            Me.columnEqtCustAdd1 = New Global.System.Data.DataColumn("EqtCustAdd1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEqtCustAdd1)
            Me.columnEqtCustAdd2 = New Global.System.Data.DataColumn("EqtCustAdd2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEqtCustAdd2)
            Me.columnEqtCustAdd3 = New Global.System.Data.DataColumn("EqtCustAdd3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEqtCustAdd3)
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
            Me.columnTypeInvt.ReadOnly = true
            Me.columnTypeInvt.MaxLength = 50
            Me.columnSG1.ReadOnly = true
            Me.columnSG1.MaxLength = 50
            Me.columnEQTBeta.ReadOnly = true
            Me.columnEQTBeta.MaxLength = 50
            Me.columnFormAClass.ReadOnly = true
            Me.columnFormAClass.MaxLength = 50
            Me.columnRiskFactor.ReadOnly = true
            Me.columnRiskFactor.MaxLength = 50
            Me.columnLOAdmitedAsset.ReadOnly = true
            Me.columnLOAdmitedAsset.MaxLength = 50
            Me.columnEqtCustAddDesc.ReadOnly = true
            Me.columnEqtCustAddDesc.MaxLength = 50
            Me.columnEqtCustAdd1.ReadOnly = true
            Me.columnEqtCustAdd1.MaxLength = 50
            Me.columnEqtCustAdd2.ReadOnly = true
            Me.columnEqtCustAdd2.MaxLength = 50
            Me.columnEqtCustAdd3.ReadOnly = true
            Me.columnEqtCustAdd3.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Newtbl_aaAAASecuritySDFAllRow() As tbl_aaAAASecuritySDFAllRow
            Return CType(Me.NewRow,tbl_aaAAASecuritySDFAllRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_aaAAASecuritySDFAllRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_aaAAASecuritySDFAllRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tbl_aaAAASecuritySDFAllRowChangedEvent) Is Nothing) Then
                RaiseEvent tbl_aaAAASecuritySDFAllRowChanged(Me, New tbl_aaAAASecuritySDFAllRowChangeEvent(CType(e.Row,tbl_aaAAASecuritySDFAllRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl_aaAAASecuritySDFAllRowChangingEvent) Is Nothing) Then
                RaiseEvent tbl_aaAAASecuritySDFAllRowChanging(Me, New tbl_aaAAASecuritySDFAllRowChangeEvent(CType(e.Row,tbl_aaAAASecuritySDFAllRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl_aaAAASecuritySDFAllRowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl_aaAAASecuritySDFAllRowDeleted(Me, New tbl_aaAAASecuritySDFAllRowChangeEvent(CType(e.Row,tbl_aaAAASecuritySDFAllRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl_aaAAASecuritySDFAllRowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl_aaAAASecuritySDFAllRowDeleting(Me, New tbl_aaAAASecuritySDFAllRowChangeEvent(CType(e.Row,tbl_aaAAASecuritySDFAllRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Removetbl_aaAAASecuritySDFAllRow(ByVal row As tbl_aaAAASecuritySDFAllRow)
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
            attribute2.FixedValue = "tbl_aaAAASecuritySDFAllDataTable"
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
    Partial Public Class aaAAAFundSdfDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaAAAFundSdfRow)
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnFundPrefix As Global.System.Data.DataColumn
        
        Private columnFundPrefixMap As Global.System.Data.DataColumn
        
        Private columnFundName As Global.System.Data.DataColumn
        
        Private columnFundDesc As Global.System.Data.DataColumn
        
        Private columnBNDSource As Global.System.Data.DataColumn
        
        Private columnEQTSource As Global.System.Data.DataColumn
        
        Private columnDEVSource As Global.System.Data.DataColumn
        
        Private columnFXSource As Global.System.Data.DataColumn
        
        Private columnFundCurrency As Global.System.Data.DataColumn
        
        Private columnPaymentEntityLoc As Global.System.Data.DataColumn
        
        Private columnPaymentEntityFor As Global.System.Data.DataColumn
        
        Private columnForeignLiquidityCurr As Global.System.Data.DataColumn
        
        Private columnqManagerCode As Global.System.Data.DataColumn
        
        Private columnqCPCode As Global.System.Data.DataColumn
        
        Private columnADI As Global.System.Data.DataColumn
        
        Private columnADINo As Global.System.Data.DataColumn
        
        Private columnEqtMonitorFlag As Global.System.Data.DataColumn
        
        Private columnBndMonitorFlag As Global.System.Data.DataColumn
        
        Private columnFundPaidUpCapital As Global.System.Data.DataColumn
        
        Private columnMgsFlag As Global.System.Data.DataColumn
        
        Private columnqCDSAcc As Global.System.Data.DataColumn
        
        Private columnFinanceYrStart As Global.System.Data.DataColumn
        
        Private columnFinanceYrEnd As Global.System.Data.DataColumn
        
        Private columnNomFinanceYrEnd As Global.System.Data.DataColumn
        
        Private columnInactiveDate As Global.System.Data.DataColumn
        
        Private columnPlaceFlag As Global.System.Data.DataColumn
        
        Private columnqCshCPGroup As Global.System.Data.DataColumn
        
        Private columnMaxTenor As Global.System.Data.DataColumn
        
        Private columnSMFIslamic As Global.System.Data.DataColumn
        
        Private columnLimitGrp As Global.System.Data.DataColumn
        
        Private columnPrintPageFlag As Global.System.Data.DataColumn
        
        Private column7DLimit As Global.System.Data.DataColumn
        
        Private column31DLimit As Global.System.Data.DataColumn
        
        Private columnCreditLimit As Global.System.Data.DataColumn
        
        Private columnqFundType As Global.System.Data.DataColumn
        
        Private columnBndInLimit As Global.System.Data.DataColumn
        
        Private columnInactive As Global.System.Data.DataColumn
        
        Private columnqCompanyID As Global.System.Data.DataColumn
        
        Private columnFundSortIndex As Global.System.Data.DataColumn
        
        Private columnSpecialValuation As Global.System.Data.DataColumn
        
        Private columnManagementFee As Global.System.Data.DataColumn
        
        Private columnTrusteeFee As Global.System.Data.DataColumn
        
        Private columnForeignFlag As Global.System.Data.DataColumn
        
        Private columnUTFlag As Global.System.Data.DataColumn
        
        Private columnFG1 As Global.System.Data.DataColumn
        
        Private columnFG2 As Global.System.Data.DataColumn
        
        Private columnContactPerson As Global.System.Data.DataColumn
        
        Private columnAddress As Global.System.Data.DataColumn
        
        Private columnqCity As Global.System.Data.DataColumn
        
        Private columnPostCode As Global.System.Data.DataColumn
        
        Private columnqState As Global.System.Data.DataColumn
        
        Private columnqCountry As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnWebsite As Global.System.Data.DataColumn
        
        Private columnTel As Global.System.Data.DataColumn
        
        Private columnFax As Global.System.Data.DataColumn
        
        Private columnIC As Global.System.Data.DataColumn
        
        Private columnKWSPCode As Global.System.Data.DataColumn
        
        Private columnqIndexBenchmark As Global.System.Data.DataColumn
        
        Private columnqIndexBenchmarkPlus As Global.System.Data.DataColumn
        
        Private columnStampDutyFlag As Global.System.Data.DataColumn
        
        Private columnIslamic As Global.System.Data.DataColumn
        
        Private columnValuationMethod As Global.System.Data.DataColumn
        
        Private columnFWDValuMethod As Global.System.Data.DataColumn
        
        Private columnFundCycle As Global.System.Data.DataColumn
        
        Private columnqModalCode As Global.System.Data.DataColumn
        
        Private columnBondProcess As Global.System.Data.DataColumn
        
        Private columnEQTProcess As Global.System.Data.DataColumn
        
        Private columnExtBnkAcc As Global.System.Data.DataColumn
        
        Private columnPayMgtFeeFlag As Global.System.Data.DataColumn
        
        Private columnPayOthFeeFlag As Global.System.Data.DataColumn
        
        Private columnHiddenName1 As Global.System.Data.DataColumn
        
        Private columnHiddenName2 As Global.System.Data.DataColumn
        
        Private columnHiddenAdd1 As Global.System.Data.DataColumn
        
        Private columnHiddenAdd2 As Global.System.Data.DataColumn
        
        Private columnHiddenAdd3 As Global.System.Data.DataColumn
        
        Private columnUPCapSettLeg As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        Private columnExpFlag As Global.System.Data.DataColumn
        
        Private columnGSTExpFlag As Global.System.Data.DataColumn
        
        Private columnMonitorFlag As Global.System.Data.DataColumn
        
        Private columnRollEOYFlag As Global.System.Data.DataColumn
        
        Private columnSkipLimitCheck As Global.System.Data.DataColumn
        
        Private columnFundCountryID As Global.System.Data.DataColumn
        
        Private columnMaxPriceRise As Global.System.Data.DataColumn
        
        Private columnMaxPriceFall As Global.System.Data.DataColumn
        
        Private columnEndInitOffPeriod As Global.System.Data.DataColumn
        
        Private columnInitOffPrice As Global.System.Data.DataColumn
        
        Private columnqStrategyCode As Global.System.Data.DataColumn
        
        Private columnSkipAmortAccre As Global.System.Data.DataColumn
        
        Private columnIncPurificationFlag As Global.System.Data.DataColumn
        
        Private columnUPMultiClassType As Global.System.Data.DataColumn
        
        Private columnRiskFactor As Global.System.Data.DataColumn
        
        Private columnShadowFlag As Global.System.Data.DataColumn
        
        Private columnMirrorMstFund As Global.System.Data.DataColumn
        
        Private columnExchangeGnLFlag As Global.System.Data.DataColumn
        
        Private columnqInvType As Global.System.Data.DataColumn
        
        Private columnqBndInvType As Global.System.Data.DataColumn
        
        Private columnqEqtInvType As Global.System.Data.DataColumn
        
        Private columnEOYRolloverGraceMth As Global.System.Data.DataColumn
        
        Private columnCshAccruedValuation As Global.System.Data.DataColumn
        
        Private columnPricingCurrency As Global.System.Data.DataColumn
        
        Private columnAmortMethod As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "aaAAAFundSdf"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FundPrefixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFundPrefix
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FundPrefixMapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFundPrefixMap
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FundNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFundName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FundDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFundDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BNDSourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBNDSource
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EQTSourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEQTSource
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DEVSourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEVSource
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FXSourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFXSource
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FundCurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFundCurrency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PaymentEntityLocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaymentEntityLoc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PaymentEntityForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaymentEntityFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ForeignLiquidityCurrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignLiquidityCurr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qManagerCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqManagerCode
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event aaAAAFundSdfRowChanging As aaAAAFundSdfRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event aaAAAFundSdfRowChanged As aaAAAFundSdfRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event aaAAAFundSdfRowDeleting As aaAAAFundSdfRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event aaAAAFundSdfRowDeleted As aaAAAFundSdfRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
