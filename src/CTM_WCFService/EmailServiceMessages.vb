Option Strict On
Option Explicit On

Namespace CTM_WCFService
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SendMailResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SendMailResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Same empty shape as SendMailResponse; only the SendMail_TradeMatchingResponse wrapper name
    ''' tells this reply apart on the wire, so that name must match exactly, case included.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SendMail_TradeMatchingResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SendMail_TradeMatchingResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply whose whole body is a SendMail_ExceptionResponse element; receiving it gives the
    ''' caller no data back.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SendMail_ExceptionResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SendMail_ExceptionResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply that differs from the other SendMail replies only in its wrapper name,
    ''' SendMail_TradeMatching_ReminderResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SendMail_TradeMatching_ReminderResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SendMail_TradeMatching_ReminderResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' The wrapper name here is LOGIFY_Table, not the class name. Only the wrapper name appears on
    ''' the wire, so renaming the class is harmless but editing WrapperName changes the message.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LOGIFY_Table", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LOGIFY_TableRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request whose LOGIFY_TableById wrapper holds a single v_sId element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LOGIFY_TableById", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LOGIFY_TableByIdRequest
        
        ''' <summary>
        ''' No Name is given, so the element takes the field's name, v_sId, and renaming the field
        ''' changes the element the service must read. Under XmlSerializer, IsNullable true sends
        ''' Nothing as an element marked nil instead of leaving it out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sId As String
        
        ''' <summary>
        ''' Leaves v_sId as Nothing for the caller or the deserializer to fill.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Me. is needed because the parameter hides the field of the same name; a bare v_sId =
        ''' v_sId would assign the parameter to itself and leave the field Nothing.
        ''' </summary>
        Public Sub New(ByVal v_sId As String)
            MyBase.New
            Me.v_sId = v_sId
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply carrying one LOGIFY.RunTime_ClientListDataTable in a LOGIFY_GetClientListResult
    ''' element inside the LOGIFY_GetClientListResponse wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LOGIFY_GetClientListResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LOGIFY_GetClientListResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public LOGIFY_GetClientListResult As LOGIFY.RunTime_ClientListDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal LOGIFY_GetClientListResult As LOGIFY.RunTime_ClientListDataTable)
            MyBase.New
            Me.LOGIFY_GetClientListResult = LOGIFY_GetClientListResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to LOGIFY_TableRequest; its single member, at Order 0, is a LOGIFY.EventTrnDataTable.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LOGIFY_TableResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LOGIFY_TableResponse
        
        ''' <summary>
        ''' The TableById and GetDataByAppDateClient replies below return this same
        ''' LOGIFY.EventTrnDataTable type. Only the element name, taken from each field's name,
        ''' tells the three results apart.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public LOGIFY_TableResult As LOGIFY.EventTrnDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal LOGIFY_TableResult As LOGIFY.EventTrnDataTable)
            MyBase.New
            Me.LOGIFY_TableResult = LOGIFY_TableResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to LOGIFY_TableByIdRequest, with the table in LOGIFY_TableByIdResult.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LOGIFY_TableByIdResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LOGIFY_TableByIdResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public LOGIFY_TableByIdResult As LOGIFY.EventTrnDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given table by reference rather than copying it, so the caller's later
        ''' changes to it show in the message until it is serialized.
        ''' </summary>
        Public Sub New(ByVal LOGIFY_TableByIdResult As LOGIFY.EventTrnDataTable)
            MyBase.New
            Me.LOGIFY_TableByIdResult = LOGIFY_TableByIdResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply with one table in LOGIFY_GetDataByAppDateClientResult, wrapped in
    ''' LOGIFY_GetDataByAppDateClientResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LOGIFY_GetDataByAppDateClientResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LOGIFY_GetDataByAppDateClientResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public LOGIFY_GetDataByAppDateClientResult As LOGIFY.EventTrnDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Like the other one-member replies, assigns the argument to the field of the same name
        ''' through Me.
        ''' </summary>
        Public Sub New(ByVal LOGIFY_GetDataByAppDateClientResult As LOGIFY.EventTrnDataTable)
            MyBase.New
            Me.LOGIFY_GetDataByAppDateClientResult = LOGIFY_GetDataByAppDateClientResult
        End Sub
    End Class
End Namespace
