Option Compare Text
Option Strict Off
Option Explicit On

Namespace RS_RadarReport
Partial Public Class dsSDFDer
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaDerSecurityPdfDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDerSecurityPdfRow)
        
        ''' <summary>
        ''' Typed table with one derivative per row, keyed by qDerLink. Each field holds the
        ''' DataColumn of the same name, assigned either by InitClass, which creates the columns, or
        ''' by InitVars, which finds them by name.
        ''' </summary>
        Private columnqDerLink As Global.System.Data.DataColumn
        
        Private columnqStockCode As Global.System.Data.DataColumn
        
        Private columnqDerType As Global.System.Data.DataColumn
        
        Private columnqCPCode As Global.System.Data.DataColumn
        
        Private columnExchange As Global.System.Data.DataColumn
        
        Private columnMaturityDate As Global.System.Data.DataColumn
        
        Private columnfPriceMultiple As Global.System.Data.DataColumn
        
        Private columniContractMultiple As Global.System.Data.DataColumn
        
        Private columnmnSpotMthDep As Global.System.Data.DataColumn
        
        Private columnmnBackMthDep As Global.System.Data.DataColumn
        
        Private columnmnSpreadDep As Global.System.Data.DataColumn
        
        Private columnmnClearingFee As Global.System.Data.DataColumn
        
        Private columniMaxContractLimit As Global.System.Data.DataColumn
        
        Private columnvaOptType_PutCall As Global.System.Data.DataColumn
        
        Private columnvaOptType_AE As Global.System.Data.DataColumn
        
        Private columnfStrikePrice As Global.System.Data.DataColumn
        
        Private columnvaLinkedAsset As Global.System.Data.DataColumn
        
        Private columnfIntRate As Global.System.Data.DataColumn
        
        Private columndtLCD As Global.System.Data.DataColumn
        
        Private columndtNCD As Global.System.Data.DataColumn
        
        Private columnqCurrencyCode As Global.System.Data.DataColumn
        
        Private columnvaFloatIndex As Global.System.Data.DataColumn
        
        Private columniFrecuency As Global.System.Data.DataColumn
        
        Private columnBasis As Global.System.Data.DataColumn
        
        Private columnqFloatCurrency As Global.System.Data.DataColumn
        
        Private columniCalcMethod As Global.System.Data.DataColumn
        
        Private columnqCurrencyPair As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' These four events pass the row already cast to aaDerSecurityPdfRow, together with its
        ''' DataRowAction. The On overrides below raise them after the base table's own events.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event aaDerSecurityPdfRowChanging As aaDerSecurityPdfRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event aaDerSecurityPdfRowChanged As aaDerSecurityPdfRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event aaDerSecurityPdfRowDeleting As aaDerSecurityPdfRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event aaDerSecurityPdfRowDeleted As aaDerSecurityPdfRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            ' Binds the typed fields by name to columns that already exist in the base collection,
            ' instead of creating them. A name not found in the collection leaves its field
            ' Nothing, and code reading that field then gets Nothing.
            Me.columnqDerLink = MyBase.Columns("qDerLink")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnqDerType = MyBase.Columns("qDerType")
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnExchange = MyBase.Columns("Exchange")
            Me.columnMaturityDate = MyBase.Columns("MaturityDate")
            Me.columnfPriceMultiple = MyBase.Columns("fPriceMultiple")
            Me.columniContractMultiple = MyBase.Columns("iContractMultiple")
            Me.columnmnSpotMthDep = MyBase.Columns("mnSpotMthDep")
            Me.columnmnBackMthDep = MyBase.Columns("mnBackMthDep")
            Me.columnmnSpreadDep = MyBase.Columns("mnSpreadDep")
            Me.columnmnClearingFee = MyBase.Columns("mnClearingFee")
            Me.columniMaxContractLimit = MyBase.Columns("iMaxContractLimit")
            Me.columnvaOptType_PutCall = MyBase.Columns("vaOptType_PutCall")
            Me.columnvaOptType_AE = MyBase.Columns("vaOptType_AE")
            Me.columnfStrikePrice = MyBase.Columns("fStrikePrice")
            Me.columnvaLinkedAsset = MyBase.Columns("vaLinkedAsset")
            Me.columnfIntRate = MyBase.Columns("fIntRate")
            Me.columndtLCD = MyBase.Columns("dtLCD")
            Me.columndtNCD = MyBase.Columns("dtNCD")
            Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
            Me.columnvaFloatIndex = MyBase.Columns("vaFloatIndex")
            Me.columniFrecuency = MyBase.Columns("iFrecuency")
            Me.columnBasis = MyBase.Columns("Basis")
            Me.columnqFloatCurrency = MyBase.Columns("qFloatCurrency")
            Me.columniCalcMethod = MyBase.Columns("iCalcMethod")
            Me.columnqCurrencyPair = MyBase.Columns("qCurrencyPair")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in this order, which is the table's column order. InitVars finds
            ' the same columns by name, so every name string here must match the one used there.
            Me.columnqDerLink = New Global.System.Data.DataColumn("qDerLink", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqDerLink)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnqDerType = New Global.System.Data.DataColumn("qDerType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqDerType)
            Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnExchange = New Global.System.Data.DataColumn("Exchange", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExchange)
            Me.columnMaturityDate = New Global.System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityDate)
            Me.columnfPriceMultiple = New Global.System.Data.DataColumn("fPriceMultiple", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfPriceMultiple)
            Me.columniContractMultiple = New Global.System.Data.DataColumn("iContractMultiple", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniContractMultiple)
            ' The mn columns are Decimal and the f columns are Double. Deposit and fee amounts
            ' keep exact decimal digits; multiples, strike and rate do not.
            Me.columnmnSpotMthDep = New Global.System.Data.DataColumn("mnSpotMthDep", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmnSpotMthDep)
            Me.columnmnBackMthDep = New Global.System.Data.DataColumn("mnBackMthDep", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmnBackMthDep)
            Me.columnmnSpreadDep = New Global.System.Data.DataColumn("mnSpreadDep", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmnSpreadDep)
            Me.columnmnClearingFee = New Global.System.Data.DataColumn("mnClearingFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmnClearingFee)
            Me.columniMaxContractLimit = New Global.System.Data.DataColumn("iMaxContractLimit", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniMaxContractLimit)
            Me.columnvaOptType_PutCall = New Global.System.Data.DataColumn("vaOptType_PutCall", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvaOptType_PutCall)
            Me.columnvaOptType_AE = New Global.System.Data.DataColumn("vaOptType_AE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvaOptType_AE)
            Me.columnfStrikePrice = New Global.System.Data.DataColumn("fStrikePrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfStrikePrice)
            Me.columnvaLinkedAsset = New Global.System.Data.DataColumn("vaLinkedAsset", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvaLinkedAsset)
            Me.columnfIntRate = New Global.System.Data.DataColumn("fIntRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfIntRate)
            Me.columndtLCD = New Global.System.Data.DataColumn("dtLCD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtLCD)
            Me.columndtNCD = New Global.System.Data.DataColumn("dtNCD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtNCD)
            Me.columnqCurrencyCode = New Global.System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCurrencyCode)
            Me.columnvaFloatIndex = New Global.System.Data.DataColumn("vaFloatIndex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvaFloatIndex)
            Me.columniFrecuency = New Global.System.Data.DataColumn("iFrecuency", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniFrecuency)
            Me.columnBasis = New Global.System.Data.DataColumn("Basis", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBasis)
            Me.columnqFloatCurrency = New Global.System.Data.DataColumn("qFloatCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFloatCurrency)
            ' iCalcMethod is a Short column, so values outside -32768 to 32767 cannot be stored,
            ' unlike in the Integer columns beside it.
            Me.columniCalcMethod = New Global.System.Data.DataColumn("iCalcMethod", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniCalcMethod)
            Me.columnqCurrencyPair = New Global.System.Data.DataColumn("qCurrencyPair", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCurrencyPair)
            ' The final True makes qDerLink the table's primary key. Adding or editing a row so
            ' that it repeats an existing qDerLink throws a ConstraintException while constraints
            ' are enforced.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqDerLink}, true))
            ' Every column here is set to reject DBNull, and none is given a default value. A new
            ' row must therefore have all 27 values assigned before it is added, including the
            ' option, rate and currency fields, whatever the derivative type. A missing value
            ' throws NoNullAllowedException.
            Me.columnqDerLink.AllowDBNull = false
            Me.columnqDerLink.Unique = true
            ' MaxLength applies to string columns. A longer value is rejected with an
            ' ArgumentException on assignment rather than truncated, so qDerLink and qStockCode
            ' take at most 50 characters.
            Me.columnqDerLink.MaxLength = 50
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            Me.columnqDerType.AllowDBNull = false
            Me.columnqDerType.MaxLength = 3
            Me.columnqCPCode.AllowDBNull = false
            Me.columnqCPCode.MaxLength = 20
            Me.columnExchange.AllowDBNull = false
            Me.columnExchange.MaxLength = 25
            Me.columnMaturityDate.AllowDBNull = false
            Me.columnfPriceMultiple.AllowDBNull = false
            Me.columniContractMultiple.AllowDBNull = false
            Me.columnmnSpotMthDep.AllowDBNull = false
            Me.columnmnBackMthDep.AllowDBNull = false
            Me.columnmnSpreadDep.AllowDBNull = false
            Me.columnmnClearingFee.AllowDBNull = false
            Me.columniMaxContractLimit.AllowDBNull = false
            Me.columnvaOptType_PutCall.AllowDBNull = false
            Me.columnvaOptType_PutCall.MaxLength = 3
            Me.columnvaOptType_AE.AllowDBNull = false
            ' vaOptType_AE holds a single character. vaOptType_PutCall above allows 3.
            Me.columnvaOptType_AE.MaxLength = 1
            Me.columnfStrikePrice.AllowDBNull = false
            Me.columnvaLinkedAsset.AllowDBNull = false
            Me.columnvaLinkedAsset.MaxLength = 20
            Me.columnfIntRate.AllowDBNull = false
            Me.columndtLCD.AllowDBNull = false
            Me.columndtNCD.AllowDBNull = false
            Me.columnqCurrencyCode.AllowDBNull = false
            Me.columnqCurrencyCode.MaxLength = 3
            Me.columnvaFloatIndex.AllowDBNull = false
            Me.columnvaFloatIndex.MaxLength = 10
            Me.columniFrecuency.AllowDBNull = false
            Me.columnBasis.AllowDBNull = false
            Me.columnqFloatCurrency.AllowDBNull = false
            Me.columnqFloatCurrency.MaxLength = 3
            Me.columniCalcMethod.AllowDBNull = false
            Me.columnqCurrencyPair.AllowDBNull = false
            ' qCurrencyPair allows 7 characters, while qCurrencyCode and qFloatCurrency allow 3.
            Me.columnqCurrencyPair.MaxLength = 7
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewaaDerSecurityPdfRow() As aaDerSecurityPdfRow
            ' The row comes back detached. It is not in Rows, and no constraint is checked against
            ' it, until it is passed to Rows.Add. The cast holds because NewRowFromBuilder always
            ' builds an aaDerSecurityPdfRow.
            Return CType(Me.NewRow,aaDerSecurityPdfRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row this table creates goes through here. That is what lets
            ' NewaaDerSecurityPdfRow and the event overrides cast rows to aaDerSecurityPdfRow
            ' without failing.
            Return New aaDerSecurityPdfRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Must name the same type that NewRowFromBuilder creates. The base uses it when it
            ' creates arrays of rows.
            Return GetType(aaDerSecurityPdfRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so plain RowChanged subscribers are notified before the
            ' typed event. The typed event arguments are allocated only when a subscriber exists.
            MyBase.OnRowChanged(e)
            If (Not (Me.aaDerSecurityPdfRowChangedEvent) Is Nothing) Then
                RaiseEvent aaDerSecurityPdfRowChanged(Me, New aaDerSecurityPdfRowChangeEvent(CType(e.Row,aaDerSecurityPdfRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Changing handlers run before the change is applied. An exception thrown by a
            ' subscriber propagates out of the edit.
            MyBase.OnRowChanging(e)
            If (Not (Me.aaDerSecurityPdfRowChangingEvent) Is Nothing) Then
                RaiseEvent aaDerSecurityPdfRowChanging(Me, New aaDerSecurityPdfRowChangeEvent(CType(e.Row,aaDerSecurityPdfRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaDerSecurityPdfRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaDerSecurityPdfRowDeleted(Me, New aaDerSecurityPdfRowChangeEvent(CType(e.Row,aaDerSecurityPdfRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaDerSecurityPdfRowDeletingEvent) Is Nothing) Then
                RaiseEvent aaDerSecurityPdfRowDeleting(Me, New aaDerSecurityPdfRowChangeEvent(CType(e.Row,aaDerSecurityPdfRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveaaDerSecurityPdfRow(ByVal row As aaDerSecurityPdfRow)
            ' Rows.Remove drops the row outright instead of marking it Deleted. Unlike the row's
            ' Delete, it leaves no pending deletion behind in the table.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds the type a serializer sees for this table. It is a sequence of two wildcards
            ' plus two fixed attributes that name the dataset namespace and this table's type
            ' name.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A whole new dsSDFDer is built only to read its Namespace and its serializable
            ' schema. Nothing else from it is kept.
            Dim ds As dsSDFDer = New dsSDFDer()
            ' First wildcard: zero or more elements from the XML Schema namespace, validated
            ' laxly. Decimal.MaxValue as MaxOccurs stands for unbounded.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Second wildcard: at least one element from the diffgram namespace. MaxOccurs is left
            ' at its default of 1.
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
            ' This string must equal the class name. Renaming the class without changing it leaves
            ' the schema naming a type that does not exist.
            attribute2.FixedValue = "aaDerSecurityPdfDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Before the dataset schema is added, xs is searched for a schema already registered
            ' under the same target namespace whose serialized bytes match it. On a match the type
            ' is returned without adding, so repeated calls do not add the same schema again.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' s1 is written once and then reused for every candidate schema in the
                    ' namespace.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is cleared before each candidate so that bytes left from a longer
                        ' earlier schema cannot trail into this comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of unequal length skip the byte loop entirely. Only same-length
                        ' schemas are compared, starting from position 0 in both streams.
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
                    ' Both streams are closed on every path, including the early Return from
                    ' inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs holds no schema for the target namespace, or none of the ones it
            ' holds matched.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pvaaDerSecurityPDFSelectDataTable
        Inherits Global.System.Data.TypedTableBase(Of pvaaDerSecurityPDFSelectRow)
        
        ''' <summary>
        ''' Column references for the combined view. qEqtLink, qBndLink, qCshLink and qDerLink sit
        ''' side by side, followed by general security columns, then the derivative columns of
        ''' aaDerSecurityPdfDataTable plus DerTypeDesc.
        ''' </summary>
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
        
        Private columnValMethod As Global.System.Data.DataColumn
        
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
        
        Private columnqDerType As Global.System.Data.DataColumn
        
        Private columnqCPCode As Global.System.Data.DataColumn
        
        Private columnExchange As Global.System.Data.DataColumn
        
        Private columnMaturityDate As Global.System.Data.DataColumn
        
        Private columnfPriceMultiple As Global.System.Data.DataColumn
        
        Private columniContractMultiple As Global.System.Data.DataColumn
        
        Private columnmnSpotMthDep As Global.System.Data.DataColumn
        
        Private columnmnBackMthDep As Global.System.Data.DataColumn
        
        Private columnmnSpreadDep As Global.System.Data.DataColumn
        
        Private columnmnClearingFee As Global.System.Data.DataColumn
        
        Private columniMaxContractLimit As Global.System.Data.DataColumn
        
        Private columnvaOptType_PutCall As Global.System.Data.DataColumn
        
        Private columnvaOptType_AE As Global.System.Data.DataColumn
        
        Private columnfStrikePrice As Global.System.Data.DataColumn
        
        Private columnvaLinkedAsset As Global.System.Data.DataColumn
        
        Private columnfIntRate As Global.System.Data.DataColumn
        
        Private columndtLCD As Global.System.Data.DataColumn
        
        Private columndtNCD As Global.System.Data.DataColumn
        
        Private columnqCurrencyCode As Global.System.Data.DataColumn
        
        Private columnDerTypeDesc As Global.System.Data.DataColumn
        
        Private columnvaFloatIndex As Global.System.Data.DataColumn
        
        Private columniFrecuency As Global.System.Data.DataColumn
        
        Private columnqFloatCurrency As Global.System.Data.DataColumn
        
        Private columnBasis As Global.System.Data.DataColumn
        
        Private columnqCurrencyPair As Global.System.Data.DataColumn
        
        Private columniCalcMethod As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table name is fixed here. Code that looks this table up by name must use exactly
            ' pvaaDerSecurityPDFSelect.
            Me.TableName = "pvaaDerSecurityPDFSelect"
            ' BeginInit and EndInit bracket InitClass, so constraints and expressions are applied
            ' only once all columns exist.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' Copies only table-level settings from the given table. No columns and no rows are
            ' taken from it.
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are set only when they differ from the
            ' dataset's. Setting one explicitly stops the table from following later changes to
            ' the dataset's value. table.DataSet must not be Nothing, or these comparisons throw.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their names through ToString rather than by reference.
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
            ' The base restores the columns from the serialized data, and InitVars then binds the
            ' typed fields to them. InitClass is not run, since adding the columns again would
            ' clash with the restored names.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each Column property returns the field as bound. Before InitClass or InitVars has run
        ''' for this table, it returns Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqStockCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qEqtLinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqEqtLink
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qBndLinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqBndLink
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qCshLinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCshLink
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qDerLinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqDerLink
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ISINCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISINCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qAssetClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqAssetClass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ComplianceAssetClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComplianceAssetClass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property StockNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qProductTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqProductType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ValMethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValMethod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IssuedSizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIssuedSize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qIssuerCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqIssuerCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qKLSESectorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqKLSESector
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qIntSectorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqIntSector
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qAssetAccTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqAssetAccType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property StockCurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockCurrency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qCountryIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCountryID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property InactiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInactive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property StockCycleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockCycle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property LowCostMVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLowCostMV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ListedFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnListedFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IslamicFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIslamicFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RebatableFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRebatableFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RebateFeeRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRebateFeeRate
            End Get
        End Property
        
        ''' <summary>
        ''' Same pattern as the aaDerSecurityPdf events: handlers receive the row already cast to
        ''' pvaaDerSecurityPDFSelectRow along with its action.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pvaaDerSecurityPDFSelectRowChanging As pvaaDerSecurityPDFSelectRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pvaaDerSecurityPDFSelectRowChanged As pvaaDerSecurityPDFSelectRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pvaaDerSecurityPDFSelectRowDeleting As pvaaDerSecurityPDFSelectRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pvaaDerSecurityPDFSelectRowDeleted As pvaaDerSecurityPDFSelectRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
