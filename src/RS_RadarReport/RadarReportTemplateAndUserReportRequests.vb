' Defines the request messages a client sends to a report service over WCF: fetching dynamic
' report data, saving report groups, updating report types, creating templates, saving
' user-defined report files, tagging report parameters and assigning report security. Each class
' is a wrapped message contract. Its public fields become child elements of a wrapper element
' named by WrapperName in the tempuri.org namespace, written in ascending Order. Callers either
' set fields one by one on an instance from the empty constructor or pass every value to the full
' constructor. The classes hold no shared state and do no validation; they only carry values.
Namespace RS_RadarReport
    
    ''' <summary>
    ''' Wrapped request for the GetDynamicReportData operation. The body is a single
    ''' GetDynamicReportData element whose children are the eight fields below. DebuggerStepThrough
    ''' makes the debugger skip these members, and EditorBrowsable Advanced hides the type from
    ''' default IntelliSense lists.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDynamicReportData", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetDynamicReportDataRequest
        
        ''' <summary>
        ''' No Name is given on MessageBodyMember, so the element is named after the field itself.
        ''' Renaming a field changes the wire format just as changing its Order does. This is the
        ''' only value-type member, so it carries no IsNullable setting and is always sent; an unset
        ''' instance sends zero.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_iType As Integer
        
        ''' <summary>
        ''' IsNullable true makes XmlSerializer write a null string as an empty element marked
        ''' xsi:nil instead of leaving it out. The receiver can therefore tell null apart from an
        ''' empty string.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTableName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sColList As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sParamList As String
        
        ''' <summary>
        ''' Parameter names, their values and operators travel as three separate strings. Nothing in
        ''' this class checks that they line up with each other, so any pairing between them is left
        ''' to the service.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sParamValList As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sOperatorList As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sGroupByList As String
        
        ''' <summary>
        ''' Order 7 is the last element in the wrapper. A new member needs Order 8 or higher to keep
        ''' the existing element sequence unchanged.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sOrderList As String
        
        ''' <summary>
        ''' The serializer needs a public parameterless constructor to build an instance before it
        ''' fills the fields. Every field keeps its default: Nothing for strings and 0 for v_iType.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies each argument into the field of the same name, in the same sequence as the Order
        ''' values. Me is required because the parameters hide the fields.
        ''' </summary>
        Public Sub New(ByVal v_iType As Integer, ByVal v_sTableName As String, ByVal v_sColList As String, ByVal v_sParamList As String, ByVal v_sParamValList As String, ByVal v_sOperatorList As String, ByVal v_sGroupByList As String, ByVal v_sOrderList As String)
            MyBase.New
            Me.v_iType = v_iType
            Me.v_sTableName = v_sTableName
            Me.v_sColList = v_sColList
            Me.v_sParamList = v_sParamList
            Me.v_sParamValList = v_sParamValList
            Me.v_sOperatorList = v_sOperatorList
            Me.v_sGroupByList = v_sGroupByList
            Me.v_sOrderList = v_sOrderList
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for SaveReportGroup, carrying two DataTable instances rather than strings. Each
    ''' table is serialized whole, schema included, so the receiver can rebuild its columns.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveReportGroup", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveReportGroupRequest
        
        ''' <summary>
        ''' With IsNullable true, a Nothing table is sent as an xsi:nil element rather than omitted.
        ''' It reaches the service as a null table, not as an empty one.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As System.Data.DataTable
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT_ReportList As System.Data.DataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores references to the tables the caller passed. Rows the caller changes after this
        ''' call and before sending are what gets serialized.
        ''' </summary>
        Public Sub New(ByVal v_DT As System.Data.DataTable, ByVal v_DT_ReportList As System.Data.DataTable)
            MyBase.New
            Me.v_DT = v_DT
            Me.v_DT_ReportList = v_DT_ReportList
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for UpdateRptType: three strings wrapped in an UpdateRptType element, in Order 0 to
    ''' 2.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateRptType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateRptTypeRequest
        
        ''' <summary>
        ''' All three string fields are nullable on the wire. An unset field is sent as xsi:nil
        ''' rather than dropped from the message.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRptType As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDesc As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAssociate As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills all three fields from the arguments in their Order sequence; no argument is
        ''' checked or trimmed.
        ''' </summary>
        Public Sub New(ByVal v_sRptType As String, ByVal v_sDesc As String, ByVal v_sAssociate As String)
            MyBase.New
            Me.v_sRptType = v_sRptType
            Me.v_sDesc = v_sDesc
            Me.v_sAssociate = v_sAssociate
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for CreateRptTemplate, the widest message here with eleven string members. The
    ''' element sequence follows Order 0 through 10, not the position of the fields in source.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CreateRptTemplate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CreateRptTemplateRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRptName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRptType As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRptTitle As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTableName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sProc As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sParam As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDisplay As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sOperator As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sVal As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sLink As String
        
        ''' <summary>
        ''' The file content travels as one string element at the end of the body. Whatever encoding
        ''' the caller applied is passed through unchanged.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFileStream As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Eleven positional string parameters of the same type, so swapping two arguments compiles
        ''' without error and silently sends values under the wrong elements. Naming the arguments
        ''' at the call site avoids this.
        ''' </summary>
        Public Sub New(ByVal v_sRptName As String, ByVal v_sRptType As String, ByVal v_sRptTitle As String, ByVal v_sTableName As String, ByVal v_sProc As String, ByVal v_sParam As String, ByVal v_sDisplay As String, ByVal v_sOperator As String, ByVal v_sVal As String, ByVal v_sLink As String, ByVal v_sFileStream As String)
            MyBase.New
            Me.v_sRptName = v_sRptName
            Me.v_sRptType = v_sRptType
            Me.v_sRptTitle = v_sRptTitle
            Me.v_sTableName = v_sTableName
            Me.v_sProc = v_sProc
            Me.v_sParam = v_sParam
            Me.v_sDisplay = v_sDisplay
            Me.v_sOperator = v_sOperator
            Me.v_sVal = v_sVal
            Me.v_sLink = v_sLink
            Me.v_sFileStream = v_sFileStream
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for SaveUserDefinedRptFile: a report name followed by the file content, both
    ''' nullable strings.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveUserDefinedRptFile", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveUserDefinedRptFileRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRptName As String
        
        ''' <summary>
        ''' Holds the same kind of content as the last member of CreateRptTemplateRequest, but here
        ''' it is sent on its own, paired only with the report name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFileStream As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sRptName As String, ByVal v_sFileStream As String)
            MyBase.New
            Me.v_sRptName = v_sRptName
            Me.v_sFileStream = v_sFileStream
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for UserReportParamTag, keyed by report name, followed by four strings that describe
    ''' the report's parameters.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UserReportParamTag", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UserReportParamTagRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRptName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sParamList As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sParamTag As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sControl As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDefVal As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns all five fields in Order sequence. Because every parameter is a String, the
        ''' compiler cannot catch arguments passed in the wrong position.
        ''' </summary>
        Public Sub New(ByVal v_sRptName As String, ByVal v_sParamList As String, ByVal v_sParamTag As String, ByVal v_sControl As String, ByVal v_sDefVal As String)
            MyBase.New
            Me.v_sRptName = v_sRptName
            Me.v_sParamList = v_sParamList
            Me.v_sParamTag = v_sParamTag
            Me.v_sControl = v_sControl
            Me.v_sDefVal = v_sDefVal
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for UserReportSecurityAssign: a report name plus two separate strings, one for
    ''' editors and one for viewers.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UserReportSecurityAssign", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UserReportSecurityAssignRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRptName As String
        
        ''' <summary>
        ''' Editors and viewers are sent as independent elements. Leaving one of them Nothing sends
        ''' it as xsi:nil while the other is still sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sEditorList As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sViewerList As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the report name first and then the two lists, matching Order 0 to 2 of the wrapped
        ''' body.
        ''' </summary>
        Public Sub New(ByVal v_sRptName As String, ByVal v_sEditorList As String, ByVal v_sViewerList As String)
            MyBase.New
            Me.v_sRptName = v_sRptName
            Me.v_sEditorList = v_sEditorList
            Me.v_sViewerList = v_sViewerList
        End Sub
    End Class
End Namespace
