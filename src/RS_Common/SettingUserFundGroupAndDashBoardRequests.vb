' Defines three wrapped WCF request message contracts, each carrying two string parameters in a
' fixed body order. When one is sent, WCF writes a single wrapper element named by WrapperName in
' the tempuri.org namespace, with the two fields as child elements, Order 0 first and Order 1
' second. The classes share no state and call nothing else. Each is filled either through the
' parameterless constructor and then field assignment, or through the two-argument constructor.
Option Strict On
Option Explicit On


Namespace RS_Common

    ''' <summary>
    ''' WrapperName must match the wrapper element the service operation expects. IsWrapped True
    ''' places both fields inside that one element rather than as separate body parts.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_User_UserFundGrpByID_FundGrp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_User_UserFundGrpByID_FundGrpRequest
        
        ''' <summary>
        ''' Order fixes the element sequence in the body. IsNullable True writes a Nothing value as
        ''' an xsi:nil element instead of leaving it out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundGrp As String
        
        ''' <summary>
        ''' A parameterless constructor lets the serializer create the object. Both fields stay
        ''' Nothing until they are assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters shadow the fields of the same name, so the Me qualifier is what makes the
        ''' field receive the value.
        ''' </summary>
        Public Sub New(ByVal v_sID As String, ByVal v_sFundGrp As String)
            MyBase.New
            Me.v_sID = v_sID
            Me.v_sFundGrp = v_sFundGrp
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_User_DashBoardByID_Type", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_User_DashBoardByID_TypeRequest
        
        ''' <summary>
        ''' This pairing follows the same Order and nil rules as the fund-group request above.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDashBoard_Type As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sUID As String, ByVal v_sDashBoard_Type As String)
            MyBase.New
            Me.v_sUID = v_sUID
            Me.v_sDashBoard_Type = v_sDashBoard_Type
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_User_DashBoardByID_Item", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_User_DashBoardByID_ItemRequest
        
        ''' <summary>
        ''' This class differs from the dashboard-type request only in its wrapper name and second
        ''' field.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sItemID As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sUID As String, ByVal v_sItemID As String)
            MyBase.New
            Me.v_sUID = v_sUID
            Me.v_sItemID = v_sItemID
        End Sub
    End Class
End Namespace
