' Defines four wrapped service message contracts: a fund group lookup, a ratio read by fund and
' stock code, a ratio update, and a ratio delete. Each class is written as one wrapper element
' named after its operation. Its public fields become child elements, sent in the sequence given
' by their Order values. The parameterless constructor lets the serializer create an instance
' before it fills the fields, and the other constructor lets a caller fill every field in one
' call. No state is shared; each instance is a single message.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_Common
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundGroupLookUp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundGroupLookUpRequest
        
        ''' <summary>
        ''' Order 0 puts this element first inside the wrapper. When the XmlSerializer is used,
        ''' IsNullable true writes a Nothing value as an element marked nil rather than leaving the
        ''' element out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundGrp As String
        
        ''' <summary>
        ''' This value travels as text in the second position, and the class does no parsing or
        ''' range check on it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTop As String
        
        ''' <summary>
        ''' Leaves both fields Nothing, so a message built this way and sent unchanged carries two
        ''' nil elements.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters share the field names, so Me is needed to reach the fields; without it
        ''' each line would assign a parameter to itself.
        ''' </summary>
        Public Sub New(ByVal v_sFundGrp As String, ByVal v_sTop As String)
            MyBase.New
            Me.v_sFundGrp = v_sFundGrp
            Me.v_sTop = v_sTop
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetImpRatioByFundStock", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetImpRatioByFundStockRequest
        
        ''' <summary>
        ''' The fund and stock code pair is the same key, in the same order, as in the update and
        ''' delete requests below.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The argument order matches the Order values, so the fund code is always the first
        ''' element.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sStockCode As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sStockCode = v_sStockCode
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdImpRatio", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdImpRatioRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        ''' <summary>
        ''' There is no IsNullable because Double is a value type. If it is never set it is sent as
        ''' 0, and the receiver cannot tell that apart from a real zero ratio.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public v_dImpRatio As Double
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The ratio is passed as given; nothing here rejects negative, NaN or infinite values.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dImpRatio As Double)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sStockCode = v_sStockCode
            Me.v_dImpRatio = v_dImpRatio
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteImpRatio", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteImpRatioRequest
        
        ''' <summary>
        ''' Only the key pair is sent, so the receiver must locate the entry from these two codes
        ''' alone.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sStockCode As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sStockCode = v_sStockCode
        End Sub
    End Class
End Namespace
