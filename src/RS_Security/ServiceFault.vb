' A serializable data class carrying a service fault's message and stack trace text, shaped for
' XML serialization under a data-contract namespace. Each property setter stores the value in its
' backing field and then raises PropertyChanged with the property's name, so listeners are told of
' every assignment, even one that repeats the current value.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_Security
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
    Partial Public Class ServiceFault
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private messageTextField As String
        
        Private stackTraceTextField As String
        
        ''' <summary>
        ''' IsNullable makes a Nothing value serialize as an element marked nil rather than being
        ''' left out, and Order 0 writes it before StackTraceText.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property MessageText() As String
            Get
                Return Me.messageTextField
            End Get
            Set
                Me.messageTextField = value
                ' Raised only after the field is set, so handlers that read MessageText see the
                ' new value.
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' When no handler is attached, RaiseEvent does nothing.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
