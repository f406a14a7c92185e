Namespace RS_Setting
Partial Public Class dsSDFTran
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaAAAFundSdfDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaAAAFundSdfRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddaaAAAFundSdfRow(ByVal row As aaAAAFundSdfRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddaaAAAFundSdfRow( _
                    ByVal qFundCode As String,  _
                    ByVal FundPrefix As String,  _
                    ByVal FundPrefixMap As String,  _
                    ByVal FundName As String,  _
                    ByVal FundDesc As String,  _
                    ByVal BNDSource As Short,  _
                    ByVal EQTSource As Short,  _
                    ByVal DEVSource As Short,  _
                    ByVal FXSource As Short,  _
                    ByVal FundCurrency As String,  _
                    ByVal PaymentEntityLoc As String,  _
                    ByVal PaymentEntityFor As String,  _
                    ByVal ForeignLiquidityCurr As String,  _
                    ByVal qManagerCode As String,  _
                    ByVal qCPCode As String,  _
                    ByVal ADI As String,  _
                    ByVal ADINo As String,  _
                    ByVal EqtMonitorFlag As Short,  _
                    ByVal BndMonitorFlag As Short,  _
                    ByVal FundPaidUpCapital As Double,  _
                    ByVal MgsFlag As Short,  _
                    ByVal qCDSAcc As String,  _
                    ByVal FinanceYrStart As Date,  _
                    ByVal FinanceYrEnd As Date,  _
                    ByVal NomFinanceYrEnd As Date,  _
                    ByVal InactiveDate As Date,  _
                    ByVal PlaceFlag As Short,  _
                    ByVal qCshCPGroup As String,  _
                    ByVal MaxTenor As Integer,  _
                    ByVal SMFIslamic As Short,  _
                    ByVal LimitGrp As Short,  _
                    ByVal PrintPageFlag As Short,  _
                    ByVal _7DLimit As Double,  _
                    ByVal _31DLimit As Double,  _
                    ByVal CreditLimit As Short,  _
                    ByVal qFundType As Short,  _
                    ByVal BndInLimit As Double,  _
                    ByVal Inactive As Short,  _
                    ByVal qCompanyID As String,  _
                    ByVal FundSortIndex As Integer,  _
                    ByVal SpecialValuation As Short,  _
                    ByVal ManagementFee As String,  _
                    ByVal TrusteeFee As String,  _
                    ByVal ForeignFlag As Short,  _
                    ByVal UTFlag As Short,  _
                    ByVal FG1 As String,  _
                    ByVal FG2 As String,  _
                    ByVal ContactPerson As String,  _
                    ByVal Address As String,  _
                    ByVal qCity As String,  _
                    ByVal PostCode As String,  _
                    ByVal qState As String,  _
                    ByVal qCountry As String,  _
                    ByVal Email As String,  _
                    ByVal Website As String,  _
                    ByVal Tel As String,  _
                    ByVal Fax As String,  _
                    ByVal IC As String,  _
                    ByVal KWSPCode As String,  _
                    ByVal qIndexBenchmark As String,  _
                    ByVal qIndexBenchmarkPlus As Double,  _
                    ByVal StampDutyFlag As Integer,  _
                    ByVal Islamic As Integer,  _
                    ByVal ValuationMethod As Integer,  _
                    ByVal FWDValuMethod As Short,  _
                    ByVal FundCycle As Integer,  _
                    ByVal qModalCode As String,  _
                    ByVal BondProcess As Integer,  _
                    ByVal EQTProcess As Integer,  _
                    ByVal ExtBnkAcc As String,  _
                    ByVal PayMgtFeeFlag As Integer,  _
                    ByVal PayOthFeeFlag As Integer,  _
                    ByVal HiddenName1 As String,  _
                    ByVal HiddenName2 As String,  _
                    ByVal HiddenAdd1 As String,  _
                    ByVal HiddenAdd2 As String,  _
                    ByVal HiddenAdd3 As String,  _
                    ByVal UPCapSettLeg As Integer,  _
                    ByVal KeyInDate As Date,  _
                    ByVal KeyInBy As String,  _
                    ByVal ExpFlag As Boolean,  _
                    ByVal GSTExpFlag As Boolean,  _
                    ByVal MonitorFlag As Short,  _
                    ByVal RollEOYFlag As Short,  _
                    ByVal SkipLimitCheck As Boolean,  _
                    ByVal FundCountryID As String,  _
                    ByVal MaxPriceRise As Double,  _
                    ByVal MaxPriceFall As Double,  _
                    ByVal EndInitOffPeriod As Date,  _
                    ByVal InitOffPrice As Decimal,  _
                    ByVal qStrategyCode As String,  _
                    ByVal SkipAmortAccre As Integer,  _
                    ByVal IncPurificationFlag As Boolean,  _
                    ByVal UPMultiClassType As Short,  _
                    ByVal RiskFactor As Double,  _
                    ByVal ShadowFlag As Short,  _
                    ByVal MirrorMstFund As String,  _
                    ByVal ExchangeGnLFlag As Short,  _
                    ByVal qInvType As String,  _
                    ByVal qBndInvType As String,  _
                    ByVal qEqtInvType As String,  _
                    ByVal EOYRolloverGraceMth As Short,  _
                    ByVal CshAccruedValuation As Integer,  _
                    ByVal PricingCurrency As String,  _
                    ByVal AmortMethod As Short) As aaAAAFundSdfRow
            Dim rowaaAAAFundSdfRow As aaAAAFundSdfRow = CType(Me.NewRow,aaAAAFundSdfRow)
            Dim columnValuesArray() As Object = New Object() {qFundCode, FundPrefix, FundPrefixMap, FundName, FundDesc, BNDSource, EQTSource, DEVSource, FXSource, FundCurrency, PaymentEntityLoc, PaymentEntityFor, ForeignLiquidityCurr, qManagerCode, qCPCode, ADI, ADINo, EqtMonitorFlag, BndMonitorFlag, FundPaidUpCapital, MgsFlag, qCDSAcc, FinanceYrStart, FinanceYrEnd, NomFinanceYrEnd, InactiveDate, PlaceFlag, qCshCPGroup, MaxTenor, SMFIslamic, LimitGrp, PrintPageFlag, _7DLimit, _31DLimit, CreditLimit, qFundType, BndInLimit, Inactive, qCompanyID, FundSortIndex, SpecialValuation, ManagementFee, TrusteeFee, ForeignFlag, UTFlag, FG1, FG2, ContactPerson, Address, qCity, PostCode, qState, qCountry, Email, Website, Tel, Fax, IC, KWSPCode, qIndexBenchmark, qIndexBenchmarkPlus, StampDutyFlag, Islamic, ValuationMethod, FWDValuMethod, FundCycle, qModalCode, BondProcess, EQTProcess, ExtBnkAcc, PayMgtFeeFlag, PayOthFeeFlag, HiddenName1, HiddenName2, HiddenAdd1, HiddenAdd2, HiddenAdd3, UPCapSettLeg, KeyInDate, KeyInBy, ExpFlag, GSTExpFlag, MonitorFlag, RollEOYFlag, SkipLimitCheck, FundCountryID, MaxPriceRise, MaxPriceFall, EndInitOffPeriod, InitOffPrice, qStrategyCode, SkipAmortAccre, IncPurificationFlag, UPMultiClassType, RiskFactor, ShadowFlag, MirrorMstFund, ExchangeGnLFlag, qInvType, qBndInvType, qEqtInvType, EOYRolloverGraceMth, CshAccruedValuation, PricingCurrency, AmortMethod}
            rowaaAAAFundSdfRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowaaAAAFundSdfRow)
            Return rowaaAAAFundSdfRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByqFundCode(ByVal qFundCode As String) As aaAAAFundSdfRow
            Return CType(Me.Rows.Find(New Object() {qFundCode}),aaAAAFundSdfRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As aaAAAFundSdfDataTable = CType(MyBase.Clone,aaAAAFundSdfDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New aaAAAFundSdfDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnFundPrefix = MyBase.Columns("FundPrefix")
            Me.columnFundPrefixMap = MyBase.Columns("FundPrefixMap")
            Me.columnFundName = MyBase.Columns("FundName")
            Me.columnFundDesc = MyBase.Columns("FundDesc")
            Me.columnBNDSource = MyBase.Columns("BNDSource")
            Me.columnEQTSource = MyBase.Columns("EQTSource")
            Me.columnDEVSource = MyBase.Columns("DEVSource")
            Me.columnFXSource = MyBase.Columns("FXSource")
            Me.columnFundCurrency = MyBase.Columns("FundCurrency")
            Me.columnPaymentEntityLoc = MyBase.Columns("PaymentEntityLoc")
            Me.columnPaymentEntityFor = MyBase.Columns("PaymentEntityFor")
            Me.columnForeignLiquidityCurr = MyBase.Columns("ForeignLiquidityCurr")
            Me.columnqManagerCode = MyBase.Columns("qManagerCode")
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnADI = MyBase.Columns("ADI")
            Me.columnADINo = MyBase.Columns("ADINo")
            Me.columnEqtMonitorFlag = MyBase.Columns("EqtMonitorFlag")
            Me.columnBndMonitorFlag = MyBase.Columns("BndMonitorFlag")
            Me.columnFundPaidUpCapital = MyBase.Columns("FundPaidUpCapital")
            Me.columnMgsFlag = MyBase.Columns("MgsFlag")
            Me.columnqCDSAcc = MyBase.Columns("qCDSAcc")
            Me.columnFinanceYrStart = MyBase.Columns("FinanceYrStart")
            Me.columnFinanceYrEnd = MyBase.Columns("FinanceYrEnd")
            Me.columnNomFinanceYrEnd = MyBase.Columns("NomFinanceYrEnd")
            Me.columnInactiveDate = MyBase.Columns("InactiveDate")
            Me.columnPlaceFlag = MyBase.Columns("PlaceFlag")
            Me.columnqCshCPGroup = MyBase.Columns("qCshCPGroup")
            Me.columnMaxTenor = MyBase.Columns("MaxTenor")
            Me.columnSMFIslamic = MyBase.Columns("SMFIslamic")
            Me.columnLimitGrp = MyBase.Columns("LimitGrp")
            Me.columnPrintPageFlag = MyBase.Columns("PrintPageFlag")
            Me.column7DLimit = MyBase.Columns("7DLimit")
            Me.column31DLimit = MyBase.Columns("31DLimit")
            Me.columnCreditLimit = MyBase.Columns("CreditLimit")
            Me.columnqFundType = MyBase.Columns("qFundType")
            Me.columnBndInLimit = MyBase.Columns("BndInLimit")
            Me.columnInactive = MyBase.Columns("Inactive")
            Me.columnqCompanyID = MyBase.Columns("qCompanyID")
            Me.columnFundSortIndex = MyBase.Columns("FundSortIndex")
            Me.columnSpecialValuation = MyBase.Columns("SpecialValuation")
            Me.columnManagementFee = MyBase.Columns("ManagementFee")
            Me.columnTrusteeFee = MyBase.Columns("TrusteeFee")
            Me.columnForeignFlag = MyBase.Columns("ForeignFlag")
            Me.columnUTFlag = MyBase.Columns("UTFlag")
            Me.columnFG1 = MyBase.Columns("FG1")
            Me.columnFG2 = MyBase.Columns("FG2")
            Me.columnContactPerson = MyBase.Columns("ContactPerson")
            Me.columnAddress = MyBase.Columns("Address")
            Me.columnqCity = MyBase.Columns("qCity")
            Me.columnPostCode = MyBase.Columns("PostCode")
            Me.columnqState = MyBase.Columns("qState")
            Me.columnqCountry = MyBase.Columns("qCountry")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnWebsite = MyBase.Columns("Website")
            Me.columnTel = MyBase.Columns("Tel")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnIC = MyBase.Columns("IC")
            Me.columnKWSPCode = MyBase.Columns("KWSPCode")
            Me.columnqIndexBenchmark = MyBase.Columns("qIndexBenchmark")
            Me.columnqIndexBenchmarkPlus = MyBase.Columns("qIndexBenchmarkPlus")
            Me.columnStampDutyFlag = MyBase.Columns("StampDutyFlag")
            Me.columnIslamic = MyBase.Columns("Islamic")
            Me.columnValuationMethod = MyBase.Columns("ValuationMethod")
            Me.columnFWDValuMethod = MyBase.Columns("FWDValuMethod")
            Me.columnFundCycle = MyBase.Columns("FundCycle")
            Me.columnqModalCode = MyBase.Columns("qModalCode")
            Me.columnBondProcess = MyBase.Columns("BondProcess")
            Me.columnEQTProcess = MyBase.Columns("EQTProcess")
            Me.columnExtBnkAcc = MyBase.Columns("ExtBnkAcc")
            Me.columnPayMgtFeeFlag = MyBase.Columns("PayMgtFeeFlag")
            Me.columnPayOthFeeFlag = MyBase.Columns("PayOthFeeFlag")
            Me.columnHiddenName1 = MyBase.Columns("HiddenName1")
            Me.columnHiddenName2 = MyBase.Columns("HiddenName2")
            Me.columnHiddenAdd1 = MyBase.Columns("HiddenAdd1")
            Me.columnHiddenAdd2 = MyBase.Columns("HiddenAdd2")
            Me.columnHiddenAdd3 = MyBase.Columns("HiddenAdd3")
            Me.columnUPCapSettLeg = MyBase.Columns("UPCapSettLeg")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnExpFlag = MyBase.Columns("ExpFlag")
            Me.columnGSTExpFlag = MyBase.Columns("GSTExpFlag")
            Me.columnMonitorFlag = MyBase.Columns("MonitorFlag")
            Me.columnRollEOYFlag = MyBase.Columns("RollEOYFlag")
            Me.columnSkipLimitCheck = MyBase.Columns("SkipLimitCheck")
            Me.columnFundCountryID = MyBase.Columns("FundCountryID")
            Me.columnMaxPriceRise = MyBase.Columns("MaxPriceRise")
            Me.columnMaxPriceFall = MyBase.Columns("MaxPriceFall")
            Me.columnEndInitOffPeriod = MyBase.Columns("EndInitOffPeriod")
            Me.columnInitOffPrice = MyBase.Columns("InitOffPrice")
            Me.columnqStrategyCode = MyBase.Columns("qStrategyCode")
            Me.columnSkipAmortAccre = MyBase.Columns("SkipAmortAccre")
            Me.columnIncPurificationFlag = MyBase.Columns("IncPurificationFlag")
            Me.columnUPMultiClassType = MyBase.Columns("UPMultiClassType")
            Me.columnRiskFactor = MyBase.Columns("RiskFactor")
            Me.columnShadowFlag = MyBase.Columns("ShadowFlag")
            Me.columnMirrorMstFund = MyBase.Columns("MirrorMstFund")
            Me.columnExchangeGnLFlag = MyBase.Columns("ExchangeGnLFlag")
            Me.columnqInvType = MyBase.Columns("qInvType")
            Me.columnqBndInvType = MyBase.Columns("qBndInvType")
            Me.columnqEqtInvType = MyBase.Columns("qEqtInvType")
            Me.columnEOYRolloverGraceMth = MyBase.Columns("EOYRolloverGraceMth")
            Me.columnCshAccruedValuation = MyBase.Columns("CshAccruedValuation")
            Me.columnPricingCurrency = MyBase.Columns("PricingCurrency")
            Me.columnAmortMethod = MyBase.Columns("AmortMethod")
        End Sub
        
    End Class
    
End Class
End Namespace
