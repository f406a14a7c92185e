' Defines the request messages for a fund and security lookup service, one class per operation:
' duplicating a fund, reading, adding and deleting a fund's report group, looking up securities
' with or without a product type, and fetching a valuation method. Each class is a wrapped message
' contract, so its fields are serialized as child elements of one wrapper element named after the
' operation, in the wrapper's namespace. Fields hold only strings and go out in their Order
' values, with null strings written as nil elements. Callers fill a class through its full
' constructor or by setting fields, then hand it to the service proxy.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace RS_Security
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DupFund", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DupFundRequest
        
        ''' <summary>
        ''' No ElementName is given, so each field name is also its element name on the wire, and
        ''' renaming a field changes the message. Order 0 through 4 puts the source fund code first,
        ''' then the four target values.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSourceFundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTargetFundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTargetFundPrefix As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTargetFundName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTargetFundDesc As String
        
        ''' <summary>
        ''' Leaves every field Nothing; unless fields are set afterward, all five elements go out as
        ''' nil under the DupFund wrapper.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments map one to one onto fields in Order sequence. For example, New("A", "B",
        ''' Nothing, "N", "D") sends five children, and v_sTargetFundPrefix appears as a nil element
        ''' rather than being left out.
        ''' </summary>
        Public Sub New(ByVal v_sSourceFundCode As String, ByVal v_sTargetFundCode As String, ByVal v_sTargetFundPrefix As String, ByVal v_sTargetFundName As String, ByVal v_sTargetFundDesc As String)
            MyBase.New
            Me.v_sSourceFundCode = v_sSourceFundCode
            Me.v_sTargetFundCode = v_sTargetFundCode
            Me.v_sTargetFundPrefix = v_sTargetFundPrefix
            Me.v_sTargetFundName = v_sTargetFundName
            Me.v_sTargetFundDesc = v_sTargetFundDesc
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundRptGrp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundRptGrpRequest
        
        ''' <summary>
        ''' FundCode is written before GrpCode because of Order 0 and 1; IsNullable keeps a missing
        ''' value present as a nil element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public FundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GrpCode As String
        
        ''' <summary>
        ''' Leaves both codes Nothing, so a request built this way and sent unchanged carries two
        ''' nil elements.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets both codes in their wire order.
        ''' </summary>
        Public Sub New(ByVal FundCode As String, ByVal GrpCode As String)
            MyBase.New
            Me.FundCode = FundCode
            Me.GrpCode = GrpCode
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddFundRptGrp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AddFundRptGrpRequest
        
        ''' <summary>
        ''' Same two fields and order as the get and delete report group requests; only the wrapper
        ''' name AddFundRptGrp differs, so that name alone sets which operation the message targets.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public FundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GrpCode As String
        
        ''' <summary>
        ''' Both codes start as Nothing and serialize as nil unless assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills FundCode and GrpCode together.
        ''' </summary>
        Public Sub New(ByVal FundCode As String, ByVal GrpCode As String)
            MyBase.New
            Me.FundCode = FundCode
            Me.GrpCode = GrpCode
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DelFundRptGrp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DelFundRptGrpRequest
        
        ''' <summary>
        ''' Mirrors the add request field for field under the DelFundRptGrp wrapper, so a change to
        ''' one of these shapes usually needs the same change in the others.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public FundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GrpCode As String
        
        ''' <summary>
        ''' Both fields stay Nothing until set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the fund and group codes for the delete message.
        ''' </summary>
        Public Sub New(ByVal FundCode As String, ByVal GrpCode As String)
            MyBase.New
            Me.FundCode = FundCode
            Me.GrpCode = GrpCode
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSecurityLookUp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetSecurityLookUpRequest
        
        ''' <summary>
        ''' The stock code is matched by whatever service handles GetSecurityLookUp; this class only
        ''' carries it as text.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strStockCode As String
        
        ''' <summary>
        ''' v_strTop is a string, not a number; nothing here checks that it is numeric, so any text
        ''' assigned is sent unchanged.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strTop As String
        
        ''' <summary>
        ''' Leaves both lookup values Nothing, which serialize as nil elements.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the stock code and the top value in Order sequence.
        ''' </summary>
        Public Sub New(ByVal v_strStockCode As String, ByVal v_strTop As String)
            MyBase.New
            Me.v_strStockCode = v_strStockCode
            Me.v_strTop = v_strTop
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSecurityLookUpByProductType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetSecurityLookUpByProductTypeRequest
        
        ''' <summary>
        ''' These element names use the v_s prefix, not the v_str prefix of
        ''' GetSecurityLookUpRequest, so the two lookups cannot share field names on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        ''' <summary>
        ''' Product type sits between the stock code and the row limit, matching Order 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sProductType As String
        
        ''' <summary>
        ''' The row limit is text here too and is passed through as given.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSelectTop As String
        
        ''' <summary>
        ''' All three values start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments go straight to fields; passing Nothing for v_sProductType still emits that
        ''' element as nil.
        ''' </summary>
        Public Sub New(ByVal v_sStockCode As String, ByVal v_sProductType As String, ByVal v_sSelectTop As String)
            MyBase.New
            Me.v_sStockCode = v_sStockCode
            Me.v_sProductType = v_sProductType
            Me.v_sSelectTop = v_sSelectTop
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetValuationMethod", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetValuationMethodRequest
        
        ''' <summary>
        ''' Product type is written first and security type second, in line with Order 0 and 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sProductType As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSecurityType As String
        
        ''' <summary>
        ''' Both types remain Nothing until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets product type and security type for the GetValuationMethod wrapper.
        ''' </summary>
        Public Sub New(ByVal v_sProductType As String, ByVal v_sSecurityType As String)
            MyBase.New
            Me.v_sProductType = v_sProductType
            Me.v_sSecurityType = v_sSecurityType
        End Sub
    End Class
    
End Namespace
