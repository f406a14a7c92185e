Option Strict On
Option Explicit On


Namespace RS_RadarReport
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateReportWizardRecord", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateReportWizardRecordRequest
        
        ''' <summary>
        ''' Order 0 makes sCaption the first child of the UpdateReportWizardRecord wrapper, and any
        ''' change to an Order value here reorders the body the service receives. IsNullable:=true
        ''' means that, when XmlSerializer writes the body, a Nothing string is sent as an element
        ''' marked nil rather than being left out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sCaption As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sCtlType As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sDefValue As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sParamName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sSubSearch As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sVisible As String
        
        ''' <summary>
        ''' KeyinDate is a Date, a value type, so it has no IsNullable and is always sent; if it is
        ''' never set it goes out as 0001-01-01 00:00:00.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public KeyinDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public KeyInBy As String
        
        ''' <summary>
        ''' RepID sits at Order 8, after the audit fields, whereas the insert request puts its
        ''' sRepID first at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public RepID As String
        
        ''' <summary>
        ''' v_sRptPath and v_sRepDesc close the update body at Orders 9 and 10, while the insert
        ''' request carries its path and description earlier under the names sRepPath and sRepDesc.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=9), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRptPath As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=10), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRepDesc As String
        
        ''' <summary>
        ''' Leaves every string at Nothing and KeyinDate at Date.MinValue, so a serializer can
        ''' create the object first and fill the fields afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both this constructor and the insert constructor take eleven arguments, ten Strings and
        ''' one Date. Here the Date is the seventh argument and the report identifier the ninth,
        ''' while in the insert constructor they are the tenth and the first. Arguments written for
        ''' one therefore cannot be reused in the same positions for the other.
        ''' </summary>
        Public Sub New(ByVal sCaption As String, ByVal sCtlType As String, ByVal sDefValue As String, ByVal sParamName As String, ByVal sSubSearch As String, ByVal sVisible As String, ByVal KeyinDate As Date, ByVal KeyInBy As String, ByVal RepID As String, ByVal v_sRptPath As String, ByVal v_sRepDesc As String)
            MyBase.New
            ' Me. is required because each parameter shadows the field of the same name; without
            ' it the parameter would be assigned to itself and the field would stay Nothing.
            Me.sCaption = sCaption
            Me.sCtlType = sCtlType
            Me.sDefValue = sDefValue
            Me.sParamName = sParamName
            Me.sSubSearch = sSubSearch
            Me.sVisible = sVisible
            Me.KeyinDate = KeyinDate
            Me.KeyInBy = KeyInBy
            Me.RepID = RepID
            Me.v_sRptPath = v_sRptPath
            Me.v_sRepDesc = v_sRepDesc
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InsertReportWizardRecord", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class InsertReportWizardRecordRequest
        
        ''' <summary>
        ''' The insert wrapper starts with the report's sRepID and sRepDesc, then carries the same
        ''' control fields as the update, with sRepPath placed between sParamName and sSubSearch at
        ''' Order 6.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sRepID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sRepDesc As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sCaption As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sCtlType As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sDefValue As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sParamName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sRepPath As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sSubSearch As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sVisible As String
        
        ''' <summary>
        ''' KeyinDate sits at Order 9 here, against Order 6 in the update request; like that one it
        ''' is always sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=9)>  _
        Public KeyinDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=10), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public KeyInBy As String
        
        ''' <summary>
        ''' This constructor gives the serializer an object to fill; every field keeps its default
        ''' until it is set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns each argument to its same-named field in Order sequence; sRepPath is the seventh
        ''' argument and KeyinDate the tenth.
        ''' </summary>
        Public Sub New(ByVal sRepID As String, ByVal sRepDesc As String, ByVal sCaption As String, ByVal sCtlType As String, ByVal sDefValue As String, ByVal sParamName As String, ByVal sRepPath As String, ByVal sSubSearch As String, ByVal sVisible As String, ByVal KeyinDate As Date, ByVal KeyInBy As String)
            MyBase.New
            Me.sRepID = sRepID
            Me.sRepDesc = sRepDesc
            Me.sCaption = sCaption
            Me.sCtlType = sCtlType
            Me.sDefValue = sDefValue
            Me.sParamName = sParamName
            Me.sRepPath = sRepPath
            Me.sSubSearch = sSubSearch
            Me.sVisible = sVisible
            Me.KeyinDate = KeyinDate
            Me.KeyInBy = KeyInBy
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InsertReportWizardRecordResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class InsertReportWizardRecordResponse
        
        ''' <summary>
        ''' The insert reply carries a single element, sRepPath. The field stays Nothing if the
        ''' reply holds a nil element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sRepPath As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal sRepPath As String)
            MyBase.New
            Me.sRepPath = sRepPath
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetRepWizardLookUp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetRepWizardLookUpRequest
        
        ''' <summary>
        ''' The GetRepWizardLookUp wrapper holds only these two strings, qRepID at Order 0 and then
        ''' v_sSelectTop at Order 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public qRepID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSelectTop As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Argument order matches the Order numbers: qRepID first, then v_sSelectTop.
        ''' </summary>
        Public Sub New(ByVal qRepID As String, ByVal v_sSelectTop As String)
            MyBase.New
            Me.qRepID = qRepID
            Me.v_sSelectTop = v_sSelectTop
        End Sub
    End Class
    
End Namespace
