Option Strict Off
Option Explicit On

Namespace RS_RadarReport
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
        Public Overloads Function AddaaAAAFundSdfRow(ByVal qFundCode As String, ByVal FundPrefix As String, ByVal FundPrefixMap As String, ByVal FundName As String, ByVal FundDesc As String, ByVal BNDSource As Short, ByVal EQTSource As Short, ByVal DEVSource As Short, ByVal FXSource As Short, ByVal FundCurrency As String, ByVal PaymentEntityLoc As String, ByVal PaymentEntityFor As String, ByVal ForeignLiquidityCurr As String, ByVal qManagerCode As String, ByVal qCPCode As String, ByVal ADI As String, ByVal ADINo As String, ByVal EqtMonitorFlag As Short, ByVal BndMonitorFlag As Short, ByVal FundPaidUpCapital As Double, ByVal MgsFlag As Short, ByVal qCDSAcc As String, ByVal FinanceYrStart As Date, ByVal FinanceYrEnd As Date, ByVal NomFinanceYrEnd As Date, ByVal InactiveDate As Date, ByVal PlaceFlag As Short, ByVal qCshCPGroup As String, ByVal MaxTenor As Integer, ByVal SMFIslamic As Short, ByVal LimitGrp As Short, ByVal PrintPageFlag As Short, ByVal _7DLimit As Double, ByVal _31DLimit As Double, ByVal CreditLimit As Short, ByVal qFundType As Short, ByVal BndInLimit As Double, ByVal Inactive As Short, ByVal qCompanyID As String, ByVal FundSortIndex As Integer, ByVal SpecialValuation As Short, ByVal ManagementFee As String, ByVal TrusteeFee As String, ByVal ForeignFlag As Short, ByVal UTFlag As Short, ByVal FG1 As String, ByVal FG2 As String, ByVal ContactPerson As String, ByVal Address As String, ByVal qCity As String, ByVal PostCode As String, ByVal qState As String, ByVal qCountry As String, ByVal Email As String, ByVal Website As String, ByVal Tel As String, ByVal Fax As String, ByVal IC As String, ByVal KWSPCode As String, ByVal qIndexBenchmark As String, ByVal qIndexBenchmarkPlus As Double, ByVal StampDutyFlag As Integer, ByVal Islamic As Integer, ByVal ValuationMethod As Integer, ByVal FWDValuMethod As Short, ByVal FundCycle As Integer, ByVal qModalCode As String, ByVal BondProcess As Integer, ByVal EQTProcess As Integer, ByVal ExtBnkAcc As String, ByVal PayMgtFeeFlag As Integer, ByVal PayOthFeeFlag As Integer, ByVal HiddenName1 As String, ByVal HiddenName2 As String, ByVal HiddenAdd1 As String, ByVal HiddenAdd2 As String, ByVal HiddenAdd3 As String, ByVal UPCapSettLeg As Integer, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal ExpFlag As Boolean, ByVal GSTExpFlag As Boolean, ByVal MonitorFlag As Short, ByVal RollEOYFlag As Short, ByVal SkipLimitCheck As Boolean, ByVal FundCountryID As String, ByVal MaxPriceRise As Double, ByVal MaxPriceFall As Double, ByVal EndInitOffPeriod As Date, ByVal InitOffPrice As Decimal, ByVal qStrategyCode As String, ByVal SkipAmortAccre As Integer, ByVal IncPurificationFlag As Boolean, ByVal UPMultiClassType As Short, ByVal RiskFactor As Double, ByVal ShadowFlag As Short, ByVal MirrorMstFund As String, ByVal ExchangeGnLFlag As Short, ByVal qInvType As String, ByVal qBndInvType As String, ByVal qEqtInvType As String, ByVal EOYRolloverGraceMth As Short, ByVal CshAccruedValuation As Integer, ByVal PricingCurrency As String, ByVal AmortMethod As Short) As aaAAAFundSdfRow
            Dim rowaaAAAFundSdfRow As aaAAAFundSdfRow = CType(Me.NewRow,aaAAAFundSdfRow)
            Dim columnValuesArray() As Object = New Object() {qFundCode, FundPrefix, FundPrefixMap, FundName, FundDesc, BNDSource, EQTSource, DEVSource, FXSource, FundCurrency, PaymentEntityLoc, PaymentEntityFor, ForeignLiquidityCurr, qManagerCode, qCPCode, ADI, ADINo, EqtMonitorFlag, BndMonitorFlag, FundPaidUpCapital, MgsFlag, qCDSAcc, FinanceYrStart, FinanceYrEnd, NomFinanceYrEnd, InactiveDate, PlaceFlag, qCshCPGroup, MaxTenor, SMFIslamic, LimitGrp, PrintPageFlag, _7DLimit, _31DLimit, CreditLimit, qFundType, BndInLimit, Inactive, qCompanyID, FundSortIndex, SpecialValuation, ManagementFee, TrusteeFee, ForeignFlag, UTFlag, 
                    FG1, FG2, ContactPerson, Address, qCity, PostCode, qState, qCountry, Email, Website, Tel, Fax, IC, KWSPCode, qIndexBenchmark, qIndexBenchmarkPlus, StampDutyFlag, Islamic, ValuationMethod, FWDValuMethod, FundCycle, qModalCode, BondProcess, EQTProcess, ExtBnkAcc, PayMgtFeeFlag, PayOthFeeFlag, HiddenName1, HiddenName2, HiddenAdd1, HiddenAdd2, HiddenAdd3, UPCapSettLeg, KeyInDate, KeyInBy, ExpFlag, GSTExpFlag, MonitorFlag, RollEOYFlag, SkipLimitCheck, FundCountryID, MaxPriceRise, MaxPriceFall, EndInitOffPeriod, InitOffPrice, qStrategyCode, 
                    SkipAmortAccre, IncPurificationFlag, UPMultiClassType, RiskFactor, ShadowFlag, MirrorMstFund, ExchangeGnLFlag, qInvType, qBndInvType, qEqtInvType, EOYRolloverGraceMth, CshAccruedValuation, PricingCurrency, AmortMethod}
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
