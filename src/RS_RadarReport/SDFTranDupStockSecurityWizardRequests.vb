' Defines four wrapped request messages for service operations. Each one carries a set of typed
' data tables in one message body. The wrapper names are DupCshStockSecurityWizard,
' DupBndStockSecurityWizard, DupEqtStockSecurityWizard and DupDerStockSecurityWizard. A caller
' builds one with the full constructor, or with the empty one and then the public fields, and
' hands it to the matching operation. The Order values fix the element sequence inside each
' wrapper. Renaming a wrapper, namespace or field changes the message shape, so the other side of
' the contract must change with it.
Option Strict On
Option Explicit On

Imports System

Namespace RS_RadarReport
    
    ''' <summary>
    ''' The wrapper element DupCshStockSecurityWizard holds four body members in Order 0 to 3:
    ''' DTSec, DTCsh, DTRpt and DTLimit. DebuggerStepThrough makes the debugger step over this
    ''' class's code. EditorBrowsable Advanced lets editors hide it from ordinary member lists.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DupCshStockSecurityWizard", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DupCshStockSecurityWizardRequest
        
        ''' <summary>
        ''' IsNullable true means a Nothing field is still written, as an element marked nil. It is
        ''' not left out, so the receiver always finds all four elements in order.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTSec As Global.dsSDFTran.aaAAASecuritySdfDataTable
        
        ''' <summary>
        ''' Order 1 places this table right after DTSec. Swapping Order values reorders the body
        ''' elements and no longer matches what the receiver expects.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTCsh As Global.dsSDFCash.aaCshSecurityPdfDataTable
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTRpt As Global.dsClReportWizard.aaAAARptAttributeSdfDataTable
        
        ''' <summary>
        ''' DTLimit uses the same table type in all four requests, always at Order 3.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTLimit As Global.dsSDFCompliance._Limit_StockAttributeDataTable
        
        ''' <summary>
        ''' A public parameterless constructor lets the serializer create the object while reading a
        ''' message and then fill the fields. It leaves every field Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns each argument to the field of the same name and checks none of them, so any
        ''' Nothing argument goes out as a nil element.
        ''' </summary>
        Public Sub New(ByVal DTSec As Global.dsSDFTran.aaAAASecuritySdfDataTable, ByVal DTCsh As Global.dsSDFCash.aaCshSecurityPdfDataTable, ByVal DTRpt As Global.dsClReportWizard.aaAAARptAttributeSdfDataTable, ByVal DTLimit As Global.dsSDFCompliance._Limit_StockAttributeDataTable)
            MyBase.New
            Me.DTSec = DTSec
            Me.DTCsh = DTCsh
            Me.DTRpt = DTRpt
            Me.DTLimit = DTLimit
        End Sub
    End Class
    
    ''' <summary>
    ''' This request keeps the same first four slots as the Csh request, with the dsSDFBond table at
    ''' Order 1. It is the only request in this namespace with a fifth member.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DupBndStockSecurityWizard", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DupBndStockSecurityWizardRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTSec As Global.dsSDFTran.aaAAASecuritySdfDataTable
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTBnd As Global.dsSDFBond.aaBndSecurityPdfDataTable
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTRpt As Global.dsClReportWizard.aaAAARptAttributeSdfDataTable
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTLimit As Global.dsSDFCompliance._Limit_StockAttributeDataTable
        
        ''' <summary>
        ''' DTSecRating takes Order 4, so it is written last inside the DupBndStockSecurityWizard
        ''' wrapper. A new member here needs a fresh Order value to keep the sequence unambiguous.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTSecRating As Global.dsSDFBond.aaBNDSecurityRatingPDFDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes its five arguments in the same sequence as the Order values and stores each in its
        ''' field unchecked.
        ''' </summary>
        Public Sub New(ByVal DTSec As Global.dsSDFTran.aaAAASecuritySdfDataTable, ByVal DTBnd As Global.dsSDFBond.aaBndSecurityPdfDataTable, ByVal DTRpt As Global.dsClReportWizard.aaAAARptAttributeSdfDataTable, ByVal DTLimit As Global.dsSDFCompliance._Limit_StockAttributeDataTable, ByVal DTSecRating As Global.dsSDFBond.aaBNDSecurityRatingPDFDataTable)
            MyBase.New
            Me.DTSec = DTSec
            Me.DTBnd = DTBnd
            Me.DTRpt = DTRpt
            Me.DTLimit = DTLimit
            Me.DTSecRating = DTSecRating
        End Sub
    End Class
    
    ''' <summary>
    ''' This request matches the Csh layout, but slot 1 holds a dsSDFEquity table under the wrapper
    ''' DupEqtStockSecurityWizard.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DupEqtStockSecurityWizard", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DupEqtStockSecurityWizardRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTSec As Global.dsSDFTran.aaAAASecuritySdfDataTable
        
        ''' <summary>
        ''' This sits at Order 1 because the Order attribute sets its place, not its position in the
        ''' source.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTEqt As Global.dsSDFEquity.aaEqtSecurityPdfDataTable
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTRpt As Global.dsClReportWizard.aaAAARptAttributeSdfDataTable
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTLimit As Global.dsSDFCompliance._Limit_StockAttributeDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the four tables as given. Leave any table Nothing to send a nil element in its
        ''' slot.
        ''' </summary>
        Public Sub New(ByVal DTSec As Global.dsSDFTran.aaAAASecuritySdfDataTable, ByVal DTEqt As Global.dsSDFEquity.aaEqtSecurityPdfDataTable, ByVal DTRpt As Global.dsClReportWizard.aaAAARptAttributeSdfDataTable, ByVal DTLimit As Global.dsSDFCompliance._Limit_StockAttributeDataTable)
            MyBase.New
            Me.DTSec = DTSec
            Me.DTEqt = DTEqt
            Me.DTRpt = DTRpt
            Me.DTLimit = DTLimit
        End Sub
    End Class
    
    ''' <summary>
    ''' This request matches the Csh layout, but slot 1 holds a dsSDFDer table under the wrapper
    ''' DupDerStockSecurityWizard.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DupDerStockSecurityWizard", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DupDerStockSecurityWizardRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTSec As Global.dsSDFTran.aaAAASecuritySdfDataTable
        
        ''' <summary>
        ''' This sits at Order 1, between DTSec and DTRpt, as in the other three requests.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTDer As Global.dsSDFDer.aaDerSecurityPdfDataTable
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTRpt As Global.dsClReportWizard.aaAAARptAttributeSdfDataTable
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTLimit As Global.dsSDFCompliance._Limit_StockAttributeDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies each argument into its field and does no validation. A caller that sends all four
        ''' as Nothing still produces a well-formed wrapper with four nil elements.
        ''' </summary>
        Public Sub New(ByVal DTSec As Global.dsSDFTran.aaAAASecuritySdfDataTable, ByVal DTDer As Global.dsSDFDer.aaDerSecurityPdfDataTable, ByVal DTRpt As Global.dsClReportWizard.aaAAARptAttributeSdfDataTable, ByVal DTLimit As Global.dsSDFCompliance._Limit_StockAttributeDataTable)
            MyBase.New
            Me.DTSec = DTSec
            Me.DTDer = DTDer
            Me.DTRpt = DTRpt
            Me.DTLimit = DTLimit
        End Sub
    End Class
End Namespace
