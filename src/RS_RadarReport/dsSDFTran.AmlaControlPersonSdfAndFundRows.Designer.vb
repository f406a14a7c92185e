Option Strict Off
Option Explicit On

Namespace RS_RadarReport
Partial Public Class dsSDFTran
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaAAAAmlaControlPersonSdfDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaAAAAmlaControlPersonSdfRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnPrincipal = New Global.System.Data.DataColumn("Principal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrincipal)
            Me.columnControlPerson = New Global.System.Data.DataColumn("ControlPerson", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlPerson)
            Me.columnSalutation = New Global.System.Data.DataColumn("Salutation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalutation)
            Me.columnSurname = New Global.System.Data.DataColumn("Surname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSurname)
            Me.columnFirstname = New Global.System.Data.DataColumn("Firstname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstname)
            Me.columnOthername = New Global.System.Data.DataColumn("Othername", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthername)
            Me.columnGender = New Global.System.Data.DataColumn("Gender", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGender)
            Me.columnMaritalStatus = New Global.System.Data.DataColumn("MaritalStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaritalStatus)
            Me.columnRace = New Global.System.Data.DataColumn("Race", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRace)
            Me.columnNationality = New Global.System.Data.DataColumn("Nationality", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNationality)
            Me.columnDateOfBirth = New Global.System.Data.DataColumn("DateOfBirth", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateOfBirth)
            Me.columnReligion = New Global.System.Data.DataColumn("Religion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReligion)
            Me.columnAnnualIncome = New Global.System.Data.DataColumn("AnnualIncome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnnualIncome)
            Me.columnSourceOfIncome = New Global.System.Data.DataColumn("SourceOfIncome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSourceOfIncome)
            Me.columnICNumber = New Global.System.Data.DataColumn("ICNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnICNumber)
            Me.columnOccupation = New Global.System.Data.DataColumn("Occupation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOccupation)
            Me.columnTel = New Global.System.Data.DataColumn("Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel)
            Me.columnMobile = New Global.System.Data.DataColumn("Mobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMobile)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnAddress = New Global.System.Data.DataColumn("Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress)
            Me.columnPostCode = New Global.System.Data.DataColumn("PostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostCode)
            Me.columnCity = New Global.System.Data.DataColumn("City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity)
            Me.columnState = New Global.System.Data.DataColumn("State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnState)
            Me.columnCountry = New Global.System.Data.DataColumn("Country", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountry)
            Me.columnMailingAddress = New Global.System.Data.DataColumn("MailingAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMailingAddress)
            Me.columnMailingPostCode = New Global.System.Data.DataColumn("MailingPostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMailingPostCode)
            Me.columnMailingCity = New Global.System.Data.DataColumn("MailingCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMailingCity)
            Me.columnMailingState = New Global.System.Data.DataColumn("MailingState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMailingState)
            Me.columnMailingCountry = New Global.System.Data.DataColumn("MailingCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMailingCountry)
            Me.columnLastKeyInBy = New Global.System.Data.DataColumn("LastKeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastKeyInBy)
            Me.columnLastKeyInDate = New Global.System.Data.DataColumn("LastKeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastKeyInDate)
            Me.columnControlPLP = New Global.System.Data.DataColumn("ControlPLP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlPLP)
            Me.columnControlPT = New Global.System.Data.DataColumn("ControlPT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlPT)
            Me.columnControlPLA = New Global.System.Data.DataColumn("ControlPLA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlPLA)
            Me.columnTaxDeclare = New Global.System.Data.DataColumn("TaxDeclare", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxDeclare)
            Me.columnRelevantLegalName = New Global.System.Data.DataColumn("RelevantLegalName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRelevantLegalName)
            Me.columnDesignation = New Global.System.Data.DataColumn("Designation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesignation)
            Me.columnDepartment = New Global.System.Data.DataColumn("Department", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartment)
            Me.columnRelatedName = New Global.System.Data.DataColumn("RelatedName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRelatedName)
            Me.columnRelatedRelationship = New Global.System.Data.DataColumn("RelatedRelationship", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRelatedRelationship)
            Me.columnIncomeTaxNumber = New Global.System.Data.DataColumn("IncomeTaxNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncomeTaxNumber)
            Me.columnBirthTown = New Global.System.Data.DataColumn("BirthTown", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirthTown)
            Me.columnBirthCountry = New Global.System.Data.DataColumn("BirthCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirthCountry)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqFundCode, Me.columnPrincipal, Me.columnControlPerson}, true))
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnPrincipal.AllowDBNull = false
            Me.columnPrincipal.MaxLength = 15
            Me.columnControlPerson.AllowDBNull = false
            Me.columnControlPerson.MaxLength = 15
            Me.columnSalutation.AllowDBNull = false
            Me.columnSalutation.MaxLength = 5
            Me.columnSurname.AllowDBNull = false
            Me.columnSurname.MaxLength = 50
            Me.columnFirstname.AllowDBNull = false
            Me.columnFirstname.MaxLength = 50
            Me.columnOthername.AllowDBNull = false
            Me.columnOthername.MaxLength = 50
            Me.columnGender.AllowDBNull = false
            Me.columnGender.MaxLength = 10
            Me.columnMaritalStatus.AllowDBNull = false
            Me.columnMaritalStatus.MaxLength = 10
            Me.columnRace.AllowDBNull = false
            Me.columnRace.MaxLength = 10
            Me.columnNationality.AllowDBNull = false
            Me.columnNationality.MaxLength = 30
            Me.columnDateOfBirth.AllowDBNull = false
            Me.columnReligion.AllowDBNull = false
            Me.columnReligion.MaxLength = 20
            Me.columnAnnualIncome.AllowDBNull = false
            Me.columnAnnualIncome.MaxLength = 50
            Me.columnSourceOfIncome.AllowDBNull = false
            Me.columnSourceOfIncome.MaxLength = 50
            Me.columnICNumber.AllowDBNull = false
            Me.columnICNumber.MaxLength = 15
            Me.columnOccupation.AllowDBNull = false
            Me.columnOccupation.MaxLength = 50
            Me.columnTel.AllowDBNull = false
            Me.columnTel.MaxLength = 15
            Me.columnMobile.AllowDBNull = false
            Me.columnMobile.MaxLength = 15
            Me.columnEmail.AllowDBNull = false
            Me.columnEmail.MaxLength = 128
            Me.columnAddress.AllowDBNull = false
            Me.columnAddress.MaxLength = 150
            Me.columnPostCode.AllowDBNull = false
            Me.columnPostCode.MaxLength = 10
            Me.columnCity.AllowDBNull = false
            Me.columnCity.MaxLength = 5
            Me.columnState.AllowDBNull = false
            Me.columnState.MaxLength = 5
            Me.columnCountry.AllowDBNull = false
            Me.columnCountry.MaxLength = 2
            Me.columnMailingAddress.AllowDBNull = false
            Me.columnMailingAddress.MaxLength = 150
            Me.columnMailingPostCode.AllowDBNull = false
            Me.columnMailingPostCode.MaxLength = 10
            Me.columnMailingCity.AllowDBNull = false
            Me.columnMailingCity.MaxLength = 5
            Me.columnMailingState.AllowDBNull = false
            Me.columnMailingState.MaxLength = 5
            Me.columnMailingCountry.AllowDBNull = false
            Me.columnMailingCountry.MaxLength = 2
            Me.columnLastKeyInBy.AllowDBNull = false
            Me.columnLastKeyInBy.MaxLength = 15
            Me.columnLastKeyInDate.AllowDBNull = false
            Me.columnControlPLP.AllowDBNull = false
            Me.columnControlPLP.MaxLength = 50
            Me.columnControlPT.AllowDBNull = false
            Me.columnControlPT.MaxLength = 50
            Me.columnControlPLA.AllowDBNull = false
            Me.columnControlPLA.MaxLength = 50
            Me.columnTaxDeclare.AllowDBNull = false
            Me.columnTaxDeclare.MaxLength = 150
            Me.columnRelevantLegalName.AllowDBNull = false
            Me.columnRelevantLegalName.MaxLength = 500
            Me.columnDesignation.AllowDBNull = false
            Me.columnDesignation.MaxLength = 150
            Me.columnDepartment.AllowDBNull = false
            Me.columnDepartment.MaxLength = 150
            Me.columnRelatedName.AllowDBNull = false
            Me.columnRelatedName.MaxLength = 150
            Me.columnRelatedRelationship.AllowDBNull = false
            Me.columnRelatedRelationship.MaxLength = 50
            Me.columnIncomeTaxNumber.AllowDBNull = false
            Me.columnIncomeTaxNumber.MaxLength = 25
            Me.columnBirthTown.AllowDBNull = false
            Me.columnBirthTown.MaxLength = 5
            Me.columnBirthCountry.AllowDBNull = false
            Me.columnBirthCountry.MaxLength = 2
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewaaAAAAmlaControlPersonSdfRow() As aaAAAAmlaControlPersonSdfRow
            Return CType(Me.NewRow,aaAAAAmlaControlPersonSdfRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New aaAAAAmlaControlPersonSdfRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(aaAAAAmlaControlPersonSdfRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.aaAAAAmlaControlPersonSdfRowChangedEvent) Is Nothing) Then
                RaiseEvent aaAAAAmlaControlPersonSdfRowChanged(Me, New aaAAAAmlaControlPersonSdfRowChangeEvent(CType(e.Row,aaAAAAmlaControlPersonSdfRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.aaAAAAmlaControlPersonSdfRowChangingEvent) Is Nothing) Then
                RaiseEvent aaAAAAmlaControlPersonSdfRowChanging(Me, New aaAAAAmlaControlPersonSdfRowChangeEvent(CType(e.Row,aaAAAAmlaControlPersonSdfRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaAAAAmlaControlPersonSdfRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaAAAAmlaControlPersonSdfRowDeleted(Me, New aaAAAAmlaControlPersonSdfRowChangeEvent(CType(e.Row,aaAAAAmlaControlPersonSdfRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaAAAAmlaControlPersonSdfRowDeletingEvent) Is Nothing) Then
                RaiseEvent aaAAAAmlaControlPersonSdfRowDeleting(Me, New aaAAAAmlaControlPersonSdfRowChangeEvent(CType(e.Row,aaAAAAmlaControlPersonSdfRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveaaAAAAmlaControlPersonSdfRow(ByVal row As aaAAAAmlaControlPersonSdfRow)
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
            attribute2.FixedValue = "aaAAAAmlaControlPersonSdfDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaAAAFundGrpAssignSdfRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaAAAFundGrpAssignSdf As aaAAAFundGrpAssignSdfDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaAAAFundGrpAssignSdf = CType(Me.Table,aaAAAFundGrpAssignSdfDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qFundGrpCode() As String
            Get
                Return CType(Me(Me.tableaaAAAFundGrpAssignSdf.qFundGrpCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAFundGrpAssignSdf.qFundGrpCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableaaAAAFundGrpAssignSdf.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAFundGrpAssignSdf.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaAAAFundGrpAssignSdf.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaAAAFundGrpAssignSdf.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaAAAFundGrpAssignSdf.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAFundGrpAssignSdf.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property aaAAAFundSdfRow() As aaAAAFundSdfRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FundCode")),aaAAAFundSdfRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FundCode"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaAAAFundTypeSdfRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaAAAFundTypeSdf As aaAAAFundTypeSdfDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaAAAFundTypeSdf = CType(Me.Table,aaAAAFundTypeSdfDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qFundType() As Short
            Get
                Return CType(Me(Me.tableaaAAAFundTypeSdf.qFundTypeColumn),Short)
            End Get
            Set
                Me(Me.tableaaAAAFundTypeSdf.qFundTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FundTypeDesc() As String
            Get
                Return CType(Me(Me.tableaaAAAFundTypeSdf.FundTypeDescColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAFundTypeSdf.FundTypeDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaAAAFundTypeSdf.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAFundTypeSdf.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaAAAFundTypeSdf.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaAAAFundTypeSdf.KeyInDateColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaAAAFundSdfLookUpRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaAAAFundSdfLookUp As aaAAAFundSdfLookUpDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaAAAFundSdfLookUp = CType(Me.Table,aaAAAFundSdfLookUpDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableaaAAAFundSdfLookUp.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAFundSdfLookUp.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FundName() As String
            Get
                Return CType(Me(Me.tableaaAAAFundSdfLookUp.FundNameColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAFundSdfLookUp.FundNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FundDesc() As String
            Get
                Return CType(Me(Me.tableaaAAAFundSdfLookUp.FundDescColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAFundSdfLookUp.FundDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FundCycle() As Integer
            Get
                Return CType(Me(Me.tableaaAAAFundSdfLookUp.FundCycleColumn),Integer)
            End Get
            Set
                Me(Me.tableaaAAAFundSdfLookUp.FundCycleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property UTFlag() As Short
            Get
                Return CType(Me(Me.tableaaAAAFundSdfLookUp.UTFlagColumn),Short)
            End Get
            Set
                Me(Me.tableaaAAAFundSdfLookUp.UTFlagColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class v_BoAAAFundPrefixSdfRow
        Inherits Global.System.Data.DataRow
        
        Private tablev_BoAAAFundPrefixSdf As v_BoAAAFundPrefixSdfDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablev_BoAAAFundPrefixSdf = CType(Me.Table,v_BoAAAFundPrefixSdfDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablev_BoAAAFundPrefixSdf.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablev_BoAAAFundPrefixSdf.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FundName() As String
            Get
                Return CType(Me(Me.tablev_BoAAAFundPrefixSdf.FundNameColumn),String)
            End Get
            Set
                Me(Me.tablev_BoAAAFundPrefixSdf.FundNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FundPrefix() As String
            Get
                Return CType(Me(Me.tablev_BoAAAFundPrefixSdf.FundPrefixColumn),String)
            End Get
            Set
                Me(Me.tablev_BoAAAFundPrefixSdf.FundPrefixColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
