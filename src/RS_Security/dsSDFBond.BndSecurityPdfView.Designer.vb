Option Strict Off
Option Explicit On

Namespace RS_Security
Partial Public Class dsSDFBond
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vaaBndSecurityPdfDataTable
        Inherits Global.System.Data.TypedTableBase(Of vaaBndSecurityPdfRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event vaaBndSecurityPdfRowChanged As vaaBndSecurityPdfRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event vaaBndSecurityPdfRowDeleting As vaaBndSecurityPdfRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event vaaBndSecurityPdfRowDeleted As vaaBndSecurityPdfRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddvaaBndSecurityPdfRow(ByVal row As vaaBndSecurityPdfRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddvaaBndSecurityPdfRow( _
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
                    ByVal qBndLink1 As String,  _
                    ByVal qRank As Double,  _
                    ByVal RatingAgency As String,  _
                    ByVal SingleIssue As String,  _
                    ByVal Frequency As Short,  _
                    ByVal Coupon As Double,  _
                    ByVal MaturityDate As Date,  _
                    ByVal ExcelBasis As Short,  _
                    ByVal HolBasis As Short,  _
                    ByVal Spread As Double,  _
                    ByVal LCDAdj As Short,  _
                    ByVal NCDAdj As Short,  _
                    ByVal LCD As Date,  _
                    ByVal NCD As Date,  _
                    ByVal MaturityDate4NCD As Date,  _
                    ByVal qBondType As String,  _
                    ByVal SpecialValuation As Boolean,  _
                    ByVal CreditScore As Double,  _
                    ByVal BndCustodian As String,  _
                    ByVal ForeignStock As Short,  _
                    ByVal SecuredFlag As Short,  _
                    ByVal BndCustAdd1 As String,  _
                    ByVal BndCustAdd2 As String,  _
                    ByVal BndCustAdd3 As String,  _
                    ByVal TrusteeOrArranger As String,  _
                    ByVal CallableDate As Date,  _
                    ByVal IndexType As String,  _
                    ByVal qIndexCode As String,  _
                    ByVal IndexCalcCode As String,  _
                    ByVal BaseIndexValue As Double,  _
                    ByVal IssueDate As Date,  _
                    ByVal CouponVariationType As String,  _
                    ByVal qBenchmarkCode As String,  _
                    ByVal StECLRating As Double,  _
                    ByVal EffectiveMaturity As Date,  _
                    ByVal ECLStage As Integer) As vaaBndSecurityPdfRow
            Dim rowvaaBndSecurityPdfRow As vaaBndSecurityPdfRow = CType(Me.NewRow,vaaBndSecurityPdfRow)
            Dim columnValuesArray() As Object = New Object() {qStockCode, qEqtLink, qBndLink, qCshLink, qDerLink, ISINCode, qAssetClass, ComplianceAssetClass, StockName, Description, qProductType, IssuedSize, qIssuerCode, qKLSESector, qIntSector, qAssetAccType, StockCurrency, qCountryID, Inactive, StockCycle, LowCostMV, ListedFlag, IslamicFlag, KeyInDate, KeyInBy, RebatableFlag, RebateFeeRate, IDSource, qBndLink1, qRank, RatingAgency, SingleIssue, Frequency, Coupon, MaturityDate, ExcelBasis, HolBasis, Spread, LCDAdj, NCDAdj, LCD, NCD, MaturityDate4NCD, qBondType, SpecialValuation, CreditScore, BndCustodian, ForeignStock, SecuredFlag, BndCustAdd1, BndCustAdd2, BndCustAdd3, TrusteeOrArranger, CallableDate, IndexType, qIndexCode, IndexCalcCode, BaseIndexValue, IssueDate, CouponVariationType, qBenchmarkCode, StECLRating, EffectiveMaturity, ECLStage}
            rowvaaBndSecurityPdfRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvaaBndSecurityPdfRow)
            Return rowvaaBndSecurityPdfRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByqStockCodeqBndLink1(ByVal qStockCode As String, ByVal qBndLink1 As String) As vaaBndSecurityPdfRow
            Return CType(Me.Rows.Find(New Object() {qStockCode, qBndLink1}),vaaBndSecurityPdfRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As vaaBndSecurityPdfDataTable = CType(MyBase.Clone,vaaBndSecurityPdfDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New vaaBndSecurityPdfDataTable()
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
            Me.columnqBndLink1 = MyBase.Columns("qBndLink1")
            Me.columnqRank = MyBase.Columns("qRank")
            Me.columnRatingAgency = MyBase.Columns("RatingAgency")
            Me.columnSingleIssue = MyBase.Columns("SingleIssue")
            Me.columnFrequency = MyBase.Columns("Frequency")
            Me.columnCoupon = MyBase.Columns("Coupon")
            Me.columnMaturityDate = MyBase.Columns("MaturityDate")
            Me.columnExcelBasis = MyBase.Columns("ExcelBasis")
            Me.columnHolBasis = MyBase.Columns("HolBasis")
            Me.columnSpread = MyBase.Columns("Spread")
            Me.columnLCDAdj = MyBase.Columns("LCDAdj")
            Me.columnNCDAdj = MyBase.Columns("NCDAdj")
            Me.columnLCD = MyBase.Columns("LCD")
            Me.columnNCD = MyBase.Columns("NCD")
            Me.columnMaturityDate4NCD = MyBase.Columns("MaturityDate4NCD")
            Me.columnqBondType = MyBase.Columns("qBondType")
            Me.columnSpecialValuation = MyBase.Columns("SpecialValuation")
            Me.columnCreditScore = MyBase.Columns("CreditScore")
            Me.columnBndCustodian = MyBase.Columns("BndCustodian")
            Me.columnForeignStock = MyBase.Columns("ForeignStock")
            Me.columnSecuredFlag = MyBase.Columns("SecuredFlag")
            Me.columnBndCustAdd1 = MyBase.Columns("BndCustAdd1")
            Me.columnBndCustAdd2 = MyBase.Columns("BndCustAdd2")
            Me.columnBndCustAdd3 = MyBase.Columns("BndCustAdd3")
            Me.columnTrusteeOrArranger = MyBase.Columns("TrusteeOrArranger")
            Me.columnCallableDate = MyBase.Columns("CallableDate")
            Me.columnIndexType = MyBase.Columns("IndexType")
            Me.columnqIndexCode = MyBase.Columns("qIndexCode")
            Me.columnIndexCalcCode = MyBase.Columns("IndexCalcCode")
            Me.columnBaseIndexValue = MyBase.Columns("BaseIndexValue")
            Me.columnIssueDate = MyBase.Columns("IssueDate")
            Me.columnCouponVariationType = MyBase.Columns("CouponVariationType")
            Me.columnqBenchmarkCode = MyBase.Columns("qBenchmarkCode")
            Me.columnStECLRating = MyBase.Columns("StECLRating")
            Me.columnEffectiveMaturity = MyBase.Columns("EffectiveMaturity")
            Me.columnECLStage = MyBase.Columns("ECLStage")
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
            Me.columnqBndLink1 = New Global.System.Data.DataColumn("qBndLink1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqBndLink1)
            Me.columnqRank = New Global.System.Data.DataColumn("qRank", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqRank)
            Me.columnRatingAgency = New Global.System.Data.DataColumn("RatingAgency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRatingAgency)
            Me.columnSingleIssue = New Global.System.Data.DataColumn("SingleIssue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSingleIssue)
            Me.columnFrequency = New Global.System.Data.DataColumn("Frequency", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFrequency)
            Me.columnCoupon = New Global.System.Data.DataColumn("Coupon", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoupon)
            Me.columnMaturityDate = New Global.System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityDate)
            Me.columnExcelBasis = New Global.System.Data.DataColumn("ExcelBasis", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExcelBasis)
            Me.columnHolBasis = New Global.System.Data.DataColumn("HolBasis", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHolBasis)
            Me.columnSpread = New Global.System.Data.DataColumn("Spread", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpread)
            Me.columnLCDAdj = New Global.System.Data.DataColumn("LCDAdj", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLCDAdj)
            Me.columnNCDAdj = New Global.System.Data.DataColumn("NCDAdj", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNCDAdj)
            Me.columnLCD = New Global.System.Data.DataColumn("LCD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLCD)
            Me.columnNCD = New Global.System.Data.DataColumn("NCD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNCD)
            Me.columnMaturityDate4NCD = New Global.System.Data.DataColumn("MaturityDate4NCD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityDate4NCD)
            Me.columnqBondType = New Global.System.Data.DataColumn("qBondType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqBondType)
            Me.columnSpecialValuation = New Global.System.Data.DataColumn("SpecialValuation", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecialValuation)
            Me.columnCreditScore = New Global.System.Data.DataColumn("CreditScore", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreditScore)
            Me.columnBndCustodian = New Global.System.Data.DataColumn("BndCustodian", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBndCustodian)
            Me.columnForeignStock = New Global.System.Data.DataColumn("ForeignStock", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignStock)
            Me.columnSecuredFlag = New Global.System.Data.DataColumn("SecuredFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecuredFlag)
            Me.columnBndCustAdd1 = New Global.System.Data.DataColumn("BndCustAdd1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBndCustAdd1)
            Me.columnBndCustAdd2 = New Global.System.Data.DataColumn("BndCustAdd2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBndCustAdd2)
            Me.columnBndCustAdd3 = New Global.System.Data.DataColumn("BndCustAdd3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBndCustAdd3)
            Me.columnTrusteeOrArranger = New Global.System.Data.DataColumn("TrusteeOrArranger", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusteeOrArranger)
            Me.columnCallableDate = New Global.System.Data.DataColumn("CallableDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCallableDate)
            Me.columnIndexType = New Global.System.Data.DataColumn("IndexType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndexType)
            Me.columnqIndexCode = New Global.System.Data.DataColumn("qIndexCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqIndexCode)
            Me.columnIndexCalcCode = New Global.System.Data.DataColumn("IndexCalcCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndexCalcCode)
            Me.columnBaseIndexValue = New Global.System.Data.DataColumn("BaseIndexValue", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseIndexValue)
            Me.columnIssueDate = New Global.System.Data.DataColumn("IssueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIssueDate)
            Me.columnCouponVariationType = New Global.System.Data.DataColumn("CouponVariationType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCouponVariationType)
            Me.columnqBenchmarkCode = New Global.System.Data.DataColumn("qBenchmarkCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqBenchmarkCode)
            Me.columnStECLRating = New Global.System.Data.DataColumn("StECLRating", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStECLRating)
            Me.columnEffectiveMaturity = New Global.System.Data.DataColumn("EffectiveMaturity", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEffectiveMaturity)
            Me.columnECLStage = New Global.System.Data.DataColumn("ECLStage", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnECLStage)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqStockCode, Me.columnqBndLink1}, true))
            Me.columnqStockCode.AllowDBNull = false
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
            Me.columnqBndLink1.AllowDBNull = false
            Me.columnqBndLink1.MaxLength = 50
            Me.columnqRank.AllowDBNull = false
            Me.columnRatingAgency.AllowDBNull = false
            Me.columnRatingAgency.MaxLength = 5
            Me.columnSingleIssue.AllowDBNull = false
            Me.columnSingleIssue.MaxLength = 15
            Me.columnFrequency.AllowDBNull = false
            Me.columnCoupon.AllowDBNull = false
            Me.columnMaturityDate.AllowDBNull = false
            Me.columnExcelBasis.AllowDBNull = false
            Me.columnHolBasis.AllowDBNull = false
            Me.columnSpread.AllowDBNull = false
            Me.columnLCDAdj.AllowDBNull = false
            Me.columnNCDAdj.AllowDBNull = false
            Me.columnLCD.AllowDBNull = false
            Me.columnNCD.AllowDBNull = false
            Me.columnMaturityDate4NCD.AllowDBNull = false
            Me.columnqBondType.AllowDBNull = false
            Me.columnqBondType.MaxLength = 50
            Me.columnSpecialValuation.AllowDBNull = false
            Me.columnCreditScore.AllowDBNull = false
            Me.columnBndCustodian.AllowDBNull = false
            Me.columnBndCustodian.MaxLength = 20
            Me.columnForeignStock.AllowDBNull = false
            Me.columnSecuredFlag.AllowDBNull = false
            Me.columnBndCustAdd1.AllowDBNull = false
            Me.columnBndCustAdd1.MaxLength = 50
            Me.columnBndCustAdd2.AllowDBNull = false
            Me.columnBndCustAdd2.MaxLength = 50
            Me.columnBndCustAdd3.AllowDBNull = false
            Me.columnBndCustAdd3.MaxLength = 50
            Me.columnTrusteeOrArranger.AllowDBNull = false
            Me.columnTrusteeOrArranger.MaxLength = 20
            Me.columnCallableDate.AllowDBNull = false
            Me.columnIndexType.AllowDBNull = false
            Me.columnIndexType.MaxLength = 20
            Me.columnqIndexCode.AllowDBNull = false
            Me.columnqIndexCode.MaxLength = 10
            Me.columnIndexCalcCode.AllowDBNull = false
            Me.columnIndexCalcCode.MaxLength = 15
            Me.columnBaseIndexValue.AllowDBNull = false
            Me.columnIssueDate.AllowDBNull = false
            Me.columnCouponVariationType.AllowDBNull = false
            Me.columnCouponVariationType.MaxLength = 15
            Me.columnqBenchmarkCode.AllowDBNull = false
            Me.columnqBenchmarkCode.MaxLength = 15
            Me.columnStECLRating.AllowDBNull = false
            Me.columnEffectiveMaturity.AllowDBNull = false
            Me.columnECLStage.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewvaaBndSecurityPdfRow() As vaaBndSecurityPdfRow
            Return CType(Me.NewRow,vaaBndSecurityPdfRow)
        End Function
        
    End Class
    
End Class
End Namespace
