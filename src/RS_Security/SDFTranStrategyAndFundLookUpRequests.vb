' Defines the request messages for five operations of a SOAP service built on WCF: two
' strategy-stock queries, a strategy percentage query and two fund lookups. Each class is a
' wrapped message contract, so its fields are written as child elements inside one wrapper element
' named after the operation, in the tempuri.org namespace. A caller fills an instance with the
' parameterised constructor and sends it as the request of the matching operation, and the fields
' go out in their Order sequence. The parameterless constructor lets the serializer create an
' instance when reading one. The classes share no state.
Imports System.ServiceModel

Namespace RS_Security
    
    ''' <summary>
    ''' Because the message is wrapped, both fields sit under one
    ''' GetStrategyStockByStrategyCodeStockCode element, strategy code first and stock code second,
    ''' following Order 0 and 1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStrategyStockByStrategyCodeStockCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetStrategyStockByStrategyCodeStockCodeRequest
        
        ''' <summary>
        ''' When the XML serializer is used, IsNullable True writes a Nothing value as an empty
        ''' element marked nil instead of leaving the element out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStrategyCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        ''' <summary>
        ''' The serializer needs this to create an empty instance before it fills the public fields.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Only copies the arguments and checks nothing, so Nothing or empty strings pass through
        ''' unchanged.
        ''' </summary>
        Public Sub New(ByVal v_sStrategyCode As String, ByVal v_sStockCode As String)
            MyBase.New
            Me.v_sStrategyCode = v_sStrategyCode
            Me.v_sStockCode = v_sStockCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Same shape as the stock-code request, but the second element carries an exchange instead of
    ''' a stock code.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStrategyStockByStrategyCodeExchange", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetStrategyStockByStrategyCodeExchangeRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStrategyCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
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
    ''' Field names, types and order match the GetStrategyStockByStrategyCodeStockCode request, so
    ''' the two messages differ only in their wrapper element name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStrategyPercentage", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetStrategyPercentageRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStrategyCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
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
        ''' The value-type fields have no IsNullable marking because they cannot be Nothing, so an
        ''' instance built with the empty constructor sends False and 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_bAllActive As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_bFundCycle As Boolean
        
        ''' <summary>
        ''' Order 2 and 3 place the two integers after the two booleans, and changing any Order
        ''' value changes the element sequence on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public v_iUTFlag As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public v_iFundCycle As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The arguments follow the element order, with the booleans first and then the integers.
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
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        ''' <summary>
        ''' The select-top value travels as a string rather than a number, and this class does no
        ''' conversion or check on it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSelectTop As String
        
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
