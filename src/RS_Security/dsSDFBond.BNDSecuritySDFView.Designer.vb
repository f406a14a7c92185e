Namespace RS_Security
Partial Public Class dsSDFBond
    Inherits Global.System.Data.DataSet
    
    Partial Public Class viewaaBNDSecuritySDFDataTable
        Inherits Global.System.Data.TypedTableBase(Of viewaaBNDSecuritySDFRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function AddviewaaBNDSecuritySDFRow(ByVal qStockCode As String, ByVal qEqtLink As String, ByVal parentaaBndSecurityPdfRowByFK_aaAAASecuritySdf_aaBndSecurityPdf11 As aaBndSecurityPdfRow, ByVal qCshLink As String, ByVal qDerLink As String, ByVal ISINCode As String, ByVal qAssetClass As String, ByVal ComplianceAssetClass As String, ByVal StockName As String, ByVal Description As String, ByVal qProductType As String, ByVal IssuedSize As Double, ByVal qIssuerCode As String, ByVal qKLSESector As Short, ByVal qIntSector As Short, ByVal qAssetAccType As String, ByVal StockCurrency As String, ByVal qCountryID As String, ByVal Inactive As Short, ByVal StockCycle As Integer, ByVal LowCostMV As Integer, ByVal ListedFlag As Short, ByVal IslamicFlag As Short, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal RebatableFlag As Boolean, ByVal RebateFeeRate As Decimal, ByVal IDSource As Integer, ByVal qBndLink1 As String, ByVal qRank As Double, ByVal RatingAgency As String, ByVal SingleIssue As String, ByVal Frequency As Short, ByVal Coupon As Double, ByVal MaturityDate As Date, ByVal ExcelBasis As Short, ByVal HolBasis As Short, ByVal Spread As Double, ByVal LCDAdj As Short, ByVal NCDAdj As Short, ByVal LCD As Date, ByVal NCD As Date, ByVal MaturityDate4NCD As Date, ByVal qBondType As String, ByVal SpecialValuation As Boolean, ByVal CreditScore As Double, ByVal BndCustodian As String, ByVal ForeignStock As Short, ByVal SecuredFlag As Short, ByVal BndCustAdd1 As String, ByVal BndCustAdd2 As String, ByVal BndCustAdd3 As String, ByVal TrusteeOrArranger As String, ByVal CallableDate As Date, ByVal IndexType As String, ByVal qIndexCode As String, ByVal IndexCalcCode As String, ByVal BaseIndexValue As Double, ByVal IssueDate As Date, ByVal CouponVariationType As String, ByVal qBenchmarkCode As String, ByVal StECLRating As Double, ByVal EffectiveMaturity As Date, ByVal ECLStage As Integer, ByVal qBondType1 As String, ByVal Description1 As String, ByVal Term As Short, ByVal _Class As Short, ByVal PayCoupon As Short, ByVal KeyInDate1 As Date, ByVal KeyInBy1 As String, ByVal CollateralTypeID As String, ByVal FacilityCode As String) As viewaaBNDSecuritySDFRow
            Dim rowviewaaBNDSecuritySDFRow As viewaaBNDSecuritySDFRow = CType(Me.NewRow,viewaaBNDSecuritySDFRow)
            Dim columnValuesArray() As Object = New Object() {qStockCode, qEqtLink, Nothing, qCshLink, qDerLink, ISINCode, qAssetClass, ComplianceAssetClass, StockName, Description, qProductType, IssuedSize, qIssuerCode, qKLSESector, qIntSector, qAssetAccType, StockCurrency, qCountryID, Inactive, StockCycle, LowCostMV, ListedFlag, IslamicFlag, KeyInDate, KeyInBy, RebatableFlag, RebateFeeRate, IDSource, qBndLink1, qRank, RatingAgency, SingleIssue, Frequency, Coupon, MaturityDate, ExcelBasis, HolBasis, Spread, LCDAdj, NCDAdj, LCD, NCD, MaturityDate4NCD, qBondType, SpecialValuation, CreditScore, BndCustodian, ForeignStock, SecuredFlag, BndCustAdd1, BndCustAdd2, BndCustAdd3, TrusteeOrArranger, CallableDate, IndexType, qIndexCode, IndexCalcCode, BaseIndexValue, IssueDate, CouponVariationType, qBenchmarkCode, StECLRating, EffectiveMaturity, ECLStage, qBondType1, Description1, Term, _Class, PayCoupon, KeyInDate1, KeyInBy1, CollateralTypeID, FacilityCode}
            If (Not (parentaaBndSecurityPdfRowByFK_aaAAASecuritySdf_aaBndSecurityPdf11) Is Nothing) Then
                columnValuesArray(2) = parentaaBndSecurityPdfRowByFK_aaAAASecuritySdf_aaBndSecurityPdf11(0)
            End If
            rowviewaaBNDSecuritySDFRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowviewaaBNDSecuritySDFRow)
            Return rowviewaaBNDSecuritySDFRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As viewaaBNDSecuritySDFDataTable = CType(MyBase.Clone,viewaaBNDSecuritySDFDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New viewaaBNDSecuritySDFDataTable()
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
            Me.columnqBondType1 = MyBase.Columns("qBondType1")
            Me.columnDescription1 = MyBase.Columns("Description1")
            Me.columnTerm = MyBase.Columns("Term")
            Me.columnClass = MyBase.Columns("Class")
            Me.columnPayCoupon = MyBase.Columns("PayCoupon")
            Me.columnKeyInDate1 = MyBase.Columns("KeyInDate1")
            Me.columnKeyInBy1 = MyBase.Columns("KeyInBy1")
            Me.columnCollateralTypeID = MyBase.Columns("CollateralTypeID")
            Me.columnFacilityCode = MyBase.Columns("FacilityCode")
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
            Me.columnqBondType1 = New Global.System.Data.DataColumn("qBondType1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqBondType1)
            Me.columnDescription1 = New Global.System.Data.DataColumn("Description1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription1)
            Me.columnTerm = New Global.System.Data.DataColumn("Term", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerm)
            Me.columnClass = New Global.System.Data.DataColumn("Class", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.columnClass.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "ClassColumn")
            Me.columnClass.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnClass")
            Me.columnClass.ExtendedProperties.Add("Generator_UserColumnName", "Class")
            MyBase.Columns.Add(Me.columnClass)
            Me.columnPayCoupon = New Global.System.Data.DataColumn("PayCoupon", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayCoupon)
            Me.columnKeyInDate1 = New Global.System.Data.DataColumn("KeyInDate1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate1)
            Me.columnKeyInBy1 = New Global.System.Data.DataColumn("KeyInBy1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy1)
            Me.columnCollateralTypeID = New Global.System.Data.DataColumn("CollateralTypeID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCollateralTypeID)
            Me.columnFacilityCode = New Global.System.Data.DataColumn("FacilityCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFacilityCode)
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
            Me.columnqBndLink1.MaxLength = 50
            Me.columnRatingAgency.MaxLength = 5
            Me.columnSingleIssue.MaxLength = 15
            Me.columnqBondType.MaxLength = 50
            Me.columnBndCustodian.MaxLength = 20
            Me.columnBndCustAdd1.MaxLength = 50
            Me.columnBndCustAdd2.MaxLength = 50
            Me.columnBndCustAdd3.MaxLength = 50
            Me.columnTrusteeOrArranger.MaxLength = 20
            Me.columnIndexType.MaxLength = 20
            Me.columnqIndexCode.MaxLength = 10
            Me.columnIndexCalcCode.MaxLength = 15
            Me.columnCouponVariationType.MaxLength = 15
            Me.columnqBenchmarkCode.MaxLength = 15
            Me.columnqBondType1.MaxLength = 50
            Me.columnDescription1.MaxLength = 50
            Me.columnKeyInBy1.MaxLength = 20
            Me.columnCollateralTypeID.MaxLength = 50
            Me.columnFacilityCode.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewviewaaBNDSecuritySDFRow() As viewaaBNDSecuritySDFRow
            Return CType(Me.NewRow,viewaaBNDSecuritySDFRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New viewaaBNDSecuritySDFRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(viewaaBNDSecuritySDFRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent viewaaBNDSecuritySDFRowChanged(Me, New viewaaBNDSecuritySDFRowChangeEvent(CType(e.Row,viewaaBNDSecuritySDFRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent viewaaBNDSecuritySDFRowChanging(Me, New viewaaBNDSecuritySDFRowChangeEvent(CType(e.Row,viewaaBNDSecuritySDFRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent viewaaBNDSecuritySDFRowDeleted(Me, New viewaaBNDSecuritySDFRowChangeEvent(CType(e.Row,viewaaBNDSecuritySDFRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent viewaaBNDSecuritySDFRowDeleting(Me, New viewaaBNDSecuritySDFRowChangeEvent(CType(e.Row,viewaaBNDSecuritySDFRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveviewaaBNDSecuritySDFRow(ByVal row As viewaaBNDSecuritySDFRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
