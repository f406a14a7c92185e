' Defines three wrapped request message contracts for a service call, each carrying two string
' fields as the ordered body of one wrapper element in the tempuri.org namespace. A caller builds
' one with the two-argument constructor, or fills the public fields after the parameterless one,
' and the service model serializes the fields in their Order values. No state is shared between
' the classes.
Namespace RS_Setting
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_User_UserFundGrpByID_FundGrp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_User_UserFundGrpByID_FundGrpRequest
        
        ''' <summary>
        ''' Order 0 puts this element first inside the wrapper; IsNullable true makes a Nothing
        ''' value go out as a nil-marked element instead of being left out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sID As String
        
        ''' <summary>
        ''' Order 1 puts this element second, so changing either Order value changes the body layout
        ''' the service must read.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundGrp As String
        
        ''' <summary>
        ''' Leaves both fields Nothing; XmlSerializer needs a public parameterless constructor to
        ''' create an instance.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters have the same names as the fields, so the Me qualifier is what makes
        ''' these lines assign the fields.
        ''' </summary>
        Public Sub New(ByVal v_sID As String, ByVal v_sFundGrp As String)
            MyBase.New
            Me.v_sID = v_sID
            Me.v_sFundGrp = v_sFundGrp
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_User_DashBoardByID_Type", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_User_DashBoardByID_TypeRequest
        
        ''' <summary>
        ''' Same body rules as the first class, but inside the Get_User_DashBoardByID_Type wrapper
        ''' element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDashBoard_Type As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores both arguments unchanged with no checks, so Nothing or empty strings reach the
        ''' message as given.
        ''' </summary>
        Public Sub New(ByVal v_sUID As String, ByVal v_sDashBoard_Type As String)
            MyBase.New
            Me.v_sUID = v_sUID
            Me.v_sDashBoard_Type = v_sDashBoard_Type
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_User_DashBoardByID_Item", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)> _
    Partial Public Class Get_User_DashBoardByID_ItemRequest
        
        ''' <summary>
        ''' First body element of the Get_User_DashBoardByID_Item wrapper; Nothing is sent as nil.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sItemID As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Only copies the two arguments into the fields, in the same order as the parameters.
        ''' </summary>
        Public Sub New(ByVal v_sUID As String, ByVal v_sItemID As String)
            MyBase.New
            Me.v_sUID = v_sUID
            Me.v_sItemID = v_sItemID
        End Sub
    End Class
End Namespace
