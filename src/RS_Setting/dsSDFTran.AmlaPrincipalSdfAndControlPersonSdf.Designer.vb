Option Compare Text
Option Strict Off
Option Explicit On

Namespace RS_Setting
Partial Public Class dsSDFTran
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaAAAAmlaPrincipalSdfDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaAAAAmlaPrincipalSdfRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnPrincipal = New Global.System.Data.DataColumn("Principal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrincipal)
            Me.columnPrincipalType = New Global.System.Data.DataColumn("PrincipalType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrincipalType)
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
            Me.columnComRegNo = New Global.System.Data.DataColumn("ComRegNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComRegNo)
            Me.columnCorporateName = New Global.System.Data.DataColumn("CorporateName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorporateName)
            Me.columnEntityType = New Global.System.Data.DataColumn("EntityType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntityType)
            Me.columnNatureOfBusiness = New Global.System.Data.DataColumn("NatureOfBusiness", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNatureOfBusiness)
            Me.columnDepartment = New Global.System.Data.DataColumn("Department", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartment)
            Me.columnInceptionDate = New Global.System.Data.DataColumn("InceptionDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInceptionDate)
            Me.columnCorporateStatus = New Global.System.Data.DataColumn("CorporateStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorporateStatus)
            Me.columnCorporateIncomeSource = New Global.System.Data.DataColumn("CorporateIncomeSource", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorporateIncomeSource)
            Me.columnIncomeTaxNumber = New Global.System.Data.DataColumn("IncomeTaxNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncomeTaxNumber)
            Me.columnLastKeyInBy = New Global.System.Data.DataColumn("LastKeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastKeyInBy)
            Me.columnLastKeyInDate = New Global.System.Data.DataColumn("LastKeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastKeyInDate)
            Me.columnRisk = New Global.System.Data.DataColumn("Risk", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRisk)
            Me.columnRelevantLegalName = New Global.System.Data.DataColumn("RelevantLegalName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRelevantLegalName)
            Me.columnBirthTown = New Global.System.Data.DataColumn("BirthTown", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirthTown)
            Me.columnBirthCountry = New Global.System.Data.DataColumn("BirthCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirthCountry)
            Me.columnEmployerName = New Global.System.Data.DataColumn("EmployerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployerName)
            Me.columnEmployerNatureOfBusiness = New Global.System.Data.DataColumn("EmployerNatureOfBusiness", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployerNatureOfBusiness)
            Me.columnEmployerBusinessDetails = New Global.System.Data.DataColumn("EmployerBusinessDetails", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployerBusinessDetails)
            Me.columnEmployerBusinessAddress = New Global.System.Data.DataColumn("EmployerBusinessAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployerBusinessAddress)
            Me.columnEmployerPostcode = New Global.System.Data.DataColumn("EmployerPostcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployerPostcode)
            Me.columnEmployerCountry = New Global.System.Data.DataColumn("EmployerCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployerCountry)
            Me.columnEmployerState = New Global.System.Data.DataColumn("EmployerState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployerState)
            Me.columnEmployerCity = New Global.System.Data.DataColumn("EmployerCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployerCity)
            Me.columnEmployerDesignation = New Global.System.Data.DataColumn("EmployerDesignation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployerDesignation)
            Me.columnEmployerYearEmployed = New Global.System.Data.DataColumn("EmployerYearEmployed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployerYearEmployed)
            Me.columnEmployerContact = New Global.System.Data.DataColumn("EmployerContact", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployerContact)
            Me.columnEmployerFax = New Global.System.Data.DataColumn("EmployerFax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployerFax)
            Me.columnTaxDeclare = New Global.System.Data.DataColumn("TaxDeclare", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxDeclare)
            Me.columnEstimatedNetWorth = New Global.System.Data.DataColumn("EstimatedNetWorth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstimatedNetWorth)
            Me.columnAuthorizationToSign = New Global.System.Data.DataColumn("AuthorizationToSign", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuthorizationToSign)
            Me.columnRelatedName = New Global.System.Data.DataColumn("RelatedName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRelatedName)
            Me.columnRelatedRelationship = New Global.System.Data.DataColumn("RelatedRelationship", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRelatedRelationship)
            Me.columnRank = New Global.System.Data.DataColumn("Rank", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRank)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqFundCode, Me.columnPrincipal}, true))
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnPrincipal.AllowDBNull = false
            Me.columnPrincipal.MaxLength = 15
            Me.columnPrincipalType.AllowDBNull = false
            Me.columnPrincipalType.MaxLength = 35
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
            Me.columnComRegNo.AllowDBNull = false
            Me.columnComRegNo.MaxLength = 50
            Me.columnCorporateName.AllowDBNull = false
            Me.columnCorporateName.MaxLength = 150
            Me.columnEntityType.AllowDBNull = false
            Me.columnEntityType.MaxLength = 150
            Me.columnNatureOfBusiness.AllowDBNull = false
            Me.columnNatureOfBusiness.MaxLength = 150
            Me.columnDepartment.AllowDBNull = false
            Me.columnDepartment.MaxLength = 50
            Me.columnInceptionDate.AllowDBNull = false
            Me.columnCorporateStatus.AllowDBNull = false
            Me.columnCorporateStatus.MaxLength = 100
            Me.columnCorporateIncomeSource.AllowDBNull = false
            Me.columnCorporateIncomeSource.MaxLength = 100
            Me.columnIncomeTaxNumber.AllowDBNull = false
            Me.columnIncomeTaxNumber.MaxLength = 25
            Me.columnLastKeyInBy.AllowDBNull = false
            Me.columnLastKeyInBy.MaxLength = 15
            Me.columnLastKeyInDate.AllowDBNull = false
            Me.columnRisk.AllowDBNull = false
            Me.columnRisk.MaxLength = 15
            Me.columnRelevantLegalName.AllowDBNull = false
            Me.columnRelevantLegalName.MaxLength = 500
            Me.columnBirthTown.AllowDBNull = false
            Me.columnBirthTown.MaxLength = 5
            Me.columnBirthCountry.AllowDBNull = false
            Me.columnBirthCountry.MaxLength = 2
            Me.columnEmployerName.AllowDBNull = false
            Me.columnEmployerName.MaxLength = 150
            Me.columnEmployerNatureOfBusiness.AllowDBNull = false
            Me.columnEmployerNatureOfBusiness.MaxLength = 150
            Me.columnEmployerBusinessDetails.AllowDBNull = false
            Me.columnEmployerBusinessDetails.MaxLength = 50
            Me.columnEmployerBusinessAddress.AllowDBNull = false
            Me.columnEmployerBusinessAddress.MaxLength = 150
            Me.columnEmployerPostcode.AllowDBNull = false
            Me.columnEmployerPostcode.MaxLength = 10
            Me.columnEmployerCountry.AllowDBNull = false
            Me.columnEmployerCountry.MaxLength = 2
            Me.columnEmployerState.AllowDBNull = false
            Me.columnEmployerState.MaxLength = 5
            Me.columnEmployerCity.AllowDBNull = false
            Me.columnEmployerCity.MaxLength = 5
            Me.columnEmployerDesignation.AllowDBNull = false
            Me.columnEmployerDesignation.MaxLength = 50
            Me.columnEmployerYearEmployed.AllowDBNull = false
            Me.columnEmployerYearEmployed.MaxLength = 50
            Me.columnEmployerContact.AllowDBNull = false
            Me.columnEmployerContact.MaxLength = 15
            Me.columnEmployerFax.AllowDBNull = false
            Me.columnEmployerFax.MaxLength = 15
            Me.columnTaxDeclare.AllowDBNull = false
            Me.columnTaxDeclare.MaxLength = 150
            Me.columnEstimatedNetWorth.AllowDBNull = false
            Me.columnEstimatedNetWorth.MaxLength = 50
            Me.columnAuthorizationToSign.AllowDBNull = false
            Me.columnAuthorizationToSign.MaxLength = 50
            Me.columnRelatedName.AllowDBNull = false
            Me.columnRelatedName.MaxLength = 150
            Me.columnRelatedRelationship.AllowDBNull = false
            Me.columnRelatedRelationship.MaxLength = 50
            Me.columnRank.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewaaAAAAmlaPrincipalSdfRow() As aaAAAAmlaPrincipalSdfRow
            Return CType(Me.NewRow,aaAAAAmlaPrincipalSdfRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New aaAAAAmlaPrincipalSdfRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(aaAAAAmlaPrincipalSdfRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.aaAAAAmlaPrincipalSdfRowChangedEvent) Is Nothing) Then
                RaiseEvent aaAAAAmlaPrincipalSdfRowChanged(Me, New aaAAAAmlaPrincipalSdfRowChangeEvent(CType(e.Row,aaAAAAmlaPrincipalSdfRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.aaAAAAmlaPrincipalSdfRowChangingEvent) Is Nothing) Then
                RaiseEvent aaAAAAmlaPrincipalSdfRowChanging(Me, New aaAAAAmlaPrincipalSdfRowChangeEvent(CType(e.Row,aaAAAAmlaPrincipalSdfRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaAAAAmlaPrincipalSdfRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaAAAAmlaPrincipalSdfRowDeleted(Me, New aaAAAAmlaPrincipalSdfRowChangeEvent(CType(e.Row,aaAAAAmlaPrincipalSdfRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaAAAAmlaPrincipalSdfRowDeletingEvent) Is Nothing) Then
                RaiseEvent aaAAAAmlaPrincipalSdfRowDeleting(Me, New aaAAAAmlaPrincipalSdfRowChangeEvent(CType(e.Row,aaAAAAmlaPrincipalSdfRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveaaAAAAmlaPrincipalSdfRow(ByVal row As aaAAAAmlaPrincipalSdfRow)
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
            attribute2.FixedValue = "aaAAAAmlaPrincipalSdfDataTable"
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
    Partial Public Class aaAAAAmlaControlPersonSdfDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaAAAAmlaControlPersonSdfRow)
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnPrincipal As Global.System.Data.DataColumn
        
        Private columnControlPerson As Global.System.Data.DataColumn
        
        Private columnSalutation As Global.System.Data.DataColumn
        
        Private columnSurname As Global.System.Data.DataColumn
        
        Private columnFirstname As Global.System.Data.DataColumn
        
        Private columnOthername As Global.System.Data.DataColumn
        
        Private columnGender As Global.System.Data.DataColumn
        
        Private columnMaritalStatus As Global.System.Data.DataColumn
        
        Private columnRace As Global.System.Data.DataColumn
        
        Private columnNationality As Global.System.Data.DataColumn
        
        Private columnDateOfBirth As Global.System.Data.DataColumn
        
        Private columnReligion As Global.System.Data.DataColumn
        
        Private columnAnnualIncome As Global.System.Data.DataColumn
        
        Private columnSourceOfIncome As Global.System.Data.DataColumn
        
        Private columnICNumber As Global.System.Data.DataColumn
        
        Private columnOccupation As Global.System.Data.DataColumn
        
        Private columnTel As Global.System.Data.DataColumn
        
        Private columnMobile As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnAddress As Global.System.Data.DataColumn
        
        Private columnPostCode As Global.System.Data.DataColumn
        
        Private columnCity As Global.System.Data.DataColumn
        
        Private columnState As Global.System.Data.DataColumn
        
        Private columnCountry As Global.System.Data.DataColumn
        
        Private columnMailingAddress As Global.System.Data.DataColumn
        
        Private columnMailingPostCode As Global.System.Data.DataColumn
        
        Private columnMailingCity As Global.System.Data.DataColumn
        
        Private columnMailingState As Global.System.Data.DataColumn
        
        Private columnMailingCountry As Global.System.Data.DataColumn
        
        Private columnLastKeyInBy As Global.System.Data.DataColumn
        
        Private columnLastKeyInDate As Global.System.Data.DataColumn
        
        Private columnControlPLP As Global.System.Data.DataColumn
        
        Private columnControlPT As Global.System.Data.DataColumn
        
        Private columnControlPLA As Global.System.Data.DataColumn
        
        Private columnTaxDeclare As Global.System.Data.DataColumn
        
        Private columnRelevantLegalName As Global.System.Data.DataColumn
        
        Private columnDesignation As Global.System.Data.DataColumn
        
        Private columnDepartment As Global.System.Data.DataColumn
        
        Private columnRelatedName As Global.System.Data.DataColumn
        
        Private columnRelatedRelationship As Global.System.Data.DataColumn
        
        Private columnIncomeTaxNumber As Global.System.Data.DataColumn
        
        Private columnBirthTown As Global.System.Data.DataColumn
        
        Private columnBirthCountry As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "aaAAAAmlaControlPersonSdf"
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event aaAAAAmlaControlPersonSdfRowChanging As aaAAAAmlaControlPersonSdfRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event aaAAAAmlaControlPersonSdfRowChanged As aaAAAAmlaControlPersonSdfRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event aaAAAAmlaControlPersonSdfRowDeleting As aaAAAAmlaControlPersonSdfRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event aaAAAAmlaControlPersonSdfRowDeleted As aaAAAAmlaControlPersonSdfRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
