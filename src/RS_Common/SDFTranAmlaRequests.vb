' Defines five wrapped WCF request message contracts, one per service operation, each holding only
' the string arguments for that operation. A caller fills an instance through its argument
' constructor and hands it to a service proxy. The proxy serializes the public fields as child
' elements of a wrapper element named by MessageContractAttribute, in the order set by each Order
' value. The classes share no state and need no call order; each instance is a plain data holder
' with two or three fields.
Option Strict On
Option Explicit On


Namespace RS_Common
    
    ''' <summary>
    ''' IsWrapped true puts the fields inside one element named
    ''' GetAmlaPrincipalByFundCodeAndPrincipal. The service matches the request on that wrapper name
    ''' and namespace, so changing either breaks the call.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaPrincipalByFundCodeAndPrincipal", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAmlaPrincipalByFundCodeAndPrincipalRequest
        
        ''' <summary>
        ''' Order 0 makes this the first child of the wrapper. With IsNullable true, the
        ''' XmlSerializer writes a Nothing value as an element marked nil instead of leaving the
        ''' element out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Code As String
        
        ''' <summary>
        ''' Order 1 places this element after v_Code. The element name comes from the field name, so
        ''' renaming the field changes what is sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Principal As String
        
        ''' <summary>
        ''' Leaves both fields Nothing so the object can be built empty and filled field by field.
        ''' Under IsNullable, such an object is sent as two nil elements.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters share the fields' names, so the Me. qualifier is required. Without it,
        ''' each assignment would write the parameter to itself and leave the field Nothing.
        ''' </summary>
        Public Sub New(ByVal v_Code As String, ByVal v_Principal As String)
            MyBase.New
            Me.v_Code = v_Code
            Me.v_Principal = v_Principal
        End Sub
    End Class
    
    ''' <summary>
    ''' Wrapper for the tagging operation, which takes three arguments. Its first field is v_Code,
    ''' while the control-person and tax-payer contracts below name theirs v_sFundCode. The names
    ''' must stay as the service expects them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaTaggingByFundCodeAndPrincipalAndControlPerson", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Code As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPrincipal As String
        
        ''' <summary>
        ''' Order 2 makes this the last element. Swapping Order values changes the sequence the
        ''' service reads, even if the declaration order stays the same.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sControlPerson As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The argument order matches the Order values, so positional callers fill the elements in
        ''' wire order.
        ''' </summary>
        Public Sub New(ByVal v_Code As String, ByVal v_sPrincipal As String, ByVal v_sControlPerson As String)
            MyBase.New
            Me.v_Code = v_Code
            Me.v_sPrincipal = v_sPrincipal
            Me.v_sControlPerson = v_sControlPerson
        End Sub
    End Class
    
    ''' <summary>
    ''' Same two-field shape as the principal request, but the field is named v_sFundCode, so its
    ''' element is named differently from v_Code.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaControlPersonByFundAndPrincipal", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAmlaControlPersonByFundAndPrincipalRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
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
    
    ''' <summary>
    ''' Extends the two-field control-person request with v_sControlPerson at Order 2, under its own
    ''' wrapper name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaControlPersonByFundAndPrincipalAndControlPerson", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAmlaControlPersonByFundAndPrincipalAndControlPersonRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPrincipal As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sControlPerson As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sPrincipal As String, ByVal v_sControlPerson As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sPrincipal = v_sPrincipal
            Me.v_sControlPerson = v_sControlPerson
        End Sub
    End Class
    
    ''' <summary>
    ''' The tax-payer request sends the same two elements as the control-person request. Only the
    ''' wrapper name tells the service which operation is being called.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaTaxPayerByFundAndPrincipal", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAmlaTaxPayerByFundAndPrincipalRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPrincipal As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the fund code and principal in Order sequence, qualified with Me. for the same
        ''' reason as the other constructors.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sPrincipal As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sPrincipal = v_sPrincipal
        End Sub
    End Class
    
End Namespace
