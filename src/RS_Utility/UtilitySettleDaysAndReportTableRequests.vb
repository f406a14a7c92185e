' Packages the arguments of three remote service operations as wrapped message contracts, one
' class per operation, so a client proxy can send them as request bodies. Each class's fields
' become child elements of a wrapper element named after the operation, in the namespace given on
' its attributes. The Order values fix the sequence of those elements, so reordering or
' renumbering fields changes the wire format the service expects. The constructors only copy
' arguments into the same-named public fields, and nothing is validated.
Option Strict On
Option Explicit On


Namespace RS_Utility
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetNoOfSettleDays", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetNoOfSettleDaysRequest

        ''' <summary>
        ''' Order 0 places this element first inside the wrapper. When XmlSerializer handles the
        ''' message, IsNullable lets a Nothing value be written as an explicitly nil element instead
        ''' of being dropped.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ov_strExchange As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ov_sStockCode As String

        ''' <summary>
        ''' Leaves both fields as Nothing, so callers must fill them afterwards, or a serializer
        ''' does when it reads a message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal ov_strExchange As String, ByVal ov_sStockCode As String)
            MyBase.New
            Me.ov_strExchange = ov_strExchange
            Me.ov_sStockCode = ov_sStockCode
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateBackDateTBStamp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateBackDateTBStampRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String

        ''' <summary>
        ''' There is no IsNullable here because Date is a value type: it is never Nothing, and a
        ''' field that is never set carries Date.MinValue.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_dtAccDate As Date

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Copies the arguments directly, so a default Date passed here is sent as Date.MinValue
        ''' rather than being omitted.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_dtAccDate As Date)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_dtAccDate = v_dtAccDate
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GettheTableForReport", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GettheTableForReportRequest

        ''' <summary>
        ''' The three strings go out at Order 0, 1 and 2, so the constructor's positional arguments
        ''' map to table, field and field value in that element order.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Table As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Field As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_FieldValue As String

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal v_Table As String, ByVal v_Field As String, ByVal v_FieldValue As String)
            MyBase.New
            Me.v_Table = v_Table
            Me.v_Field = v_Field
            Me.v_FieldValue = v_FieldValue
        End Sub
    End Class

End Namespace
