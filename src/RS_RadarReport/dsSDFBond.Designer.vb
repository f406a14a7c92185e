Option Compare Text
Option Strict Off
Option Explicit On

Namespace RS_RadarReport
Partial Public Class dsSDFBond
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaBndSecurityPdfDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaBndSecurityPdfRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Overloads Sub InitVars()
            Me.columnqBndLink = MyBase.Columns("qBndLink")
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
            Me.columnCollateralTypeID = MyBase.Columns("CollateralTypeID")
            Me.columnFacilityCode = MyBase.Columns("FacilityCode")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqBndLink = New Global.System.Data.DataColumn("qBndLink", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqBndLink)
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
            Me.columnCollateralTypeID = New Global.System.Data.DataColumn("CollateralTypeID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCollateralTypeID)
            Me.columnFacilityCode = New Global.System.Data.DataColumn("FacilityCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFacilityCode)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqBndLink}, true))
            Me.columnqBndLink.AllowDBNull = false
            Me.columnqBndLink.Unique = true
            Me.columnqBndLink.MaxLength = 50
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
            Me.columnCollateralTypeID.AllowDBNull = false
            Me.columnCollateralTypeID.MaxLength = 50
            Me.columnFacilityCode.AllowDBNull = false
            Me.columnFacilityCode.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewaaBndSecurityPdfRow() As aaBndSecurityPdfRow
            Return CType(Me.NewRow,aaBndSecurityPdfRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New aaBndSecurityPdfRow(builder)
        End Function
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(aaBndSecurityPdfRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.aaBndSecurityPdfRowChangedEvent) Is Nothing) Then
                RaiseEvent aaBndSecurityPdfRowChanged(Me, New aaBndSecurityPdfRowChangeEvent(CType(e.Row,aaBndSecurityPdfRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.aaBndSecurityPdfRowChangingEvent) Is Nothing) Then
                RaiseEvent aaBndSecurityPdfRowChanging(Me, New aaBndSecurityPdfRowChangeEvent(CType(e.Row,aaBndSecurityPdfRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaBndSecurityPdfRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaBndSecurityPdfRowDeleted(Me, New aaBndSecurityPdfRowChangeEvent(CType(e.Row,aaBndSecurityPdfRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaBndSecurityPdfRowDeletingEvent) Is Nothing) Then
                RaiseEvent aaBndSecurityPdfRowDeleting(Me, New aaBndSecurityPdfRowChangeEvent(CType(e.Row,aaBndSecurityPdfRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveaaBndSecurityPdfRow(ByVal row As aaBndSecurityPdfRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsSDFBond = New dsSDFBond()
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
            attribute2.FixedValue = "aaBndSecurityPdfDataTable"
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
    Partial Public Class pvaaBndSecurityWithBndTypePdfDataTable
        Inherits Global.System.Data.TypedTableBase(Of pvaaBndSecurityWithBndTypePdfRow)
        
        Private columnqStockCode As Global.System.Data.DataColumn
        
        Private columnqEqtLink As Global.System.Data.DataColumn
        
        Private columnqBndLink As Global.System.Data.DataColumn
        
        Private columnqCshLink As Global.System.Data.DataColumn
        
        Private columnqAssetClass As Global.System.Data.DataColumn
        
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
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        Private columnqBndLink1 As Global.System.Data.DataColumn
        
        Private columnqRank As Global.System.Data.DataColumn
        
        Private columnRatingAgency As Global.System.Data.DataColumn
        
        Private columnSingleIssue As Global.System.Data.DataColumn
        
        Private columnFrequency As Global.System.Data.DataColumn
        
        Private columnCoupon As Global.System.Data.DataColumn
        
        Private columnMaturityDate As Global.System.Data.DataColumn
        
        Private columnExcelBasis As Global.System.Data.DataColumn
        
        Private columnHolBasis As Global.System.Data.DataColumn
        
        Private columnSpread As Global.System.Data.DataColumn
        
        Private columnLCDAdj As Global.System.Data.DataColumn
        
        Private columnNCDAdj As Global.System.Data.DataColumn
        
        Private columnLCD As Global.System.Data.DataColumn
        
        Private columnNCD As Global.System.Data.DataColumn
        
        Private columnMaturityDate4NCD As Global.System.Data.DataColumn
        
        Private columnqBondType As Global.System.Data.DataColumn
        
        Private columnSpecialValuation As Global.System.Data.DataColumn
        
        Private columnCreditScore As Global.System.Data.DataColumn
        
        Private columnBndCustodian As Global.System.Data.DataColumn
        
        Private columnForeignStock As Global.System.Data.DataColumn
        
        Private columnSecuredFlag As Global.System.Data.DataColumn
        
        Private columnBndCustAdd1 As Global.System.Data.DataColumn
        
        Private columnBndCustAdd2 As Global.System.Data.DataColumn
        
        Private columnBndCustAdd3 As Global.System.Data.DataColumn
        
        Private columnTrusteeOrArranger As Global.System.Data.DataColumn
        
        Private columnCallableDate As Global.System.Data.DataColumn
        
        Private columnIndexType As Global.System.Data.DataColumn
        
        Private columnqIndexCode As Global.System.Data.DataColumn
        
        Private columnIndexCalcCode As Global.System.Data.DataColumn
        
        Private columnBaseIndexValue As Global.System.Data.DataColumn
        
        Private columnIssueDate As Global.System.Data.DataColumn
        
        Private columnCouponVariationType As Global.System.Data.DataColumn
        
        Private columnqBenchmarkCode As Global.System.Data.DataColumn
        
        Private columnStECLRating As Global.System.Data.DataColumn
        
        Private columnEffectiveMaturity As Global.System.Data.DataColumn
        
        Private columnECLStage As Global.System.Data.DataColumn
        
        Private columnTerm As Global.System.Data.DataColumn
        
        Private columnBndClass As Global.System.Data.DataColumn
        
        Private columnBNDTypeDesc As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "pvaaBndSecurityWithBndTypePdf"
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
        Public ReadOnly Property qAssetClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqAssetClass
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pvaaBndSecurityWithBndTypePdfRowChanging As pvaaBndSecurityWithBndTypePdfRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pvaaBndSecurityWithBndTypePdfRowChanged As pvaaBndSecurityWithBndTypePdfRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pvaaBndSecurityWithBndTypePdfRowDeleting As pvaaBndSecurityWithBndTypePdfRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pvaaBndSecurityWithBndTypePdfRowDeleted As pvaaBndSecurityWithBndTypePdfRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
