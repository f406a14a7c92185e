' Defines wrapped request message contracts for five service operations. Each class carries one
' operation's parameters as public fields, which are serialized as body elements inside a wrapper
' element named after the operation. The Order value on each field fixes its element position.
' Callers fill an instance through the parameterized constructor, while the parameterless one
' gives the serialization framework an empty instance to populate. The classes share no state, and
' each stands alone.
Imports System.ServiceModel
Imports System.ComponentModel

Namespace RS_Common
    
    ''' <summary>
    ''' The wrapper name decides which operation the message addresses. String fields are marked
    ''' nullable, so a Nothing value is written as an explicit nil element rather than being left
    ''' out.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStrategyStockByStrategyCodeStockCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetStrategyStockByStrategyCodeStockCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStrategyCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        ''' <summary>
        ''' Leaves both strings as Nothing. Without this constructor the serializer could not create
        ''' an instance when reading a message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments are stored unchanged, with no validation. Nothing or empty codes reach the
        ''' wire as they are, so the service side decides how to treat them.
        ''' </summary>
        Public Sub New(ByVal v_sStrategyCode As String, ByVal v_sStockCode As String)
            MyBase.New
            ' The parameters have the same names as the fields, so the Me qualifier is what makes
            ' these lines assign to the fields. Without it each parameter would just be assigned
            ' to itself and the fields would stay Nothing.
            Me.v_sStrategyCode = v_sStrategyCode
            Me.v_sStockCode = v_sStockCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStrategyStockByStrategyCodeExchange", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetStrategyStockByStrategyCodeExchangeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStrategyCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sExchange As String
        
        ''' <summary>
        ''' Parameterless form for the serializer; both fields start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sends the strategy code first and the exchange second, matching the Order values 0 and
        ''' 1. Swapping the arguments swaps the element contents, and no type check catches it
        ''' because both are strings.
        ''' </summary>
        Public Sub New(ByVal v_sStrategyCode As String, ByVal v_sExchange As String)
            MyBase.New
            Me.v_sStrategyCode = v_sStrategyCode
            Me.v_sExchange = v_sExchange
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStrategyPercentage", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetStrategyPercentageRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStrategyCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        ''' <summary>
        ''' Parameterless form for the serializer; both fields start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the same field pair as the stock-code lookup above. Only the GetStrategyPercentage
        ''' wrapper name sets this message apart from it.
        ''' </summary>
        Public Sub New(ByVal v_sStrategyCode As String, ByVal v_sStockCode As String)
            MyBase.New
            Me.v_sStrategyCode = v_sStrategyCode
            Me.v_sStockCode = v_sStockCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundListLookUp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFundListLookUpRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_bAllActive As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_bFundCycle As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public v_iUTFlag As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public v_iFundCycle As Integer
        
        ''' <summary>
        ''' Value-type fields cannot be Nothing, so an instance made here sends False, False, 0 and
        ''' 0 unless the fields are set afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The four values are sent in parameter order, Order 0 to 3. These fields carry no
        ''' nullable marking because Boolean and Integer always have a value. For example, New(True,
        ''' False, 1, 0) serializes as the elements True, False, 1 and 0 in that sequence.
        ''' </summary>
        Public Sub New(ByVal v_bAllActive As Boolean, ByVal v_bFundCycle As Boolean, ByVal v_iUTFlag As Integer, ByVal v_iFundCycle As Integer)
            MyBase.New
            Me.v_bAllActive = v_bAllActive
            Me.v_bFundCycle = v_bFundCycle
            Me.v_iUTFlag = v_iUTFlag
            Me.v_iFundCycle = v_iFundCycle
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundLookUp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFundLookUpRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSelectTop As String
        
        ''' <summary>
        ''' Parameterless form for the serializer; both strings start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The second argument is a String, not a number, so its text is sent exactly as given. Any
        ''' parsing or range checking is left to the receiving side.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sSelectTop As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sSelectTop = v_sSelectTop
        End Sub
    End Class
    
End Namespace
