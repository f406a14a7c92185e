' Defines the request messages for five service operations: four audit-log queries over a start
' and end date, optionally narrowed by a user, a table or both, and one cycle-sequence update.
' Each class is a wrapped message contract whose wrapper element carries the operation name in a
' fixed XML namespace. Each class's public fields become child elements of that wrapper, in the
' sequence set by their Order values. Callers fill a request through the full constructor or by
' setting fields after the parameterless one. No class checks, converts or shares any values, so
' whatever is assigned is sent as given.
Option Strict On
Option Explicit On


Namespace RS_RadarReport
    
    ''' <summary>
    ''' The wrapper name must match the operation name the service expects. IsWrapped places both
    ''' dates inside that single element instead of sending them as separate body parts.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaAAAAuditLogByDateRange", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetaaAAAAuditLogByDateRangeRequest
        
        ''' <summary>
        ''' Order values fix the element sequence on the wire, and that sequence must match the
        ''' service's contract. Changing them reorders the XML even though the field names stay the
        ''' same.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_dtStart As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_dtEnd As Date
        
        ''' <summary>
        ''' Leaves both dates at the Date default. Because Date is a value type, an unset date is
        ''' still serialized rather than omitted.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the arguments straight into the fields, with no check that the start comes before
        ''' the end.
        ''' </summary>
        Public Sub New(ByVal v_dtStart As Date, ByVal v_dtEnd As Date)
            MyBase.New
            Me.v_dtStart = v_dtStart
            Me.v_dtEnd = v_dtEnd
        End Sub
    End Class
    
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
        ''' IsNullable makes a Nothing user go out as an explicit nil element instead of being
        ''' dropped, so the element is always present in the message.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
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
    ''' Combines both filters: the user takes Order 2 and the table Order 3, after the two dates.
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
        
        ''' <summary>
        ''' A Nothing user here is still sent as a nil element, just like the table below it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUser As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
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
    ''' In this table-only variant the table takes Order 2, so its position differs from the
    ''' position it has in the user-and-table request.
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
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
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
    ''' Carries eight body members, ordered 0 through 7, for a single update of a cycle's sequence
    ''' data.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateCycleSequence", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateCycleSequenceRequest
        
        ''' <summary>
        ''' An Integer field left unset is sent as zero, so the message cannot distinguish zero from
        ''' a value that was never supplied.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_iCycle As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDesc As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public v_dtBizDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public v_dtLstBizDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public v_dtLstLstBizDate As Date
        
        ''' <summary>
        ''' Of the eight members, only this one and the description are marked nullable. All the
        ''' others are value types and are always serialized.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSeq As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public v_iCurrSeq As Integer
        
        ''' <summary>
        ''' A Boolean left unset is sent as False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7)>  _
        Public v_bEODLock As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns all eight fields in their Order sequence. The three Date parameters sit side by
        ''' side, so passing them in the wrong order still compiles and silently sends the dates in
        ''' swapped positions.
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
