' Defines four wrapped WCF request message contracts, one per wizard operation, each carrying
' typed DataTables as ordered body members. A caller builds a request with the full constructor,
' or with the empty one plus field assignments. The service stack then serializes it as one
' wrapper element named after the operation, in the tempuri.org namespace, with child elements
' following the Order values. All four share DTSec at position 0, DTRpt at 2 and DTLimit at 3, and
' differ in the table at position 1. Only the Bnd request adds a fifth member, DTSecRating. No
' member is validated, so any table may be Nothing.
Namespace RS_Setting

    ''' <summary>
    ''' The wrapper name must match the operation name the service expects. IsWrapped True puts all
    ''' body members inside that single element rather than as top-level siblings in the message
    ''' body.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="DupCshStockSecurityWizard", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class DupCshStockSecurityWizardRequest

        ''' <summary>
        ''' Order 0 places this element first inside the wrapper. IsNullable True means a Nothing
        ''' table is still written as an element marked nil rather than being omitted, so the
        ''' receiver sees an explicit null.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public DTSec As dsSDFTran.aaAAASecuritySdfDataTable

        ''' <summary>
        ''' Order 1 holds the table specific to this operation. Changing Order values relative to
        ''' the other members would change the element sequence and break a peer expecting the
        ''' current layout.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public DTCsh As dsSDFCash.aaCshSecurityPdfDataTable

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public DTRpt As dsClReportWizard.aaAAARptAttributeSdfDataTable

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public DTLimit As dsSDFCompliance._Limit_StockAttributeDataTable

        ''' <summary>
        ''' Leaves every table Nothing, so the message can be created empty and its fields filled
        ''' one by one, as a deserializer does.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Stores each argument in its matching field with no checks. The parameter order mirrors
        ''' the body Order values 0 to 3.
        ''' </summary>
        Public Sub New(DTSec As dsSDFTran.aaAAASecuritySdfDataTable, DTCsh As dsSDFCash.aaCshSecurityPdfDataTable, DTRpt As dsClReportWizard.aaAAARptAttributeSdfDataTable, DTLimit As dsSDFCompliance._Limit_StockAttributeDataTable)
            MyBase.New()
            Me.DTSec = DTSec
            Me.DTCsh = DTCsh
            Me.DTRpt = DTRpt
            Me.DTLimit = DTLimit
        End Sub

    End Class


    ''' <summary>
    ''' Same shape as the Csh request, but with a Bnd table at position 1 and an extra rating table,
    ''' giving five body members.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="DupBndStockSecurityWizard", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class DupBndStockSecurityWizardRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public DTSec As dsSDFTran.aaAAASecuritySdfDataTable

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public DTBnd As dsSDFBond.aaBndSecurityPdfDataTable

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public DTRpt As dsClReportWizard.aaAAARptAttributeSdfDataTable

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public DTLimit As dsSDFCompliance._Limit_StockAttributeDataTable

        ''' <summary>
        ''' Order 4 makes the rating table the last element. It appears only in this request, so the
        ''' other three operations never carry it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public DTSecRating As dsSDFBond.aaBNDSecurityRatingPDFDataTable

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Takes five arguments in body order 0 to 4. Passing Nothing for DTSecRating still
        ''' produces a nil element because of IsNullable.
        ''' </summary>
        Public Sub New(DTSec As dsSDFTran.aaAAASecuritySdfDataTable, DTBnd As dsSDFBond.aaBndSecurityPdfDataTable, DTRpt As dsClReportWizard.aaAAARptAttributeSdfDataTable, DTLimit As dsSDFCompliance._Limit_StockAttributeDataTable, DTSecRating As dsSDFBond.aaBNDSecurityRatingPDFDataTable)
            MyBase.New()
            Me.DTSec = DTSec
            Me.DTBnd = DTBnd
            Me.DTRpt = DTRpt
            Me.DTLimit = DTLimit
            Me.DTSecRating = DTSecRating
        End Sub

    End Class

    ''' <summary>
    ''' Matches the Csh request except for the Eqt table at Order 1, with four body members.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="DupEqtStockSecurityWizard", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class DupEqtStockSecurityWizardRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public DTSec As dsSDFTran.aaAAASecuritySdfDataTable

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public DTEqt As dsSDFEquity.aaEqtSecurityPdfDataTable

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public DTRpt As dsClReportWizard.aaAAARptAttributeSdfDataTable

        ''' <summary>
        ''' DTLimit has the same compliance table type in all four requests and is always the last
        ''' of four elements in the requests that have four.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public DTLimit As dsSDFCompliance._Limit_StockAttributeDataTable

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(DTSec As dsSDFTran.aaAAASecuritySdfDataTable, DTEqt As dsSDFEquity.aaEqtSecurityPdfDataTable, DTRpt As dsClReportWizard.aaAAARptAttributeSdfDataTable, DTLimit As dsSDFCompliance._Limit_StockAttributeDataTable)
            MyBase.New()
            Me.DTSec = DTSec
            Me.DTEqt = DTEqt
            Me.DTRpt = DTRpt
            Me.DTLimit = DTLimit
        End Sub

    End Class


    ''' <summary>
    ''' Der variant with the Der table at Order 1. Apart from that table, its members, order and
    ''' constructors match the Csh and Eqt requests.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="DupDerStockSecurityWizard", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class DupDerStockSecurityWizardRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public DTSec As dsSDFTran.aaAAASecuritySdfDataTable

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public DTDer As dsSDFDer.aaDerSecurityPdfDataTable

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public DTRpt As dsClReportWizard.aaAAARptAttributeSdfDataTable

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public DTLimit As dsSDFCompliance._Limit_StockAttributeDataTable

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Assigns the four fields in body order. A Nothing argument leaves its field Nothing,
        ''' which then serializes as a nil element.
        ''' </summary>
        Public Sub New(DTSec As dsSDFTran.aaAAASecuritySdfDataTable, DTDer As dsSDFDer.aaDerSecurityPdfDataTable, DTRpt As dsClReportWizard.aaAAARptAttributeSdfDataTable, DTLimit As dsSDFCompliance._Limit_StockAttributeDataTable)
            MyBase.New()
            Me.DTSec = DTSec
            Me.DTDer = DTDer
            Me.DTRpt = DTRpt
            Me.DTLimit = DTLimit
        End Sub

    End Class

End Namespace
