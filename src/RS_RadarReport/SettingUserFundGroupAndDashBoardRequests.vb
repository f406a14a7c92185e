Option Strict On
Option Explicit On


Namespace RS_RadarReport
    
    ''' <summary>
    ''' IsWrapped makes the two body members appear inside a single element named
    ''' Get_User_UserFundGrpByID_FundGrp, so that wrapper name must match the operation the service
    ''' expects.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="Get_User_UserFundGrpByID_FundGrp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_User_UserFundGrpByID_FundGrpRequest
        
        ''' <summary>
        ''' Order 0 puts this element before the Order 1 member inside the wrapper. IsNullable means
        ''' a Nothing value is still written as an element marked nil rather than being left out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundGrp As String
        
        ''' <summary>
        ''' The serializer needs a parameterless constructor so it can create an empty instance
        ''' before it fills the fields on read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sID As String, ByVal v_sFundGrp As String)
            MyBase.New
            ' The parameters share the field names, so Me is what sends each value to the field
            ' instead of back to the parameter.
            Me.v_sID = v_sID
            Me.v_sFundGrp = v_sFundGrp
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="Get_User_DashBoardByID_Type", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_User_DashBoardByID_TypeRequest
        
        ''' <summary>
        ''' As in the first class, the user value goes first and the type second, each written as
        ''' nil when Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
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
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="Get_User_DashBoardByID_Item", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_User_DashBoardByID_ItemRequest
        
        ''' <summary>
        ''' The item request follows the same pattern, with the user value at Order 0 and the item
        ''' value at Order 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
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
