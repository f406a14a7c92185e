' Defines wrapped WCF message contracts for a set of service operations: running an action,
' writing an audit entry by hand, looking up an audit entry by product type and start date,
' generating several files for a business date, and importing transaction XML. WCF writes each
' request's public fields as child elements inside one wrapper element, in the order given by
' MessageBodyMember Order, and reads the matching response the same way. The error-message strings
' appear in both a request and its response, so a value sent in can come back changed, much like a
' by-reference argument. Each response that reports a Boolean result puts it at Order 0, ahead of
' the message. The classes hold nothing but their fields, so the only order of use is to
' construct, fill, then send or read.
Option Strict On
Option Explicit On


Namespace RS_Common
    
    ''' <summary>
    ''' Because IsWrapped is true, SQL and r_ErrMsg travel inside one element named by WrapperName
    ''' in the wrapper namespace. A service contract has to expect that same name and namespace, or
    ''' the body will not bind to the operation's parameters.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RunAction", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RunActionRequest
        
        '''<summary>
        '''The optional SQL parameter.
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public SQL As String
        
        '''<summary>
        '''The optional r_ErrMsg parameter.
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_ErrMsg As String
        
        ''' <summary>
        ''' The parameterless constructor lets the serializer create an instance before it fills the
        ''' fields. Built this way, both strings start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters share the field names, so the Me. prefix is what sends each value to the
        ''' field. Without it, each line would assign the parameter to itself and leave the field as
        ''' Nothing.
        ''' </summary>
        Public Sub New(ByVal SQL As String, ByVal r_ErrMsg As String)
            MyBase.New
            Me.SQL = SQL
            Me.r_ErrMsg = r_ErrMsg
        End Sub
    End Class
    
    ''' <summary>
    ''' This is the reply to RunActionRequest. It carries only r_ErrMsg and no separate result
    ''' value, so a caller can learn the outcome only from that string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RunActionResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RunActionResponse
        
        '''<summary>
        '''The optional r_ErrMsg parameter.
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_ErrMsg As String
        
        ''' <summary>
        ''' This constructor is used when the reply is read off the wire. r_ErrMsg stays Nothing
        ''' until deserialization sets it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This builds a reply with a known error text. A service-side implementation can hand back
        ''' the message it received, possibly changed.
        ''' </summary>
        Public Sub New(ByVal r_ErrMsg As String)
            MyBase.New
            Me.r_ErrMsg = r_ErrMsg
        End Sub
    End Class
    
    ''' <summary>
    ''' EditorBrowsable Advanced can hide this class from IntelliSense under some editor settings,
    ''' but it stays public and callable. Its four strings are written in the order action type,
    ''' query, value, table name, matching Order 0 to 3.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AuditLogManual", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AuditLogManualRequest
        
        '''<summary>
        '''The optional v_sActionType parameter.
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sActionType As String
        
        '''<summary>
        '''The optional v_sQuery parameter.
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sQuery As String
        
        '''<summary>
        '''The optional v_sValue parameter.
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sValue As String
        
        '''<summary>
        '''The optional v_sTableName parameter.
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTableName As String
        
        ''' <summary>
        ''' With the default constructor, all four strings stay Nothing. With IsNullable true, a
        ''' field left as Nothing is written as an element marked nil rather than being omitted,
        ''' when XmlSerializer formats the message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The arguments are assigned in the same order as their Order numbers, which keeps the
        ''' constructor's signature in step with the wire layout. Reordering the parameters would
        ''' not change serialization, but it would silently swap values for positional callers.
        ''' </summary>
        Public Sub New(ByVal v_sActionType As String, ByVal v_sQuery As String, ByVal v_sValue As String, ByVal v_sTableName As String)
            MyBase.New
            Me.v_sActionType = v_sActionType
            Me.v_sQuery = v_sQuery
            Me.v_sValue = v_sValue
            Me.v_sTableName = v_sTableName
        End Sub
    End Class
    
    ''' <summary>
    ''' This request pairs a product-type string at Order 0 with a start date at Order 1. The Date
    ''' field has no IsNullable setting because a value type cannot hold Nothing, so it is always
    ''' sent.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAuditLogLastBloombergImport", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAuditLogLastBloombergImportRequest
        
        '''<summary>
        '''The optional v_sProductType parameter.
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sProductType As String
        
        '''<summary>
        '''The optional v_dtStartDate parameter.
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_dtStartDate As Date
        
        ''' <summary>
        ''' With this constructor, v_dtStartDate keeps Date's default value, midnight on 1 January
        ''' of year 1. That value is still serialized, so a caller that forgets to set it sends that
        ''' date, not an absent one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both values are stored as passed, with no check that the date is in range or that the
        ''' product type is non-empty.
        ''' </summary>
        Public Sub New(ByVal v_sProductType As String, ByVal v_dtStartDate As Date)
            MyBase.New
            Me.v_sProductType = v_sProductType
            Me.v_dtStartDate = v_dtStartDate
        End Sub
    End Class
    
    ''' <summary>
    ''' The only body member is r_sErrMsg, so the operation takes no input apart from the
    ''' error-message string that round-trips to GenerateBPAM_IncFileResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GenerateBPAM_IncFile", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GenerateBPAM_IncFileRequest
        
        '''<summary>
        '''The optional r_sErrMsg parameter.
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMsg As String
        
        ''' <summary>
        ''' An instance built here sends r_sErrMsg as a nil element, because the field stays
        ''' Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This sets the single error-message field. An empty string and Nothing serialize
        ''' differently: the first as an empty element, the second as a nil element.
        ''' </summary>
        Public Sub New(ByVal r_sErrMsg As String)
            MyBase.New
            Me.r_sErrMsg = r_sErrMsg
        End Sub
    End Class
    
    ''' <summary>
    ''' GenerateBPAM_IncFileResult comes first (Order 0) and r_sErrMsg second. A caller should read
    ''' the Boolean for success and the string for detail.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GenerateBPAM_IncFileResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GenerateBPAM_IncFileResponse
        
        '''<summary>
        '''The optional GenerateBPAM_IncFileResult parameter.
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GenerateBPAM_IncFileResult As Boolean
        
        '''<summary>
        '''The optional r_sErrMsg parameter.
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMsg As String
        
        ''' <summary>
        ''' On deserialization, a missing Boolean element leaves the result False, the same as a
        ''' reported failure.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This stores the result flag and the message together. For example, (False, "x") produces
        ''' a reply whose Order 0 element is false and whose Order 1 element holds "x".
        ''' </summary>
        Public Sub New(ByVal GenerateBPAM_IncFileResult As Boolean, ByVal r_sErrMsg As String)
            MyBase.New
            Me.GenerateBPAM_IncFileResult = GenerateBPAM_IncFileResult
            Me.r_sErrMsg = r_sErrMsg
        End Sub
    End Class
    
    ''' <summary>
    ''' The business date is sent at Order 0 ahead of the error string. The same Date-then-string
    ''' layout is used by the INJWTD and consolidated EFM requests.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GenerateNAV_IncFile", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GenerateNAV_IncFileRequest
        
        '''<summary>
        '''The optional v_dtBizDate parameter.
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_dtBizDate As Date
        
        '''<summary>
        '''The optional r_sErrMsg parameter.
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMsg As String
        
        ''' <summary>
        ''' v_dtBizDate defaults to Date's minimum value here and is still serialized, because a
        ''' Date field cannot be omitted.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The assignments go through Me. because the parameter names hide the fields. Both values
        ''' pass through unchanged.
        ''' </summary>
        Public Sub New(ByVal v_dtBizDate As Date, ByVal r_sErrMsg As String)
            MyBase.New
            Me.v_dtBizDate = v_dtBizDate
            Me.r_sErrMsg = r_sErrMsg
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GenerateNAV_IncFileResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GenerateNAV_IncFileResponse
        
        '''<summary>
        '''The optional GenerateNAV_IncFileResult parameter.
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GenerateNAV_IncFileResult As Boolean
        
        '''<summary>
        '''The optional r_sErrMsg parameter.
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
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
    
    ''' <summary>
    ''' This has the same shape as GenerateNAV_IncFileRequest, differing only in its wrapper name.
    ''' That wrapper name alone decides which operation a message binds to.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GenerateINJWTD_IncFile", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GenerateINJWTD_IncFileRequest
        
        '''<summary>
        '''The optional v_dtBizDate parameter.
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_dtBizDate As Date
        
        '''<summary>
        '''The optional r_sErrMsg parameter.
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMsg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Each argument is copied straight into the field of the same name. The date is a value
        ''' type, so later changes to the caller's variable do not affect it.
        ''' </summary>
        Public Sub New(ByVal v_dtBizDate As Date, ByVal r_sErrMsg As String)
            MyBase.New
            Me.v_dtBizDate = v_dtBizDate
            Me.r_sErrMsg = r_sErrMsg
        End Sub
    End Class
    
    ''' <summary>
    ''' As in the other file-generation responses, the Boolean result sits at Order 0 and the
    ''' round-tripped r_sErrMsg at Order 1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GenerateINJWTD_IncFileResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GenerateINJWTD_IncFileResponse
        
        '''<summary>
        '''The optional GenerateINJWTD_IncFileResult parameter.
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GenerateINJWTD_IncFileResult As Boolean
        
        '''<summary>
        '''The optional r_sErrMsg parameter.
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMsg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This builds a reply from the result flag and the message. Swapping the two Order values
        ''' on the fields would change the element order on the wire without changing this
        ''' constructor.
        ''' </summary>
        Public Sub New(ByVal GenerateINJWTD_IncFileResult As Boolean, ByVal r_sErrMsg As String)
            MyBase.New
            Me.GenerateINJWTD_IncFileResult = GenerateINJWTD_IncFileResult
            Me.r_sErrMsg = r_sErrMsg
        End Sub
    End Class
    
    ''' <summary>
    ''' Unlike the file-generation requests, this one names its error field v_sErrMsg rather than
    ''' r_sErrMsg. It sends three parts: product type (0), business date (1) and message (2).
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ImportTranXML", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ImportTranXMLRequest
        
        '''<summary>
        '''The optional v_sProductType parameter.
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sProductType As String
        
        '''<summary>
        '''The optional v_dtBizDate parameter.
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_dtBizDate As Date
        
        '''<summary>
        '''The optional v_sErrMsg parameter.
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sErrMsg As String
        
        ''' <summary>
        ''' The fields stay at their defaults: both strings Nothing and the date at Date's minimum
        ''' value.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The arguments are assigned in Order sequence: product type, date, then message.
        ''' </summary>
        Public Sub New(ByVal v_sProductType As String, ByVal v_dtBizDate As Date, ByVal v_sErrMsg As String)
            MyBase.New
            Me.v_sProductType = v_sProductType
            Me.v_dtBizDate = v_dtBizDate
            Me.v_sErrMsg = v_sErrMsg
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply repeats the request's v_sErrMsg name, so the string goes out in the request and
    ''' comes back at Order 1 after the ImportTranXMLResult flag.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ImportTranXMLResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ImportTranXMLResponse
        
        '''<summary>
        '''The optional ImportTranXMLResult parameter.
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public ImportTranXMLResult As Boolean
        
        '''<summary>
        '''The optional v_sErrMsg parameter.
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sErrMsg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This pairs the import result with the returned message. A False result with a Nothing
        ''' message is a valid combination that this class does not reject.
        ''' </summary>
        Public Sub New(ByVal ImportTranXMLResult As Boolean, ByVal v_sErrMsg As String)
            MyBase.New
            Me.ImportTranXMLResult = ImportTranXMLResult
            Me.v_sErrMsg = v_sErrMsg
        End Sub
    End Class
    
    ''' <summary>
    ''' The business date is the only input besides the round-tripped r_sErrMsg.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GenerateConsolidatedEFMFile", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GenerateConsolidatedEFMFileRequest
        
        '''<summary>
        '''The optional v_dtBizDate parameter.
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_dtBizDate As Date
        
        '''<summary>
        '''The optional r_sErrMsg parameter.
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMsg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both fields are set as passed. The date can carry a time component, and it is serialized
        ''' with that time.
        ''' </summary>
        Public Sub New(ByVal v_dtBizDate As Date, ByVal r_sErrMsg As String)
            MyBase.New
            Me.v_dtBizDate = v_dtBizDate
            Me.r_sErrMsg = r_sErrMsg
        End Sub
    End Class
    
    ''' <summary>
    ''' GenerateConsolidatedEFMFileResult at Order 0 reports success, and r_sErrMsg at Order 1
    ''' carries any message back to the caller.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GenerateConsolidatedEFMFileResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GenerateConsolidatedEFMFileResponse
        
        '''<summary>
        '''The optional GenerateConsolidatedEFMFileResult parameter.
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GenerateConsolidatedEFMFileResult As Boolean
        
        '''<summary>
        '''The optional r_sErrMsg parameter.
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMsg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This stores the result flag and the message. The same constructor shape is used by every
        ''' file-generation response in this namespace.
        ''' </summary>
        Public Sub New(ByVal GenerateConsolidatedEFMFileResult As Boolean, ByVal r_sErrMsg As String)
            MyBase.New
            Me.GenerateConsolidatedEFMFileResult = GenerateConsolidatedEFMFileResult
            Me.r_sErrMsg = r_sErrMsg
        End Sub
    End Class
End Namespace
