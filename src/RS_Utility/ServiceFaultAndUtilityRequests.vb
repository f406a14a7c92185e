' Declares the XML shapes exchanged with a remote utility service. It holds one fault type for
' failed calls, plus wrapped request and response messages for rounding, working days, exchange
' rates, descriptions, financial-year bounds and record-existence checks. A caller fills a request
' through its field-setting constructor. Its public fields are then written as child elements of a
' wrapper element, in the sequence set by each Order value, and replies are read back into the
' matching response classes. None of these types do more than hold values; ServiceFault alone
' notifies listeners when a property changes.
Option Strict On
Option Explicit On


Namespace RS_Utility
    
    ''' <summary>
    ''' Holds the message and stack text of a service fault. Its XML type namespace differs from the
    ''' one the message classes below use, so changing that namespace would stop incoming fault
    ''' elements from mapping onto this type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
    Public Class ServiceFault
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Written only through MessageText here. Any in-class assignment that bypassed the
        ''' property would skip the PropertyChanged notification.
        ''' </summary>
        Private messageTextField As String
        
        ''' <summary>
        ''' Backing store for StackTraceText, with the same rule: write it through the property so
        ''' listeners are told.
        ''' </summary>
        Private stackTraceTextField As String
        
        ''' <summary>
        ''' Raised after each property assignment, with the property's name as the event argument.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Order 0 keeps the message element ahead of the stack element. IsNullable makes a Nothing
        ''' value appear as an explicit nil element rather than being left out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property MessageText() As String
            Get
                Return Me.messageTextField
            End Get
            Set
                ' The field is stored before the event is raised, so a handler that reads
                ' MessageText sees the new value. The event fires on every set, even when the
                ' value is unchanged.
                Me.messageTextField = value
                Me.RaisePropertyChanged("MessageText")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property StackTraceText() As String
            Get
                Return Me.stackTraceTextField
            End Get
            Set
                Me.stackTraceTextField = value
                Me.RaisePropertyChanged("StackTraceText")
            End Set
        End Property
        
        ''' <summary>
        ''' Protected so derived types can raise notifications too. With no subscribers attached,
        ''' RaiseEvent does nothing. Listeners match on the string, so the name passed must equal
        ''' the property name exactly.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the CurrencyRound operation. Both fields are placed inside a CurrencyRound
    ''' wrapper element, amount first and currency second.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CurrencyRound", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CurrencyRoundRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dAmount As Double
        
        ''' <summary>
        ''' Nullable, so a Nothing currency is still sent as a nil element and the receiver sees the
        ''' field as present but empty.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCurrency As String
        
        ''' <summary>
        ''' Leaves v_dAmount at 0 and v_sCurrency as Nothing. A request built this way and sent
        ''' unchanged asks to round zero with no currency.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter order matches the Order values, so positional arguments line up with the
        ''' element order on the wire.
        ''' </summary>
        Public Sub New(ByVal v_dAmount As Double, ByVal v_sCurrency As String)
            MyBase.New
            Me.v_dAmount = v_dAmount
            Me.v_sCurrency = v_sCurrency
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the CustomRound operation. All three fields are value types with no nullable
    ''' marking, so each is always sent; an unset field goes out as 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomRound", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CustomRoundRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dUFV As Double
        
        ''' <summary>
        ''' Order 1. v_iRoundDecPoint and v_iRoundOpt are both Integer, so swapping them at a call
        ''' site compiles without warning and sends the wrong values.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_iRoundDecPoint As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_iRoundOpt As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_dUFV As Double, ByVal v_iRoundDecPoint As Integer, ByVal v_iRoundOpt As Integer)
            MyBase.New
            Me.v_dUFV = v_dUFV
            Me.v_iRoundDecPoint = v_iRoundDecPoint
            Me.v_iRoundOpt = v_iRoundOpt
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for CustomRound. The result comes back as a String, not a number, and v_dUFV is
    ''' returned under the same name it had in the request. A caller should read the returned value
    ''' from this object, since the request object is never updated.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomRoundResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CustomRoundResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public CustomRoundResult As String
        
        ''' <summary>
        ''' Order 1, after the result element. It carries the service's value for v_dUFV, which may
        ''' differ from what was sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dUFV As Double
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the result and the returned v_dUFV in their wire order.
        ''' </summary>
        Public Sub New(ByVal CustomRoundResult As String, ByVal v_dUFV As Double)
            MyBase.New
            Me.CustomRoundResult = CustomRoundResult
            Me.v_dUFV = v_dUFV
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the GetWorkDay operation. It sends a start date, a count of days and a holiday
    ''' country.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetWorkDay", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetWorkDayRequest
        
        ''' <summary>
        ''' Built through the parameterless constructor, this stays at the Date default
        ''' (Date.MinValue) unless assigned. That value is still sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public dtBeginDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public iNoOfDay As Integer
        
        ''' <summary>
        ''' Nullable, so Nothing goes out as a nil element instead of an empty string.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sHolidayCountry As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal dtBeginDate As Date, ByVal iNoOfDay As Integer, ByVal sHolidayCountry As String)
            MyBase.New
            Me.dtBeginDate = dtBeginDate
            Me.iNoOfDay = iNoOfDay
            Me.sHolidayCountry = sHolidayCountry
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetWorkDayCash. It has the same first two elements in the same order as
    ''' GetWorkDayRequest, but the third element is v_sStockCode instead of a holiday country. The
    ''' two classes cannot be swapped even though their constructors share a signature shape.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetWorkDayCash", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetWorkDayCashRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public dtBeginDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public iNoOfDay As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same argument types as the GetWorkDayRequest constructor (Date, Integer, String).
        ''' Passing a country where a stock code is expected compiles without complaint.
        ''' </summary>
        Public Sub New(ByVal dtBeginDate As Date, ByVal iNoOfDay As Integer, ByVal v_sStockCode As String)
            MyBase.New
            Me.dtBeginDate = dtBeginDate
            Me.iNoOfDay = iNoOfDay
            Me.v_sStockCode = v_sStockCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetExchangeRate, with nine elements in Order 0 to 8. r_sMesg and r_sErrMesg are
    ''' sent in the request and also come back in GetExchangeRateResponse. A caller passes their
    ''' current values here and reads the updated ones from the response.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetExchangeRate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetExchangeRateRequest
        
        ''' <summary>
        ''' Unset, this is Date.MinValue and is still sent, because Date fields are not nullable
        ''' here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_RateDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_CommodityCurr As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_PriceCurr As String
        
        ''' <summary>
        ''' One of three Integer fields, with v_iErrLevel and v_iFxSource, that the constructor
        ''' takes in separate positions. Mixing them up is not caught at compile time.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_iBuyRate As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_ExchangeMethod As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public v_iErrLevel As Integer
        
        ''' <summary>
        ''' Order 6 and 7 place the two message strings after v_iErrLevel and before v_iFxSource.
        ''' Reordering them here without changing the service side would misplace the elements.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMesg As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMesg As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        Public v_iFxSource As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments follow the Order sequence exactly. For example, v_CommodityCurr and
        ''' v_PriceCurr are adjacent Strings, so a call that swaps them compiles and sends the
        ''' currencies reversed.
        ''' </summary>
        Public Sub New(ByVal v_RateDate As Date, ByVal v_CommodityCurr As String, ByVal v_PriceCurr As String, ByVal v_iBuyRate As Integer, ByVal v_ExchangeMethod As String, ByVal v_iErrLevel As Integer, ByVal r_sMesg As String, ByVal r_sErrMesg As String, ByVal v_iFxSource As Integer)
            MyBase.New
            Me.v_RateDate = v_RateDate
            Me.v_CommodityCurr = v_CommodityCurr
            Me.v_PriceCurr = v_PriceCurr
            Me.v_iBuyRate = v_iBuyRate
            Me.v_ExchangeMethod = v_ExchangeMethod
            Me.v_iErrLevel = v_iErrLevel
            Me.r_sMesg = r_sMesg
            Me.r_sErrMesg = r_sErrMesg
            Me.v_iFxSource = v_iFxSource
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for GetExchangeRate. It carries the rate as a Double first, then the two message
    ''' strings that also appeared in the request.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetExchangeRateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetExchangeRateResponse
        
        ''' <summary>
        ''' Not nullable, so a reply always yields a number. Callers cannot tell a zero rate from a
        ''' missing one by this field alone and may need r_sErrMesg.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetExchangeRateResult As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMesg As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMesg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the rate and both messages in wire order.
        ''' </summary>
        Public Sub New(ByVal GetExchangeRateResult As Double, ByVal r_sMesg As String, ByVal r_sErrMesg As String)
            MyBase.New
            Me.GetExchangeRateResult = GetExchangeRateResult
            Me.r_sMesg = r_sMesg
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetDesc. All five fields are nullable Strings, so any left as Nothing are sent
    ''' as nil elements rather than dropped.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDesc", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetDescRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Field As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Table As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_PKey As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_KeyRecord As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_ExtraCondition As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Five String parameters in a row, in Order sequence. The compiler cannot catch a swap
        ''' such as table and field, so call sites must follow this order.
        ''' </summary>
        Public Sub New(ByVal v_Field As String, ByVal v_Table As String, ByVal v_PKey As String, ByVal v_KeyRecord As String, ByVal v_ExtraCondition As String)
            MyBase.New
            Me.v_Field = v_Field
            Me.v_Table = v_Table
            Me.v_PKey = v_PKey
            Me.v_KeyRecord = v_KeyRecord
            Me.v_ExtraCondition = v_ExtraCondition
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetFinYearStart, which sends a fund code and a valuation date.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFinYearStart", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFinYearStartRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_FundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_ValDate As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_FundCode As String, ByVal v_ValDate As Date)
            MyBase.New
            Me.v_FundCode = v_FundCode
            Me.v_ValDate = v_ValDate
        End Sub
    End Class
    
    ''' <summary>
    ''' Same fields, types and order as GetFinYearStartRequest. Only the GetFinYearEnd wrapper name
    ''' tells the receiver which operation is meant, so the two classes cannot stand in for each
    ''' other.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFinYearEnd", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFinYearEndRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_FundCode As String
        
        ''' <summary>
        ''' Date default Date.MinValue applies if this is never assigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_ValDate As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_FundCode As String, ByVal v_ValDate As Date)
            MyBase.New
            Me.v_FundCode = v_FundCode
            Me.v_ValDate = v_ValDate
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for CheckRecExist. It sends a column name, a value, a table name and an extra
    ''' condition, all as nullable Strings in that order.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckRecExist", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CheckRecExistRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPrimColName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sValue As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTableName As String
        
        ''' <summary>
        ''' Order 3 makes this the last element. Like the others, a Nothing value is sent as nil
        ''' rather than omitted.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public o_ExtraCondition As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Four String parameters in Order sequence. Positional calls must keep column, value,
        ''' table, condition, since a swap compiles silently.
        ''' </summary>
        Public Sub New(ByVal v_sPrimColName As String, ByVal v_sValue As String, ByVal v_sTableName As String, ByVal o_ExtraCondition As String)
            MyBase.New
            Me.v_sPrimColName = v_sPrimColName
            Me.v_sValue = v_sValue
            Me.v_sTableName = v_sTableName
            Me.o_ExtraCondition = o_ExtraCondition
        End Sub
    End Class
    
End Namespace
