' Message contracts that carry the arguments of several service operations as wrapped SOAP bodies.
' These operations save a procedure setting, track a report, fetch a report's data dependency
' list, insert or delete collate parameter settings, and insert or update collate email entries.
' Each class names its wrapper element through WrapperName, and its public fields become body
' members written in ascending Order value inside that wrapper. A caller either fills every field
' through the positional constructor or creates a blank instance and sets fields one by one.
' ReportTrackResponse is the only response contract here, and it returns the same kind of typed
' table that ReportTrackRequest sends.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_RadarReport
    
    ''' <summary>
    ''' Sent as an element named SaveProcSetting with ten string members at Order 0 through 9.
    ''' EditorBrowsableState.Advanced keeps the class out of IntelliSense when advanced members are
    ''' hidden. DebuggerStepThrough makes the debugger step over its constructors instead of into
    ''' them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveProcSetting", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveProcSettingRequest
        
        ''' <summary>
        ''' Order fixes where this member sits inside the wrapper element. IsNullable true means a
        ''' Nothing value is written as an explicit nil element rather than left out, whenever the
        ''' message goes through the XML serializer. The same pair of attributes on each later
        ''' string field works the same way.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sProcName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sType As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sExternalLink As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sParam As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAutoValue As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPath As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTemplate As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFileFormat As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDefValue As String
        
        ''' <summary>
        ''' Order 9 is the last member, so v_sCaption closes the SaveProcSetting wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=9)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCaption As String
        
        ''' <summary>
        ''' The serializer needs this parameterless constructor to create the object before it fills
        ''' the fields. Every field starts as Nothing, so a message sent without setting them
        ''' carries ten nil elements.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' All ten parameters are strings, listed in the same sequence as the Order values 0 to 9.
        ''' Swapping two arguments still compiles and silently sends each value under the other
        ''' element's name, so named arguments are the safer way to call it.
        ''' </summary>
        Public Sub New(ByVal v_sProcName As String, ByVal v_sType As String, ByVal v_sExternalLink As String, ByVal v_sParam As String, ByVal v_sAutoValue As String, ByVal v_sPath As String, ByVal v_sTemplate As String, ByVal v_sFileFormat As String, ByVal v_sDefValue As String, ByVal v_sCaption As String)
            MyBase.New
            ' Me is required on each assignment because every parameter shadows the field of the
            ' same name. Without it the parameter would be assigned to itself and the field would
            ' stay Nothing.
            Me.v_sProcName = v_sProcName
            Me.v_sType = v_sType
            Me.v_sExternalLink = v_sExternalLink
            Me.v_sParam = v_sParam
            Me.v_sAutoValue = v_sAutoValue
            Me.v_sPath = v_sPath
            Me.v_sTemplate = v_sTemplate
            Me.v_sFileFormat = v_sFileFormat
            Me.v_sDefValue = v_sDefValue
            Me.v_sCaption = v_sCaption
        End Sub
    End Class
    
    ''' <summary>
    ''' Sent as an element named ReportTrack. Unlike the other request classes here, it has no
    ''' EditorBrowsable attribute, so it stays visible in IntelliSense.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ReportTrack", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ReportTrackRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFunction As String
        
        ''' <summary>
        ''' The typed table goes out as the second body member, after the function string. Its rows
        ''' are serialized into the message together with the table's schema as the table type
        ''' defines it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_DT As dsSDFGeneral.aaAAARptDataDependencyListDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds the request from a function string and an already populated table. The table
        ''' object itself is stored, so rows added to it before the call is sent are included.
        ''' </summary>
        Public Sub New(ByVal v_sFunction As String, ByVal r_DT As dsSDFGeneral.aaAAARptDataDependencyListDataTable)
            MyBase.New
            Me.v_sFunction = v_sFunction
            Me.r_DT = r_DT
        End Sub
    End Class
    
    ''' <summary>
    ''' Counterpart of ReportTrackRequest, read from a wrapper element named ReportTrackResponse.
    ''' The table the service returns arrives in this object's r_DT, so the caller must read results
    ''' from here. The table passed in the request is not updated by the call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ReportTrackResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ReportTrackResponse
        
        ''' <summary>
        ''' Order 0 is the only body member. A nil element on the wire leaves this field as Nothing,
        ''' so callers should check for Nothing before reading rows.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_DT As dsSDFGeneral.aaAAARptDataDependencyListDataTable
        
        ''' <summary>
        ''' Used by the serializer when it rebuilds the response from the incoming message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal r_DT As dsSDFGeneral.aaAAARptDataDependencyListDataTable)
            MyBase.New
            Me.r_DT = r_DT
        End Sub
    End Class
    
    ''' <summary>
    ''' Sent as an element named GetRptDataDependencyList, carrying a report name and a
    ''' stored-procedure name. Only the request contract appears here; the matching response type is
    ''' not part of this file.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetRptDataDependencyList", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetRptDataDependencyListRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRptName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSPName As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Report name first, then stored-procedure name, matching Order 0 and 1. Both are strings,
        ''' so swapped arguments are not caught at compile time.
        ''' </summary>
        Public Sub New(ByVal v_sRptName As String, ByVal v_sSPName As String)
            MyBase.New
            Me.v_sRptName = v_sRptName
            Me.v_sSPName = v_sSPName
        End Sub
    End Class
    
    ''' <summary>
    ''' Sent as an element named InsertCollateParamSetting with eight string members. The mail group
    ''' goes last, at Order 7.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InsertCollateParamSetting", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class InsertCollateParamSettingRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUserID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTaskName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStandardParameter As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sType As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSubSearch As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDefValue As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCaption As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sMailGroup As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter order matches Order 0 to 7: user, task name, standard parameter, type,
        ''' sub-search, default value, caption, mail group. Because every parameter is a string, a
        ''' misplaced argument is only noticed by the service.
        ''' </summary>
        Public Sub New(ByVal v_sUserID As String, ByVal v_sTaskName As String, ByVal v_sStandardParameter As String, ByVal v_sType As String, ByVal v_sSubSearch As String, ByVal v_sDefValue As String, ByVal v_sCaption As String, ByVal v_sMailGroup As String)
            MyBase.New
            Me.v_sUserID = v_sUserID
            Me.v_sTaskName = v_sTaskName
            Me.v_sStandardParameter = v_sStandardParameter
            Me.v_sType = v_sType
            Me.v_sSubSearch = v_sSubSearch
            Me.v_sDefValue = v_sDefValue
            Me.v_sCaption = v_sCaption
            Me.v_sMailGroup = v_sMailGroup
        End Sub
    End Class
    
    ''' <summary>
    ''' Sent as an element named InsertCollateParam, mixing two Integer members with two string
    ''' members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InsertCollateParam", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class InsertCollateParamRequest
        
        ''' <summary>
        ''' An Integer cannot be Nothing, so no IsNullable setting is given and a value is always
        ''' written. An instance built with the parameterless constructor sends 0, and the receiver
        ''' cannot tell that apart from an explicit 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_iTaskID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sReportID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sParameter As String
        
        ''' <summary>
        ''' Also always written. For example, New InsertCollateParamRequest() with only v_sReportID
        ''' set still sends v_iTaskID = 0 and v_iSequence = 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public v_iSequence As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Argument order is task ID, report ID, parameter, sequence. The two Integer parameters
        ''' are first and last, so swapping them compiles without complaint.
        ''' </summary>
        Public Sub New(ByVal v_iTaskID As Integer, ByVal v_sReportID As String, ByVal v_sParameter As String, ByVal v_iSequence As Integer)
            MyBase.New
            Me.v_iTaskID = v_iTaskID
            Me.v_sReportID = v_sReportID
            Me.v_sParameter = v_sParameter
            Me.v_iSequence = v_iSequence
        End Sub
    End Class
    
    ''' <summary>
    ''' Sent as an element named InsertCollateEmail with mail group, description, email and type at
    ''' Order 0 to 3.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InsertCollateEmail", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class InsertCollateEmailRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sMailGroup As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDesc As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sEmail As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sType As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter order follows the Order values: mail group, description, email, type.
        ''' </summary>
        Public Sub New(ByVal v_sMailGroup As String, ByVal v_sDesc As String, ByVal v_sEmail As String, ByVal v_sType As String)
            MyBase.New
            Me.v_sMailGroup = v_sMailGroup
            Me.v_sDesc = v_sDesc
            Me.v_sEmail = v_sEmail
            Me.v_sType = v_sType
        End Sub
    End Class
    
    ''' <summary>
    ''' Sent as an element named UpdateCollateEmail. It shares its first three members with
    ''' InsertCollateEmailRequest but places v_sOriginalMailGroup at Order 3, which pushes v_sType
    ''' to Order 4. Code written for the insert contract cannot reuse the same positional argument
    ''' list here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateCollateEmail", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateCollateEmailRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sMailGroup As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDesc As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sEmail As String
        
        ''' <summary>
        ''' Sent alongside the new v_sMailGroup, so both the original and the new group values reach
        ''' the service in one update message.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sOriginalMailGroup As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sType As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The fourth argument is the original mail group and the fifth is the type. Passing the
        ''' insert contract's four arguments in the same positions would put the type into
        ''' v_sOriginalMailGroup.
        ''' </summary>
        Public Sub New(ByVal v_sMailGroup As String, ByVal v_sDesc As String, ByVal v_sEmail As String, ByVal v_sOriginalMailGroup As String, ByVal v_sType As String)
            MyBase.New
            Me.v_sMailGroup = v_sMailGroup
            Me.v_sDesc = v_sDesc
            Me.v_sEmail = v_sEmail
            Me.v_sOriginalMailGroup = v_sOriginalMailGroup
            Me.v_sType = v_sType
        End Sub
    End Class
    
    ''' <summary>
    ''' Sent as an element named DeleteCollateParamSetting, carrying both an Integer task ID and a
    ''' task name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteCollateParamSetting", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DeleteCollateParamSettingRequest
        
        ''' <summary>
        ''' Always written, so a request built without the constructor sends a task ID of 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_iTaskID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTaskName As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Task ID first, then task name, matching Order 0 and 1.
        ''' </summary>
        Public Sub New(ByVal v_iTaskID As Integer, ByVal v_sTaskName As String)
            MyBase.New
            Me.v_iTaskID = v_iTaskID
            Me.v_sTaskName = v_sTaskName
        End Sub
    End Class
End Namespace
