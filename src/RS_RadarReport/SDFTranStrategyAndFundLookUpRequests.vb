' Defines request message contracts for five service operations. Each class holds one operation's
' input values as public fields, and WCF wraps them in an element named by WrapperName in the
' tempuri.org namespace. A caller fills an instance either through the parameter constructor or by
' setting fields after the empty constructor. WCF then writes each field as a child of the
' wrapper, in ascending Order. The classes share no state and need no call sequence.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_RadarReport

    ''' <summary>
    ''' Because IsWrapped is true, both fields travel inside a single
    ''' GetStrategyStockByStrategyCodeStockCode element rather than as separate body parts. Renaming
    ''' the wrapper or changing its namespace stops the message matching the service operation.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStrategyStockByStrategyCodeStockCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetStrategyStockByStrategyCodeStockCodeRequest

        ''' <summary>
        ''' With IsNullable true, the XML serializer writes a Nothing value as an element marked nil
        ''' instead of dropping it. Order 0 puts the strategy code before the stock code.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStrategyCode As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String

        ''' <summary>
        ''' The empty constructor leaves both fields Nothing, so unset fields are sent as nil
        ''' elements.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' For example, New("S1", "X9") produces a wrapper whose first child holds S1 and whose
        ''' second child holds X9.
        ''' </summary>
        Public Sub New(ByVal v_sStrategyCode As String, ByVal v_sStockCode As String)
            MyBase.New
            Me.v_sStrategyCode = v_sStrategyCode
            Me.v_sStockCode = v_sStockCode
        End Sub
    End Class

    ''' <summary>
    ''' Follows the same wrapped layout as the stock-code request, but the second child is the
    ''' exchange value instead of a stock code.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),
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
    ''' Has the same two fields and order as GetStrategyStockByStrategyCodeStockCodeRequest. Only
    ''' the wrapper name tells the operations apart, so sending one class in place of the other
    ''' targets the other operation.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),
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

    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundListLookUp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFundListLookUpRequest

        ''' <summary>
        ''' Boolean and Integer fields are value types without IsNullable, so they are always
        ''' written. After the empty constructor they go out as False or 0 rather than being absent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_bAllActive As Boolean

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_bFundCycle As Boolean

        ''' <summary>
        ''' Orders 2 and 3 place the integers after the two booleans. Changing any Order value
        ''' changes the element sequence the service reads.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public v_iUTFlag As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public v_iFundCycle As Integer

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' The parameters follow the same order as the Order values. For example, New(True, False,
        ''' 1, 2) sends True, False, 1 and 2 in that sequence.
        ''' </summary>
        Public Sub New(ByVal v_bAllActive As Boolean, ByVal v_bFundCycle As Boolean, ByVal v_iUTFlag As Integer, ByVal v_iFundCycle As Integer)
            MyBase.New
            Me.v_bAllActive = v_bAllActive
            Me.v_bFundCycle = v_bFundCycle
            Me.v_iUTFlag = v_iUTFlag
            Me.v_iFundCycle = v_iFundCycle
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundLookUp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFundLookUpRequest

        ''' <summary>
        ''' Both fund fields are strings marked nullable, so the select-top value travels as text
        ''' rather than as a number.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSelectTop As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Sets the fields directly from the arguments with no checking. Empty strings are sent as
        ''' empty elements, while Nothing is sent as nil.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sSelectTop As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sSelectTop = v_sSelectTop
        End Sub
    End Class
End Namespace
