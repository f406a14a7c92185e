' Four request message contracts carry typed data tables to service operations whose wrapper
' elements are DupCshStockSecurityWizard, DupBndStockSecurityWizard, DupEqtStockSecurityWizard and
' DupDerStockSecurityWizard. Each class is sent as one wrapper element, with its public fields
' written as child elements in the sequence set by their Order values. All four contracts share
' DTSec at Order 0, DTRpt at Order 2 and DTLimit at Order 3, and each puts a table for its own
' kind at Order 1. The bond contract also adds DTSecRating at Order 4. A caller fills the fields
' through the full constructor, or sets them after using the empty one, and then passes the object
' to the service call.
Namespace RS_Security
    
    ''' <summary>
    ''' Because IsWrapped is True, the body members are not sent as separate top-level parts but are
    ''' nested inside one DupCshStockSecurityWizard element. Changing WrapperName or
    ''' WrapperNamespace changes the message shape, so the receiving side must expect the same
    ''' values.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DupCshStockSecurityWizard", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DupCshStockSecurityWizardRequest
        
        ''' <summary>
        ''' Order 0 makes DTSec the first child of the wrapper. When the XML serializer handles this
        ''' contract, IsNullable True writes a Nothing table as an explicit nil element instead of
        ''' leaving the element out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTSec As dsSDFTran.aaAAASecuritySdfDataTable
        
        ''' <summary>
        ''' The cash table sits at Order 1, between DTSec and DTRpt. Renumbering any Order value
        ''' reorders the elements and can break a peer that reads them in the existing sequence.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTCsh As dsSDFCash.aaCshSecurityPdfDataTable
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTRpt As dsClReportWizard.aaAAARptAttributeSdfDataTable
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTLimit As dsSDFCompliance._Limit_StockAttributeDataTable
        
        ''' <summary>
        ''' All four fields stay Nothing here. Serialization needs this constructor to create an
        ''' instance before it fills the fields from an incoming message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Each argument reference is stored in the field of the same name, and Me. tells the field
        ''' apart from the parameter. No argument is checked, so a Nothing table passes through and
        ''' is sent as nil.
        ''' </summary>
        Public Sub New(ByVal DTSec As dsSDFTran.aaAAASecuritySdfDataTable, ByVal DTCsh As dsSDFCash.aaCshSecurityPdfDataTable, ByVal DTRpt As dsClReportWizard.aaAAARptAttributeSdfDataTable, ByVal DTLimit As dsSDFCompliance._Limit_StockAttributeDataTable)
            MyBase.New
            Me.DTSec = DTSec
            Me.DTCsh = DTCsh
            Me.DTRpt = DTRpt
            Me.DTLimit = DTLimit
        End Sub
    End Class
    
    ''' <summary>
    ''' The bond request follows the cash pattern but carries five body members, so its wrapper
    ''' holds one more child element than the other three contracts.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DupBndStockSecurityWizard", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DupBndStockSecurityWizardRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTSec As dsSDFTran.aaAAASecuritySdfDataTable
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTBnd As dsSDFBond.aaBndSecurityPdfDataTable
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTRpt As dsClReportWizard.aaAAARptAttributeSdfDataTable
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTLimit As dsSDFCompliance._Limit_StockAttributeDataTable
        
        ''' <summary>
        ''' Order 4 puts the rating table last, after DTLimit, and no other contract in this
        ''' namespace has a matching member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTSecRating As dsSDFBond.aaBNDSecurityRatingPDFDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters run in the same sequence as Order 0 through 4, so a positional call lines
        ''' up with the element order in the message. For example, the fifth argument lands in
        ''' DTSecRating and is written last.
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
    ''' The equity request has the same four-member shape as the cash one, but Order 1 holds the
    ''' dsSDFEquity table and the wrapper element is DupEqtStockSecurityWizard.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DupEqtStockSecurityWizard", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DupEqtStockSecurityWizardRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTSec As dsSDFTran.aaAAASecuritySdfDataTable
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTEqt As dsSDFEquity.aaEqtSecurityPdfDataTable
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTRpt As dsClReportWizard.aaAAARptAttributeSdfDataTable
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTLimit As dsSDFCompliance._Limit_StockAttributeDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The argument order matches Order 0 through 3, so the equity table must be passed second
        ''' to land at Order 1.
        ''' </summary>
        Public Sub New(ByVal DTSec As dsSDFTran.aaAAASecuritySdfDataTable, ByVal DTEqt As dsSDFEquity.aaEqtSecurityPdfDataTable, ByVal DTRpt As dsClReportWizard.aaAAARptAttributeSdfDataTable, ByVal DTLimit As dsSDFCompliance._Limit_StockAttributeDataTable)
            MyBase.New
            Me.DTSec = DTSec
            Me.DTEqt = DTEqt
            Me.DTRpt = DTRpt
            Me.DTLimit = DTLimit
        End Sub
    End Class
    
    ''' <summary>
    ''' The derivative request uses the same four-member layout, with the dsSDFDer table at Order 1
    ''' inside a DupDerStockSecurityWizard wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DupDerStockSecurityWizard", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DupDerStockSecurityWizardRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTSec As dsSDFTran.aaAAASecuritySdfDataTable
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTDer As dsSDFDer.aaDerSecurityPdfDataTable
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTRpt As dsClReportWizard.aaAAARptAttributeSdfDataTable
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTLimit As dsSDFCompliance._Limit_StockAttributeDataTable
        
        ''' <summary>
        ''' Leaves DTSec, DTDer, DTRpt and DTLimit as Nothing until they are set or filled during
        ''' deserialization.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores each reference without checking it. A Nothing DTDer therefore reaches the message
        ''' as a nil element at Order 1 rather than raising an error here.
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
