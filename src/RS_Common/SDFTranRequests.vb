Option Strict On
Option Explicit On

'The request message contracts of ISDFTranService that SDFTranServiceClient fills and reads and that
'no file held, written from the client's wrappers.
Namespace RS_Common
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddBndStockSecurityWizard", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddBndStockSecurityWizardRequest
        
        ''' <summary>
        ''' At Order 0, DTBnd is the first child of the AddBndStockSecurityWizard wrapper. The six
        ''' Order values 0 to 5 fix the element sequence the service reads.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTBnd As dsSDFBond.aaBndSecurityPdfDataTable
        
        ''' <summary>
        ''' The same dsSDFTran.aaAAASecuritySdfDataTable type is the second member of the two wizard
        ''' requests below and the only member of AddGeneralSecurityRequest.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTSec As dsSDFTran.aaAAASecuritySdfDataTable
        
        ''' <summary>
        ''' Third table, at Order 2. Like the other reference members, it is sent as a nil element
        ''' when Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTRating As dsSDFBond.aaBNDSecurityRatingPDFDataTable
        
        ''' <summary>
        ''' A Date with no XmlElementAttribute cannot be Nothing and is always written, so an unset
        ''' field sends midnight on 1 January 0001.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public EffectMaturity As Date
        
        ''' <summary>
        ''' String at Order 4. Nothing and an empty string reach the service differently, as a nil
        ''' element and as an empty one.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_qStockCode As String
        
        ''' <summary>
        ''' Integer at Order 5, always written; if the field is never set it sends 0, which the
        ''' service cannot tell apart from a chosen 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public v_qRadioIndex As Integer
        
        ''' <summary>
        ''' Leaves the three tables and the string as Nothing, EffectMaturity at the Date default
        ''' and v_qRadioIndex at 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the members in the same sequence as their Order values, so argument positions 1 to
        ''' 6 match element positions 1 to 6 in the message.
        ''' </summary>
        Public Sub New(ByVal DTBnd As dsSDFBond.aaBndSecurityPdfDataTable, ByVal DTSec As dsSDFTran.aaAAASecuritySdfDataTable, ByVal DTRating As dsSDFBond.aaBNDSecurityRatingPDFDataTable, ByVal EffectMaturity As Date, ByVal v_qStockCode As String, ByVal v_qRadioIndex As Integer)
            MyBase.New
            ' Each assignment needs Me. because every parameter hides the field of the same name.
            ' Without it, the field would keep its default.
            Me.DTBnd = DTBnd
            Me.DTSec = DTSec
            Me.DTRating = DTRating
            ' EffectMaturity and v_qRadioIndex are value types and are copied. The three tables
            ' are stored by reference, so the caller's later edits to them change what is sent.
            Me.EffectMaturity = EffectMaturity
            Me.v_qStockCode = v_qStockCode
            Me.v_qRadioIndex = v_qRadioIndex
        End Sub
    End Class
    
    ''' <summary>
    ''' Counterpart of AddBndStockSecurityWizardRequest with only two members, DTDer at Order 0 and
    ''' DTSec at Order 1, and none of its Date, string or Integer members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddDerStockSecurityWizard", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddDerStockSecurityWizardRequest
        
        ''' <summary>
        ''' No Name is set, so the element name comes from the field name DTDer, and renaming the
        ''' field changes the wire element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTDer As dsSDFDer.aaDerSecurityPdfDataTable
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTSec As dsSDFTran.aaAAASecuritySdfDataTable
        
        ''' <summary>
        ''' Both tables start as Nothing, which under XmlSerializer is sent as two nil elements.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores both table references without copying the tables.
        ''' </summary>
        Public Sub New(ByVal DTDer As dsSDFDer.aaDerSecurityPdfDataTable, ByVal DTSec As dsSDFTran.aaAAASecuritySdfDataTable)
            MyBase.New
            Me.DTDer = DTDer
            Me.DTSec = DTSec
        End Sub
    End Class
    
    ''' <summary>
    ''' Same two-member shape as AddDerStockSecurityWizardRequest, with a
    ''' dsSDFEquity.aaEqtSecurityPdfDataTable in place of DTDer.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddEqtStockSecurityWizard", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddEqtStockSecurityWizardRequest
        
        ''' <summary>
        ''' Order 0 puts DTEqt before DTSec inside the AddEqtStockSecurityWizard wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTEqt As dsSDFEquity.aaEqtSecurityPdfDataTable
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTSec As dsSDFTran.aaAAASecuritySdfDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets DTEqt and then DTSec from the arguments, in Order sequence.
        ''' </summary>
        Public Sub New(ByVal DTEqt As dsSDFEquity.aaEqtSecurityPdfDataTable, ByVal DTSec As dsSDFTran.aaAAASecuritySdfDataTable)
            MyBase.New
            Me.DTEqt = DTEqt
            Me.DTSec = DTSec
        End Sub
    End Class
    
    ''' <summary>
    ''' Single-table request: the whole body is one DT element holding a
    ''' dsSDFTran.aaAAASecuritySdfDataTable inside an AddGeneralSecurity wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddGeneralSecurity", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddGeneralSecurityRequest
        
        ''' <summary>
        ''' Same table type as the DTSec members of the three wizard requests, but sent here under
        ''' the element name DT.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DT As dsSDFTran.aaAAASecuritySdfDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the caller's table by reference; rows added after construction but before the call
        ''' is made are included in the message.
        ''' </summary>
        Public Sub New(ByVal DT As dsSDFTran.aaAAASecuritySdfDataTable)
            MyBase.New
            Me.DT = DT
        End Sub
    End Class
    
    ''' <summary>
    ''' Lookup with two string keys, v_Code at Order 0 and v_Principal at Order 1. It differs from
    ''' GetAddressByFundCodeRequest only by the second key and the wrapper name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAddressByFundCodeAndPrincipal", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAddressByFundCodeAndPrincipalRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Code As String
        
        ''' <summary>
        ''' Second key. When Nothing it is still written, as a nil v_Principal element, so the
        ''' service sees both elements either way.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Principal As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Argument order matches element order: v_Code first, v_Principal second.
        ''' </summary>
        Public Sub New(ByVal v_Code As String, ByVal v_Principal As String)
            MyBase.New
            Me.v_Code = v_Code
            Me.v_Principal = v_Principal
        End Sub
    End Class
    
    ''' <summary>
    ''' One-key form of the address lookup above, carrying v_Code alone in a GetAddressByFundCode
    ''' wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAddressByFundCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAddressByFundCodeRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Code As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_Code As String)
            MyBase.New
            Me.v_Code = v_Code
        End Sub
    End Class
    
    ''' <summary>
    ''' Request without members: its body is an empty GetAllFundList element, and the parameterless
    ''' constructor is its only constructor because there is nothing to set.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllFundList", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAllFundListRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Single-key lookup on v_Code. The same field name and type recur in the Amla principal and
    ''' tagging lookups below, each under its own wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaByFundCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAmlaByFundCodeRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Code As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets v_Code; an empty string goes out as an empty element, while Nothing goes out as a
        ''' nil one.
        ''' </summary>
        Public Sub New(ByVal v_Code As String)
            MyBase.New
            Me.v_Code = v_Code
        End Sub
    End Class
    
    ''' <summary>
    ''' Same member as GetAmlaByFundCodeRequest; on the wire, only the wrapper name
    ''' GetAmlaPrincipalByFundCode tells the two messages apart.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaPrincipalByFundCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAmlaPrincipalByFundCodeRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Code As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_Code As String)
            MyBase.New
            Me.v_Code = v_Code
        End Sub
    End Class
    
    ''' <summary>
    ''' Request without members; the service receives only an empty GetAmlaPrincipalSdf element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaPrincipalSdf", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAmlaPrincipalSdfRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' One v_Code key, in a GetAmlaTaggingByFundCode wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaTaggingByFundCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAmlaTaggingByFundCodeRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Code As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_Code As String)
            MyBase.New
            Me.v_Code = v_Code
        End Sub
    End Class
    
    ''' <summary>
    ''' Lookup keyed by v_sControlPerson rather than a code; the element name follows the field
    ''' name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaTaxPayerByControlPerson", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAmlaTaxPayerByControlPersonRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sControlPerson As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sControlPerson As String)
            MyBase.New
            Me.v_sControlPerson = v_sControlPerson
        End Sub
    End Class
    
    ''' <summary>
    ''' Single StockCode element. The Csh, Der, Eqt, ProductType and plain Security requests below
    ''' have this exact member, so these six messages differ only in wrapper name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBndSecurityByStockCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetBndSecurityByStockCodeRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public StockCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets StockCode; Me. is needed because the parameter of the same name hides the field.
        ''' </summary>
        Public Sub New(ByVal StockCode As String)
            MyBase.New
            Me.StockCode = StockCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Lookup whose key element is v_sGroupID; GetBoAAAUPricingFieldRequest below is the form with
    ''' no key.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBoAAAUPricingFieldByGroupID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetBoAAAUPricingFieldByGroupIDRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sGroupID As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sGroupID As String)
            MyBase.New
            Me.v_sGroupID = v_sGroupID
        End Sub
    End Class
    
    ''' <summary>
    ''' No members; only the empty GetBoAAAUPricingField wrapper is sent.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBoAAAUPricingField", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetBoAAAUPricingFieldRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Same single StockCode member as GetBndSecurityByStockCodeRequest, under the
    ''' GetCshSecurityByStockCode wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCshSecurityByStockCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetCshSecurityByStockCodeRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public StockCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal StockCode As String)
            MyBase.New
            Me.StockCode = StockCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Same StockCode member again, under the GetDerSecurityByStockCode wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDerSecurityByStockCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetDerSecurityByStockCodeRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public StockCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal StockCode As String)
            MyBase.New
            Me.StockCode = StockCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Same StockCode member, under the GetEqtSecurityByStockCode wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetEqtSecurityByStockCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetEqtSecurityByStockCodeRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public StockCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal StockCode As String)
            MyBase.New
            Me.StockCode = StockCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Lookup with one member named Code, unlike the v_Code, v_sFundCode and FundCode keys of the
    ''' other fund lookups here. The element name must therefore stay Code.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundByCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFundByCodeRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Code As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Code As String)
            MyBase.New
            Me.Code = Code
        End Sub
    End Class
    
    ''' <summary>
    ''' Keyed by v_strFundGrpCode at Order 0, inside a GetFundByFundGroup wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundByFundGroup", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFundByFundGroupRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strFundGrpCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_strFundGrpCode As String)
            MyBase.New
            Me.v_strFundGrpCode = v_strFundGrpCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Single FundPrefix element inside a GetFundByFundPrefix wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundByFundPrefix", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFundByFundPrefixRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public FundPrefix As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal FundPrefix As String)
            MyBase.New
            Me.FundPrefix = FundPrefix
        End Sub
    End Class
    
    ''' <summary>
    ''' The only lookup here keyed by an Integer. Being a value type, iShadowFlag has no nillable
    ''' marking and is always written.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundByShadowFlag", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFundByShadowFlagRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public iShadowFlag As Integer
        
        ''' <summary>
        ''' Leaves iShadowFlag at 0, and that 0 is sent if the field is never set, so the message
        ''' cannot show the flag as absent.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the Integer argument into the field.
        ''' </summary>
        Public Sub New(ByVal iShadowFlag As Integer)
            MyBase.New
            Me.iShadowFlag = iShadowFlag
        End Sub
    End Class
    
    ''' <summary>
    ''' Keyed by v_sUserID, inside a GetFundGroupByDARUserID wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundGroupByDARUserID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFundGroupByDARUserIDRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUserID As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sUserID As String)
            MyBase.New
            Me.v_sUserID = v_sUserID
        End Sub
    End Class
    
    ''' <summary>
    ''' Keyed by v_sFundGrpType; GetFundGroupRequest below takes no key at all.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundGroupByFundGrpType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFundGroupByFundGrpTypeRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundGrpType As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sFundGrpType As String)
            MyBase.New
            Me.v_sFundGrpType = v_sFundGrpType
        End Sub
    End Class
    
    ''' <summary>
    ''' Request without members; its body is an empty GetFundGroup element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundGroup", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFundGroupRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Keyed by FundCode, a third spelling of the fund key beside v_Code and v_sFundCode, so each
    ''' request's element name has to be kept as written.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundRptGrpByFundCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFundRptGrpByFundCodeRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public FundCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal FundCode As String)
            MyBase.New
            Me.FundCode = FundCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Request without members; its body is an empty GetFundType element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFundTypeRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Keyed by v_sFundCode, the same field name that GetTbl_aaAAAFundSDFByFundCodeRequest uses.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetImpRatioByFund", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetImpRatioByFundRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sFundCode As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Has the StockCode member shared with the ByStockCode security lookups; only the wrapper name
    ''' differs.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetProductTypeByStockCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetProductTypeByStockCodeRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public StockCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal StockCode As String)
            MyBase.New
            Me.StockCode = StockCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Request without members; its body is an empty GetSecurityByInactive99 element and carries no
    ''' value that narrows the call.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSecurityByInactive99", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetSecurityByInactive99Request
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Single StockCode member in a GetSecurityByStockCode wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSecurityByStockCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetSecurityByStockCodeRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public StockCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal StockCode As String)
            MyBase.New
            Me.StockCode = StockCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Keyed by one ProductType string at Order 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSecuritysByProductType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetSecuritysByProductTypeRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ProductType As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal ProductType As String)
            MyBase.New
            Me.ProductType = ProductType
        End Sub
    End Class
    
    ''' <summary>
    ''' Keyed by v_sStrategyCode; GetStrategyStockByStrategyCodeRequest has the same member under
    ''' another wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStrategyByCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetStrategyByCodeRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStrategyCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sStrategyCode As String)
            MyBase.New
            Me.v_sStrategyCode = v_sStrategyCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Request without members; its body is an empty GetStrategySdf element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStrategySdf", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetStrategySdfRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Same v_sStrategyCode member as GetStrategyByCodeRequest, wrapped in
    ''' GetStrategyStockByStrategyCode.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStrategyStockByStrategyCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetStrategyStockByStrategyCodeRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStrategyCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sStrategyCode As String)
            MyBase.New
            Me.v_sStrategyCode = v_sStrategyCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Request without members; its body is an empty GetStrategyStockSdf element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStrategyStockSdf", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetStrategyStockSdfRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Keyed by v_ClientCode, inside a GetTaxPayerByClientCode wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTaxPayerByClientCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetTaxPayerByClientCodeRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_ClientCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_ClientCode As String)
            MyBase.New
            Me.v_ClientCode = v_ClientCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Keyed by v_sFundCode; GetTbl_aaAAAFundSDFRequest below takes no key.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTbl_aaAAAFundSDFByFundCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetTbl_aaAAAFundSDFByFundCodeRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sFundCode As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Request without members; its body is an empty GetTbl_aaAAAFundSDF element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTbl_aaAAAFundSDF", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetTbl_aaAAAFundSDFRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Keyed by v_sStockCode rather than StockCode, so its element name differs from the one the
    ''' security lookups above use.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTbl_aaAAASecuritySDFByStockCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetTbl_aaAAASecuritySDFByStockCodeRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sStockCode As String)
            MyBase.New
            Me.v_sStockCode = v_sStockCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Request without members; its body is an empty GetTbl_aaAAASecuritySDF element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTbl_aaAAASecuritySDF", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetTbl_aaAAASecuritySDFRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Also keyed by v_sStockCode, in a GetaaProSecurityPdfByStockCode wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaProSecurityPdfByStockCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetaaProSecurityPdfByStockCodeRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sStockCode As String)
            MyBase.New
            Me.v_sStockCode = v_sStockCode
        End Sub
    End Class
    
    ''' <summary>
    ''' The update requests from here on each carry one table as their only member, at Order 0. It
    ''' is named v_DT everywhere except UpdateFundRequest and UpdateStrategyStockSdfRequest, which
    ''' use DT.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateAddress", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateAddressRequest
        
        ''' <summary>
        ''' The table goes out as a v_DT element. Nothing yields a nil element, while a table with
        ''' no rows is still sent as a table, so the two are different messages.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As dsSDFTran.aaAAAAddressSdfDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the caller's table by reference, so rows changed after construction but before the
        ''' call are part of the message.
        ''' </summary>
        Public Sub New(ByVal v_DT As dsSDFTran.aaAAAAddressSdfDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries a dsSDFTran.aaAAAAmlaControlPersonSdfDataTable as v_DT under an
    ''' UpdateAmlaControlPerson wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateAmlaControlPerson", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateAmlaControlPersonRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As dsSDFTran.aaAAAAmlaControlPersonSdfDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_DT As dsSDFTran.aaAAAAmlaControlPersonSdfDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries a dsSDFTran.aaAAAAmlaPrincipalSdfDataTable as v_DT under an UpdateAmlaPrincipal
    ''' wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateAmlaPrincipal", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateAmlaPrincipalRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As dsSDFTran.aaAAAAmlaPrincipalSdfDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_DT As dsSDFTran.aaAAAAmlaPrincipalSdfDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries a dsSDFTran.aaAAAAMLAsdfDataTable as v_DT under an UpdateAmla wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateAmla", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateAmlaRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As dsSDFTran.aaAAAAMLAsdfDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_DT As dsSDFTran.aaAAAAMLAsdfDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries a dsSDFTran.aaAAAAmlaTaggingSdfDataTable as v_DT under an UpdateAmlaTagging wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateAmlaTagging", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateAmlaTaggingRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As dsSDFTran.aaAAAAmlaTaggingSdfDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_DT As dsSDFTran.aaAAAAmlaTaggingSdfDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries a dsSDFTran.aaAAAAmlaTaxPayerSdfDataTable as v_DT; UpdateTaxPayerRequest below
    ''' carries a different table type.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateAmlaTaxPayer", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateAmlaTaxPayerRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As dsSDFTran.aaAAAAmlaTaxPayerSdfDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_DT As dsSDFTran.aaAAAAmlaTaxPayerSdfDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    ''' <summary>
    ''' Its table type is aaAAAFundGrpAssignSdfDataTable, not the aaAAAFundGrpSdfDataTable of
    ''' UpdateaaAAAFundGrpSdfRequest, so the two updates take different tables.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateFundGroup", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateFundGroupRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As dsSDFTran.aaAAAFundGrpAssignSdfDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_DT As dsSDFTran.aaAAAFundGrpAssignSdfDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    ''' <summary>
    ''' One of the two update requests whose member is named DT rather than v_DT; the element name
    ''' follows the field name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateFund", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateFundRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DT As dsSDFTran.aaAAAFundSdfDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal DT As dsSDFTran.aaAAAFundSdfDataTable)
            MyBase.New
            Me.DT = DT
        End Sub
    End Class
    
    ''' <summary>
    ''' Update carrying an aaAAAStrategySdfDataTable as v_DT.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateStrategy", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateStrategyRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As dsSDFTran.aaAAAStrategySdfDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_DT As dsSDFTran.aaAAAStrategySdfDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    ''' <summary>
    ''' The second DT-named update, holding an aaAAAStrategyStockSdfDataTable.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateStrategyStockSdf", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateStrategyStockSdfRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DT As dsSDFTran.aaAAAStrategyStockSdfDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal DT As dsSDFTran.aaAAAStrategyStockSdfDataTable)
            MyBase.New
            Me.DT = DT
        End Sub
    End Class
    
    ''' <summary>
    ''' Update carrying an aaAAATaxPayerSdfDataTable as v_DT, wrapped in UpdateTaxPayer.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateTaxPayer", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateTaxPayerRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As dsSDFTran.aaAAATaxPayerSdfDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_DT As dsSDFTran.aaAAATaxPayerSdfDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    ''' <summary>
    ''' The wrapper UpdateaaAAAFundGrpSdf keeps the lower-case aa of the class name. XML element
    ''' names are matched with case, so that casing must not change.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateaaAAAFundGrpSdf", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateaaAAAFundGrpSdfRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As dsSDFTran.aaAAAFundGrpSdfDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets v_DT from the argument, keeping the same table reference.
        ''' </summary>
        Public Sub New(ByVal v_DT As dsSDFTran.aaAAAFundGrpSdfDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
End Namespace
