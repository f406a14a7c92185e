' Defines WCF message contracts for eight remote operations: running an action, two audit-log
' calls, four file generations and a transaction XML import. Six of the operations have a matching
' response type. Each class is a wrapped message, so its public fields become child elements of a
' wrapper element named after the operation, in the sequence given by each field's Order value. A
' caller fills a request through its field-setting constructor, the channel serializes it, and the
' reply is read into the paired response type. String fields ending in ErrMsg appear under the
' same name in a request and its response, so they are carried in both directions.
Option Strict On
Option Explicit On

Imports System
Imports System.ServiceModel

Namespace RS_RadarReport
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <MessageContractAttribute(WrapperName:="RunAction", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class RunActionRequest
        
        ''' <summary>
        ''' Order 0 makes SQL the first child of the RunAction wrapper. Changing any Order value
        ''' reorders the XML body, and the message no longer lines up with the other side of the
        ''' contract. When XmlSerializer formatting is used, IsNullable:=true writes a Nothing
        ''' string as an element marked nil instead of leaving the element out.
        ''' </summary>
        <MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public SQL As String
        
        ''' <summary>
        ''' r_ErrMsg is sent in the request and appears again as the only body member of
        ''' RunActionResponse, so the same element name is exchanged both ways.
        ''' </summary>
        <MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_ErrMsg As String
        
        ''' <summary>
        ''' The parameterless constructor lets the serializer create an empty instance and then
        ''' assign each field from the incoming body.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns both body fields in one step without checking them, so Nothing or an empty
        ''' string is sent exactly as given.
        ''' </summary>
        Public Sub New(ByVal SQL As String, ByVal r_ErrMsg As String)
            MyBase.New
            Me.SQL = SQL
            Me.r_ErrMsg = r_ErrMsg
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <MessageContractAttribute(WrapperName:="RunActionResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class RunActionResponse
        
        ''' <summary>
        ''' This string is the whole response body. RunAction returns no separate result element,
        ''' unlike the Generate and Import responses, which each start with a Boolean at Order 0.
        ''' </summary>
        <MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_ErrMsg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal r_ErrMsg As String)
            MyBase.New
            Me.r_ErrMsg = r_ErrMsg
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <MessageContractAttribute(WrapperName:="AuditLogManual", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AuditLogManualRequest
        
        ''' <summary>
        ''' The four strings are serialized at Order 0 to 3 as v_sActionType, v_sQuery, v_sValue and
        ''' v_sTableName, which matches the constructor's parameter order. The class is marked
        ''' EditorBrowsable Advanced, so IntelliSense hides it in its default view.
        ''' </summary>
        <MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sActionType As String
        
        <MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sQuery As String
        
        <MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sValue As String
        
        <MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTableName As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Each argument is copied directly into the field of the same name; none is trimmed or
        ''' validated.
        ''' </summary>
        Public Sub New(ByVal v_sActionType As String, ByVal v_sQuery As String, ByVal v_sValue As String, ByVal v_sTableName As String)
            MyBase.New
            Me.v_sActionType = v_sActionType
            Me.v_sQuery = v_sQuery
            Me.v_sValue = v_sValue
            Me.v_sTableName = v_sTableName
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <MessageContractAttribute(WrapperName:="GetAuditLogLastBloombergImport", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAuditLogLastBloombergImportRequest
        
        ''' <summary>
        ''' v_sProductType may be Nothing and is then written as nil. The Date member that follows
        ''' is a value type, so it carries no nullable flag.
        ''' </summary>
        <MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sProductType As String
        
        ''' <summary>
        ''' Without IsNullable this element never carries nil. A request built with the
        ''' parameterless constructor therefore sends the default Date value rather than an absent
        ''' element.
        ''' </summary>
        <MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_dtStartDate As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sProductType As String, ByVal v_dtStartDate As Date)
            MyBase.New
            Me.v_sProductType = v_sProductType
            Me.v_dtStartDate = v_dtStartDate
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <MessageContractAttribute(WrapperName:="GenerateBPAM_IncFile", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GenerateBPAM_IncFileRequest
        
        ''' <summary>
        ''' r_sErrMsg is the only input of this request, and GenerateBPAM_IncFileResponse carries it
        ''' back as its second body member.
        ''' </summary>
        <MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMsg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal r_sErrMsg As String)
            MyBase.New
            Me.r_sErrMsg = r_sErrMsg
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <MessageContractAttribute(WrapperName:="GenerateBPAM_IncFileResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GenerateBPAM_IncFileResponse
        
        ''' <summary>
        ''' The Boolean result is Order 0 and defaults to False, so a response created with the
        ''' parameterless constructor reads as a False result until the field is set.
        ''' </summary>
        <MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GenerateBPAM_IncFileResult As Boolean
        
        <MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMsg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes its arguments in the same order as the body members: the result first, then the
        ''' message string.
        ''' </summary>
        Public Sub New(ByVal GenerateBPAM_IncFileResult As Boolean, ByVal r_sErrMsg As String)
            MyBase.New
            Me.GenerateBPAM_IncFileResult = GenerateBPAM_IncFileResult
            Me.r_sErrMsg = r_sErrMsg
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <MessageContractAttribute(WrapperName:="GenerateNAV_IncFile", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GenerateNAV_IncFileRequest
        
        ''' <summary>
        ''' v_dtBizDate is Order 0, ahead of r_sErrMsg. The INJWTD and consolidated EFM requests
        ''' repeat this Date-then-string layout in separate classes, so a change to one does not
        ''' carry over to the others.
        ''' </summary>
        <MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_dtBizDate As Date
        
        <MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMsg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the date and message fields in body order; both are sent as given.
        ''' </summary>
        Public Sub New(ByVal v_dtBizDate As Date, ByVal r_sErrMsg As String)
            MyBase.New
            Me.v_dtBizDate = v_dtBizDate
            Me.r_sErrMsg = r_sErrMsg
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <MessageContractAttribute(WrapperName:="GenerateNAV_IncFileResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GenerateNAV_IncFileResponse
        
        ''' <summary>
        ''' A False default applies here as in the other file-generation responses. r_sErrMsg at
        ''' Order 1 mirrors the request field of the same name.
        ''' </summary>
        <MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GenerateNAV_IncFileResult As Boolean
        
        <MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMsg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GenerateNAV_IncFileResult As Boolean, ByVal r_sErrMsg As String)
            MyBase.New
            Me.GenerateNAV_IncFileResult = GenerateNAV_IncFileResult
            Me.r_sErrMsg = r_sErrMsg
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <MessageContractAttribute(WrapperName:="GenerateINJWTD_IncFile", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GenerateINJWTD_IncFileRequest
        
        ''' <summary>
        ''' The body layout is identical to GenerateNAV_IncFileRequest. Only the
        ''' GenerateINJWTD_IncFile wrapper element name tells the two request bodies apart.
        ''' </summary>
        <MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_dtBizDate As Date
        
        <MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMsg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_dtBizDate As Date, ByVal r_sErrMsg As String)
            MyBase.New
            Me.v_dtBizDate = v_dtBizDate
            Me.r_sErrMsg = r_sErrMsg
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <MessageContractAttribute(WrapperName:="GenerateINJWTD_IncFileResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GenerateINJWTD_IncFileResponse
        
        ''' <summary>
        ''' The Boolean result is read from the first child of the GenerateINJWTD_IncFileResponse
        ''' wrapper and is False when absent from a default-constructed instance.
        ''' </summary>
        <MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GenerateINJWTD_IncFileResult As Boolean
        
        <MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMsg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GenerateINJWTD_IncFileResult As Boolean, ByVal r_sErrMsg As String)
            MyBase.New
            Me.GenerateINJWTD_IncFileResult = GenerateINJWTD_IncFileResult
            Me.r_sErrMsg = r_sErrMsg
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <MessageContractAttribute(WrapperName:="ImportTranXML", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ImportTranXMLRequest
        
        ''' <summary>
        ''' v_sProductType is the first of three body members and is written as nil when Nothing.
        ''' </summary>
        <MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sProductType As String
        
        ''' <summary>
        ''' v_dtBizDate sits at Order 1 between the two strings, so the body reads v_sProductType,
        ''' v_dtBizDate, v_sErrMsg.
        ''' </summary>
        <MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_dtBizDate As Date
        
        ''' <summary>
        ''' ImportTranXMLResponse has a field of this exact name at Order 1, so the same element
        ''' name appears in both directions.
        ''' </summary>
        <MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sErrMsg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The arguments follow body order: v_sProductType, v_dtBizDate, v_sErrMsg.
        ''' </summary>
        Public Sub New(ByVal v_sProductType As String, ByVal v_dtBizDate As Date, ByVal v_sErrMsg As String)
            MyBase.New
            Me.v_sProductType = v_sProductType
            Me.v_dtBizDate = v_dtBizDate
            Me.v_sErrMsg = v_sErrMsg
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <MessageContractAttribute(WrapperName:="ImportTranXMLResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ImportTranXMLResponse
        
        ''' <summary>
        ''' ImportTranXMLResult is False on an instance made with the parameterless constructor
        ''' until the serializer assigns it.
        ''' </summary>
        <MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public ImportTranXMLResult As Boolean
        
        <MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sErrMsg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal ImportTranXMLResult As Boolean, ByVal v_sErrMsg As String)
            MyBase.New
            Me.ImportTranXMLResult = ImportTranXMLResult
            Me.v_sErrMsg = v_sErrMsg
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <MessageContractAttribute(WrapperName:="GenerateConsolidatedEFMFile", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GenerateConsolidatedEFMFileRequest
        
        ''' <summary>
        ''' The consolidated EFM request repeats the Date-then-string layout, so its Date element is
        ''' always present in the body.
        ''' </summary>
        <MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_dtBizDate As Date
        
        <MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMsg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_dtBizDate As Date, ByVal r_sErrMsg As String)
            MyBase.New
            Me.v_dtBizDate = v_dtBizDate
            Me.r_sErrMsg = r_sErrMsg
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <MessageContractAttribute(WrapperName:="GenerateConsolidatedEFMFileResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GenerateConsolidatedEFMFileResponse
        
        ''' <summary>
        ''' The Boolean result comes first at Order 0, followed by r_sErrMsg at Order 1, the same
        ''' layout as the other file-generation responses.
        ''' </summary>
        <MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GenerateConsolidatedEFMFileResult As Boolean
        
        <MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMsg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the result and message in body order, with the same two-argument pattern as the
        ''' other response constructors.
        ''' </summary>
        Public Sub New(ByVal GenerateConsolidatedEFMFileResult As Boolean, ByVal r_sErrMsg As String)
            MyBase.New
            Me.GenerateConsolidatedEFMFileResult = GenerateConsolidatedEFMFileResult
            Me.r_sErrMsg = r_sErrMsg
        End Sub
    End Class
End Namespace
