' Defines the request message contracts for four duplicate-security wizard operations. Each one
' pairs a shared dsSDFTran security table with a type-specific table from its own dataset, plus
' report-attribute and limit tables. WCF builds one of these objects on the calling side and
' serializes its public fields as ordered child elements inside a named wrapper element. The
' receiving side rebuilds it with the parameterless constructor. The classes share no state and
' call nothing, and only the DupBnd variant carries a fifth member, a rating table.
Option Strict On
Option Explicit On

Imports System
Imports System.ServiceModel


Namespace RS_Common
    
    ''' <summary>
    ''' With IsWrapped true, every body member is written inside one DupCshStockSecurityWizard
    ''' element in the given namespace. That wrapper name and namespace must match the service's
    ''' operation contract, or the message will not map to the operation. DebuggerStepThrough makes
    ''' the debugger step over these members, and EditorBrowsable Advanced hides the class from
    ''' default IntelliSense lists.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DupCshStockSecurityWizard", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DupCshStockSecurityWizardRequest
        
        ''' <summary>
        ''' Order sets the element sequence in the body, so DTSec is written first. IsNullable true
        ''' writes a Nothing table as a nil element instead of omitting it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTSec As dsSDFTran.aaAAASecuritySdfDataTable
        
        ''' <summary>
        ''' Order 1 places this table second. Changing any Order value reorders the XML and must be
        ''' matched on the service side.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTCsh As dsSDFCash.aaCshSecurityPdfDataTable
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTRpt As dsClReportWizard.aaAAARptAttributeSdfDataTable
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTLimit As dsSDFCompliance._Limit_StockAttributeDataTable
        
        ''' <summary>
        ''' The serializer needs this to create an empty instance before it assigns each body member
        ''' from the incoming message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies each argument into the field of the same name. Me. is required because the
        ''' parameters shadow the fields; without it each assignment would write the parameter back
        ''' to itself and leave the fields Nothing.
        ''' </summary>
        Public Sub New(ByVal DTSec As dsSDFTran.aaAAASecuritySdfDataTable, ByVal DTCsh As dsSDFCash.aaCshSecurityPdfDataTable, ByVal DTRpt As dsClReportWizard.aaAAARptAttributeSdfDataTable, ByVal DTLimit As dsSDFCompliance._Limit_StockAttributeDataTable)
            MyBase.New
            Me.DTSec = DTSec
            Me.DTCsh = DTCsh
            Me.DTRpt = DTRpt
            Me.DTLimit = DTLimit
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DupBndStockSecurityWizard", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DupBndStockSecurityWizardRequest
        
        ''' <summary>
        ''' Shares Order 0 and the same table type with the other three requests, so the security
        ''' section serializes the same way in all four.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTSec As dsSDFTran.aaAAASecuritySdfDataTable
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTBnd As dsSDFBond.aaBndSecurityPdfDataTable
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTRpt As dsClReportWizard.aaAAARptAttributeSdfDataTable
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTLimit As dsSDFCompliance._Limit_StockAttributeDataTable
        
        ''' <summary>
        ''' Order 4 makes this rating table the last element. It exists only in this request, so the
        ''' DupBndStockSecurityWizard wrapper carries five children instead of four.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTSecRating As dsSDFBond.aaBNDSecurityRatingPDFDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The argument order follows the body Order, so callers pass the rating table last. Any
        ''' argument may be Nothing, which then serializes as a nil element.
        ''' </summary>
        Public Sub New(ByVal DTSec As dsSDFTran.aaAAASecuritySdfDataTable, ByVal DTBnd As dsSDFBond.aaBndSecurityPdfDataTable, ByVal DTRpt As dsClReportWizard.aaAAARptAttributeSdfDataTable, ByVal DTLimit As dsSDFCompliance._Limit_StockAttributeDataTable, ByVal DTSecRating As dsSDFBond.aaBNDSecurityRatingPDFDataTable)
            MyBase.New
            Me.DTSec = DTSec
            Me.DTBnd = DTBnd
            Me.DTRpt = DTRpt
            Me.DTLimit = DTLimit
            Me.DTSecRating = DTSecRating
        End Sub
    End Class
    
    ''' <summary>
    ''' Same shape as the DupCsh request, except the type-specific table at Order 1 comes from
    ''' dsSDFEquity and the wrapper is named DupEqtStockSecurityWizard.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DupEqtStockSecurityWizard", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DupEqtStockSecurityWizardRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTSec As dsSDFTran.aaAAASecuritySdfDataTable
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTEqt As dsSDFEquity.aaEqtSecurityPdfDataTable
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTRpt As dsClReportWizard.aaAAARptAttributeSdfDataTable
        
        ''' <summary>
        ''' DTLimit uses the same dsSDFCompliance type and Order 3 in all four requests.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTLimit As dsSDFCompliance._Limit_StockAttributeDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal DTSec As dsSDFTran.aaAAASecuritySdfDataTable, ByVal DTEqt As dsSDFEquity.aaEqtSecurityPdfDataTable, ByVal DTRpt As dsClReportWizard.aaAAARptAttributeSdfDataTable, ByVal DTLimit As dsSDFCompliance._Limit_StockAttributeDataTable)
            MyBase.New
            Me.DTSec = DTSec
            Me.DTEqt = DTEqt
            Me.DTRpt = DTRpt
            Me.DTLimit = DTLimit
        End Sub
    End Class
    
    ''' <summary>
    ''' Uses the DupDerStockSecurityWizard wrapper. Its four members match the other requests except
    ''' DTDer, drawn from dsSDFDer, at Order 1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DupDerStockSecurityWizard", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DupDerStockSecurityWizardRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTSec As dsSDFTran.aaAAASecuritySdfDataTable
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTDer As dsSDFDer.aaDerSecurityPdfDataTable
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTRpt As dsClReportWizard.aaAAARptAttributeSdfDataTable
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTLimit As dsSDFCompliance._Limit_StockAttributeDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Argument order mirrors body Order 0 to 3, so positional callers pass DTDer second and
        ''' DTLimit last.
        ''' </summary>
        Public Sub New(ByVal DTSec As dsSDFTran.aaAAASecuritySdfDataTable, ByVal DTDer As dsSDFDer.aaDerSecurityPdfDataTable, ByVal DTRpt As dsClReportWizard.aaAAARptAttributeSdfDataTable, ByVal DTLimit As dsSDFCompliance._Limit_StockAttributeDataTable)
            MyBase.New
            Me.DTSec = DTSec
            Me.DTDer = DTDer
            Me.DTRpt = DTRpt
            Me.DTLimit = DTLimit
        End Sub
    End Class
    
End Namespace
