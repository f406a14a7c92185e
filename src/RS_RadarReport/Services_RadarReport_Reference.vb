' Provides wrapped message contracts for the two radar report operations; each class becomes one
' SOAP body element named by its WrapperName in the tempuri.org namespace. Every field is a body
' member whose Order value fixes its element position, so the receiving side reads them in that
' sequence. String fields are written even when null, as nil elements, while integer fields always
' carry a number. Callers either fill fields after the parameterless constructor or pass
' everything at once to the full constructor.
Namespace RS_RadarReport
    
    ''' <summary>
    ''' Request body for UpdateCollateParamSetting, with eight members at Order 0 through 7; the
    ''' attributes mark it as tool-generated, make the debugger step over it and hide it from
    ''' default IntelliSense lists.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateCollateParamSetting", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateCollateParamSettingRequest
        
        ''' <summary>
        ''' Order 0 makes this the first child element; IsNullable makes a null string appear as an
        ''' element with xsi:nil set to true instead of being left out of the message.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTaskName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sParameter As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sType As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSubSearch As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDefValue As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCaption As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sMailGroup As String
        
        ''' <summary>
        ''' Task ID is the last element here, at Order 7, matching its last place in the
        ''' constructor; as a plain Integer with no nullable setting it is always sent, as 0 when
        ''' never assigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7)>  _
        Public v_iTaskID As Integer
        
        ''' <summary>
        ''' Leaves every string as Nothing and the task ID as 0, so an instance can be created first
        ''' and populated field by field.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies each argument into the field of the same name; the parameters shadow the fields,
        ''' so each assignment needs Me, and without it the parameter would be assigned to itself
        ''' while the field kept its default. For example, passing Nothing for v_sCaption yields a
        ''' nil v_sCaption element at position 6.
        ''' </summary>
        Public Sub New(ByVal v_sTaskName As String, ByVal v_sParameter As String, ByVal v_sType As String, ByVal v_sSubSearch As String, ByVal v_sDefValue As String, ByVal v_sCaption As String, ByVal v_sMailGroup As String, ByVal v_iTaskID As Integer)
            MyBase.New
            Me.v_sTaskName = v_sTaskName
            Me.v_sParameter = v_sParameter
            Me.v_sType = v_sType
            Me.v_sSubSearch = v_sSubSearch
            Me.v_sDefValue = v_sDefValue
            Me.v_sCaption = v_sCaption
            Me.v_sMailGroup = v_sMailGroup
            Me.v_iTaskID = v_iTaskID
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for CollateParamUpdateInsert, wrapped in an element of that name and carrying
    ''' fifteen members at Order 0 through 14.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CollateParamUpdateInsert", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CollateParamUpdateInsertRequest
        
        ''' <summary>
        ''' Task ID comes first in this message, unlike UpdateCollateParamSettingRequest where it
        ''' comes last, so field order differs between the two request types.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_iTaskID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTaskName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStandardParameter As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sType As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSubSearch As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDefValue As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCaption As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sMailGroup As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUserID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=9),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sReportID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=10),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sParameter As String
        
        ''' <summary>
        ''' Sequence, like task ID and v_iDelete, is a plain Integer element with no nil form, so an
        ''' absent value can only be sent as a number such as 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=11)>  _
        Public v_iSequence As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=12),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFunction As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=13)>  _
        Public v_iDelete As Integer
        
        ''' <summary>
        ''' Last element at Order 14; a new member appended with a higher Order leaves all existing
        ''' element positions unchanged.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=14),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sOriginalTaskName As String
        
        ''' <summary>
        ''' Leaves all twelve strings as Nothing and the three integers as 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Argument order follows the Order values exactly, so the n-th argument lands in the
        ''' element at position n-1; as in the other request class, each assignment needs Me because
        ''' the parameters shadow the fields.
        ''' </summary>
        Public Sub New(ByVal v_iTaskID As Integer, ByVal v_sTaskName As String, ByVal v_sStandardParameter As String, ByVal v_sType As String, ByVal v_sSubSearch As String, ByVal v_sDefValue As String, ByVal v_sCaption As String, ByVal v_sMailGroup As String, ByVal v_sUserID As String, ByVal v_sReportID As String, ByVal v_sParameter As String, ByVal v_iSequence As Integer, ByVal v_sFunction As String, ByVal v_iDelete As Integer, ByVal v_sOriginalTaskName As String)
            MyBase.New
            Me.v_iTaskID = v_iTaskID
            Me.v_sTaskName = v_sTaskName
            Me.v_sStandardParameter = v_sStandardParameter
            Me.v_sType = v_sType
            Me.v_sSubSearch = v_sSubSearch
            Me.v_sDefValue = v_sDefValue
            Me.v_sCaption = v_sCaption
            Me.v_sMailGroup = v_sMailGroup
            Me.v_sUserID = v_sUserID
            Me.v_sReportID = v_sReportID
            Me.v_sParameter = v_sParameter
            Me.v_iSequence = v_iSequence
            Me.v_sFunction = v_sFunction
            Me.v_iDelete = v_iDelete
            Me.v_sOriginalTaskName = v_sOriginalTaskName
        End Sub
    End Class
End Namespace
