Imports System.IO
Imports System.Xml.Schema

Namespace RS_RadarReport
Partial Class DsProGenFo
    Inherits Global.System.Data.DataSet

    Partial Public Class FoAAAInstructionTrnDataTable
        Inherits TypedTableBase(Of FoAAAInstructionTrnRow)

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Event FoAAAInstructionTrnRowChanging As FoAAAInstructionTrnRowChangeEventHandler

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Event FoAAAInstructionTrnRowDeleting As FoAAAInstructionTrnRowChangeEventHandler

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Event FoAAAInstructionTrnRowChanged As FoAAAInstructionTrnRowChangeEventHandler

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Event FoAAAInstructionTrnRowDeleted As FoAAAInstructionTrnRowChangeEventHandler

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Overloads Sub AddFoAAAInstructionTrnRow(ByVal row As FoAAAInstructionTrnRow)
            ' The row must come from this table, for example from NewFoAAAInstructionTrnRow, and
            ' must not already be in a table. Constraint checks run here.
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The Date parameters cannot be Nothing in the database sense. Passing Nothing for
        ''' Cancelled_TimeStamp or Executed_TimeStamp stores 1/1/0001, not DBNull. A row that was
        ''' never cancelled or executed must be built with NewFoAAAInstructionTrnRow if those
        ''' columns should stay null.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Overloads Function AddFoAAAInstructionTrnRow(ByVal qInstructionID As String,
                                                            ByVal qRepresentativeID As String,
                                                            ByVal TradeDate As Date,
                                                            ByVal SettleDate As Date,
                                                            ByVal qTrnCode As String,
                                                            ByVal qFundCode As String,
                                                            ByVal qStockCode As String,
                                                            ByVal qProductType As String,
                                                            ByVal qCPCode As String,
                                                            ByVal Unit As Decimal,
                                                            ByVal Price As Double,
                                                            ByVal DCI_CurrencyPair As String,
                                                            ByVal DCI_BaseCurrency As String,
                                                            ByVal DCI_AltCurrency As String,
                                                            ByVal DCI_Tenor As Double,
                                                            ByVal DCI_SpotRate As Double,
                                                            ByVal DCI_StrikeRate As Double,
                                                            ByVal DCI_Yield As Double,
                                                            ByVal FX_BuyCur As String,
                                                            ByVal FX_SellCur As String,
                                                            ByVal FX_BuyRetailAmt As Decimal,
                                                            ByVal FX_SellRetailAmt As Decimal,
                                                            ByVal FX_ExchgRateRetail As Double,
                                                            ByVal FX_SettCurrency As String,
                                                            ByVal FX_CurrencyPair As String,
                                                            ByVal DIS_FundManager As String,
                                                            ByVal DIS_Market As String,
                                                            ByVal DIS_PriceLimit As Double,
                                                            ByVal PlacedVia As String,
                                                            ByVal Status As String,
                                                            ByVal Remark As String,
                                                            ByVal Email_Status As String,
                                                            ByVal Created_TimeStamp As Date,
                                                            ByVal Created_User As String,
                                                            ByVal Cancelled_TimeStamp As Date,
                                                            ByVal Cancelled_User As String,
                                                            ByVal Executed_TimeStamp As Date,
                                                            ByVal Executed_User As String) As FoAAAInstructionTrnRow
            Dim rowFoAAAInstructionTrnRow As FoAAAInstructionTrnRow = CType(Me.NewRow, FoAAAInstructionTrnRow)
            ' ItemArray assigns by position, so this list must follow the column order built in
            ' InitClass. If a column is inserted or moved there, values land in the wrong columns
            ' or fail type conversion.
            Dim columnValuesArray() As Object = New Object() {qInstructionID, qRepresentativeID, TradeDate, SettleDate, qTrnCode, qFundCode, qStockCode, qProductType, qCPCode, Unit, Price, DCI_CurrencyPair, DCI_BaseCurrency, DCI_AltCurrency, DCI_Tenor, DCI_SpotRate, DCI_StrikeRate, DCI_Yield, FX_BuyCur, FX_SellCur, FX_BuyRetailAmt, FX_SellRetailAmt, FX_ExchgRateRetail, FX_SettCurrency, FX_CurrencyPair, DIS_FundManager, DIS_Market, DIS_PriceLimit, PlacedVia, Status, Remark, Email_Status, Created_TimeStamp, Created_User, Cancelled_TimeStamp, Cancelled_User, Executed_TimeStamp, Executed_User}
            ' Values are filled in before the row is attached, so the unique and not-null checks
            ' run once on Rows.Add against the complete row.
            rowFoAAAInstructionTrnRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFoAAAInstructionTrnRow)
            Return rowFoAAAInstructionTrnRow
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Function FindByqInstructionID(ByVal qInstructionID As String) As FoAAAInstructionTrnRow
            ' This returns Nothing when no row has the given ID. The match follows the table's
            ' CaseSensitive setting.
            Return CType(Me.Rows.Find(New Object() {qInstructionID}), FoAAAInstructionTrnRow)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Overrides Function Clone() As DataTable
            ' MyBase.Clone builds the copy through CreateInstance and copies the columns. InitVars
            ' then points the typed column fields at the clone's own columns instead of leaving
            ' them unset.
            Dim cln As FoAAAInstructionTrnDataTable = CType(MyBase.Clone, FoAAAInstructionTrnDataTable)
            cln.InitVars()
            Return cln
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Protected Overrides Function CreateInstance() As DataTable
            ' The base class calls this when it needs a new empty table, so copies and clones stay
            ' of this typed class.
            Return New FoAAAInstructionTrnDataTable()
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Friend Sub InitVars()
            ' Columns are looked up by name. A column renamed in InitClass but not here leaves its
            ' field as Nothing.
            Me.columnqInstructionID = MyBase.Columns("qInstructionID")
            Me.columnqRepresentativeID = MyBase.Columns("qRepresentativeID")
            Me.columnTradeDate = MyBase.Columns("TradeDate")
            Me.columnSettleDate = MyBase.Columns("SettleDate")
            Me.columnqTrnCode = MyBase.Columns("qTrnCode")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnqProductType = MyBase.Columns("qProductType")
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnUnit = MyBase.Columns("Unit")
            Me.columnPrice = MyBase.Columns("Price")
            Me.columnDCI_CurrencyPair = MyBase.Columns("DCI_CurrencyPair")
            Me.columnDCI_BaseCurrency = MyBase.Columns("DCI_BaseCurrency")
            Me.columnDCI_AltCurrency = MyBase.Columns("DCI_AltCurrency")
            Me.columnDCI_Tenor = MyBase.Columns("DCI_Tenor")
            Me.columnDCI_SpotRate = MyBase.Columns("DCI_SpotRate")
            Me.columnDCI_StrikeRate = MyBase.Columns("DCI_StrikeRate")
            Me.columnDCI_Yield = MyBase.Columns("DCI_Yield")
            Me.columnFX_BuyCur = MyBase.Columns("FX_BuyCur")
            Me.columnFX_SellCur = MyBase.Columns("FX_SellCur")
            Me.columnFX_BuyRetailAmt = MyBase.Columns("FX_BuyRetailAmt")
            Me.columnFX_SellRetailAmt = MyBase.Columns("FX_SellRetailAmt")
            Me.columnFX_ExchgRateRetail = MyBase.Columns("FX_ExchgRateRetail")
            Me.columnFX_SettCurrency = MyBase.Columns("FX_SettCurrency")
            Me.columnFX_CurrencyPair = MyBase.Columns("FX_CurrencyPair")
            Me.columnDIS_FundManager = MyBase.Columns("DIS_FundManager")
            Me.columnDIS_Market = MyBase.Columns("DIS_Market")
            Me.columnDIS_PriceLimit = MyBase.Columns("DIS_PriceLimit")
            Me.columnPlacedVia = MyBase.Columns("PlacedVia")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnRemark = MyBase.Columns("Remark")
            Me.columnEmail_Status = MyBase.Columns("Email_Status")
            Me.columnCreated_TimeStamp = MyBase.Columns("Created_TimeStamp")
            Me.columnCreated_User = MyBase.Columns("Created_User")
            Me.columnCancelled_TimeStamp = MyBase.Columns("Cancelled_TimeStamp")
            Me.columnCancelled_User = MyBase.Columns("Cancelled_User")
            Me.columnExecuted_TimeStamp = MyBase.Columns("Executed_TimeStamp")
            Me.columnExecuted_User = MyBase.Columns("Executed_User")
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Private Sub InitClass()
            ' The order of the Columns.Add calls fixes each column's index. The positional value
            ' array in AddFoAAAInstructionTrnRow relies on this order.
            Me.columnqInstructionID = New DataColumn("qInstructionID", GetType(String), Nothing,
                                                     System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqInstructionID)
            Me.columnqRepresentativeID = New DataColumn("qRepresentativeID", GetType(String), Nothing,
                                                        System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqRepresentativeID)
            Me.columnTradeDate = New DataColumn("TradeDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeDate)
            Me.columnSettleDate = New DataColumn("SettleDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleDate)
            Me.columnqTrnCode = New DataColumn("qTrnCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTrnCode)
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnqProductType = New DataColumn("qProductType", GetType(String), Nothing,
                                                   System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqProductType)
            Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            ' Unit and the FX retail amounts use Decimal, so they hold exact amounts. Price and
            ' the rate columns use Double.
            Me.columnUnit = New DataColumn("Unit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnit)
            Me.columnPrice = New DataColumn("Price", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice)
            Me.columnDCI_CurrencyPair = New DataColumn("DCI_CurrencyPair", GetType(String), Nothing,
                                                       System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDCI_CurrencyPair)
            Me.columnDCI_BaseCurrency = New DataColumn("DCI_BaseCurrency", GetType(String), Nothing,
                                                       System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDCI_BaseCurrency)
            Me.columnDCI_AltCurrency = New DataColumn("DCI_AltCurrency", GetType(String), Nothing,
                                                      System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDCI_AltCurrency)
            Me.columnDCI_Tenor = New DataColumn("DCI_Tenor", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDCI_Tenor)
            Me.columnDCI_SpotRate = New DataColumn("DCI_SpotRate", GetType(Double), Nothing,
                                                   System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDCI_SpotRate)
            Me.columnDCI_StrikeRate = New DataColumn("DCI_StrikeRate", GetType(Double), Nothing,
                                                     System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDCI_StrikeRate)
            Me.columnDCI_Yield = New DataColumn("DCI_Yield", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDCI_Yield)
            Me.columnFX_BuyCur = New DataColumn("FX_BuyCur", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFX_BuyCur)
            Me.columnFX_SellCur = New DataColumn("FX_SellCur", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFX_SellCur)
            Me.columnFX_BuyRetailAmt = New DataColumn("FX_BuyRetailAmt", GetType(Decimal), Nothing,
                                                      System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFX_BuyRetailAmt)
            Me.columnFX_SellRetailAmt = New DataColumn("FX_SellRetailAmt", GetType(Decimal), Nothing,
                                                       System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFX_SellRetailAmt)
            Me.columnFX_ExchgRateRetail = New DataColumn("FX_ExchgRateRetail", GetType(Double), Nothing,
                                                         System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFX_ExchgRateRetail)
            Me.columnFX_SettCurrency = New DataColumn("FX_SettCurrency", GetType(String), Nothing,
                                                      System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFX_SettCurrency)
            Me.columnFX_CurrencyPair = New DataColumn("FX_CurrencyPair", GetType(String), Nothing,
                                                      System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFX_CurrencyPair)
            Me.columnDIS_FundManager = New DataColumn("DIS_FundManager", GetType(String), Nothing,
                                                      System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIS_FundManager)
            Me.columnDIS_Market = New DataColumn("DIS_Market", GetType(String), Nothing,
                                                 System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIS_Market)
            Me.columnDIS_PriceLimit = New DataColumn("DIS_PriceLimit", GetType(Double), Nothing,
                                                     System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIS_PriceLimit)
            Me.columnPlacedVia = New DataColumn("PlacedVia", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlacedVia)
            Me.columnStatus = New DataColumn("Status", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnRemark = New DataColumn("Remark", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemark)
            Me.columnEmail_Status = New DataColumn("Email_Status", GetType(String), Nothing,
                                                   System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail_Status)
            Me.columnCreated_TimeStamp = New DataColumn("Created_TimeStamp", GetType(Date), Nothing,
                                                        System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreated_TimeStamp)
            Me.columnCreated_User = New DataColumn("Created_User", GetType(String), Nothing,
                                                   System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreated_User)
            Me.columnCancelled_TimeStamp = New DataColumn("Cancelled_TimeStamp", GetType(Date), Nothing,
                                                          System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCancelled_TimeStamp)
            Me.columnCancelled_User = New DataColumn("Cancelled_User", GetType(String), Nothing,
                                                     System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCancelled_User)
            Me.columnExecuted_TimeStamp = New DataColumn("Executed_TimeStamp", GetType(Date), Nothing,
                                                         System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExecuted_TimeStamp)
            Me.columnExecuted_User = New DataColumn("Executed_User", GetType(String), Nothing,
                                                    System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExecuted_User)
            ' The True argument makes qInstructionID the primary key, not just a unique column.
            ' FindByqInstructionID depends on this, because Rows.Find throws
            ' MissingPrimaryKeyException on a table without a key. Adding a second row with an ID
            ' already present throws ConstraintException.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqInstructionID}, True))
            ' A row whose qInstructionID is null is rejected with NoNullAllowedException when it
            ' is added or when the value is set.
            Me.columnqInstructionID.AllowDBNull = False
            Me.columnqInstructionID.Unique = True
            ' Setting a string longer than MaxLength throws ArgumentException at assignment time,
            ' not at Rows.Add. With 19, a 20-character instruction ID is refused.
            Me.columnqInstructionID.MaxLength = 19
            Me.columnqRepresentativeID.AllowDBNull = False
            Me.columnqRepresentativeID.MaxLength = 25
            Me.columnqTrnCode.MaxLength = 4
            Me.columnqFundCode.MaxLength = 15
            Me.columnqStockCode.MaxLength = 50
            ' qProductType is required and limited to 3 characters. Together with
            ' qRepresentativeID it is one of the few business columns a row cannot omit.
            Me.columnqProductType.AllowDBNull = False
            Me.columnqProductType.MaxLength = 3
            Me.columnqCPCode.MaxLength = 20
            ' A currency pair is limited to 7 characters, which fits two 3-letter codes and one
            ' separator, such as EUR/USD.
            Me.columnDCI_CurrencyPair.MaxLength = 7
            Me.columnDCI_BaseCurrency.MaxLength = 3
            Me.columnDCI_AltCurrency.MaxLength = 3
            Me.columnFX_BuyCur.MaxLength = 3
            Me.columnFX_SellCur.MaxLength = 3
            Me.columnFX_SettCurrency.MaxLength = 3
            Me.columnFX_CurrencyPair.MaxLength = 7
            Me.columnDIS_FundManager.MaxLength = 50
            Me.columnDIS_Market.MaxLength = 50
            Me.columnPlacedVia.MaxLength = 50
            Me.columnStatus.MaxLength = 50
            Me.columnRemark.MaxLength = 150
            Me.columnEmail_Status.MaxLength = 150
            ' Creation is the only audit step that must be present. The Cancelled and Executed
            ' columns accept DBNull for instructions that never reached those states.
            Me.columnCreated_TimeStamp.AllowDBNull = False
            Me.columnCreated_User.AllowDBNull = False
            Me.columnCreated_User.MaxLength = 50
            Me.columnCancelled_User.MaxLength = 50
            Me.columnExecuted_User.MaxLength = 50
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Function NewFoAAAInstructionTrnRow() As FoAAAInstructionTrnRow
            ' The row is detached until it is passed to AddFoAAAInstructionTrnRow. Required
            ' columns can be filled in before it is added.
            Return CType(Me.NewRow, FoAAAInstructionTrnRow)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' This makes NewRow produce the typed row, which the CType calls in the Add and New
            ' methods depend on.
            Return New FoAAAInstructionTrnRow(builder)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Protected Overrides Function GetRowType() As System.Type
            ' The base class uses this type when it creates arrays of rows, for example in Select
            ' results.
            Return GetType(FoAAAInstructionTrnRow)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' Handlers of the base RowChanged event run before handlers of the typed event.
            MyBase.OnRowChanged(e)
            RaiseEvent FoAAAInstructionTrnRowChanged(Me, New FoAAAInstructionTrnRowChangeEvent(CType(e.Row,
                                                                                                      FoAAAInstructionTrnRow),
                                                                                                e.Action))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Changing events fire before the change is committed. An exception thrown by a
            ' handler comes out of the call that made the change.
            MyBase.OnRowChanging(e)
            RaiseEvent FoAAAInstructionTrnRowChanging(Me, New FoAAAInstructionTrnRowChangeEvent(CType(e.Row,
                                                                                                       FoAAAInstructionTrnRow),
                                                                                                 e.Action))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent FoAAAInstructionTrnRowDeleted(Me, New FoAAAInstructionTrnRowChangeEvent(CType(e.Row,
                                                                                                     FoAAAInstructionTrnRow),
                                                                                               e.Action))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' The row is still readable here. After OnRowDeleted its values can only be read
            ' through the Original version.
            MyBase.OnRowDeleting(e)
            RaiseEvent FoAAAInstructionTrnRowDeleting(Me, New FoAAAInstructionTrnRowChangeEvent(CType(e.Row,
                                                                                                      FoAAAInstructionTrnRow),
                                                                                                e.Action))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Sub RemoveFoAAAInstructionTrnRow(ByVal row As FoAAAInstructionTrnRow)
            ' Rows.Remove drops the row at once instead of marking it Deleted. No record of the
            ' removal is left to send on as a change.
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' This gives the XML schema type used when the table is serialized, for example across
        ''' WCF. The content is described loosely: any number of XSD elements, then exactly one
        ''' diffgram element. The row layout itself travels in the DataSet schema that is added to
        ''' xs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            ' This instance is only used to read the DataSet namespace and its serializable
            ' schema.
            Dim ds As DsProGenFo = New DsProGenFo()
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maxOccurs. MinOccurs 0
            ' makes the inline schema optional.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MaxOccurs is left at its default of 1, so exactly one diffgram element is expected.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed namespace ties the serialized table to this DataSet's namespace, so a
            ' reader can match it to the right typed DataSet.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "FoAAAInstructionTrnDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' A schema for this target namespace may already be in the set from another typed
            ' table of the same DataSet. A byte-identical copy is not added a second time. If no
            ' copy matches, the schema is still added below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As MemoryStream = New MemoryStream()
                Dim s2 As MemoryStream = New MemoryStream()

                Try
                    Dim schema As XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    While schemas.MoveNext
                        schema = CType(schemas.Current, XmlSchema)
                        ' The stream is truncated before each candidate so that bytes from a
                        ' longer earlier schema cannot be left behind.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different length are never treated as the same, so the byte
                        ' loop only runs on equal lengths.
                        If s1.Length = s2.Length Then
                            s1.Position = 0
                            s2.Position = 0

                            ' Reading stops at the first pair of bytes that differ, or when s1 is
                            ' exhausted.
                            While s1.Position <> s1.Length AndAlso s1.ReadByte = s2.ReadByte
                            End While

                            If s1.Position = s1.Length Then
                                Return type
                            End If
                        End If
                    End While
                Finally
                    ' Finally also runs on the early Return, so both streams are closed on every
                    ' path.
                    If Not s1 Is Nothing Then
                        s1.Close()
                    End If
                    If Not s2 Is Nothing Then
                        s2.Close()
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
End Class
End Namespace
