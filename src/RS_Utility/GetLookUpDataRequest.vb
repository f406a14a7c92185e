' Declares the request message for a GetLookUpData service operation, made of six public string
' fields sent as body members. The message contract wraps them in a GetLookUpData element, in the
' namespace given by the attributes, and writes them in the Order shown, from 0 to 5. A caller
' either sets the fields after the parameterless constructor or passes all six values to the
' second constructor.
Option Strict On
Option Explicit On


Namespace RS_Utility
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLookUpData", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetLookUpDataRequest
        
        ''' <summary>
        ''' IsNullable true makes a field left as Nothing go out as an element flagged nil rather
        ''' than being dropped, and every field below does the same.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sColumnsList As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTableName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sKey As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCriteria As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFilterBy As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sOrderBy As String
        
        ''' <summary>
        ''' The parameterless constructor lets the message serializer create an instance before it
        ''' fills in the fields.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Each parameter shadows the field of the same name, so the assignments below need Me to
        ''' reach the fields.
        ''' </summary>
        Public Sub New(ByVal v_sColumnsList As String, ByVal v_sTableName As String, ByVal v_sKey As String, ByVal v_sCriteria As String, ByVal v_sFilterBy As String, ByVal v_sOrderBy As String)
            MyBase.New
            Me.v_sColumnsList = v_sColumnsList
            Me.v_sTableName = v_sTableName
            Me.v_sKey = v_sKey
            Me.v_sCriteria = v_sCriteria
            Me.v_sFilterBy = v_sFilterBy
            Me.v_sOrderBy = v_sOrderBy
        End Sub
    End Class
    
End Namespace
