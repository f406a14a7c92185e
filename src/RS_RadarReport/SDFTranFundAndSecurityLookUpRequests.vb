' Request messages for a WCF SOAP client. Each class is one wrapped message body: the root element
' takes the class's wrapper name, and the public String fields become its child elements in the
' same namespace. A caller fills a class through the positional constructor or by setting fields,
' then hands it to the operation that takes it. The classes hold no logic and share no state.
' Option Strict and Option Explicit make every assignment here a checked String-to-String copy
' with declared names, so a mistyped field fails to compile.
Option Strict On
Option Explicit On


Namespace RS_RadarReport
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DupFund", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DupFundRequest
        
        ''' <summary>
        ''' Order fixes where each element sits in the body, here 0 through 4 across the five
        ''' fields. Moving a declaration changes nothing on the wire, but changing an Order value
        ''' moves the element and must still match what the service expects. IsNullable means that
        ''' under the XmlSerializer, a field left as Nothing is still written as an empty element
        ''' marked nil rather than dropped.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSourceFundCode As String
        
        ''' <summary>
        ''' Every field below shares the same namespace and nullability as the first; only its Order
        ''' value differs.
        ''' </summary>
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
        ''' The empty constructor leaves all five fields Nothing, so a message sent without setting
        ''' them carries five nil elements.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments map by position to the fields of the same name. Me. is what separates each
        ''' field from the parameter that hides it; without it, each line would assign the parameter
        ''' to itself. For example, New("F1", "F2", Nothing, "N", "D") yields a DupFund body with
        ''' elements F1, F2, a nil prefix element, N and D, in that order.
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
        ''' GetFundRptGrpRequest, AddFundRptGrpRequest and DelFundRptGrpRequest have the same two
        ''' fields with the same Order values. Only the wrapper name differs, so their children look
        ''' identical and the root element alone tells the three bodies apart.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public FundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GrpCode As String
        
        ''' <summary>
        ''' As in DupFundRequest, the empty constructor leaves both codes Nothing, so both go out as
        ''' nil elements unless set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' For example, New("ABC", Nothing) sends FundCode ABC followed by a nil GrpCode element;
        ''' nothing checks that either code is present.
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
        ''' Same layout as GetFundRptGrpRequest: FundCode first, GrpCode second, both written even
        ''' when Nothing.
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
        ''' Same layout again, under the DelFundRptGrp wrapper; a change to one of the three
        ''' classes' fields has to be mirrored in the other two to keep their bodies alike.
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
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSecurityLookUp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetSecurityLookUpRequest
        
        ''' <summary>
        ''' Both fields are strings, v_strTop included; nothing here converts or checks it, so
        ''' whatever text the caller passes is sent as is.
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
        ''' For example, New("XYZ", "10") produces a GetSecurityLookUp body with v_strStockCode XYZ
        ''' followed by v_strTop 10.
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
        ''' These fields use the v_s prefix, unlike v_str in GetSecurityLookUpRequest. Element names
        ''' come from field names when no Name is given, so renaming a field renames its element on
        ''' the wire and breaks the match with the service.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sProductType As String
        
        ''' <summary>
        ''' v_sSelectTop comes last at Order 2, after the product type, and like v_strTop it is sent
        ''' as plain text.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSelectTop As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same positional mapping: New("XYZ", "P", "5") fills the stock code, the product type and
        ''' v_sSelectTop, in that order.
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
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetValuationMethod", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetValuationMethodRequest
        
        ''' <summary>
        ''' Two nullable strings, product type at Order 0 and security type at Order 1, inside a
        ''' GetValuationMethod wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sProductType As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSecurityType As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Passing Nothing for either argument still yields that element, marked nil, so the
        ''' service always receives both children.
        ''' </summary>
        Public Sub New(ByVal v_sProductType As String, ByVal v_sSecurityType As String)
            MyBase.New
            Me.v_sProductType = v_sProductType
            Me.v_sSecurityType = v_sSecurityType
        End Sub
    End Class
    
End Namespace
