' Defines wrapped WCF request message contracts, each carrying two or three string parameters for
' the service operation named by its WrapperName. A caller fills an instance through the
' parameterized constructor, and WCF serializes it as one wrapper element whose children are the
' public fields, in ascending Order, in the namespace given in the attributes. The parameterless
' constructors let the serializer create instances when reading messages. The classes share no
' state; each is a plain data holder.
Option Strict On
Option Explicit On


Namespace RS_Setting
    
    ''' <summary>
    ''' The WrapperName must match the operation name the service expects, because with IsWrapped
    ''' true the body's outer element takes that name; renaming it changes the message on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaPrincipalByFundCodeAndPrincipal", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAmlaPrincipalByFundCodeAndPrincipalRequest
        
        ''' <summary>
        ''' Field names become element names and Order fixes their position, so v_Code is sent first
        ''' and v_Principal second; renaming or reordering a field breaks agreement with the
        ''' service. With XmlSerializer formatting, IsNullable true makes a Nothing value travel as
        ''' an explicit nil element instead of the element being left out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Code As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Principal As String
        
        ''' <summary>
        ''' Kept for the serializer, which needs a parameterless constructor; the fields stay
        ''' Nothing until they are set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments are stored unchanged with no checks, so empty strings and Nothing go out
        ''' exactly as given.
        ''' </summary>
        Public Sub New(ByVal v_Code As String, ByVal v_Principal As String)
            MyBase.New
            Me.v_Code = v_Code
            Me.v_Principal = v_Principal
        End Sub
    End Class
    
    ''' <summary>
    ''' Follows the same pattern as the principal request but adds a third body element; Order 0, 1,
    ''' 2 places v_Code, v_sPrincipal and v_sControlPerson in that sequence.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaTaggingByFundCodeAndPrincipalAndControlPerson", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonRequest
        
        ''' <summary>
        ''' This contract names its first element v_Code, while the control-person contracts use
        ''' v_sFundCode; element names must match the service's own parameter names, so keep each
        ''' one as it stands.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Code As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPrincipal As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sControlPerson As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter order follows the Order values, so positional calls fill the elements in wire
        ''' order.
        ''' </summary>
        Public Sub New(ByVal v_Code As String, ByVal v_sPrincipal As String, ByVal v_sControlPerson As String)
            MyBase.New
            Me.v_Code = v_Code
            Me.v_sPrincipal = v_sPrincipal
            Me.v_sControlPerson = v_sControlPerson
        End Sub
    End Class
    
    ''' <summary>
    ''' A two-element request keyed by v_sFundCode and v_sPrincipal.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaControlPersonByFundAndPrincipal", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAmlaControlPersonByFundAndPrincipalRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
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
    ''' Extends the previous contract with v_sControlPerson at Order 2, which is sent after the two
    ''' keys.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaControlPersonByFundAndPrincipalAndControlPerson", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAmlaControlPersonByFundAndPrincipalAndControlPersonRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPrincipal As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sControlPerson As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Each argument goes straight to its field; a Nothing control person is still sent, as a
        ''' nil element.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sPrincipal As String, ByVal v_sControlPerson As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sPrincipal = v_sPrincipal
            Me.v_sControlPerson = v_sControlPerson
        End Sub
    End Class
    
    ''' <summary>
    ''' Uses the same two fields and order as the control-person request, but the distinct
    ''' WrapperName routes it to the tax-payer operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaTaxPayerByFundAndPrincipal", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAmlaTaxPayerByFundAndPrincipalRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPrincipal As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores both values unchanged; the caller supplies the fund code first and the principal
        ''' second.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sPrincipal As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sPrincipal = v_sPrincipal
        End Sub
    End Class
    
End Namespace
