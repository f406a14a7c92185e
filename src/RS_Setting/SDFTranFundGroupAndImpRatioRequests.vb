Namespace RS_Setting
    
    ''' <summary>
    ''' WCF uses WrapperName as the outer element, so renaming it or its namespace breaks agreement
    ''' with the service unless the service changes too.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundGroupLookUp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class GetFundGroupLookUpRequest
        
        ''' <summary>
        ''' Order fixes element sequence inside the wrapper, 0 first; reordering changes the wire
        ''' format the service expects.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundGrp As String
        
        ''' <summary>
        ''' With IsNullable true, a Nothing value is still written, marked as nil, rather than left
        ''' out of the message.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTop As String
        
        ''' <summary>
        ''' The parameterless constructor leaves both strings Nothing; serializers create the
        ''' instance this way and then assign fields.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sFundGrp As String, ByVal v_sTop As String)
            MyBase.New
            Me.v_sFundGrp = v_sFundGrp
            Me.v_sTop = v_sTop
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries the same two keys as DeleteImpRatioRequest, and the same first two as
    ''' UpdImpRatioRequest, each in the same order.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetImpRatioByFundStock", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class GetImpRatioByFundStockRequest
        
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
    
    ''' <summary>
    ''' The update message adds a third body element after the two keys.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdImpRatio", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class UpdImpRatioRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        ''' <summary>
        ''' Double is a value type and has no IsNullable, so the element always carries a number; an
        ''' unset ratio goes out as 0, not as nil.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public v_dImpRatio As Double
        
        ''' <summary>
        ''' Built this way, v_dImpRatio is 0 and the two codes are Nothing until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments map one to one onto fields, so passing 0.5 sends 0.5 as the third element.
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
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteImpRatio", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class DeleteImpRatioRequest
        
        ''' <summary>
        ''' Both keys keep IsNullable, so a missing code reaches the service as a nil element.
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
