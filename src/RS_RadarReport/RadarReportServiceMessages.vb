Option Strict On
Option Explicit On

'The wrapped request and response messages of IRadarReportService that no other file holds,
'written from the RadarReportServiceClient members that fill and read them.

Namespace RS_RadarReport
    
    ''' <summary>
    ''' Request body for the GetReportWizardRecord operation. With IsWrapped set, the serializer
    ''' writes one wrapper element named by WrapperName in the given namespace, and each body member
    ''' goes inside it in ascending Order. The service reads the same shape, so the wrapper name,
    ''' its namespace and the member names must stay exactly as written. DebuggerStepThrough makes
    ''' the debugger step over this type's members. EditorBrowsable Advanced keeps the type out of
    ''' default IntelliSense lists.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetReportWizardRecord", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetReportWizardRecordRequest
        
        ''' <summary>
        ''' No ElementName is given, so the field name itself becomes the child element name.
        ''' Renaming qRepID therefore changes the message, and the service no longer receives its
        ''' argument under the expected name. IsNullable:=true writes Nothing as an element marked
        ''' xsi:nil rather than leaving the element out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public qRepID As String
        
        ''' <summary>
        ''' The serializer needs this public parameterless constructor to create the object before
        ''' it fills the fields from XML. Through this path qRepID starts as Nothing and stays
        ''' Nothing unless the message sets it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's ID with no check. An empty string goes out as an empty element, and
        ''' Nothing goes out as a nil one, so both reach the service unchanged.
        ''' </summary>
        Public Sub New(ByVal qRepID As String)
            MyBase.New
            Me.qRepID = qRepID
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply body for GetReportWizardRecord. Its wrapper element carries the Response suffix, and
    ''' the single result member sits inside it at Order 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetReportWizardRecordResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetReportWizardRecordResponse
        
        ''' <summary>
        ''' The typed table is rebuilt through DataTable's own XML serialization support. If the
        ''' reply marks the element nil, or leaves it out, the field stays Nothing, so callers must
        ''' test for Nothing before reading Rows. A lookup that matches nothing is a different case:
        ''' it arrives as a table with zero rows.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetReportWizardRecordResult As SylaNia.dsSDFGeneral.aaAAARepWizSdfDataTable
        
        ''' <summary>
        ''' Used when the reply is read. The field keeps Nothing until the matching body element is
        ''' found.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the given table reference as is; no copy of the table or its rows is made.
        ''' </summary>
        Public Sub New(ByVal GetReportWizardRecordResult As SylaNia.dsSDFGeneral.aaAAARepWizSdfDataTable)
            MyBase.New
            Me.GetReportWizardRecordResult = GetReportWizardRecordResult
        End Sub
    End Class
    
    ''' <summary>
    ''' GetConnectionInfo takes no arguments, so this request has no body members and its body is
    ''' only the empty wrapper element. Nothing needs to be set before the message is sent.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetConnectionInfo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetConnectionInfoRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply body for GetConnectionInfo. Its one result is an array of strings rather than a table.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetConnectionInfoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetConnectionInfoResponse
        
        ''' <summary>
        ''' XmlArray writes the array as a container element named after the field, with one child
        ''' element per string in array order. With IsNullable:=true, a Nothing array goes out as a
        ''' nil container. An empty array goes out as a container with no children and reads back as
        ''' a zero-length array, so callers should handle both Nothing and Length 0 before indexing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)>  _
        Public GetConnectionInfoResult() As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the caller's array itself, not a copy, so later changes to that array show up in
        ''' this object until it is serialized.
        ''' </summary>
        Public Sub New(ByVal GetConnectionInfoResult() As String)
            MyBase.New
            Me.GetConnectionInfoResult = GetConnectionInfoResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The update operation returns no value, so this reply has no members. A normal return only
    ''' tells the caller that the service finished without sending a fault; a fault instead surfaces
    ''' in the caller as an exception.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateReportWizardRecordResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateReportWizardRecordResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for DeleteReportWizardRecord, carrying one string ID.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteReportWizardRecord", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DeleteReportWizardRecordRequest
        
        ''' <summary>
        ''' The element is named sRepID, without the v_ prefix used by several requests below and
        ''' unlike qRepID in GetReportWizardRecordRequest. The spelling is part of the message, so
        ''' changing it here alone changes what the service receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sRepID As String
        
        ''' <summary>
        ''' If sRepID is never assigned after this constructor, the request carries a nil ID.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' No trimming or validation happens here. The string is placed in the body exactly as
        ''' passed.
        ''' </summary>
        Public Sub New(ByVal sRepID As String)
            MyBase.New
            Me.sRepID = sRepID
        End Sub
    End Class
    
    ''' <summary>
    ''' DeleteReportWizardRecord sends back no data. Success is only the absence of an exception
    ''' from the call.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteReportWizardRecordResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DeleteReportWizardRecordResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply body for GetRepWizardLookUp, carrying one typed lookup table.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetRepWizardLookUpResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetRepWizardLookUpResponse
        
        ''' <summary>
        ''' A nil or missing element leaves this field Nothing. Otherwise it holds a table of the
        ''' lookup type, which may have zero rows.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetRepWizardLookUpResult As SylaNia.dsSDFGeneral.paaAAARepWizLookUpDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the table reference without copying its rows.
        ''' </summary>
        Public Sub New(ByVal GetRepWizardLookUpResult As SylaNia.dsSDFGeneral.paaAAARepWizLookUpDataTable)
            MyBase.New
            Me.GetRepWizardLookUpResult = GetRepWizardLookUpResult
        End Sub
    End Class
    
    ''' <summary>
    ''' GetReportWizardTree takes no arguments, so the request body is only the wrapper element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetReportWizardTree", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetReportWizardTreeRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply body for GetReportWizardTree.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetReportWizardTreeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetReportWizardTreeResponse
        
        ''' <summary>
        ''' GetDxReportTreeListResponse carries this same table type, so code that reads one tree
        ''' reply can read the other. Nothing here means the reply held no table at all, which is
        ''' not the same as an empty tree.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetReportWizardTreeResult As SylaNia.dsClReportWizard._ReportWizardTreeDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the given table reference; rows added to it later are visible through this field.
        ''' </summary>
        Public Sub New(ByVal GetReportWizardTreeResult As SylaNia.dsClReportWizard._ReportWizardTreeDataTable)
            MyBase.New
            Me.GetReportWizardTreeResult = GetReportWizardTreeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply body for GetDynamicReportData. Unlike most replies in this namespace, its result is an
    ''' untyped DataTable.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDynamicReportDataResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetDynamicReportDataResponse
        
        ''' <summary>
        ''' An untyped DataTable takes its columns from the schema serialized with it, so the column
        ''' set can differ from one call to the next. Readers should look columns up by name and
        ''' check that they exist rather than rely on positions. A nil element leaves Nothing here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetDynamicReportDataResult As System.Data.DataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the table as given, with whatever columns it already has.
        ''' </summary>
        Public Sub New(ByVal GetDynamicReportDataResult As System.Data.DataTable)
            MyBase.New
            Me.GetDynamicReportDataResult = GetDynamicReportDataResult
        End Sub
    End Class
    
    ''' <summary>
    ''' GetUnGroupedReport has no arguments, so the body is only the wrapper element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUnGroupedReport", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetUnGroupedReportRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply body for GetUnGroupedReport, carrying one typed table.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUnGroupedReportResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetUnGroupedReportResponse
        
        ''' <summary>
        ''' Nothing when the reply element is nil or missing. Otherwise it is a typed table whose
        ''' columns are fixed by its own class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetUnGroupedReportResult As SylaNia.dsSDFGeneral.paaAAARepWizSDFSelectUngroupReportIDDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetUnGroupedReportResult As SylaNia.dsSDFGeneral.paaAAARepWizSDFSelectUngroupReportIDDataTable)
            MyBase.New
            Me.GetUnGroupedReportResult = GetUnGroupedReportResult
        End Sub
    End Class
    
    ''' <summary>
    ''' SaveReportGroup returns nothing, so its reply body is an empty wrapper. The call's normal
    ''' completion is the only result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveReportGroupResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveReportGroupResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for GetColumnList, carrying a single name string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetColumnList", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetColumnListRequest
        
        ''' <summary>
        ''' Serialized as the element v_sName. Nothing is written as nil and an empty string as an
        ''' empty element, so the service can tell the two apart.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sName As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The name is stored verbatim; case and surrounding spaces are kept.
        ''' </summary>
        Public Sub New(ByVal v_sName As String)
            MyBase.New
            Me.v_sName = v_sName
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply body for GetColumnList, whose result is an untyped DataTable.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetColumnListResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetColumnListResponse
        
        ''' <summary>
        ''' The columns come from the schema sent with the table, not from a fixed class, so readers
        ''' should check column names before use. Nothing means no table was returned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetColumnListResult As System.Data.DataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetColumnListResult As System.Data.DataTable)
            MyBase.New
            Me.GetColumnListResult = GetColumnListResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for GetReportType, carrying one report-type string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetReportType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetReportTypeRequest
        
        ''' <summary>
        ''' DeleteRptTypeRequest uses the same element name and type, so one String value fits both
        ''' requests unchanged.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRptType As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the value as given; Nothing goes out as a nil element.
        ''' </summary>
        Public Sub New(ByVal v_sRptType As String)
            MyBase.New
            Me.v_sRptType = v_sRptType
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply body for GetReportType.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetReportTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetReportTypeResponse
        
        ''' <summary>
        ''' A typed table that is Nothing when the reply element is nil or missing. Check it before
        ''' reading Rows.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetReportTypeResult As SylaNia.dsSDFGeneral.paaAAARptTypeSelectByAssociateByRptTypeDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetReportTypeResult As SylaNia.dsSDFGeneral.paaAAARptTypeSelectByAssociateByRptTypeDataTable)
            MyBase.New
            Me.GetReportTypeResult = GetReportTypeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' UpdateRptType replies with an empty body. The call returning normally is its only outcome.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateRptTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateRptTypeResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' CreateRptTemplate replies with an empty body. Nothing in it reports what was created.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CreateRptTemplateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CreateRptTemplateResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for DeleteRptTemplate.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteRptTemplate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DeleteRptTemplateRequest
        
        ''' <summary>
        ''' GetReportTemplateByNameRequest uses the same element name and type, so one String value
        ''' fits both requests. A nil value is sent when the field is Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRptName As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the name as given, with no check for empty text.
        ''' </summary>
        Public Sub New(ByVal v_sRptName As String)
            MyBase.New
            Me.v_sRptName = v_sRptName
        End Sub
    End Class
    
    ''' <summary>
    ''' DeleteRptTemplate returns no data. A fault from the service would surface as an exception in
    ''' the caller rather than through this object.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteRptTemplateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DeleteRptTemplateResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for GetReportTemplateByName.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetReportTemplateByName", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetReportTemplateByNameRequest
        
        ''' <summary>
        ''' The field name is the element name on the wire. IsNullable:=true makes Nothing travel as
        ''' nil instead of being dropped.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRptName As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sRptName As String)
            MyBase.New
            Me.v_sRptName = v_sRptName
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply body for GetReportTemplateByName.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetReportTemplateByNameResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetReportTemplateByNameResponse
        
        ''' <summary>
        ''' The typed template table stays Nothing if the element is nil or absent, and may have
        ''' zero rows when no template matched.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetReportTemplateByNameResult As SylaNia.dsSDFGeneral.aaAAARptWizardTemplateSaveDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the reference it is given; the rows are not copied.
        ''' </summary>
        Public Sub New(ByVal GetReportTemplateByNameResult As SylaNia.dsSDFGeneral.aaAAARptWizardTemplateSaveDataTable)
            MyBase.New
            Me.GetReportTemplateByNameResult = GetReportTemplateByNameResult
        End Sub
    End Class
    
    ''' <summary>
    ''' SaveUserDefinedRptFile replies with an empty body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveUserDefinedRptFileResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveUserDefinedRptFileResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' UserReportParamTag replies with an empty body, so callers cannot read any result from it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UserReportParamTagResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UserReportParamTagResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' UserReportSecurityAssign replies with an empty body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UserReportSecurityAssignResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UserReportSecurityAssignResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for GetUserDefinedReportList, carrying one list-type string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUserDefinedReportList", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetUserDefinedReportListRequest
        
        ''' <summary>
        ''' Sent exactly as stored. Nothing becomes a nil element and an empty string an empty one,
        ''' and these are two distinct inputs for the service.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sListType As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sListType As String)
            MyBase.New
            Me.v_sListType = v_sListType
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply body for GetUserDefinedReportList.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUserDefinedReportListResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetUserDefinedReportListResponse
        
        ''' <summary>
        ''' This table type comes from dsClReportWizard, unlike the template table in
        ''' GetReportTemplateByNameResponse, which comes from dsSDFGeneral. The two are different
        ''' classes and cannot be assigned to each other. Nothing means no table came back.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetUserDefinedReportListResult As SylaNia.dsClReportWizard.paaAAARptWizardTemplateSaveGetListDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetUserDefinedReportListResult As SylaNia.dsClReportWizard.paaAAARptWizardTemplateSaveGetListDataTable)
            MyBase.New
            Me.GetUserDefinedReportListResult = GetUserDefinedReportListResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for GetProcSetting.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetProcSetting", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetProcSettingRequest
        
        ''' <summary>
        ''' The element is named v_sProcName, while DeleteProcSettingRequest uses v_sProc. Even when
        ''' both hold the same value, their XML differs, so the two fields cannot be swapped.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sProcName As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the procedure name verbatim.
        ''' </summary>
        Public Sub New(ByVal v_sProcName As String)
            MyBase.New
            Me.v_sProcName = v_sProcName
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply body for GetProcSetting.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetProcSettingResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetProcSettingResponse
        
        ''' <summary>
        ''' A typed settings table that stays Nothing on a nil or missing element. A name with no
        ''' settings is a separate case and would show as zero rows.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetProcSettingResult As SylaNia.dsClReportWizard.aaAAARptUserRptProcSettingDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetProcSettingResult As SylaNia.dsClReportWizard.aaAAARptUserRptProcSettingDataTable)
            MyBase.New
            Me.GetProcSettingResult = GetProcSettingResult
        End Sub
    End Class
    
    ''' <summary>
    ''' SaveProcSetting replies with an empty body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveProcSettingResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveProcSettingResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for DeleteRptType.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteRptType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DeleteRptTypeRequest
        
        ''' <summary>
        ''' Same element name as GetReportTypeRequest uses. Nothing goes out as nil.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRptType As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sRptType As String)
            MyBase.New
            Me.v_sRptType = v_sRptType
        End Sub
    End Class
    
    ''' <summary>
    ''' DeleteRptType returns no data. Only an exception from the call would show that it did not
    ''' complete.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteRptTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DeleteRptTypeResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for DeleteProcSetting.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteProcSetting", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DeleteProcSettingRequest
        
        ''' <summary>
        ''' Serialized as the element v_sProc. Renaming the field would change that element name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sProc As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sProc As String)
            MyBase.New
            Me.v_sProc = v_sProc
        End Sub
    End Class
    
    ''' <summary>
    ''' DeleteProcSetting replies with an empty body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteProcSettingResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DeleteProcSettingResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply body for GetRptDataDependencyList, carrying one typed table.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetRptDataDependencyListResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetRptDataDependencyListResponse
        
        ''' <summary>
        ''' Nothing when the element is nil or missing. Otherwise the table may still be empty.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetRptDataDependencyListResult As SylaNia.dsSDFGeneral.aaAAARptDataDependencyListDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetRptDataDependencyListResult As SylaNia.dsSDFGeneral.aaAAARptDataDependencyListDataTable)
            MyBase.New
            Me.GetRptDataDependencyListResult = GetRptDataDependencyListResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for GetCollateParamSettingbyTaskID, carrying one integer.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCollateParamSettingbyTaskID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetCollateParamSettingbyTaskIDRequest
        
        ''' <summary>
        ''' An Integer is a value type and cannot be Nothing, so this member has no IsNullable
        ''' setting and is always written. With the parameterless constructor it stays 0, and a
        ''' request built that way sends 0 rather than omitting the value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_iTaskID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the task ID as given. Zero and negative numbers are sent unchanged.
        ''' </summary>
        Public Sub New(ByVal v_iTaskID As Integer)
            MyBase.New
            Me.v_iTaskID = v_iTaskID
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply body for GetCollateParamSettingbyTaskID.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCollateParamSettingbyTaskIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetCollateParamSettingbyTaskIDResponse
        
        ''' <summary>
        ''' A typed settings table that is Nothing when the element is nil or missing. Test for that
        ''' before reading rows.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCollateParamSettingbyTaskIDResult As SylaNia.dsSDFGeneral._CollateParamSettingDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetCollateParamSettingbyTaskIDResult As SylaNia.dsSDFGeneral._CollateParamSettingDataTable)
            MyBase.New
            Me.GetCollateParamSettingbyTaskIDResult = GetCollateParamSettingbyTaskIDResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for GetCollateParambyTaskID. Its one field has the same name and type as in
    ''' GetCollateParamSettingbyTaskIDRequest, so one task ID fits both.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCollateParambyTaskID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetCollateParambyTaskIDRequest
        
        ''' <summary>
        ''' Always written, because an Integer has no null form. The parameterless constructor
        ''' leaves it at 0, so 0 is sent unless it is set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_iTaskID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_iTaskID As Integer)
            MyBase.New
            Me.v_iTaskID = v_iTaskID
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply body for GetCollateParambyTaskID.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCollateParambyTaskIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetCollateParambyTaskIDResponse
        
        ''' <summary>
        ''' Holds a different table type from GetCollateParamSettingbyTaskIDResponse, so the two
        ''' results cannot be assigned to each other. Nothing means no table in the reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCollateParambyTaskIDResult As SylaNia.dsSDFGeneral._CollateParamDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetCollateParambyTaskIDResult As SylaNia.dsSDFGeneral._CollateParamDataTable)
            MyBase.New
            Me.GetCollateParambyTaskIDResult = GetCollateParambyTaskIDResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for GetCollateEmailByMailGroup.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCollateEmailByMailGroup", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetCollateEmailByMailGroupRequest
        
        ''' <summary>
        ''' Declared as String, so the value travels as text exactly as stored. A numeric group must
        ''' be converted to a String before it is assigned, and Nothing goes out as nil.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_iMailGroup As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameter is a String as well, so no numeric conversion happens here.
        ''' </summary>
        Public Sub New(ByVal v_iMailGroup As String)
            MyBase.New
            Me.v_iMailGroup = v_iMailGroup
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply body for GetCollateEmailByMailGroup.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCollateEmailByMailGroupResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetCollateEmailByMailGroupResponse
        
        ''' <summary>
        ''' A typed mail-list table that stays Nothing on a nil or missing element. It may have zero
        ''' rows when the group has no entries.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCollateEmailByMailGroupResult As SylaNia.dsSDFGeneral._RptMailListDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetCollateEmailByMailGroupResult As SylaNia.dsSDFGeneral._RptMailListDataTable)
            MyBase.New
            Me.GetCollateEmailByMailGroupResult = GetCollateEmailByMailGroupResult
        End Sub
    End Class
    
    ''' <summary>
    ''' InsertCollateParamSetting replies with an empty body, so no ID or row comes back from the
    ''' insert.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InsertCollateParamSettingResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class InsertCollateParamSettingResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' InsertCollateParam replies with an empty body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InsertCollateParamResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class InsertCollateParamResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' InsertCollateEmail replies with an empty body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InsertCollateEmailResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class InsertCollateEmailResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' UpdateCollateEmail replies with an empty body. Completion without an exception is its only
    ''' result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateCollateEmailResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateCollateEmailResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' DeleteCollateParamSetting replies with an empty body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteCollateParamSettingResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DeleteCollateParamSettingResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for DeleteCollateEmail.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteCollateEmail", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DeleteCollateEmailRequest
        
        ''' <summary>
        ''' Same element name and String type as in GetCollateEmailByMailGroupRequest, so the same
        ''' group value fits both requests.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_iMailGroup As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_iMailGroup As String)
            MyBase.New
            Me.v_iMailGroup = v_iMailGroup
        End Sub
    End Class
    
    ''' <summary>
    ''' DeleteCollateEmail replies with an empty body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteCollateEmailResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DeleteCollateEmailResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' UpdateCollateParamSetting replies with an empty body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateCollateParamSettingResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateCollateParamSettingResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' CollateParamUpdateInsert replies with an empty body. Nothing in it tells whether a row was
    ''' updated or inserted.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CollateParamUpdateInsertResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CollateParamUpdateInsertResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' GetUserList takes no arguments, so the request body is only the wrapper element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUserList", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetUserListRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply body for GetUserList.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUserListResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetUserListResponse
        
        ''' <summary>
        ''' An untyped DataTable whose columns come from the schema sent with it. Readers should
        ''' check column names before use and test for Nothing first.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetUserListResult As System.Data.DataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetUserListResult As System.Data.DataTable)
            MyBase.New
            Me.GetUserListResult = GetUserListResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply body for PortfolioTrnDetails.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PortfolioTrnDetailsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class PortfolioTrnDetailsResponse
        
        ''' <summary>
        ''' The only result in this namespace typed from DsProBndBo instead of dsSDFGeneral or
        ''' dsClReportWizard. Nothing means the element was nil or absent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public PortfolioTrnDetailsResult As SylaNia.DsProBndBo.sp_RPTMSTTRNDetailsDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal PortfolioTrnDetailsResult As SylaNia.DsProBndBo.sp_RPTMSTTRNDetailsDataTable)
            MyBase.New
            Me.PortfolioTrnDetailsResult = PortfolioTrnDetailsResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for GetaaAAARptQuerySdfByRepID.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaAAARptQuerySdfByRepID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetaaAAARptQuerySdfByRepIDRequest
        
        ''' <summary>
        ''' GetReportPathByRepIDRequest uses the same element name and type, so one ID string fits
        ''' both. A nil element is sent when the field is Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRepID As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sRepID As String)
            MyBase.New
            Me.v_sRepID = v_sRepID
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply body for GetaaAAARptQuerySdfByRepID.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaAAARptQuerySdfByRepIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetaaAAARptQuerySdfByRepIDResponse
        
        ''' <summary>
        ''' A typed query table that stays Nothing on a nil or missing element. Otherwise it may
        ''' have zero rows.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetaaAAARptQuerySdfByRepIDResult As SylaNia.dsClReportWizard.aaAAARptQuerySdfDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetaaAAARptQuerySdfByRepIDResult As SylaNia.dsClReportWizard.aaAAARptQuerySdfDataTable)
            MyBase.New
            Me.GetaaAAARptQuerySdfByRepIDResult = GetaaAAARptQuerySdfByRepIDResult
        End Sub
    End Class
    
    ''' <summary>
    ''' InsertReportTableRecord replies with an empty body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InsertReportTableRecordResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class InsertReportTableRecordResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for DeleteReportTableRecord.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteReportTableRecord", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DeleteReportTableRecordRequest
        
        ''' <summary>
        ''' Spelled sRepID, exactly as in DeleteReportWizardRecordRequest and unlike the v_sRepID
        ''' used by other requests. The spelling is the element name sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sRepID As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal sRepID As String)
            MyBase.New
            Me.sRepID = sRepID
        End Sub
    End Class
    
    ''' <summary>
    ''' DeleteReportTableRecord replies with an empty body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteReportTableRecordResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DeleteReportTableRecordResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for GetReportQueryData, carrying one text value.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetReportQueryData", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetReportQueryDataRequest
        
        ''' <summary>
        ''' The text is placed in the body as it is. The serializer escapes XML characters such as
        ''' &lt; and &amp;, so callers pass the raw text. Nothing goes out as nil.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sQuery As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the query text unchanged; the length is not limited here.
        ''' </summary>
        Public Sub New(ByVal v_sQuery As String)
            MyBase.New
            Me.v_sQuery = v_sQuery
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply body for GetReportQueryData.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetReportQueryDataResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetReportQueryDataResponse
        
        ''' <summary>
        ''' A typed table that stays Nothing on a nil or missing element. Test for that before
        ''' reading rows.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetReportQueryDataResult As SylaNia.dsClReportWizard.RepQueryDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetReportQueryDataResult As SylaNia.dsClReportWizard.RepQueryDataTable)
            MyBase.New
            Me.GetReportQueryDataResult = GetReportQueryDataResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for GetReportPathByRepID.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetReportPathByRepID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetReportPathByRepIDRequest
        
        ''' <summary>
        ''' The field name is the element name. Nothing goes out as nil and an empty ID as an empty
        ''' element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRepID As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sRepID As String)
            MyBase.New
            Me.v_sRepID = v_sRepID
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply body for GetReportPathByRepID. Its result is a plain string rather than a table.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetReportPathByRepIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetReportPathByRepIDResponse
        
        ''' <summary>
        ''' A nil element reads back as Nothing, while an empty element reads back as an empty
        ''' string. Callers that need a usable path should reject both before using the value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetReportPathByRepIDResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the path string as given.
        ''' </summary>
        Public Sub New(ByVal GetReportPathByRepIDResult As String)
            MyBase.New
            Me.GetReportPathByRepIDResult = GetReportPathByRepIDResult
        End Sub
    End Class
    
    ''' <summary>
    ''' GetDxReportTreeList takes no arguments, so the request body is only the wrapper element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDxReportTreeList", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetDxReportTreeListRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply body for GetDxReportTreeList.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDxReportTreeListResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetDxReportTreeListResponse
        
        ''' <summary>
        ''' Same table type as GetReportWizardTreeResponse carries, so tree-handling code written
        ''' for one reply works on the other. Nothing means the reply held no table.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetDxReportTreeListResult As SylaNia.dsClReportWizard._ReportWizardTreeDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the table reference; no rows are copied.
        ''' </summary>
        Public Sub New(ByVal GetDxReportTreeListResult As SylaNia.dsClReportWizard._ReportWizardTreeDataTable)
            MyBase.New
            Me.GetDxReportTreeListResult = GetDxReportTreeListResult
        End Sub
    End Class
    
End Namespace
