Namespace RS_RadarReport
Partial Public Class dsSDFTran
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaAAAFundSdfDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaAAAFundSdfRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnFundPrefix = New Global.System.Data.DataColumn("FundPrefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundPrefix)
            Me.columnFundPrefixMap = New Global.System.Data.DataColumn("FundPrefixMap", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundPrefixMap)
            Me.columnFundName = New Global.System.Data.DataColumn("FundName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundName)
            Me.columnFundDesc = New Global.System.Data.DataColumn("FundDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundDesc)
            Me.columnBNDSource = New Global.System.Data.DataColumn("BNDSource", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBNDSource)
            Me.columnEQTSource = New Global.System.Data.DataColumn("EQTSource", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEQTSource)
            Me.columnDEVSource = New Global.System.Data.DataColumn("DEVSource", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEVSource)
            Me.columnFXSource = New Global.System.Data.DataColumn("FXSource", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFXSource)
            Me.columnFundCurrency = New Global.System.Data.DataColumn("FundCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundCurrency)
            Me.columnPaymentEntityLoc = New Global.System.Data.DataColumn("PaymentEntityLoc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentEntityLoc)
            Me.columnPaymentEntityFor = New Global.System.Data.DataColumn("PaymentEntityFor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentEntityFor)
            Me.columnForeignLiquidityCurr = New Global.System.Data.DataColumn("ForeignLiquidityCurr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignLiquidityCurr)
            Me.columnqManagerCode = New Global.System.Data.DataColumn("qManagerCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqManagerCode)
            Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnADI = New Global.System.Data.DataColumn("ADI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADI)
            Me.columnADINo = New Global.System.Data.DataColumn("ADINo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADINo)
            Me.columnEqtMonitorFlag = New Global.System.Data.DataColumn("EqtMonitorFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEqtMonitorFlag)
            Me.columnBndMonitorFlag = New Global.System.Data.DataColumn("BndMonitorFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBndMonitorFlag)
            Me.columnFundPaidUpCapital = New Global.System.Data.DataColumn("FundPaidUpCapital", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundPaidUpCapital)
            Me.columnMgsFlag = New Global.System.Data.DataColumn("MgsFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMgsFlag)
            Me.columnqCDSAcc = New Global.System.Data.DataColumn("qCDSAcc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCDSAcc)
            Me.columnFinanceYrStart = New Global.System.Data.DataColumn("FinanceYrStart", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinanceYrStart)
            Me.columnFinanceYrEnd = New Global.System.Data.DataColumn("FinanceYrEnd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinanceYrEnd)
            Me.columnNomFinanceYrEnd = New Global.System.Data.DataColumn("NomFinanceYrEnd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomFinanceYrEnd)
            Me.columnInactiveDate = New Global.System.Data.DataColumn("InactiveDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInactiveDate)
            Me.columnPlaceFlag = New Global.System.Data.DataColumn("PlaceFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlaceFlag)
            Me.columnqCshCPGroup = New Global.System.Data.DataColumn("qCshCPGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCshCPGroup)
            Me.columnMaxTenor = New Global.System.Data.DataColumn("MaxTenor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxTenor)
            Me.columnSMFIslamic = New Global.System.Data.DataColumn("SMFIslamic", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMFIslamic)
            Me.columnLimitGrp = New Global.System.Data.DataColumn("LimitGrp", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLimitGrp)
            Me.columnPrintPageFlag = New Global.System.Data.DataColumn("PrintPageFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrintPageFlag)
            Me.column7DLimit = New Global.System.Data.DataColumn("7DLimit", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column7DLimit.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column7DLimit")
            Me.column7DLimit.ExtendedProperties.Add("Generator_UserColumnName", "7DLimit")
            MyBase.Columns.Add(Me.column7DLimit)
            Me.column31DLimit = New Global.System.Data.DataColumn("31DLimit", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column31DLimit.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column31DLimit")
            Me.column31DLimit.ExtendedProperties.Add("Generator_UserColumnName", "31DLimit")
            MyBase.Columns.Add(Me.column31DLimit)
            Me.columnCreditLimit = New Global.System.Data.DataColumn("CreditLimit", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreditLimit)
            Me.columnqFundType = New Global.System.Data.DataColumn("qFundType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundType)
            Me.columnBndInLimit = New Global.System.Data.DataColumn("BndInLimit", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBndInLimit)
            Me.columnInactive = New Global.System.Data.DataColumn("Inactive", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInactive)
            Me.columnqCompanyID = New Global.System.Data.DataColumn("qCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCompanyID)
            Me.columnFundSortIndex = New Global.System.Data.DataColumn("FundSortIndex", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundSortIndex)
            Me.columnSpecialValuation = New Global.System.Data.DataColumn("SpecialValuation", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecialValuation)
            Me.columnManagementFee = New Global.System.Data.DataColumn("ManagementFee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnManagementFee)
            Me.columnTrusteeFee = New Global.System.Data.DataColumn("TrusteeFee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusteeFee)
            Me.columnForeignFlag = New Global.System.Data.DataColumn("ForeignFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignFlag)
            Me.columnUTFlag = New Global.System.Data.DataColumn("UTFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUTFlag)
            Me.columnFG1 = New Global.System.Data.DataColumn("FG1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFG1)
            Me.columnFG2 = New Global.System.Data.DataColumn("FG2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFG2)
            Me.columnContactPerson = New Global.System.Data.DataColumn("ContactPerson", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactPerson)
            Me.columnAddress = New Global.System.Data.DataColumn("Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress)
            Me.columnqCity = New Global.System.Data.DataColumn("qCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCity)
            Me.columnPostCode = New Global.System.Data.DataColumn("PostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostCode)
            Me.columnqState = New Global.System.Data.DataColumn("qState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqState)
            Me.columnqCountry = New Global.System.Data.DataColumn("qCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCountry)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnWebsite = New Global.System.Data.DataColumn("Website", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWebsite)
            Me.columnTel = New Global.System.Data.DataColumn("Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columnIC = New Global.System.Data.DataColumn("IC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIC)
            Me.columnKWSPCode = New Global.System.Data.DataColumn("KWSPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKWSPCode)
            Me.columnqIndexBenchmark = New Global.System.Data.DataColumn("qIndexBenchmark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqIndexBenchmark)
            Me.columnqIndexBenchmarkPlus = New Global.System.Data.DataColumn("qIndexBenchmarkPlus", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqIndexBenchmarkPlus)
            Me.columnStampDutyFlag = New Global.System.Data.DataColumn("StampDutyFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStampDutyFlag)
            Me.columnIslamic = New Global.System.Data.DataColumn("Islamic", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIslamic)
            Me.columnValuationMethod = New Global.System.Data.DataColumn("ValuationMethod", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValuationMethod)
            Me.columnFWDValuMethod = New Global.System.Data.DataColumn("FWDValuMethod", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFWDValuMethod)
            Me.columnFundCycle = New Global.System.Data.DataColumn("FundCycle", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundCycle)
            Me.columnqModalCode = New Global.System.Data.DataColumn("qModalCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqModalCode)
            Me.columnBondProcess = New Global.System.Data.DataColumn("BondProcess", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBondProcess)
            Me.columnEQTProcess = New Global.System.Data.DataColumn("EQTProcess", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEQTProcess)
            Me.columnExtBnkAcc = New Global.System.Data.DataColumn("ExtBnkAcc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtBnkAcc)
            Me.columnPayMgtFeeFlag = New Global.System.Data.DataColumn("PayMgtFeeFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayMgtFeeFlag)
            Me.columnPayOthFeeFlag = New Global.System.Data.DataColumn("PayOthFeeFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayOthFeeFlag)
            Me.columnHiddenName1 = New Global.System.Data.DataColumn("HiddenName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHiddenName1)
            Me.columnHiddenName2 = New Global.System.Data.DataColumn("HiddenName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHiddenName2)
            Me.columnHiddenAdd1 = New Global.System.Data.DataColumn("HiddenAdd1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHiddenAdd1)
            Me.columnHiddenAdd2 = New Global.System.Data.DataColumn("HiddenAdd2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHiddenAdd2)
            Me.columnHiddenAdd3 = New Global.System.Data.DataColumn("HiddenAdd3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHiddenAdd3)
            Me.columnUPCapSettLeg = New Global.System.Data.DataColumn("UPCapSettLeg", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPCapSettLeg)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnExpFlag = New Global.System.Data.DataColumn("ExpFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpFlag)
            Me.columnGSTExpFlag = New Global.System.Data.DataColumn("GSTExpFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTExpFlag)
            Me.columnMonitorFlag = New Global.System.Data.DataColumn("MonitorFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonitorFlag)
            Me.columnRollEOYFlag = New Global.System.Data.DataColumn("RollEOYFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRollEOYFlag)
            Me.columnSkipLimitCheck = New Global.System.Data.DataColumn("SkipLimitCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSkipLimitCheck)
            Me.columnFundCountryID = New Global.System.Data.DataColumn("FundCountryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundCountryID)
            Me.columnMaxPriceRise = New Global.System.Data.DataColumn("MaxPriceRise", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxPriceRise)
            Me.columnMaxPriceFall = New Global.System.Data.DataColumn("MaxPriceFall", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxPriceFall)
            Me.columnEndInitOffPeriod = New Global.System.Data.DataColumn("EndInitOffPeriod", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndInitOffPeriod)
            Me.columnInitOffPrice = New Global.System.Data.DataColumn("InitOffPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInitOffPrice)
            Me.columnqStrategyCode = New Global.System.Data.DataColumn("qStrategyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStrategyCode)
            Me.columnSkipAmortAccre = New Global.System.Data.DataColumn("SkipAmortAccre", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSkipAmortAccre)
            Me.columnIncPurificationFlag = New Global.System.Data.DataColumn("IncPurificationFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncPurificationFlag)
            Me.columnUPMultiClassType = New Global.System.Data.DataColumn("UPMultiClassType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPMultiClassType)
            Me.columnRiskFactor = New Global.System.Data.DataColumn("RiskFactor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiskFactor)
            Me.columnShadowFlag = New Global.System.Data.DataColumn("ShadowFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShadowFlag)
            Me.columnMirrorMstFund = New Global.System.Data.DataColumn("MirrorMstFund", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMirrorMstFund)
            Me.columnExchangeGnLFlag = New Global.System.Data.DataColumn("ExchangeGnLFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExchangeGnLFlag)
            Me.columnqInvType = New Global.System.Data.DataColumn("qInvType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqInvType)
            Me.columnqBndInvType = New Global.System.Data.DataColumn("qBndInvType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqBndInvType)
            Me.columnqEqtInvType = New Global.System.Data.DataColumn("qEqtInvType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqEqtInvType)
            Me.columnEOYRolloverGraceMth = New Global.System.Data.DataColumn("EOYRolloverGraceMth", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEOYRolloverGraceMth)
            Me.columnCshAccruedValuation = New Global.System.Data.DataColumn("CshAccruedValuation", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCshAccruedValuation)
            Me.columnPricingCurrency = New Global.System.Data.DataColumn("PricingCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPricingCurrency)
            Me.columnAmortMethod = New Global.System.Data.DataColumn("AmortMethod", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmortMethod)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqFundCode}, True))
            Me.columnqFundCode.AllowDBNull = False
            Me.columnqFundCode.Unique = True
            Me.columnqFundCode.MaxLength = 15
            Me.columnFundPrefix.AllowDBNull = False
            Me.columnFundPrefix.MaxLength = 6
            Me.columnFundPrefixMap.AllowDBNull = False
            Me.columnFundPrefixMap.MaxLength = 20
            Me.columnFundName.AllowDBNull = False
            Me.columnFundName.MaxLength = 50
            Me.columnFundDesc.AllowDBNull = False
            Me.columnFundDesc.MaxLength = 1073741823
            Me.columnBNDSource.AllowDBNull = False
            Me.columnEQTSource.AllowDBNull = False
            Me.columnDEVSource.AllowDBNull = False
            Me.columnFXSource.AllowDBNull = False
            Me.columnFundCurrency.AllowDBNull = False
            Me.columnFundCurrency.MaxLength = 3
            Me.columnPaymentEntityLoc.AllowDBNull = False
            Me.columnPaymentEntityLoc.MaxLength = 20
            Me.columnPaymentEntityFor.AllowDBNull = False
            Me.columnPaymentEntityFor.MaxLength = 20
            Me.columnForeignLiquidityCurr.AllowDBNull = False
            Me.columnForeignLiquidityCurr.MaxLength = 3
            Me.columnqManagerCode.AllowDBNull = False
            Me.columnqManagerCode.MaxLength = 15
            Me.columnqCPCode.AllowDBNull = False
            Me.columnqCPCode.MaxLength = 20
            Me.columnADI.AllowDBNull = False
            Me.columnADI.MaxLength = 20
            Me.columnADINo.AllowDBNull = False
            Me.columnADINo.MaxLength = 20
            Me.columnEqtMonitorFlag.AllowDBNull = False
            Me.columnBndMonitorFlag.AllowDBNull = False
            Me.columnFundPaidUpCapital.AllowDBNull = False
            Me.columnMgsFlag.AllowDBNull = False
            Me.columnqCDSAcc.AllowDBNull = False
            Me.columnqCDSAcc.MaxLength = 19
            Me.columnFinanceYrStart.AllowDBNull = False
            Me.columnFinanceYrEnd.AllowDBNull = False
            Me.columnNomFinanceYrEnd.AllowDBNull = False
            Me.columnInactiveDate.AllowDBNull = False
            Me.columnPlaceFlag.AllowDBNull = False
            Me.columnqCshCPGroup.AllowDBNull = False
            Me.columnqCshCPGroup.MaxLength = 15
            Me.columnMaxTenor.AllowDBNull = False
            Me.columnSMFIslamic.AllowDBNull = False
            Me.columnLimitGrp.AllowDBNull = False
            Me.columnPrintPageFlag.AllowDBNull = False
            Me.column7DLimit.AllowDBNull = False
            Me.column31DLimit.AllowDBNull = False
            Me.columnCreditLimit.AllowDBNull = False
            Me.columnqFundType.AllowDBNull = False
            Me.columnBndInLimit.AllowDBNull = False
            Me.columnInactive.AllowDBNull = False
            Me.columnqCompanyID.AllowDBNull = False
            Me.columnqCompanyID.MaxLength = 5
            Me.columnFundSortIndex.AllowDBNull = False
            Me.columnSpecialValuation.AllowDBNull = False
            Me.columnManagementFee.AllowDBNull = False
            Me.columnManagementFee.MaxLength = 5
            Me.columnTrusteeFee.AllowDBNull = False
            Me.columnTrusteeFee.MaxLength = 5
            Me.columnForeignFlag.AllowDBNull = False
            Me.columnUTFlag.AllowDBNull = False
            Me.columnFG1.AllowDBNull = False
            Me.columnFG1.MaxLength = 20
            Me.columnFG2.AllowDBNull = False
            Me.columnFG2.MaxLength = 20
            Me.columnContactPerson.AllowDBNull = False
            Me.columnContactPerson.MaxLength = 100
            Me.columnAddress.AllowDBNull = False
            Me.columnAddress.MaxLength = 150
            Me.columnqCity.AllowDBNull = False
            Me.columnqCity.MaxLength = 5
            Me.columnPostCode.AllowDBNull = False
            Me.columnPostCode.MaxLength = 16
            Me.columnqState.AllowDBNull = False
            Me.columnqState.MaxLength = 5
            Me.columnqCountry.AllowDBNull = False
            Me.columnqCountry.MaxLength = 2
            Me.columnEmail.AllowDBNull = False
            Me.columnEmail.MaxLength = 128
            Me.columnWebsite.AllowDBNull = False
            Me.columnWebsite.MaxLength = 128
            Me.columnTel.AllowDBNull = False
            Me.columnTel.MaxLength = 150
            Me.columnFax.AllowDBNull = False
            Me.columnFax.MaxLength = 150
            Me.columnIC.AllowDBNull = False
            Me.columnIC.MaxLength = 15
            Me.columnKWSPCode.AllowDBNull = False
            Me.columnKWSPCode.MaxLength = 50
            Me.columnqIndexBenchmark.AllowDBNull = False
            Me.columnqIndexBenchmark.MaxLength = 20
            Me.columnqIndexBenchmarkPlus.AllowDBNull = False
            Me.columnStampDutyFlag.AllowDBNull = False
            Me.columnIslamic.AllowDBNull = False
            Me.columnValuationMethod.AllowDBNull = False
            Me.columnFWDValuMethod.AllowDBNull = False
            Me.columnFundCycle.AllowDBNull = False
            Me.columnqModalCode.AllowDBNull = False
            Me.columnqModalCode.MaxLength = 20
            Me.columnBondProcess.AllowDBNull = False
            Me.columnEQTProcess.AllowDBNull = False
            Me.columnExtBnkAcc.AllowDBNull = False
            Me.columnExtBnkAcc.MaxLength = 30
            Me.columnPayMgtFeeFlag.AllowDBNull = False
            Me.columnPayOthFeeFlag.AllowDBNull = False
            Me.columnHiddenName1.AllowDBNull = False
            Me.columnHiddenName1.MaxLength = 50
            Me.columnHiddenName2.AllowDBNull = False
            Me.columnHiddenName2.MaxLength = 50
            Me.columnHiddenAdd1.AllowDBNull = False
            Me.columnHiddenAdd1.MaxLength = 150
            Me.columnHiddenAdd2.AllowDBNull = False
            Me.columnHiddenAdd2.MaxLength = 150
            Me.columnHiddenAdd3.AllowDBNull = False
            Me.columnHiddenAdd3.MaxLength = 150
            Me.columnUPCapSettLeg.AllowDBNull = False
            Me.columnKeyInDate.AllowDBNull = False
            Me.columnKeyInBy.AllowDBNull = False
            Me.columnKeyInBy.MaxLength = 20
            Me.columnExpFlag.AllowDBNull = False
            Me.columnGSTExpFlag.AllowDBNull = False
            Me.columnMonitorFlag.AllowDBNull = False
            Me.columnRollEOYFlag.AllowDBNull = False
            Me.columnSkipLimitCheck.AllowDBNull = False
            Me.columnFundCountryID.AllowDBNull = False
            Me.columnFundCountryID.MaxLength = 2
            Me.columnMaxPriceRise.AllowDBNull = False
            Me.columnMaxPriceFall.AllowDBNull = False
            Me.columnEndInitOffPeriod.AllowDBNull = False
            Me.columnInitOffPrice.AllowDBNull = False
            Me.columnqStrategyCode.AllowDBNull = False
            Me.columnqStrategyCode.MaxLength = 50
            Me.columnSkipAmortAccre.AllowDBNull = False
            Me.columnIncPurificationFlag.AllowDBNull = False
            Me.columnUPMultiClassType.AllowDBNull = False
            Me.columnRiskFactor.AllowDBNull = False
            Me.columnShadowFlag.AllowDBNull = False
            Me.columnMirrorMstFund.AllowDBNull = False
            Me.columnMirrorMstFund.MaxLength = 15
            Me.columnExchangeGnLFlag.AllowDBNull = False
            Me.columnqInvType.AllowDBNull = False
            Me.columnqInvType.MaxLength = 10
            Me.columnqBndInvType.AllowDBNull = False
            Me.columnqBndInvType.MaxLength = 10
            Me.columnqEqtInvType.AllowDBNull = False
            Me.columnqEqtInvType.MaxLength = 10
            Me.columnEOYRolloverGraceMth.AllowDBNull = False
            Me.columnCshAccruedValuation.AllowDBNull = False
            Me.columnPricingCurrency.AllowDBNull = False
            Me.columnPricingCurrency.MaxLength = 3
            Me.columnAmortMethod.AllowDBNull = False
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewaaAAAFundSdfRow() As aaAAAFundSdfRow
            Return CType(Me.NewRow,aaAAAFundSdfRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New aaAAAFundSdfRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(aaAAAFundSdfRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent aaAAAFundSdfRowChanged(Me, New aaAAAFundSdfRowChangeEvent(CType(e.Row,aaAAAFundSdfRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent aaAAAFundSdfRowChanging(Me, New aaAAAFundSdfRowChangeEvent(CType(e.Row,aaAAAFundSdfRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent aaAAAFundSdfRowDeleted(Me, New aaAAAFundSdfRowChangeEvent(CType(e.Row,aaAAAFundSdfRow), e.Action))
        End Sub
        
    End Class
    
End Class
End Namespace
