' Data class for a service fault's detail, serialized with XmlSerializer as two nullable string
' elements in a fixed order, message first and stack trace second. Each property setter stores the
' new value and then raises PropertyChanged with that property's name, so bound views can follow
' changes.
Option Strict On
Option Explicit On


Namespace RS_Setting
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
    Public Class ServiceFault
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private messageTextField As String
        
        Private stackTraceTextField As String
        
        ''' <summary>
        ''' IsNullable means a Nothing value is written as an element marked nil instead of being
        ''' left out. Order fixes the element sequence the serializer expects when reading.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property MessageText() As String
            Get
                Return Me.messageTextField
            End Get
            Set
                ' The field is assigned before the event is raised, so handlers that read the
                ' property see the new value. The event fires even when the value has not changed.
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setting a property without
            ' listeners is harmless.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
