Option Strict On
Option Explicit On


Namespace RS_Utility
    
    ''' <summary>
    ''' Response message for the CurrencyRound operation. With IsWrapped set to True, the body
    ''' members below are written inside one element named by WrapperName, in WrapperNamespace. Both
    ''' strings must match what the service sends, or the result will not bind and the field keeps
    ''' its default. DebuggerStepThrough makes the debugger step over these members. EditorBrowsable
    ''' Advanced hides the type from default IntelliSense lists. The same attribute set repeats on
    ''' every message class below.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CurrencyRoundResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CurrencyRoundResponse
        
        ''' <summary>
        ''' Order 0 puts this value first inside the wrapper element. A Double cannot be Nothing, so
        ''' it carries no IsNullable setting. If the element is missing on read, the field keeps the
        ''' 0.0 it gets at construction.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public CurrencyRoundResult As Double
        
        ''' <summary>
        ''' The parameterless constructor lets the serializer create an empty instance first and
        ''' then fill the body members from the incoming XML. Removing it would stop the message
        ''' from being read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This constructor is for callers building a message by hand. The parameter has the same
        ''' name as the field, which is why the assignment below needs Me.
        ''' </summary>
        Public Sub New(ByVal CurrencyRoundResult As Double)
            MyBase.New
            ' Me selects the field. A bare name would resolve to the parameter, so the statement
            ' would assign the parameter to itself and leave the field at 0.0.
            Me.CurrencyRoundResult = CurrencyRoundResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for GetFundCurrency. The wrapper element takes the operation name without a
    ''' suffix, while the matching response below adds "Response". Changing either WrapperName
    ''' breaks the match with the service's contract.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundCurrency", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFundCurrencyRequest
        
        ''' <summary>
        ''' IsNullable True means a Nothing code is still written, as an element marked nil, rather
        ''' than being left out. For example, New GetFundCurrencyRequest(Nothing) sends an empty
        ''' v_sFundCode element flagged nil inside the GetFundCurrency wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        ''' <summary>
        ''' Used by the serializer and by callers that set v_sFundCode afterwards. Until it is set,
        ''' the field is Nothing and goes out as nil.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the fund code into the only body member, so the message is ready to send in a
        ''' single call.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper for GetFundCurrency. It holds a single string result at position 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundCurrencyResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFundCurrencyResponse
        
        ''' <summary>
        ''' Because the result is nullable, a nil element from the service reads back as Nothing,
        ''' not as an empty string. Callers must tell the two apart before using the value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFundCurrencyResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetFundCurrencyResult As String)
            MyBase.New
            Me.GetFundCurrencyResult = GetFundCurrencyResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for GetStockCurrency. It has the same shape as the fund request above: one
    ''' nullable string under its own wrapper name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStockCurrency", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetStockCurrencyRequest
        
        ''' <summary>
        ''' Sent at Order 0 as a nullable element. A Nothing stock code is written as nil, not
        ''' omitted.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sStockCode As String)
            MyBase.New
            Me.v_sStockCode = v_sStockCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper for GetStockCurrency, with a single nullable string result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStockCurrencyResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetStockCurrencyResponse
        
        ''' <summary>
        ''' A missing or nil element leaves this field as Nothing after reading.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetStockCurrencyResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetStockCurrencyResult As String)
            MyBase.New
            Me.GetStockCurrencyResult = GetStockCurrencyResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for GetFendarenRunNo, carrying one nullable string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFendarenRunNo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFendarenRunNoRequest
        
        ''' <summary>
        ''' The element name is the field name as written. Renaming the field changes the XML
        ''' element and would stop the service from reading it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_ModeCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_ModeCode As String)
            MyBase.New
            Me.v_ModeCode = v_ModeCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper for GetFendarenRunNo. The result string is the only body member.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFendarenRunNoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFendarenRunNoResponse
        
        ''' <summary>
        ''' Nil on the wire reads back as Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFendarenRunNoResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetFendarenRunNoResult As String)
            MyBase.New
            Me.GetFendarenRunNoResult = GetFendarenRunNoResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper for GetWorkDay. The result is a Date value type, so it never reads as
    ''' Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetWorkDayResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetWorkDayResponse
        
        ''' <summary>
        ''' A Date has no nil form, so IsNullable is absent. If the element is missing, the field
        ''' stays at the Date default of 1 January 0001, midnight.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetWorkDayResult As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetWorkDayResult As Date)
            MyBase.New
            Me.GetWorkDayResult = GetWorkDayResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper for GetWorkDayCash. It has the same single-Date shape as GetWorkDayResponse
    ''' but its own wrapper name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetWorkDayCashResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetWorkDayCashResponse
        
        ''' <summary>
        ''' Like GetWorkDayResult, an absent element leaves Date.MinValue here rather than raising
        ''' an error.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetWorkDayCashResult As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetWorkDayCashResult As Date)
            MyBase.New
            Me.GetWorkDayCashResult = GetWorkDayCashResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for GetGlobalCurrency. It has no body members, so the wrapper element is
    ''' sent empty; its name alone identifies the call.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetGlobalCurrency", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetGlobalCurrencyRequest
        
        ''' <summary>
        ''' The only constructor. With nothing to fill, the serializer just creates the instance.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper for GetGlobalCurrency, with one nullable string result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetGlobalCurrencyResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetGlobalCurrencyResponse
        
        ''' <summary>
        ''' Nothing comes back when the service writes a nil element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetGlobalCurrencyResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetGlobalCurrencyResult As String)
            MyBase.New
            Me.GetGlobalCurrencyResult = GetGlobalCurrencyResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper for GetDesc, with a single nullable string at Order 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDescResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetDescResponse
        
        ''' <summary>
        ''' Read as Nothing when the element is nil, so guard before calling string methods on it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetDescResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetDescResult As String)
            MyBase.New
            Me.GetDescResult = GetDescResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper for GetFinYearStart, carrying one Date.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFinYearStartResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFinYearStartResponse
        
        ''' <summary>
        ''' A value-type Date with no nil form. An absent element yields 1 January 0001.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetFinYearStartResult As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetFinYearStartResult As Date)
            MyBase.New
            Me.GetFinYearStartResult = GetFinYearStartResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper for GetFinYearEnd. It mirrors GetFinYearStartResponse but uses a different
    ''' wrapper name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFinYearEndResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFinYearEndResponse
        
        ''' <summary>
        ''' Same Date rule as the start date: not nullable, and defaulted when missing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetFinYearEndResult As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetFinYearEndResult As Date)
            MyBase.New
            Me.GetFinYearEndResult = GetFinYearEndResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for GetCompanySetting, carrying one nullable string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCompanySetting", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetCompanySettingRequest
        
        ''' <summary>
        ''' Written at Order 0. Nothing is sent as a nil element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strSettingName As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_strSettingName As String)
            MyBase.New
            Me.v_strSettingName = v_strSettingName
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper for GetCompanySetting.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCompanySettingResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetCompanySettingResponse
        
        ''' <summary>
        ''' A nullable string result. Nil and a missing element both leave Nothing after reading.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCompanySettingResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetCompanySettingResult As String)
            MyBase.New
            Me.GetCompanySettingResult = GetCompanySettingResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper for CheckRecExist, with a Boolean result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckRecExistResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CheckRecExistResponse
        
        ''' <summary>
        ''' A Boolean cannot be nil. If the element is missing, the field keeps False from
        ''' construction, which looks the same as an explicit False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public CheckRecExistResult As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CheckRecExistResult As Boolean)
            MyBase.New
            Me.CheckRecExistResult = CheckRecExistResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for GetCloseCycle, the first message here with two body members. Their Order
    ''' values fix the wrapper's content as v_sFundCode first, then v_sStockCode.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCloseCycle", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetCloseCycleRequest
        
        ''' <summary>
        ''' Order 0: the fund code is written first and is nil when Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        ''' <summary>
        ''' Order 1: the stock code follows the fund code. Swapping the Order values would swap the
        ''' element sequence the service receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameter order matches the Order values, so the arguments are assigned in wire
        ''' order, fund code then stock code. Both are assigned through Me because the parameter
        ''' names shadow the fields.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sStockCode As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sStockCode = v_sStockCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper for GetCloseCycle, with an Integer result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCloseCycleResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetCloseCycleResponse
        
        ''' <summary>
        ''' An Integer has no nil form. If the element is absent, the value stays 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetCloseCycleResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetCloseCycleResult As Integer)
            MyBase.New
            Me.GetCloseCycleResult = GetCloseCycleResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper for GetLookUpData. The result is a table object of the type named below,
    ''' serialized as one element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLookUpDataResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetLookUpDataResponse
        
        ''' <summary>
        ''' A reference type, so it can be Nothing. IsNullable then writes it as nil rather than
        ''' dropping the element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetLookUpDataResult As dsSDFGeneral.GeneralLookUpDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetLookUpDataResult As dsSDFGeneral.GeneralLookUpDataTable)
            MyBase.New
            Me.GetLookUpDataResult = GetLookUpDataResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for GetColList, carrying one nullable string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetColList", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetColListRequest
        
        ''' <summary>
        ''' Sent as a single nullable element at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTable As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sTable As String)
            MyBase.New
            Me.v_sTable = v_sTable
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper for GetColList. It uses the same result table type as
    ''' GetDynamicDataResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetColListResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetColListResponse
        
        ''' <summary>
        ''' A reference result. Nil on the wire reads back as Nothing, so check before reading rows.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetColListResult As dsSDFSystem.sp_DynamicSQLDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetColListResult As dsSDFSystem.sp_DynamicSQLDataTable)
            MyBase.New
            Me.GetColListResult = GetColListResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper for GetNoOfSettleDays, with an Integer result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetNoOfSettleDaysResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetNoOfSettleDaysResponse
        
        ''' <summary>
        ''' Not nullable. A missing element reads as 0, which cannot be told apart from a real 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetNoOfSettleDaysResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetNoOfSettleDaysResult As Integer)
            MyBase.New
            Me.GetNoOfSettleDaysResult = GetNoOfSettleDaysResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for GetDynamicData, carrying a single string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDynamicData", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetDynamicDataRequest
        
        ''' <summary>
        ''' The string travels as one nullable element at Order 0. Nothing goes out as nil.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSQL As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sSQL As String)
            MyBase.New
            Me.v_sSQL = v_sSQL
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper for GetDynamicData, returning the same table type as GetColListResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDynamicDataResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetDynamicDataResponse
        
        ''' <summary>
        ''' The table can come back as Nothing when the service writes nil.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetDynamicDataResult As dsSDFSystem.sp_DynamicSQLDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetDynamicDataResult As dsSDFSystem.sp_DynamicSQLDataTable)
            MyBase.New
            Me.GetDynamicDataResult = GetDynamicDataResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for GetCounterPartyCode, with one nullable string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCounterPartyCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetCounterPartyCodeRequest
        
        ''' <summary>
        ''' Written at Order 0. Nothing becomes a nil element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAccNumber As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sAccNumber As String)
            MyBase.New
            Me.v_sAccNumber = v_sAccNumber
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper for GetCounterPartyCode.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCounterPartyCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetCounterPartyCodeResponse
        
        ''' <summary>
        ''' Nullable string result. Nothing means the service sent nil or left the element out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCounterPartyCodeResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetCounterPartyCodeResult As String)
            MyBase.New
            Me.GetCounterPartyCodeResult = GetCounterPartyCodeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper for UpdateBackDateTBStamp. It has no body members, so the reply is an empty
    ''' wrapper element, and its arrival is the only thing a caller learns.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateBackDateTBStampResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateBackDateTBStampResponse
        
        ''' <summary>
        ''' The lone constructor. There are no fields for the serializer to fill.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for GetDBServerName. Its wrapper is sent empty because the class has no body
    ''' members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDBServerName", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetDBServerNameRequest
        
        ''' <summary>
        ''' Only a parameterless constructor, since there is no data to pass in.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper for GetDBServerName, with one nullable string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDBServerNameResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetDBServerNameResponse
        
        ''' <summary>
        ''' Nil or a missing element leaves Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetDBServerNameResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetDBServerNameResult As String)
            MyBase.New
            Me.GetDBServerNameResult = GetDBServerNameResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper for GettheTableForReport. The result is a full System.Data.DataSet rather
    ''' than a single table.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GettheTableForReportResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GettheTableForReportResponse
        
        ''' <summary>
        ''' DataSet is a reference type, so Nothing is possible and is sent as nil. A DataSet writes
        ''' its own schema along with its rows when serialized.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GettheTableForReportResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GettheTableForReportResult As System.Data.DataSet)
            MyBase.New
            Me.GettheTableForReportResult = GettheTableForReportResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper for GetCycleDetails. The result arrives as a string, not a number like the
    ''' other cycle responses.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCycleDetailsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetCycleDetailsResponse
        
        ''' <summary>
        ''' A nullable string. Nothing after reading means nil or no element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCycleDetailsResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetCycleDetailsResult As String)
            MyBase.New
            Me.GetCycleDetailsResult = GetCycleDetailsResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for GetUserSession. It has no body members, so the wrapper goes out empty.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUserSession", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetUserSessionRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper for GetUserSession. The result is one UserSecurityInfo object nested as a
    ''' single element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUserSessionResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetUserSessionResponse
        
        ''' <summary>
        ''' IsNullable lets the service return nil, which leaves this field as Nothing. Callers must
        ''' check for Nothing before reading its properties.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetUserSessionResult As UserSecurityInfo
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetUserSessionResult As UserSecurityInfo)
            MyBase.New
            Me.GetUserSessionResult = GetUserSessionResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper for AutoCreateSecurity, with a Boolean result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AutoCreateSecurityResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AutoCreateSecurityResponse
        
        ''' <summary>
        ''' Not nullable. A missing element leaves False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public AutoCreateSecurityResult As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal AutoCreateSecurityResult As Boolean)
            MyBase.New
            Me.AutoCreateSecurityResult = AutoCreateSecurityResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper for CalcCcyPairExchgRate, with a Double result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CalcCcyPairExchgRateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CalcCcyPairExchgRateResponse
        
        ''' <summary>
        ''' A Double with no nil form. If absent, it reads as 0.0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public CalcCcyPairExchgRateResult As Double
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CalcCcyPairExchgRateResult As Double)
            MyBase.New
            Me.CalcCcyPairExchgRateResult = CalcCcyPairExchgRateResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper for GetAmountByCcyPairExchg, also carrying a single Double.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmountByCcyPairExchgResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAmountByCcyPairExchgResponse
        
        ''' <summary>
        ''' Defaults to 0.0 when the element is missing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetAmountByCcyPairExchgResult As Double
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetAmountByCcyPairExchgResult As Double)
            MyBase.New
            Me.GetAmountByCcyPairExchgResult = GetAmountByCcyPairExchgResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper for GetGSTRateByCountryNDate, with one Double result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetGSTRateByCountryNDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetGSTRateByCountryNDateResponse
        
        ''' <summary>
        ''' Not nullable. A missing element yields 0.0, the same as a zero rate.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetGSTRateByCountryNDateResult As Double
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetGSTRateByCountryNDateResult As Double)
            MyBase.New
            Me.GetGSTRateByCountryNDateResult = GetGSTRateByCountryNDateResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for GetFundCycle, with one nullable string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundCycle", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFundCycleRequest
        
        ''' <summary>
        ''' Order 0. Nothing is written as nil.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sFundCode As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper for GetFundCycle, with an Integer result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundCycleResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFundCycleResponse
        
        ''' <summary>
        ''' An Integer that defaults to 0 when absent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetFundCycleResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetFundCycleResult As Integer)
            MyBase.New
            Me.GetFundCycleResult = GetFundCycleResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for GetStockCycle, the stock counterpart of GetFundCycleRequest.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStockCycle", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetStockCycleRequest
        
        ''' <summary>
        ''' A nullable string at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sStockCode As String)
            MyBase.New
            Me.v_sStockCode = v_sStockCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper for GetStockCycle, with one Integer.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStockCycleResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetStockCycleResponse
        
        ''' <summary>
        ''' Reads as 0 when the element is missing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetStockCycleResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetStockCycleResult As Integer)
            MyBase.New
            Me.GetStockCycleResult = GetStockCycleResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper for GetCashCycle, with an Integer result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCashCycleResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetCashCycleResponse
        
        ''' <summary>
        ''' Not nullable. An absent element leaves 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetCashCycleResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetCashCycleResult As Integer)
            MyBase.New
            Me.GetCashCycleResult = GetCashCycleResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for CheckExtFundMng, carrying one nullable string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckExtFundMng", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CheckExtFundMngRequest
        
        ''' <summary>
        ''' Written at Order 0. Nothing becomes nil.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sFundCode As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper for CheckExtFundMng, with a Boolean result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckExtFundMngResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CheckExtFundMngResponse
        
        ''' <summary>
        ''' A missing element reads as False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public CheckExtFundMngResult As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CheckExtFundMngResult As Boolean)
            MyBase.New
            Me.CheckExtFundMngResult = CheckExtFundMngResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for GetFundCshAccruedValuation, with a single nullable string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundCshAccruedValuation", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFundCshAccruedValuationRequest
        
        ''' <summary>
        ''' Order 0. Nothing is sent as nil.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sFundCode As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper for GetFundCshAccruedValuation. The result is an Integer.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundCshAccruedValuationResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFundCshAccruedValuationResponse
        
        ''' <summary>
        ''' Not nullable. It defaults to 0 when absent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetFundCshAccruedValuationResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetFundCshAccruedValuationResult As Integer)
            MyBase.New
            Me.GetFundCshAccruedValuationResult = GetFundCshAccruedValuationResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for GetBoAAAPositionMstHstByFundGrpDate. It combines a nullable string with
    ''' a Date that can never be nil.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBoAAAPositionMstHstByFundGrpDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetBoAAAPositionMstHstByFundGrpDateRequest
        
        ''' <summary>
        ''' Order 0: a nullable string, written as nil when Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundGrpCode As String
        
        ''' <summary>
        ''' Order 1: a Date value, so it has no IsNullable. If a caller never assigns it, the
        ''' message still carries 1 January 0001.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_dtHistoryDate As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters follow the Order sequence: first the string for Order 0, then the Date
        ''' for Order 1.
        ''' </summary>
        Public Sub New(ByVal v_sFundGrpCode As String, ByVal v_dtHistoryDate As Date)
            MyBase.New
            Me.v_sFundGrpCode = v_sFundGrpCode
            Me.v_dtHistoryDate = v_dtHistoryDate
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper for GetBoAAAPositionMstHstByFundGrpDate, returning one table object.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBoAAAPositionMstHstByFundGrpDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetBoAAAPositionMstHstByFundGrpDateResponse
        
        ''' <summary>
        ''' A nullable reference result. Nil reads back as Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetBoAAAPositionMstHstByFundGrpDateResult As DsProGenFo.BoAAAPositionMstHst_OverviewDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetBoAAAPositionMstHstByFundGrpDateResult As DsProGenFo.BoAAAPositionMstHst_OverviewDataTable)
            MyBase.New
            Me.GetBoAAAPositionMstHstByFundGrpDateResult = GetBoAAAPositionMstHstByFundGrpDateResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for StockViewDropdownList, with three body members in Order 0 to 2: two
    ''' nullable strings and then a Date.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="StockViewDropdownList", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class StockViewDropdownListRequest
        
        ''' <summary>
        ''' Order 0: a nullable string, sent as nil when Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sProductType As String
        
        ''' <summary>
        ''' Order 1: a nullable string, written after v_sProductType.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockFilter As String
        
        ''' <summary>
        ''' Order 2: typed as Date despite the v_s prefix, so it cannot be nil. When unset it is
        ''' sent as 1 January 0001.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public v_sHistoryDate As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The arguments line up with Order 0, 1 and 2, so the assignments follow the wire
        ''' sequence.
        ''' </summary>
        Public Sub New(ByVal v_sProductType As String, ByVal v_sStockFilter As String, ByVal v_sHistoryDate As Date)
            MyBase.New
            Me.v_sProductType = v_sProductType
            Me.v_sStockFilter = v_sStockFilter
            Me.v_sHistoryDate = v_sHistoryDate
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper for StockViewDropdownList, returning one table object.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="StockViewDropdownListResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class StockViewDropdownListResponse
        
        ''' <summary>
        ''' Nullable. Nothing after reading means the service sent nil or no element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public StockViewDropdownListResult As dsSDFCommon.StockViewDropListDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal StockViewDropdownListResult As dsSDFCommon.StockViewDropListDataTable)
            MyBase.New
            Me.StockViewDropdownListResult = StockViewDropdownListResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for GetBoAAANavTwrrHstProductMarketValueChartData. It has four body members
    ''' in Order 0 to 3: two nullable strings, then two Dates.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBoAAANavTwrrHstProductMarketValueChartData", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetBoAAANavTwrrHstProductMarketValueChartDataRequest
        
        ''' <summary>
        ''' Order 0: a nullable string.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundGrp As String
        
        ''' <summary>
        ''' Order 1: a nullable string written after v_sFundGrp.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sProductType As String
        
        ''' <summary>
        ''' Order 2: a Date with no nil form, so it defaults to 1 January 0001 if never set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public v_dtStartDate As Date
        
        ''' <summary>
        ''' Order 3: the second Date, with the same default rule as v_dtStartDate. Nothing here
        ''' compares it with the start date.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public v_dtEndDate As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the four values in Order sequence. For example, ("G1", "P", startDate, endDate)
        ''' fills Orders 0, 1, 2 and 3 in that order.
        ''' </summary>
        Public Sub New(ByVal v_sFundGrp As String, ByVal v_sProductType As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date)
            MyBase.New
            Me.v_sFundGrp = v_sFundGrp
            Me.v_sProductType = v_sProductType
            Me.v_dtStartDate = v_dtStartDate
            Me.v_dtEndDate = v_dtEndDate
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper for GetBoAAANavTwrrHstProductMarketValueChartData, returning one table
    ''' object.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBoAAANavTwrrHstProductMarketValueChartDataResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetBoAAANavTwrrHstProductMarketValueChartDataResponse
        
        ''' <summary>
        ''' A reference result that can be Nothing when the service sends nil.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetBoAAANavTwrrHstProductMarketValueChartDataResult As DsProGenFo.pBoAAANavTwrrHstProductMarketValueChartDataDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetBoAAANavTwrrHstProductMarketValueChartDataResult As DsProGenFo.pBoAAANavTwrrHstProductMarketValueChartDataDataTable)
            MyBase.New
            Me.GetBoAAANavTwrrHstProductMarketValueChartDataResult = GetBoAAANavTwrrHstProductMarketValueChartDataResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for GetTranInvType, the widest request here, with six body members in Order
    ''' 0 to 5. Four are nullable strings; the Date and the Boolean are value types that always
    ''' carry a value.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTranInvType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetTranInvTypeRequest
        
        ''' <summary>
        ''' Order 0: a nullable string, written first.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        ''' <summary>
        ''' Order 1: a nullable string.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        ''' <summary>
        ''' Order 2: a nullable string.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sProductType As String
        
        ''' <summary>
        ''' Order 3: a Date with no nil form. If left unset, it is sent as 1 January 0001.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public v_dtAccDate As Date
        
        ''' <summary>
        ''' Order 4: a nullable string, sent as nil when Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sMasterID As String
        
        ''' <summary>
        ''' Order 5: a Boolean that cannot be nil. If not assigned, it goes out as False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public v_bDefault As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The six parameters follow Order 0 to 5 exactly. Adding a member means giving it a new
        ''' Order and a matching parameter, or the wire sequence and the constructor will drift
        ''' apart.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sProductType As String, ByVal v_dtAccDate As Date, ByVal v_sMasterID As String, ByVal v_bDefault As Boolean)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sStockCode = v_sStockCode
            Me.v_sProductType = v_sProductType
            Me.v_dtAccDate = v_dtAccDate
            Me.v_sMasterID = v_sMasterID
            Me.v_bDefault = v_bDefault
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper for GetTranInvType, with one nullable string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTranInvTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetTranInvTypeResponse
        
        ''' <summary>
        ''' Nil or a missing element reads as Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetTranInvTypeResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetTranInvTypeResult As String)
            MyBase.New
            Me.GetTranInvTypeResult = GetTranInvTypeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for GetExpFlagByFund, with one nullable string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetExpFlagByFund", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetExpFlagByFundRequest
        
        ''' <summary>
        ''' Order 0. Nothing is sent as nil.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sFundCode As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper for GetExpFlagByFund, with a Boolean result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetExpFlagByFundResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetExpFlagByFundResponse
        
        ''' <summary>
        ''' Not nullable. A missing element leaves False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetExpFlagByFundResult As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetExpFlagByFundResult As Boolean)
            MyBase.New
            Me.GetExpFlagByFundResult = GetExpFlagByFundResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for GetGSTExpFlagByFund. It has the same shape as GetExpFlagByFundRequest
    ''' under its own wrapper name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetGSTExpFlagByFund", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetGSTExpFlagByFundRequest
        
        ''' <summary>
        ''' A nullable string at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sFundCode As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper for GetGSTExpFlagByFund, with a Boolean result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetGSTExpFlagByFundResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetGSTExpFlagByFundResponse
        
        ''' <summary>
        ''' Defaults to False when the element is absent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetGSTExpFlagByFundResult As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetGSTExpFlagByFundResult As Boolean)
            MyBase.New
            Me.GetGSTExpFlagByFundResult = GetGSTExpFlagByFundResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for GetSchedulerTaskView. It has no body members, so only the empty wrapper
    ''' element is sent.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSchedulerTaskView", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetSchedulerTaskViewRequest
        
        ''' <summary>
        ''' A parameterless constructor is all this message needs.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper for GetSchedulerTaskView, returning one table object.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSchedulerTaskViewResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetSchedulerTaskViewResponse
        
        ''' <summary>
        ''' A nullable reference result. Nil on the wire leaves Nothing here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetSchedulerTaskViewResult As dsSDFSystem.aaAAATaskSchedulerSdfDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the passed table reference in the body member through Me, since the parameter
        ''' name shadows the field.
        ''' </summary>
        Public Sub New(ByVal GetSchedulerTaskViewResult As dsSDFSystem.aaAAATaskSchedulerSdfDataTable)
            MyBase.New
            Me.GetSchedulerTaskViewResult = GetSchedulerTaskViewResult
        End Sub
    End Class
    
End Namespace
