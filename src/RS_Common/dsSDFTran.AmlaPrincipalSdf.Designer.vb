Option Strict Off
Option Explicit On

Namespace RS_Common
Partial Public Class dsSDFTran
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaAAAAmlaPrincipalSdfDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaAAAAmlaPrincipalSdfRow)
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnPrincipal As Global.System.Data.DataColumn
        
        Private columnPrincipalType As Global.System.Data.DataColumn
        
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
        
        Private columnComRegNo As Global.System.Data.DataColumn
        
        Private columnCorporateName As Global.System.Data.DataColumn
        
        Private columnEntityType As Global.System.Data.DataColumn
        
        Private columnNatureOfBusiness As Global.System.Data.DataColumn
        
        Private columnDepartment As Global.System.Data.DataColumn
        
        Private columnInceptionDate As Global.System.Data.DataColumn
        
        Private columnCorporateStatus As Global.System.Data.DataColumn
        
        Private columnCorporateIncomeSource As Global.System.Data.DataColumn
        
        Private columnIncomeTaxNumber As Global.System.Data.DataColumn
        
        Private columnLastKeyInBy As Global.System.Data.DataColumn
        
        Private columnLastKeyInDate As Global.System.Data.DataColumn
        
        Private columnRisk As Global.System.Data.DataColumn
        
        Private columnRelevantLegalName As Global.System.Data.DataColumn
        
        Private columnBirthTown As Global.System.Data.DataColumn
        
        Private columnBirthCountry As Global.System.Data.DataColumn
        
        Private columnEmployerName As Global.System.Data.DataColumn
        
        Private columnEmployerNatureOfBusiness As Global.System.Data.DataColumn
        
        Private columnEmployerBusinessDetails As Global.System.Data.DataColumn
        
        Private columnEmployerBusinessAddress As Global.System.Data.DataColumn
        
        Private columnEmployerPostcode As Global.System.Data.DataColumn
        
        Private columnEmployerCountry As Global.System.Data.DataColumn
        
        Private columnEmployerState As Global.System.Data.DataColumn
        
        Private columnEmployerCity As Global.System.Data.DataColumn
        
        Private columnEmployerDesignation As Global.System.Data.DataColumn
        
        Private columnEmployerYearEmployed As Global.System.Data.DataColumn
        
        Private columnEmployerContact As Global.System.Data.DataColumn
        
        Private columnEmployerFax As Global.System.Data.DataColumn
        
        Private columnTaxDeclare As Global.System.Data.DataColumn
        
        Private columnEstimatedNetWorth As Global.System.Data.DataColumn
        
        Private columnAuthorizationToSign As Global.System.Data.DataColumn
        
        Private columnRelatedName As Global.System.Data.DataColumn
        
        Private columnRelatedRelationship As Global.System.Data.DataColumn
        
        Private columnRank As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event aaAAAAmlaPrincipalSdfRowChanging As aaAAAAmlaPrincipalSdfRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event aaAAAAmlaPrincipalSdfRowChanged As aaAAAAmlaPrincipalSdfRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event aaAAAAmlaPrincipalSdfRowDeleting As aaAAAAmlaPrincipalSdfRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event aaAAAAmlaPrincipalSdfRowDeleted As aaAAAAmlaPrincipalSdfRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddaaAAAAmlaPrincipalSdfRow(ByVal row As aaAAAAmlaPrincipalSdfRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddaaAAAAmlaPrincipalSdfRow( _
                    ByVal parentaaAAAFundSdfRowByFK_aaAAAAmlaPrincipalSdf_aaAAAFundSdf As aaAAAFundSdfRow,  _
                    ByVal Principal As String,  _
                    ByVal PrincipalType As String,  _
                    ByVal Salutation As String,  _
                    ByVal Surname As String,  _
                    ByVal Firstname As String,  _
                    ByVal Othername As String,  _
                    ByVal Gender As String,  _
                    ByVal MaritalStatus As String,  _
                    ByVal Race As String,  _
                    ByVal Nationality As String,  _
                    ByVal DateOfBirth As Date,  _
                    ByVal Religion As String,  _
                    ByVal AnnualIncome As String,  _
                    ByVal SourceOfIncome As String,  _
                    ByVal ICNumber As String,  _
                    ByVal Occupation As String,  _
                    ByVal Tel As String,  _
                    ByVal Mobile As String,  _
                    ByVal Email As String,  _
                    ByVal Address As String,  _
                    ByVal PostCode As String,  _
                    ByVal City As String,  _
                    ByVal State As String,  _
                    ByVal Country As String,  _
                    ByVal MailingAddress As String,  _
                    ByVal MailingPostCode As String,  _
                    ByVal MailingCity As String,  _
                    ByVal MailingState As String,  _
                    ByVal MailingCountry As String,  _
                    ByVal ComRegNo As String,  _
                    ByVal CorporateName As String,  _
                    ByVal EntityType As String,  _
                    ByVal NatureOfBusiness As String,  _
                    ByVal Department As String,  _
                    ByVal InceptionDate As Date,  _
                    ByVal CorporateStatus As String,  _
                    ByVal CorporateIncomeSource As String,  _
                    ByVal IncomeTaxNumber As String,  _
                    ByVal LastKeyInBy As String,  _
                    ByVal LastKeyInDate As Date,  _
                    ByVal Risk As String,  _
                    ByVal RelevantLegalName As String,  _
                    ByVal BirthTown As String,  _
                    ByVal BirthCountry As String,  _
                    ByVal EmployerName As String,  _
                    ByVal EmployerNatureOfBusiness As String,  _
                    ByVal EmployerBusinessDetails As String,  _
                    ByVal EmployerBusinessAddress As String,  _
                    ByVal EmployerPostcode As String,  _
                    ByVal EmployerCountry As String,  _
                    ByVal EmployerState As String,  _
                    ByVal EmployerCity As String,  _
                    ByVal EmployerDesignation As String,  _
                    ByVal EmployerYearEmployed As String,  _
                    ByVal EmployerContact As String,  _
                    ByVal EmployerFax As String,  _
                    ByVal TaxDeclare As String,  _
                    ByVal EstimatedNetWorth As String,  _
                    ByVal AuthorizationToSign As String,  _
                    ByVal RelatedName As String,  _
                    ByVal RelatedRelationship As String,  _
                    ByVal Rank As Integer) As aaAAAAmlaPrincipalSdfRow
            Dim rowaaAAAAmlaPrincipalSdfRow As aaAAAAmlaPrincipalSdfRow = CType(Me.NewRow,aaAAAAmlaPrincipalSdfRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Principal, PrincipalType, Salutation, Surname, Firstname, Othername, Gender, MaritalStatus, Race, Nationality, DateOfBirth, Religion, AnnualIncome, SourceOfIncome, ICNumber, Occupation, Tel, Mobile, Email, Address, PostCode, City, State, Country, MailingAddress, MailingPostCode, MailingCity, MailingState, MailingCountry, ComRegNo, CorporateName, EntityType, NatureOfBusiness, Department, InceptionDate, CorporateStatus, CorporateIncomeSource, IncomeTaxNumber, LastKeyInBy, LastKeyInDate, Risk, RelevantLegalName, BirthTown, BirthCountry, EmployerName, EmployerNatureOfBusiness, EmployerBusinessDetails, EmployerBusinessAddress, EmployerPostcode, EmployerCountry, EmployerState, EmployerCity, EmployerDesignation, EmployerYearEmployed, EmployerContact, EmployerFax, TaxDeclare, EstimatedNetWorth, AuthorizationToSign, RelatedName, RelatedRelationship, Rank}
            If (Not (parentaaAAAFundSdfRowByFK_aaAAAAmlaPrincipalSdf_aaAAAFundSdf) Is Nothing) Then
                columnValuesArray(0) = parentaaAAAFundSdfRowByFK_aaAAAAmlaPrincipalSdf_aaAAAFundSdf(0)
            End If
            rowaaAAAAmlaPrincipalSdfRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowaaAAAAmlaPrincipalSdfRow)
            Return rowaaAAAAmlaPrincipalSdfRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByqFundCodePrincipal(ByVal qFundCode As String, ByVal Principal As String) As aaAAAAmlaPrincipalSdfRow
            Return CType(Me.Rows.Find(New Object() {qFundCode, Principal}),aaAAAAmlaPrincipalSdfRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As aaAAAAmlaPrincipalSdfDataTable = CType(MyBase.Clone,aaAAAAmlaPrincipalSdfDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New aaAAAAmlaPrincipalSdfDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnPrincipal = MyBase.Columns("Principal")
            Me.columnPrincipalType = MyBase.Columns("PrincipalType")
            Me.columnSalutation = MyBase.Columns("Salutation")
            Me.columnSurname = MyBase.Columns("Surname")
            Me.columnFirstname = MyBase.Columns("Firstname")
            Me.columnOthername = MyBase.Columns("Othername")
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
            Me.columnMailingPostCode = MyBase.Columns("MailingPostCode")
            Me.columnMailingCity = MyBase.Columns("MailingCity")
            Me.columnMailingState = MyBase.Columns("MailingState")
            Me.columnMailingCountry = MyBase.Columns("MailingCountry")
            Me.columnComRegNo = MyBase.Columns("ComRegNo")
            Me.columnCorporateName = MyBase.Columns("CorporateName")
            Me.columnEntityType = MyBase.Columns("EntityType")
            Me.columnNatureOfBusiness = MyBase.Columns("NatureOfBusiness")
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
            Me.columnEmployerName = MyBase.Columns("EmployerName")
            Me.columnEmployerNatureOfBusiness = MyBase.Columns("EmployerNatureOfBusiness")
            Me.columnEmployerBusinessDetails = MyBase.Columns("EmployerBusinessDetails")
            Me.columnEmployerBusinessAddress = MyBase.Columns("EmployerBusinessAddress")
            Me.columnEmployerPostcode = MyBase.Columns("EmployerPostcode")
            Me.columnEmployerCountry = MyBase.Columns("EmployerCountry")
            Me.columnEmployerState = MyBase.Columns("EmployerState")
            Me.columnEmployerCity = MyBase.Columns("EmployerCity")
            Me.columnEmployerDesignation = MyBase.Columns("EmployerDesignation")
            Me.columnEmployerYearEmployed = MyBase.Columns("EmployerYearEmployed")
            Me.columnEmployerContact = MyBase.Columns("EmployerContact")
            Me.columnEmployerFax = MyBase.Columns("EmployerFax")
            Me.columnTaxDeclare = MyBase.Columns("TaxDeclare")
            Me.columnEstimatedNetWorth = MyBase.Columns("EstimatedNetWorth")
            Me.columnAuthorizationToSign = MyBase.Columns("AuthorizationToSign")
            Me.columnRelatedName = MyBase.Columns("RelatedName")
            Me.columnRelatedRelationship = MyBase.Columns("RelatedRelationship")
            Me.columnRank = MyBase.Columns("Rank")
        End Sub
        
    End Class
    
End Class
End Namespace
