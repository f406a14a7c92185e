' Defines five wrapped request message contracts for a SOAP service, each holding two or three
' string parameters for a lookup by fund code and principal, and in two cases also by control
' person. A client fills one through its constructor and passes it to the channel. The channel
' serializes the public fields as child elements of a wrapper element named by WrapperName in the
' tempuri.org namespace. Element order follows each field's Order value and element names follow
' the field names, so renaming or reordering a field changes the message the service receives. The
' classes share no state.
Option Strict On
Option Explicit On


Namespace RS_RadarReport
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaPrincipalByFundCodeAndPrincipal", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAmlaPrincipalByFundCodeAndPrincipalRequest
        
        ''' <summary>
        ''' Order 0 puts this element first inside the wrapper; with IsNullable, a Nothing value is
        ''' sent as an element marked xsi:nil instead of being left out, so the element is present
        ''' even when no value is set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Code As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Principal As String
        
        ''' <summary>
        ''' The XML serializer needs a public parameterless constructor, which creates the instance
        ''' before the fields are set; keep it even if callers only use the two-argument form.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Me. separates each field from the parameter of the same name; without it, each parameter
        ''' would be assigned to itself and the field would stay Nothing.
        ''' </summary>
        Public Sub New(ByVal v_Code As String, ByVal v_Principal As String)
            MyBase.New
            Me.v_Code = v_Code
            Me.v_Principal = v_Principal
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaTaggingByFundCodeAndPrincipalAndControlPerson", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonRequest
        
        ''' <summary>
        ''' With Order 0, 1 and 2, an instance built as New("F1", "P1", "C1") produces the wrapper
        ''' children v_Code, v_sPrincipal and v_sControlPerson, in that order.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Code As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPrincipal As String
        
        ''' <summary>
        ''' Order 2 places the control person last; passing Nothing here still emits the element,
        ''' marked nil.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sControlPerson As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The argument order matches the Order values, so positional callers supply the values in
        ''' wire order.
        ''' </summary>
        Public Sub New(ByVal v_Code As String, ByVal v_sPrincipal As String, ByVal v_sControlPerson As String)
            MyBase.New
            Me.v_Code = v_Code
            Me.v_sPrincipal = v_sPrincipal
            Me.v_sControlPerson = v_sControlPerson
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaControlPersonByFundAndPrincipal", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAmlaControlPersonByFundAndPrincipalRequest
        
        ''' <summary>
        ''' The classes above name their first field v_Code, while this one uses v_sFundCode, so the
        ''' first element name differs between these operations.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPrincipal As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sPrincipal As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sPrincipal = v_sPrincipal
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaControlPersonByFundAndPrincipalAndControlPerson", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAmlaControlPersonByFundAndPrincipalAndControlPersonRequest
        
        ''' <summary>
        ''' Same two leading elements as GetAmlaControlPersonByFundAndPrincipalRequest, plus
        ''' v_sControlPerson at Order 2, inside its own wrapper name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPrincipal As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sControlPerson As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the fields in the same sequence as their Order values, matching the other
        ''' three-argument constructor.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sPrincipal As String, ByVal v_sControlPerson As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sPrincipal = v_sPrincipal
            Me.v_sControlPerson = v_sControlPerson
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaTaxPayerByFundAndPrincipal", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAmlaTaxPayerByFundAndPrincipalRequest
        
        ''' <summary>
        ''' The fields, orders and nullability are the same as in
        ''' GetAmlaControlPersonByFundAndPrincipalRequest, so only the wrapper name tells the two
        ''' message bodies apart.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPrincipal As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both arguments may be Nothing; the serializer then writes two nil elements instead of
        ''' failing.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sPrincipal As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sPrincipal = v_sPrincipal
        End Sub
    End Class
    
End Namespace
