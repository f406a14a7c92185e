' Defines the request messages a WCF client sends for four service operations: a fund group
' lookup, and reading, updating and deleting an imp ratio keyed by fund code and stock code. Each
' class is a wrapped message contract, so its public fields are written as child elements inside
' one wrapper element named by WrapperName in the tempuri.org namespace. The receiving side uses
' that wrapper name to tell the operations apart. The fields are written in the sequence set by
' their Order values.
Option Strict On
Option Explicit On


Namespace RS_Security
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundGroupLookUp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFundGroupLookUpRequest
        
        ''' <summary>
        ''' Order 0 puts this element first inside the wrapper. With the XmlSerializer, IsNullable
        ''' True writes a Nothing value as an element marked xsi:nil instead of leaving the element
        ''' out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundGrp As String
        
        ''' <summary>
        ''' Order 1 places this after v_sFundGrp. It is carried as text exactly as the caller
        ''' supplies it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTop As String
        
        ''' <summary>
        ''' The parameterless constructor lets the serializer create an instance before it assigns
        ''' the fields from the incoming XML.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The arguments map one to one onto the fields in the same sequence as their Order values,
        ''' with no checks or trimming.
        ''' </summary>
        Public Sub New(ByVal v_sFundGrp As String, ByVal v_sTop As String)
            MyBase.New
            Me.v_sFundGrp = v_sFundGrp
            Me.v_sTop = v_sTop
        End Sub
    End Class
    
    ''' <summary>
    ''' Has the same two string fields as DeleteImpRatioRequest. Only the wrapper name,
    ''' GetImpRatioByFundStock, tells the service which operation is meant.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetImpRatioByFundStock", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetImpRatioByFundStockRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        ''' <summary>
        ''' Used by the serializer. Both codes stay Nothing until they are assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sStockCode As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sStockCode = v_sStockCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Updates the ratio for one fund and stock pair. The pair is sent in the same sequence as in
    ''' the read and delete requests.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdImpRatio", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdImpRatioRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        ''' <summary>
        ''' A Double is a value type, so this element is always sent and has no nil form. If the
        ''' parameterless constructor is used and this field is never set, the service receives 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public v_dImpRatio As Double
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' For example, New("F1", "S1", 0.25) sends the elements in the sequence F1, S1, 0.25.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dImpRatio As Double)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sStockCode = v_sStockCode
            Me.v_dImpRatio = v_dImpRatio
        End Sub
    End Class
    
    ''' <summary>
    ''' Wrapped as DeleteImpRatio, this carries only the fund and stock codes that pick the ratio to
    ''' remove.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteImpRatio", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DeleteImpRatioRequest
        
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
        ''' Fills both codes in the sequence of their Order values.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sStockCode As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sStockCode = v_sStockCode
        End Sub
    End Class
    
End Namespace
