' Defines the request messages for five service operations, one wrapped message per class. A
' caller sets the fields in one of two ways: through the parameterless constructor followed by
' assignments, or through the constructor that takes every field. The service framework then
' writes the fields as child elements inside a wrapper element named by the class's
' MessageContract attribute. Element order inside the wrapper comes from each Order value, and the
' service on the other end must expect that same layout. The classes share no state and need no
' particular order of calls.
Namespace RS_Setting
    
    ''' <summary>
    ''' The debugger steps over this class's members, and the Advanced editor state keeps it out of
    ''' default completion lists. Because IsWrapped is true, both body members travel inside the
    ''' single element named by WrapperName rather than as separate top-level parts.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStrategyStockByStrategyCodeStockCode", WrapperNamespace:="http://tempuri.org/",  _
     IsWrapped:=true)>  _
    Public Class GetStrategyStockByStrategyCodeStockCodeRequest
        
        ''' <summary>
        ''' Order 0 puts this element first inside the wrapper. IsNullable true means a Nothing
        ''' value is written as an element marked nil instead of being left out, so the element is
        ''' always present in the message.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStrategyCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        ''' <summary>
        ''' Both fields stay Nothing, so unless they are assigned later they are sent as nil
        ''' elements.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters share the fields' names, so the Me qualifier is what makes each
        ''' assignment reach the field and not the parameter itself.
        ''' </summary>
        Public Sub New(ByVal v_sStrategyCode As String, ByVal v_sStockCode As String)
            MyBase.New
            Me.v_sStrategyCode = v_sStrategyCode
            Me.v_sStockCode = v_sStockCode
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStrategyStockByStrategyCodeExchange", WrapperNamespace:="http://tempuri.org/",  _
     IsWrapped:=true)>  _
    Public Class GetStrategyStockByStrategyCodeExchangeRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStrategyCode As String
        
        ''' <summary>
        ''' Order 1 places the exchange after the strategy code inside the wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sExchange As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sStrategyCode As String, ByVal v_sExchange As String)
            MyBase.New
            Me.v_sStrategyCode = v_sStrategyCode
            Me.v_sExchange = v_sExchange
        End Sub
    End Class
    
    ''' <summary>
    ''' This class has the same field names, types and order as
    ''' GetStrategyStockByStrategyCodeStockCodeRequest. Only the wrapper name differs, so the
    ''' wrapper element is what tells the two messages apart.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStrategyPercentage", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetStrategyPercentageRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStrategyCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sStrategyCode As String, ByVal v_sStockCode As String)
            MyBase.New
            Me.v_sStrategyCode = v_sStrategyCode
            Me.v_sStockCode = v_sStockCode
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundListLookUp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFundListLookUpRequest
        
        ''' <summary>
        ''' The Boolean and Integer fields have no nullable marking because value types cannot be
        ''' Nothing. With the parameterless constructor they keep their defaults of False and 0, and
        ''' all four elements are still sent with those values.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_bAllActive As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_bFundCycle As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public v_iUTFlag As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public v_iFundCycle As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The argument order matches Order 0 to 3, so a positional call lines up with the message
        ''' layout.
        ''' </summary>
        Public Sub New(ByVal v_bAllActive As Boolean, ByVal v_bFundCycle As Boolean, ByVal v_iUTFlag As Integer, ByVal v_iFundCycle As Integer)
            MyBase.New
            Me.v_bAllActive = v_bAllActive
            Me.v_bFundCycle = v_bFundCycle
            Me.v_iUTFlag = v_iUTFlag
            Me.v_iFundCycle = v_iFundCycle
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundLookUp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFundLookUpRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        ''' <summary>
        ''' This field is a String rather than a number, so whatever text is assigned is sent
        ''' unchanged, and Nothing is sent as a nil element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSelectTop As String
        
        ''' <summary>
        ''' Both strings stay Nothing and go out as nil elements unless they are assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sSelectTop As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sSelectTop = v_sSelectTop
        End Sub
    End Class
    
End Namespace
