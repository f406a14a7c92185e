' Defines five request message shapes for a WCF service. Each one carries only string fields that
' identify a fund, a principal and, in two of them, a control person. Every class is a wrapped
' message contract, so its fields are written as child elements of one wrapper element named after
' the operation, in the tempuri.org namespace. A caller fills the fields through the full
' constructor or directly, and the service proxy serializes the object; no class shares state or
' needs any call order. Element order on the wire follows each field's Order value, not its
' position in the source.
Option Strict On
Option Explicit On


Namespace RS_Security
    
    ''' <summary>
    ''' The debugger steps over these members, and the advanced browsable setting can hide the class
    ''' from code completion; the wrapper name has to match the wrapper element the service
    ''' operation expects.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaPrincipalByFundCodeAndPrincipal", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAmlaPrincipalByFundCodeAndPrincipalRequest
        
        ''' <summary>
        ''' Order 0 puts this element first inside the wrapper. IsNullable makes a Nothing value go
        ''' out as an explicitly nil element instead of being left out. The element name comes from
        ''' the field name, so renaming the field changes the message.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Code As String
        
        ''' <summary>
        ''' Order 1 places the principal after the code; swapping the Order values would reorder the
        ''' elements on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Principal As String
        
        ''' <summary>
        ''' Leaves both fields Nothing, so they serialize as nil elements; a parameterless
        ''' constructor is also what the serializer uses when it builds an instance from XML.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies both arguments straight into the fields without checks, so empty or Nothing
        ''' values pass through as given.
        ''' </summary>
        Public Sub New(ByVal v_Code As String, ByVal v_Principal As String)
            MyBase.New
            Me.v_Code = v_Code
            Me.v_Principal = v_Principal
        End Sub
    End Class
    
    ''' <summary>
    ''' Same wrapped layout, with three ordered elements: code, principal, then control person.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaTaggingByFundCodeAndPrincipalAndControlPerson", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Code As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPrincipal As String
        
        ''' <summary>
        ''' Order 2 makes the control person the last element, after the principal at 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sControlPerson As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameter order matches Order values 0, 1 and 2, so positional calls line up with
        ''' the element order.
        ''' </summary>
        Public Sub New(ByVal v_Code As String, ByVal v_sPrincipal As String, ByVal v_sControlPerson As String)
            MyBase.New
            Me.v_Code = v_Code
            Me.v_sPrincipal = v_sPrincipal
            Me.v_sControlPerson = v_sControlPerson
        End Sub
    End Class
    
    ''' <summary>
    ''' The fund field here is named v_sFundCode rather than v_Code, so its element name on the wire
    ''' differs from the one used by the first two requests.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaControlPersonByFundAndPrincipal", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAmlaControlPersonByFundAndPrincipalRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPrincipal As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the fund code and principal as given; a Nothing argument becomes a nil element
        ''' when the request is sent.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sPrincipal As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sPrincipal = v_sPrincipal
        End Sub
    End Class
    
    ''' <summary>
    ''' Three-element variant of the preceding request, adding the control person at Order 2 after
    ''' the fund code and principal.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaControlPersonByFundAndPrincipalAndControlPerson", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAmlaControlPersonByFundAndPrincipalAndControlPersonRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPrincipal As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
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
    ''' Has the same two fields and Order values as the first control person request, so only the
    ''' wrapper name tells the two messages apart on the wire.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaTaxPayerByFundAndPrincipal", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAmlaTaxPayerByFundAndPrincipalRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPrincipal As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns both fields directly, with the same pass-through behaviour for empty or Nothing
        ''' values as the other constructors.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sPrincipal As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sPrincipal = v_sPrincipal
        End Sub
    End Class
End Namespace
