Option Compare Text
Option Strict Off
Option Explicit On

Namespace RS_RadarReport
Partial Public Class dsSDFTran
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaAAAAMLAsdfDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaAAAAMLAsdfRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByqFundCodeqClientCodeqControlPersonCode(ByVal qFundCode As String, ByVal qClientCode As String, ByVal qControlPersonCode As String) As aaAAAAMLAsdfRow
            Return CType(Me.Rows.Find(New Object() {qFundCode, qClientCode, qControlPersonCode}),aaAAAAMLAsdfRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As aaAAAAMLAsdfDataTable = CType(MyBase.Clone,aaAAAAMLAsdfDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New aaAAAAMLAsdfDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnqClientCode = MyBase.Columns("qClientCode")
            Me.columnClientType = MyBase.Columns("ClientType")
            Me.columnqControlPersonCode = MyBase.Columns("qControlPersonCode")
            Me.columnSalutation = MyBase.Columns("Salutation")
            Me.columnSurname = MyBase.Columns("Surname")
            Me.columnFirstname = MyBase.Columns("Firstname")
            Me.columnOtherName = MyBase.Columns("OtherName")
            Me.columnGender = MyBase.Columns("Gender")
            Me.columnMaritalStatus = MyBase.Columns("MaritalStatus")
            Me.columnRace = MyBase.Columns("Race")
            Me.columnNationality = MyBase.Columns("Nationality")
            Me.columnDateOfBirth = MyBase.Columns("DateOfBirth")
            Me.columnReligion = MyBase.Columns("Religion")
            Me.columnAnnualIncome = MyBase.Columns("AnnualIncome")
            Me.columnSourceOfIncome = MyBase.Columns("SourceOfIncome")
            Me.columnICNumber = MyBase.Columns("ICNumber")
            Me.columnOccupation = MyBase.Columns("Occupation")
            Me.columnTel = MyBase.Columns("Tel")
            Me.columnMobile = MyBase.Columns("Mobile")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnAddress = MyBase.Columns("Address")
            Me.columnPostCode = MyBase.Columns("PostCode")
            Me.columnCity = MyBase.Columns("City")
            Me.columnState = MyBase.Columns("State")
            Me.columnCountry = MyBase.Columns("Country")
            Me.columnMailingAddress = MyBase.Columns("MailingAddress")
            Me.columnMPostCode = MyBase.Columns("MPostCode")
            Me.columnMCity = MyBase.Columns("MCity")
            Me.columnMState = MyBase.Columns("MState")
            Me.columnMCountry = MyBase.Columns("MCountry")
            Me.columnComRegNo = MyBase.Columns("ComRegNo")
            Me.columnCorporateName = MyBase.Columns("CorporateName")
            Me.columnEntityType = MyBase.Columns("EntityType")
            Me.columnDepartment = MyBase.Columns("Department")
            Me.columnInceptionDate = MyBase.Columns("InceptionDate")
            Me.columnCorporateStatus = MyBase.Columns("CorporateStatus")
            Me.columnCorporateIncomeSource = MyBase.Columns("CorporateIncomeSource")
            Me.columnIncomeTaxNumber = MyBase.Columns("IncomeTaxNumber")
            Me.columnLastKeyInBy = MyBase.Columns("LastKeyInBy")
            Me.columnLastKeyInDate = MyBase.Columns("LastKeyInDate")
            Me.columnRisk = MyBase.Columns("Risk")
            Me.columnRelevantLegalName = MyBase.Columns("RelevantLegalName")
            Me.columnBirthTown = MyBase.Columns("BirthTown")
            Me.columnBirthCountry = MyBase.Columns("BirthCountry")
            Me.columnControlPLP = MyBase.Columns("ControlPLP")
            Me.columnControlPT = MyBase.Columns("ControlPT")
            Me.columnControlPLA = MyBase.Columns("ControlPLA")
            Me.columnTaxDeclare = MyBase.Columns("TaxDeclare")
            Me.columnTaxDeclareCP = MyBase.Columns("TaxDeclareCP")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqClientCode = New Global.System.Data.DataColumn("qClientCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqClientCode)
            Me.columnClientType = New Global.System.Data.DataColumn("ClientType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientType)
            Me.columnqControlPersonCode = New Global.System.Data.DataColumn("qControlPersonCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqControlPersonCode)
            Me.columnSalutation = New Global.System.Data.DataColumn("Salutation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalutation)
            Me.columnSurname = New Global.System.Data.DataColumn("Surname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSurname)
            Me.columnFirstname = New Global.System.Data.DataColumn("Firstname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstname)
            Me.columnOtherName = New Global.System.Data.DataColumn("OtherName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherName)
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
            Me.columnMPostCode = New Global.System.Data.DataColumn("MPostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMPostCode)
            Me.columnMCity = New Global.System.Data.DataColumn("MCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMCity)
            Me.columnMState = New Global.System.Data.DataColumn("MState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMState)
            Me.columnMCountry = New Global.System.Data.DataColumn("MCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMCountry)
            Me.columnComRegNo = New Global.System.Data.DataColumn("ComRegNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComRegNo)
            Me.columnCorporateName = New Global.System.Data.DataColumn("CorporateName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorporateName)
            Me.columnEntityType = New Global.System.Data.DataColumn("EntityType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntityType)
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
            Me.columnControlPLP = New Global.System.Data.DataColumn("ControlPLP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlPLP)
            Me.columnControlPT = New Global.System.Data.DataColumn("ControlPT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlPT)
            Me.columnControlPLA = New Global.System.Data.DataColumn("ControlPLA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlPLA)
            Me.columnTaxDeclare = New Global.System.Data.DataColumn("TaxDeclare", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxDeclare)
            Me.columnTaxDeclareCP = New Global.System.Data.DataColumn("TaxDeclareCP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxDeclareCP)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqFundCode, Me.columnqClientCode, Me.columnqControlPersonCode}, true))
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnqClientCode.AllowDBNull = false
            Me.columnqClientCode.MaxLength = 15
            Me.columnClientType.AllowDBNull = false
            Me.columnClientType.MaxLength = 35
            Me.columnqControlPersonCode.AllowDBNull = false
            Me.columnqControlPersonCode.MaxLength = 15
            Me.columnSalutation.AllowDBNull = false
            Me.columnSalutation.MaxLength = 5
            Me.columnSurname.AllowDBNull = false
            Me.columnSurname.MaxLength = 50
            Me.columnFirstname.AllowDBNull = false
            Me.columnFirstname.MaxLength = 50
            Me.columnOtherName.AllowDBNull = false
            Me.columnOtherName.MaxLength = 50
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
            Me.columnEmail.MaxLength = 50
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
            Me.columnMPostCode.AllowDBNull = false
            Me.columnMPostCode.MaxLength = 10
            Me.columnMCity.AllowDBNull = false
            Me.columnMCity.MaxLength = 5
            Me.columnMState.AllowDBNull = false
            Me.columnMState.MaxLength = 5
            Me.columnMCountry.AllowDBNull = false
            Me.columnMCountry.MaxLength = 2
            Me.columnComRegNo.AllowDBNull = false
            Me.columnComRegNo.MaxLength = 50
            Me.columnCorporateName.AllowDBNull = false
            Me.columnCorporateName.MaxLength = 150
            Me.columnEntityType.AllowDBNull = false
            Me.columnEntityType.MaxLength = 150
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
            Me.columnControlPLP.AllowDBNull = false
            Me.columnControlPLP.MaxLength = 50
            Me.columnControlPT.AllowDBNull = false
            Me.columnControlPT.MaxLength = 50
            Me.columnControlPLA.AllowDBNull = false
            Me.columnControlPLA.MaxLength = 50
            Me.columnTaxDeclare.AllowDBNull = false
            Me.columnTaxDeclare.MaxLength = 15
            Me.columnTaxDeclareCP.AllowDBNull = false
            Me.columnTaxDeclareCP.MaxLength = 15
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewaaAAAAMLAsdfRow() As aaAAAAMLAsdfRow
            Return CType(Me.NewRow,aaAAAAMLAsdfRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New aaAAAAMLAsdfRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(aaAAAAMLAsdfRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.aaAAAAMLAsdfRowChangedEvent) Is Nothing) Then
                RaiseEvent aaAAAAMLAsdfRowChanged(Me, New aaAAAAMLAsdfRowChangeEvent(CType(e.Row,aaAAAAMLAsdfRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.aaAAAAMLAsdfRowChangingEvent) Is Nothing) Then
                RaiseEvent aaAAAAMLAsdfRowChanging(Me, New aaAAAAMLAsdfRowChangeEvent(CType(e.Row,aaAAAAMLAsdfRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaAAAAMLAsdfRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaAAAAMLAsdfRowDeleted(Me, New aaAAAAMLAsdfRowChangeEvent(CType(e.Row,aaAAAAMLAsdfRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaAAAAMLAsdfRowDeletingEvent) Is Nothing) Then
                RaiseEvent aaAAAAMLAsdfRowDeleting(Me, New aaAAAAMLAsdfRowChangeEvent(CType(e.Row,aaAAAAMLAsdfRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveaaAAAAMLAsdfRow(ByVal row As aaAAAAMLAsdfRow)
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
            attribute2.FixedValue = "aaAAAAMLAsdfDataTable"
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
    Partial Public Class tbl_aaAAASecuritySDFAllDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_aaAAASecuritySDFAllRow)
        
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
        
        Private columnTypeInvt As Global.System.Data.DataColumn
        
        Private columnSG1 As Global.System.Data.DataColumn
        
        Private columnEQTBeta As Global.System.Data.DataColumn
        
        Private columnFormAClass As Global.System.Data.DataColumn
        
        Private columnRiskFactor As Global.System.Data.DataColumn
        
        Private columnLOAdmitedAsset As Global.System.Data.DataColumn
        
        Private columnEqtCustAddDesc As Global.System.Data.DataColumn
        
        Private columnEqtCustAdd1 As Global.System.Data.DataColumn
        
        Private columnEqtCustAdd2 As Global.System.Data.DataColumn
        
        Private columnEqtCustAdd3 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_aaAAASecuritySDFAll"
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event tbl_aaAAASecuritySDFAllRowChanging As tbl_aaAAASecuritySDFAllRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event tbl_aaAAASecuritySDFAllRowChanged As tbl_aaAAASecuritySDFAllRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event tbl_aaAAASecuritySDFAllRowDeleting As tbl_aaAAASecuritySDFAllRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event tbl_aaAAASecuritySDFAllRowDeleted As tbl_aaAAASecuritySDFAllRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
