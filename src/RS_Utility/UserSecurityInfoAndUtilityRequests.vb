' Defines the wrapped request messages a service client sends to look up cycle details and cash
' cycles, auto-create securities, work out currency-pair exchange rates and amounts, and look up a
' GST rate. It also defines a user security record that the client serializes to XML. Each request
' class is a message contract: its public fields become child elements of a wrapper element named
' after the operation. They are written in the order given by each field's Order value, and every
' constructor only stores values, with no checks. UserSecurityInfo keeps each value in a private
' field behind a property that raises PropertyChanged on every set. It pairs its two Date
' properties with Specified flags that decide whether those dates are written at all.
Option Strict On
Option Explicit On


Namespace RS_Utility

    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCycleDetails", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCycleDetailsRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCol As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_iCycle As Integer
        
        ''' <summary>
        ''' The parameterless constructor lets the serializer build an empty instance before it
        ''' fills the fields from the message. Here v_sCol stays Nothing and v_iCycle stays 0, and
        ''' v_iCycle is still sent as 0 because an Integer body member cannot be left out.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies both arguments straight into the fields of the same name. Me. is needed because
        ''' the parameters hide the fields, and a Nothing v_sCol is kept and sent as a nil element
        ''' because of IsNullable.
        ''' </summary>
        Public Sub New(ByVal v_sCol As String, ByVal v_iCycle As Integer)
            MyBase.New
            Me.v_sCol = v_sCol
            Me.v_iCycle = v_iCycle
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
    Partial Public Class UserSecurityInfo
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing field for NextAuthenticationTime; it holds Date's default value until set, and
        ''' it reaches the XML only when nextAuthenticationTimeFieldSpecified is True.
        ''' </summary>
        Private nextAuthenticationTimeField As Date
        
        ''' <summary>
        ''' XmlSerializer reads this flag through NextAuthenticationTimeSpecified to decide whether
        ''' to write the NextAuthenticationTime element, and sets it when reading a message that
        ''' contains that element. Assigning the date alone does not set it.
        ''' </summary>
        Private nextAuthenticationTimeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Held as plain text in memory; because the property is IsNullable, a Nothing value is
        ''' written as an explicit nil element rather than left out.
        ''' </summary>
        Private passwordField As String
        
        ''' <summary>
        ''' Backing field for RequestTime, governed by requestTimeFieldSpecified in the same way as
        ''' the authentication time pair.
        ''' </summary>
        Private requestTimeField As Date
        
        Private requestTimeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backing field for U_ID; like passwordField, Nothing is sent as a nil element.
        ''' </summary>
        Private u_IDField As String
        
        ''' <summary>
        ''' Backing field for clientIPAddress; it follows the same nil rule as the other string
        ''' fields.
        ''' </summary>
        Private clientIPAddressField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property NextAuthenticationTime() As Date
            Get
                Return Me.nextAuthenticationTimeField
            End Get
            Set
                ' Stores the value before raising the event, so a handler that reads the property
                ' sees the new date. The event fires even when the value has not changed.
                Me.nextAuthenticationTimeField = value
                Me.RaisePropertyChanged("NextAuthenticationTime")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML, but the serializer still finds it by its
        ''' name. Renaming this property or NextAuthenticationTime breaks the pairing, and the date
        ''' is then always written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property NextAuthenticationTimeSpecified() As Boolean
            Get
                Return Me.nextAuthenticationTimeFieldSpecified
            End Get
            Set
                ' Set this to True whenever NextAuthenticationTime must reach the service;
                ' otherwise the date is dropped from the message even after it has been assigned.
                Me.nextAuthenticationTimeFieldSpecified = value
                Me.RaisePropertyChanged("NextAuthenticationTimeSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property Password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                ' Order 1 places Password after NextAuthenticationTime. The Order values 0 to 4
                ' across the five serialized properties fix the element sequence, so changing one
                ' reorders the XML the service receives.
                Me.passwordField = value
                Me.RaisePropertyChanged("Password")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property RequestTime() As Date
            Get
                Return Me.requestTimeField
            End Get
            Set
                ' Like the other setters, this stores the value and then notifies, with no
                ' comparison against the old value.
                Me.requestTimeField = value
                Me.RaisePropertyChanged("RequestTime")
            End Set
        End Property
        
        ''' <summary>
        ''' Same naming rule as NextAuthenticationTimeSpecified: RequestTime is written only when
        ''' this flag is True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RequestTimeSpecified() As Boolean
            Get
                Return Me.requestTimeFieldSpecified
            End Get
            Set
                ' Changing this flag raises its own PropertyChanged notice, separate from the one
                ' raised for RequestTime.
                Me.requestTimeFieldSpecified = value
                Me.RaisePropertyChanged("RequestTimeSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property U_ID() As String
            Get
                Return Me.u_IDField
            End Get
            Set
                ' The name passed to RaisePropertyChanged must match the property name exactly,
                ' underscore included, because listeners compare it as text.
                Me.u_IDField = value
                Me.RaisePropertyChanged("U_ID")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property clientIPAddress() As String
            Get
                Return Me.clientIPAddressField
            End Get
            Set
                ' No ElementName is set, so the XML element takes this property's name with its
                ' lowercase first letter.
                Me.clientIPAddressField = value
                ' The notice uses the same lowercase spelling as the property, so bindings that
                ' compare names still match.
                Me.RaisePropertyChanged("clientIPAddress")
            End Set
        End Property
        
        ''' <summary>
        ''' Satisfies INotifyPropertyChanged; every property setter in the class reports through
        ''' this event by way of RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a derived class can report its own property names through the same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so properties can be set before
            ' any listener subscribes. A new PropertyChangedEventArgs is created on each call.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AutoCreateSecurity", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AutoCreateSecurityRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockName As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockDesc As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sProductType As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAssetClass As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCPCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSettCurr As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAccType As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSecPdfTable As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=9),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSecPdfType As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=10)>  _
        Public v_iCycle As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=11)>  _
        Public v_bApprove As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=12),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDevFloatCurr As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=13),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDevFixCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=14)>  _
        Public v_iCalcMethod As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=15),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCurrencyPair As String
        
        ''' <summary>
        ''' Leaves every string field Nothing, v_iCycle and v_iCalcMethod at 0, and v_bApprove
        ''' False. Those three value fields are always sent, so a caller who only uses this
        ''' constructor sends those defaults unless it assigns them.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes all sixteen body members in the same order as their Order values 0 to 15, so
        ''' callers must keep that order. Swapping two adjacent String arguments such as
        ''' v_sStockName and v_sStockDesc still compiles and sends the swapped values.
        ''' </summary>
        Public Sub New(ByVal v_sStockCode As String, ByVal v_sStockName As String, ByVal v_sStockDesc As String, ByVal v_sProductType As String, ByVal v_sAssetClass As String, ByVal v_sCPCode As String, ByVal v_sSettCurr As String, ByVal v_sAccType As String, ByVal v_sSecPdfTable As String, ByVal v_sSecPdfType As String, ByVal v_iCycle As Integer, ByVal v_bApprove As Boolean, ByVal v_sDevFloatCurr As String, ByVal v_sDevFixCode As String, ByVal v_iCalcMethod As Integer, ByVal v_sCurrencyPair As String)
            MyBase.New
            Me.v_sStockCode = v_sStockCode
            Me.v_sStockName = v_sStockName
            Me.v_sStockDesc = v_sStockDesc
            Me.v_sProductType = v_sProductType
            Me.v_sAssetClass = v_sAssetClass
            Me.v_sCPCode = v_sCPCode
            Me.v_sSettCurr = v_sSettCurr
            Me.v_sAccType = v_sAccType
            Me.v_sSecPdfTable = v_sSecPdfTable
            Me.v_sSecPdfType = v_sSecPdfType
            ' The three non-string values, at positions 10, 11 and 14, sit between string
            ' arguments. A misplaced argument shows up as a type error only when it crosses one of
            ' them.
            Me.v_iCycle = v_iCycle
            Me.v_bApprove = v_bApprove
            Me.v_sDevFloatCurr = v_sDevFloatCurr
            Me.v_sDevFixCode = v_sDevFixCode
            Me.v_iCalcMethod = v_iCalcMethod
            ' No field is checked or trimmed; each value, Nothing included, goes into the message
            ' exactly as passed.
            Me.v_sCurrencyPair = v_sCurrencyPair
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CalcCcyPairExchgRate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class CalcCcyPairExchgRateRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCurrencyPair As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCurrency1 As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public v_dAmount1 As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCurrency2 As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public v_dAmount2 As Double
        
        ''' <summary>
        ''' Default construction leaves both amounts at 0.0 and the three strings Nothing. The
        ''' amounts are always written, and the strings are written as nil elements.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments follow Order 0 to 4, with each currency code followed by its amount. Nothing
        ''' here checks that v_sCurrency1 or v_sCurrency2 belongs to v_sCurrencyPair, or that the
        ''' two currencies differ.
        ''' </summary>
        Public Sub New(ByVal v_sCurrencyPair As String, ByVal v_sCurrency1 As String, ByVal v_dAmount1 As Double, ByVal v_sCurrency2 As String, ByVal v_dAmount2 As Double)
            MyBase.New
            Me.v_sCurrencyPair = v_sCurrencyPair
            Me.v_sCurrency1 = v_sCurrency1
            Me.v_dAmount1 = v_dAmount1
            Me.v_sCurrency2 = v_sCurrency2
            Me.v_dAmount2 = v_dAmount2
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmountByCcyPairExchg", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAmountByCcyPairExchgRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCurrencyPair As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCurrency As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public v_dAmount As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public v_dExchgRate As Double
        
        ''' <summary>
        ''' Both Double fields start at 0.0 and are always sent, so an unset v_dExchgRate reaches
        ''' the service as 0 rather than being left out.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' v_dAmount and v_dExchgRate are both Double and next to each other, so passing them in
        ''' the wrong order compiles. For example, it would send an amount of 1.35 with a rate of
        ''' 1000 instead of the reverse.
        ''' </summary>
        Public Sub New(ByVal v_sCurrencyPair As String, ByVal v_sCurrency As String, ByVal v_dAmount As Double, ByVal v_dExchgRate As Double)
            MyBase.New
            Me.v_sCurrencyPair = v_sCurrencyPair
            Me.v_sCurrency = v_sCurrency
            Me.v_dAmount = v_dAmount
            Me.v_dExchgRate = v_dExchgRate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetGSTRateByCountryNDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetGSTRateByCountryNDateRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCountryID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSettCurrency As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public v_Date As Date
        
        ''' <summary>
        ''' v_Date starts at Date's default value and is always sent, because a Date body member
        ''' cannot be left out of the message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the date as given, including its Kind, which the serializer uses when it formats
        ''' the value.
        ''' </summary>
        Public Sub New(ByVal v_sCountryID As String, ByVal v_sSettCurrency As String, ByVal v_Date As Date)
            MyBase.New
            Me.v_sCountryID = v_sCountryID
            Me.v_sSettCurrency = v_sSettCurrency
            Me.v_Date = v_Date
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCashCycle", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCashCycleRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        ''' <summary>
        ''' Both codes start as Nothing and are sent as nil elements unless assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The fund code comes first, matching Order 0, and the stock code second; both are
        ''' Strings, so swapping them compiles silently.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sStockCode As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sStockCode = v_sStockCode
        End Sub
    End Class
    
End Namespace
