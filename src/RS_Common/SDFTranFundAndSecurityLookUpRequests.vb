' Defines the request messages for a WCF service. Each class becomes one wrapped SOAP body: the
' wrapper element carries the operation name in the tempuri.org namespace, and its child elements
' are the class's public string fields. A caller fills a request through the all-fields
' constructor, or sets the fields after the parameterless one, then hands it to the service proxy,
' which serializes it. The receiving side rebuilds the same type through the parameterless
' constructor. The classes share no state and none of them checks its inputs, so empty or null
' codes pass through unchanged.
Option Strict On
Option Explicit On


Namespace RS_Common
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DupFund", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DupFundRequest
        
        ''' <summary>
        ''' The Order values fix the element sequence inside the DupFund wrapper: source code, then
        ''' target code, prefix, name and description. Renumbering or reordering them changes the
        ''' sequence the other end's contract is built against. Because IsNullable is true,
        ''' XmlSerializer writes a null string as an empty element marked xsi:nil instead of leaving
        ''' the element out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSourceFundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTargetFundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTargetFundPrefix As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTargetFundName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTargetFundDesc As String
        
        ''' <summary>
        ''' The serializer needs a parameterless constructor to create the instance before it fills
        ''' the fields from an incoming message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Each parameter maps onto the field with the same name. The Me qualifier is required
        ''' because the parameters shadow the fields; without it each line would assign a parameter
        ''' to itself and leave every field Nothing.
        ''' </summary>
        Public Sub New(ByVal v_sSourceFundCode As String, ByVal v_sTargetFundCode As String, ByVal v_sTargetFundPrefix As String, ByVal v_sTargetFundName As String, ByVal v_sTargetFundDesc As String)
            MyBase.New
            Me.v_sSourceFundCode = v_sSourceFundCode
            Me.v_sTargetFundCode = v_sTargetFundCode
            Me.v_sTargetFundPrefix = v_sTargetFundPrefix
            Me.v_sTargetFundName = v_sTargetFundName
            Me.v_sTargetFundDesc = v_sTargetFundDesc
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundRptGrp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundRptGrpRequest
        
        ''' <summary>
        ''' FundCode and GrpCode travel as elements 0 and 1 of the GetFundRptGrp wrapper. The add
        ''' and delete requests below use the identical two-field layout and differ only in wrapper
        ''' name, so the operation is told apart by the wrapper element, not by the fields.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public FundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GrpCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Argument order follows the Order values, so a positional call such as New("F1", "G1")
        ''' sends F1 as FundCode and G1 as GrpCode.
        ''' </summary>
        Public Sub New(ByVal FundCode As String, ByVal GrpCode As String)
            MyBase.New
            Me.FundCode = FundCode
            Me.GrpCode = GrpCode
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddFundRptGrp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AddFundRptGrpRequest
        
        ''' <summary>
        ''' The FundCode then GrpCode order matches the lookup request, so a pair used in a
        ''' GetFundRptGrp call can be sent unchanged in an AddFundRptGrp call.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public FundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GrpCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal FundCode As String, ByVal GrpCode As String)
            MyBase.New
            Me.FundCode = FundCode
            Me.GrpCode = GrpCode
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DelFundRptGrp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DelFundRptGrpRequest
        
        ''' <summary>
        ''' For DelFundRptGrp a null FundCode or GrpCode is still sent, as a nil element. Nothing in
        ''' this type stops a delete request from going out with a missing key.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public FundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GrpCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The assignments rely on Me for the same shadowing reason as in the other request
        ''' constructors.
        ''' </summary>
        Public Sub New(ByVal FundCode As String, ByVal GrpCode As String)
            MyBase.New
            Me.FundCode = FundCode
            Me.GrpCode = GrpCode
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSecurityLookUp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetSecurityLookUpRequest
        
        ''' <summary>
        ''' The stock code comes first and v_strTop second. Both are carried as strings, so this
        ''' type imposes no format or range on either value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strStockCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strTop As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' A positional call with the stock code first and v_strTop second produces the element
        ''' sequence the contract declares.
        ''' </summary>
        Public Sub New(ByVal v_strStockCode As String, ByVal v_strTop As String)
            MyBase.New
            Me.v_strStockCode = v_strStockCode
            Me.v_strTop = v_strTop
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSecurityLookUpByProductType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetSecurityLookUpByProductTypeRequest
        
        ''' <summary>
        ''' This request carries three ordered elements: stock code, product type, then
        ''' v_sSelectTop. With no ElementName given, each child element takes its field's name. The
        ''' names here use the v_s prefix rather than the v_str prefix of GetSecurityLookUpRequest,
        ''' so the two requests do not share element names on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sProductType As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSelectTop As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Argument order matches Order 0 to 2, so New(stock, productType, selectTop) yields the
        ''' declared element sequence.
        ''' </summary>
        Public Sub New(ByVal v_sStockCode As String, ByVal v_sProductType As String, ByVal v_sSelectTop As String)
            MyBase.New
            Me.v_sStockCode = v_sStockCode
            Me.v_sProductType = v_sProductType
            Me.v_sSelectTop = v_sSelectTop
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
    System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
    System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
    System.ServiceModel.MessageContractAttribute(WrapperName:="GetValuationMethod", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>
    Partial Public Class GetValuationMethodRequest

        ''' <summary>
        ''' Product type precedes security type in the GetValuationMethod body. Swapping the Order
        ''' values would change the element sequence the other side is built against.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public v_sProductType As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public v_sSecurityType As String

        ''' <summary>
        ''' As in the other requests, this empty constructor is the one the serializer uses when
        ''' reading a message.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' The parameters shadow the fields, so the Me qualifier is what makes these assignments
        ''' reach the fields.
        ''' </summary>
        Public Sub New(ByVal v_sProductType As String, ByVal v_sSecurityType As String)
            MyBase.New()
            Me.v_sProductType = v_sProductType
            Me.v_sSecurityType = v_sSecurityType
        End Sub
    End Class
End Namespace
