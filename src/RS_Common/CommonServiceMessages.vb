Option Strict On
Option Explicit On


Namespace RS_Common
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RunQuery", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RunQueryRequest
        
        '''<summary>
        '''The optional SQL parameter.
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public SQL As String
        
        ''' <summary>
        ''' Leaves SQL as Nothing, which is then sent as a nil SQL element rather than being left
        ''' out.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Me.SQL names the field, because inside this constructor the parameter SQL hides it.
        ''' </summary>
        Public Sub New(ByVal SQL As String)
            MyBase.New
            Me.SQL = SQL
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapped in RunQueryResponse; its only member is a System.Data.DataSet written at Order
    ''' 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RunQueryResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RunQueryResponse
        
        '''<summary>
        '''The optional RunQueryResult parameter.
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public RunQueryResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps a reference to the given DataSet without copying it, so the caller's later edits
        ''' to the set change what this reply holds.
        ''' </summary>
        Public Sub New(ByVal RunQueryResult As System.Data.DataSet)
            MyBase.New
            Me.RunQueryResult = RunQueryResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapped in a GetString element, with one string member named connect.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetString", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetStringRequest
        
        '''<summary>
        '''The optional connect parameter.
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public connect As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets connect from the argument of the same name; the field name is also the element
        ''' name, so both must stay in step with the service.
        ''' </summary>
        Public Sub New(ByVal connect As String)
            MyBase.New
            Me.connect = connect
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply whose single member is the string GetStringResult. An empty string and Nothing differ
    ''' on the wire: the first is an empty element and the second a nil one.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStringResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetStringResponse
        
        '''<summary>
        '''The optional GetStringResult parameter.
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetStringResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetStringResult As String)
            MyBase.New
            Me.GetStringResult = GetStringResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request with two members in fixed sequence: strSPName at Order 0, then the sqlCMD string
    ''' array at Order 1. Inside the ExecuteSP wrapper, strSPName therefore always comes before
    ''' sqlCMD.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ExecuteSP", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ExecuteSPRequest
        
        '''<summary>
        '''The optional strSPName parameter.
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public strSPName As String
        
        '''<summary>
        '''The optional sqlCMD parameter.
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)>  _
        Public sqlCMD() As String
        
        ''' <summary>
        ''' Leaves both members Nothing; the array is then sent as a nil sqlCMD element, not as an
        ''' empty list.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The array is stored by reference, so editing it after construction changes what is sent.
        ''' A zero-length array differs from Nothing: it goes out as an empty sqlCMD element.
        ''' </summary>
        Public Sub New(ByVal strSPName As String, ByVal sqlCMD() As String)
            MyBase.New
            Me.strSPName = strSPName
            Me.sqlCMD = sqlCMD
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for ExecuteSP whose one result is a DataSet in ExecuteSPResult.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ExecuteSPResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ExecuteSPResponse
        
        '''<summary>
        '''The optional ExecuteSPResult parameter.
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ExecuteSPResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal ExecuteSPResult As System.Data.DataSet)
            MyBase.New
            Me.ExecuteSPResult = ExecuteSPResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply with no body members: the message is just an empty AuditLogManualResponse element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AuditLogManualResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AuditLogManualResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply carrying one dsSDFGeneral.aaAAAAuditLogDataTable in
    ''' GetAuditLogLastBloombergImportResult.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAuditLogLastBloombergImportResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAuditLogLastBloombergImportResponse
        
        '''<summary>
        '''The optional GetAuditLogLastBloombergImportResult parameter.
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAuditLogLastBloombergImportResult As dsSDFGeneral.aaAAAAuditLogDataTable
        
        ''' <summary>
        ''' Leaves the result table Nothing until the deserializer or a caller sets it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetAuditLogLastBloombergImportResult As dsSDFGeneral.aaAAAAuditLogDataTable)
            MyBase.New
            Me.GetAuditLogLastBloombergImportResult = GetAuditLogLastBloombergImportResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request whose single member is a Date. Having no XmlElementAttribute, it is not marked
    ''' nillable and is always written inside the GetFoIntBloombergAIMTrnByDate wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoIntBloombergAIMTrnByDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFoIntBloombergAIMTrnByDateRequest
        
        '''<summary>
        '''The optional v_dtBizDate parameter.
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_dtBizDate As Date
        
        ''' <summary>
        ''' Leaves v_dtBizDate at the Date default, midnight on 1 January 0001. Because a Date
        ''' cannot be Nothing, that value is sent if the field is never set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the date value in, time of day included; the request does not trim it to a date.
        ''' </summary>
        Public Sub New(ByVal v_dtBizDate As Date)
            MyBase.New
            Me.v_dtBizDate = v_dtBizDate
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply whose only member has a table type given by its full namespace path, unlike the other
    ''' reply tables here.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoIntBloombergAIMTrnByDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFoIntBloombergAIMTrnByDateResponse
        
        '''<summary>
        '''The optional GetFoIntBloombergAIMTrnByDateResult parameter.
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFoIntBloombergAIMTrnByDateResult As SylaNia.RS_Utility.DsProGenFo.FoIntBloombergAIMTrnDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the table reference unchanged, with no copy made.
        ''' </summary>
        Public Sub New(ByVal GetFoIntBloombergAIMTrnByDateResult As SylaNia.RS_Utility.DsProGenFo.FoIntBloombergAIMTrnDataTable)
            MyBase.New
            Me.GetFoIntBloombergAIMTrnByDateResult = GetFoIntBloombergAIMTrnByDateResult
        End Sub
    End Class
End Namespace
