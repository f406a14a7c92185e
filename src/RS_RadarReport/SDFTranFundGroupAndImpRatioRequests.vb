' Defines four wrapped message contracts that carry the arguments of four service operations: a
' fund-group lookup, and reading, updating and deleting an ImpRatio identified by a fund code and
' a stock code. Each class's WrapperName sets the wrapper element around the body, and the Order
' values fix the sequence of the fields inside it. A caller builds one of these objects, fills its
' fields directly or through the argument constructor, and the service stack serializes the fields
' in that order.
Option Strict On
Option Explicit On


Namespace RS_RadarReport
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundGroupLookUp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundGroupLookUpRequest
        
        ''' <summary>
        ''' Order 0 makes this the first element inside the GetFundGroupLookUp wrapper. IsNullable
        ''' makes a Nothing value appear as an element marked nil, not as a missing element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundGrp As String
        
        ''' <summary>
        ''' The v_sTop value travels as a string, so any numeric meaning is left to the receiving
        ''' side.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTop As String
        
        ''' <summary>
        ''' The serializer needs this parameterless constructor to create the object before it sets
        ''' the fields.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies both arguments into the fields as they are, with no checks, so Nothing or empty
        ''' strings are sent as given.
        ''' </summary>
        Public Sub New(ByVal v_sFundGrp As String, ByVal v_sTop As String)
            MyBase.New
            Me.v_sFundGrp = v_sFundGrp
            Me.v_sTop = v_sTop
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetImpRatioByFundStock", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetImpRatioByFundStockRequest
        
        ''' <summary>
        ''' The fund code and stock code together pick the ratio to read. UpdImpRatio and
        ''' DeleteImpRatio use the same pair of fields in the same order.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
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
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdImpRatio", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdImpRatioRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        ''' <summary>
        ''' Double is a value type, so it has no nullable setting and is always sent. An instance
        ''' made with the parameterless constructor and never set sends 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_dImpRatio As Double
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' All three fields are set, so the ratio goes out exactly as passed, with no range check.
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
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteImpRatio", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteImpRatioRequest
        
        ''' <summary>
        ''' DeleteImpRatio carries only the fund and stock key pair and no ratio value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Like the other argument constructors, this assigns the fields in their Order sequence
        ''' and adds no validation.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sStockCode As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sStockCode = v_sStockCode
        End Sub
    End Class
    
End Namespace
