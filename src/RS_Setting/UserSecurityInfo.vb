' Carries a user's security record to and from the service as an XmlSerializer type in the
' FendarenSvc data-contract namespace, and reports every change through INotifyPropertyChanged.
' Each property is backed by a private field, and its setter stores the value and then calls
' RaisePropertyChanged with the property's own name. The two Date properties follow the
' XmlSerializer Specified convention: a Date element is written only when its matching Specified
' flag is True, and reading the element back sets that flag.
Option Strict On
Option Explicit On


Namespace RS_Setting
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
    Public Class UserSecurityInfo
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private nextAuthenticationTimeField As Date
        
        ''' <summary>
        ''' This flag defaults to False, so a NextAuthenticationTime assigned without also setting
        ''' NextAuthenticationTimeSpecified to True is left out of the XML.
        ''' </summary>
        Private nextAuthenticationTimeFieldSpecified As Boolean
        
        Private passwordField As String
        
        Private requestTimeField As Date
        
        Private requestTimeFieldSpecified As Boolean
        
        Private U_IDField As String
        
        Private clientIPAddressField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property NextAuthenticationTime() As Date
            Get
                Return Me.nextAuthenticationTimeField
            End Get
            Set
                Me.nextAuthenticationTimeField = value
                ' PropertyChanged is raised on every assignment, even when the new value equals
                ' the old one.
                Me.RaisePropertyChanged("NextAuthenticationTime")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself off the wire; XmlSerializer reads it only to decide
        ''' whether to write NextAuthenticationTime.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property NextAuthenticationTimeSpecified() As Boolean
            Get
                Return Me.nextAuthenticationTimeFieldSpecified
            End Get
            Set
                Me.nextAuthenticationTimeFieldSpecified = value
                Me.RaisePropertyChanged("NextAuthenticationTimeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' IsNullable:=true writes a Nothing password as a nil element instead of dropping it;
        ''' Order 1 places it after NextAuthenticationTime.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property Password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
                Me.RaisePropertyChanged("Password")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property RequestTime() As Date
            Get
                Return Me.requestTimeField
            End Get
            Set
                Me.requestTimeField = value
                Me.RaisePropertyChanged("RequestTime")
            End Set
        End Property
        
        ''' <summary>
        ''' This flag pairs with RequestTime in the same way: RequestTime reaches the XML only while
        ''' this flag is True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RequestTimeSpecified() As Boolean
            Get
                Return Me.requestTimeFieldSpecified
            End Get
            Set
                Me.requestTimeFieldSpecified = value
                Me.RaisePropertyChanged("RequestTimeSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property U_ID() As String
            Get
                Return Me.U_IDField
            End Get
            Set
                Me.U_IDField = value
                Me.RaisePropertyChanged("U_ID")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property clientIPAddress() As String
            Get
                Return Me.clientIPAddressField
            End Get
            Set
                Me.clientIPAddressField = value
                Me.RaisePropertyChanged("clientIPAddress")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The name passed in must match the property exactly, because it is the PropertyName that
        ''' listeners receive; with no handler attached, RaiseEvent does nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
