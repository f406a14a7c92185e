' Defines the request messages a client sends to a service: four audit-log queries and one
' cycle-sequence update. Each class is a message contract with a wrapped body. Its public fields
' are serialized as child elements, in ascending Order, inside a wrapper element named by
' WrapperName in the tempuri namespace. Two constructors let the serializer create an empty
' instance and let callers fill every field in one call. The classes share no state and do not
' depend on each other.
Option Strict On
Option Explicit On


Namespace RS_Setting
    
    ''' <summary>
    ''' Request for the date-range audit-log query with no further filter. The WrapperName and
    ''' WrapperNamespace must match what the receiving side expects, or the body will not bind to
    ''' its parameters.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaAAAAuditLogByDateRange", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetaaAAAAuditLogByDateRangeRequest
        
        ''' <summary>
        ''' Order fixes the element's position in the body: start comes before end. Renumbering
        ''' would change the element sequence on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_dtStart As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_dtEnd As Date
        
        ''' <summary>
        ''' The serializer uses the parameterless constructor. After it runs, the Date fields hold
        ''' the default Date value rather than being absent.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters have the same names as the fields, so Me is what makes each assignment
        ''' target the field and not the parameter itself.
        ''' </summary>
        Public Sub New(ByVal v_dtStart As Date, ByVal v_dtEnd As Date)
            MyBase.New
            Me.v_dtStart = v_dtStart
            Me.v_dtEnd = v_dtEnd
        End Sub
    End Class
    
    ''' <summary>
    ''' Same start and end pair as the plain date-range request, followed by a user string at
    ''' position 2.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaAAAAuditLogByDateRangeUser", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetaaAAAAuditLogByDateRangeUserRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_dtStart As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_dtEnd As Date
        
        ''' <summary>
        ''' With IsNullable set, a Nothing user is written as an element marked nil instead of being
        ''' left out, so the receiver sees it as explicitly null.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUser As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_dtStart As Date, ByVal v_dtEnd As Date, ByVal v_sUser As String)
            MyBase.New
            Me.v_dtStart = v_dtStart
            Me.v_dtEnd = v_dtEnd
            Me.v_sUser = v_sUser
        End Sub
    End Class
    
    ''' <summary>
    ''' The request that carries both filters: start, end, user, then table. Callers that pass
    ''' Nothing for one filter still send that element as nil.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaAAAAuditLogByDateRangeUserTable", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetaaAAAAuditLogByDateRangeUserTableRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_dtStart As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_dtEnd As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUser As String
        
        ''' <summary>
        ''' Here the table is at Order 3 because the user comes before it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTable As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_dtStart As Date, ByVal v_dtEnd As Date, ByVal v_sUser As String, ByVal v_sTable As String)
            MyBase.New
            Me.v_dtStart = v_dtStart
            Me.v_dtEnd = v_dtEnd
            Me.v_sUser = v_sUser
            Me.v_sTable = v_sTable
        End Sub
    End Class
    
    ''' <summary>
    ''' Table-only variant. The table string takes Order 2 here because there is no user element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaAAAAuditLogByDateRangeTable", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetaaAAAAuditLogByDateRangeTableRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_dtStart As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_dtEnd As Date
        
        ''' <summary>
        ''' Nullable like the other string fields, so a Nothing table is sent as a nil element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTable As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_dtStart As Date, ByVal v_dtEnd As Date, ByVal v_sTable As String)
            MyBase.New
            Me.v_dtStart = v_dtStart
            Me.v_dtEnd = v_dtEnd
            Me.v_sTable = v_sTable
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the cycle-sequence update. It carries eight body members, Order 0 through 7,
    ''' each supplied by the full constructor.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateCycleSequence", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateCycleSequenceRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_iCycle As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDesc As String
        
        ''' <summary>
        ''' The three Date members are value types. They are never nil and always serialize, even
        ''' when left at their default.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public v_dtBizDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public v_dtLstBizDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public v_dtLstLstBizDate As Date
        
        ''' <summary>
        ''' Of the eight members, only v_sDesc and v_sSeq are strings marked nullable. The Integer,
        ''' Date and Boolean members cannot be Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSeq As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public v_iCurrSeq As Integer
        
        ''' <summary>
        ''' If only the parameterless constructor is used, this member goes out as False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7)>  _
        Public v_bEODLock As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The argument order matches the body Order 0–7, so callers can pass values in the same
        ''' sequence the message serializes them.
        ''' </summary>
        Public Sub New(ByVal v_iCycle As Integer, ByVal v_sDesc As String, ByVal v_dtBizDate As Date, ByVal v_dtLstBizDate As Date, ByVal v_dtLstLstBizDate As Date, ByVal v_sSeq As String, ByVal v_iCurrSeq As Integer, ByVal v_bEODLock As Boolean)
            MyBase.New
            Me.v_iCycle = v_iCycle
            Me.v_sDesc = v_sDesc
            Me.v_dtBizDate = v_dtBizDate
            Me.v_dtLstBizDate = v_dtLstBizDate
            Me.v_dtLstLstBizDate = v_dtLstLstBizDate
            Me.v_sSeq = v_sSeq
            Me.v_iCurrSeq = v_iCurrSeq
            Me.v_bEODLock = v_bEODLock
        End Sub
    End Class
   
End Namespace
