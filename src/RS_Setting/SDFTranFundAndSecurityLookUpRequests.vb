' Defines WCF message contracts for fund and security lookup calls. Each class carries the
' arguments of one call to the service operation named by its WrapperName. Its public fields are
' serialized as child elements of that wrapper in the tempuri namespace, in ascending Order. Every
' class has an empty constructor and a constructor that copies each argument into the field of the
' same name. The classes share no state and need no particular call order.
Imports System.ServiceModel

Namespace RS_Setting

    ''' <summary>
    ''' The DupFund wrapper carries five strings: one source fund code, then four target values. All
    ''' five are sent in the order of their Order numbers.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),
     System.CodeDom.Compiler.GeneratedCode("System.ServiceModel", "4.0.0.0"),
     System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Advanced),
     MessageContract(WrapperName:="DupFund", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>
    Public Class DupFundRequest

        ''' <summary>
        ''' Order 0 places this element first inside the DupFund wrapper. Renumbering any Order
        ''' changes the element sequence on the wire, which the receiving side may then fail to
        ''' match.
        ''' </summary>
        <MessageBodyMember(Namespace:="http://tempuri.org/", Order:=0),
         System.Xml.Serialization.XmlElement(IsNullable:=True)>
        Public v_sSourceFundCode As System.String

        ''' <summary>
        ''' IsNullable set to True on these XmlElement attributes means that a field left as Nothing
        ''' is written as an element marked xsi:nil when XmlSerializer handles the message. The
        ''' element is not dropped.
        ''' </summary>
        <MessageBodyMember(Namespace:="http://tempuri.org/", Order:=1),
         System.Xml.Serialization.XmlElement(IsNullable:=True)>
        Public v_sTargetFundCode As System.String

        <MessageBodyMember(Namespace:="http://tempuri.org/", Order:=2),
         System.Xml.Serialization.XmlElement(IsNullable:=True)>
        Public v_sTargetFundPrefix As System.String

        <MessageBodyMember(Namespace:="http://tempuri.org/", Order:=3),
         System.Xml.Serialization.XmlElement(IsNullable:=True)>
        Public v_sTargetFundName As System.String

        <MessageBodyMember(Namespace:="http://tempuri.org/", Order:=4),
         System.Xml.Serialization.XmlElement(IsNullable:=True)>
        Public v_sTargetFundDesc As System.String

        ''' <summary>
        ''' The empty constructor leaves every field as Nothing. Unless the caller sets the fields
        ''' afterwards, all five go out as nil elements.
        ''' </summary>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' The parameters shadow the fields of the same name, so the Me qualifier is what makes
        ''' each line store the argument. Without it, each parameter would simply be assigned to
        ''' itself. The arguments are stored unchanged: an empty string is sent as an empty element,
        ''' and Nothing is sent as a nil element.
        ''' </summary>
        Public Sub New(ByVal v_sSourceFundCode As System.String, ByVal v_sTargetFundCode As System.String, ByVal v_sTargetFundPrefix As System.String, ByVal v_sTargetFundName As System.String, ByVal v_sTargetFundDesc As System.String)
            Me.v_sSourceFundCode = v_sSourceFundCode
            Me.v_sTargetFundCode = v_sTargetFundCode
            Me.v_sTargetFundPrefix = v_sTargetFundPrefix
            Me.v_sTargetFundName = v_sTargetFundName
            Me.v_sTargetFundDesc = v_sTargetFundDesc
        End Sub
    End Class

    ''' <summary>
    ''' GetFundRptGrp, AddFundRptGrp and DelFundRptGrp have the same two fields in the same order.
    ''' The same FundCode and GrpCode pair therefore produces three messages that differ only in the
    ''' wrapper element name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),
     System.CodeDom.Compiler.GeneratedCode("System.ServiceModel", "4.0.0.0"),
     System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Advanced),
     MessageContract(WrapperName:="GetFundRptGrp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>
    Public Class GetFundRptGrpRequest

        <MessageBodyMember(Namespace:="http://tempuri.org/", Order:=0),
         System.Xml.Serialization.XmlElement(IsNullable:=True)>
        Public FundCode As System.String

        <MessageBodyMember(Namespace:="http://tempuri.org/", Order:=1),
         System.Xml.Serialization.XmlElement(IsNullable:=True)>
        Public GrpCode As System.String

        Public Sub New()
        End Sub

        ''' <summary>
        ''' Arguments are stored unchecked. Passing Nothing for GrpCode still sends a GrpCode
        ''' element, marked nil.
        ''' </summary>
        Public Sub New(ByVal FundCode As System.String, ByVal GrpCode As System.String)
            Me.FundCode = FundCode
            Me.GrpCode = GrpCode
        End Sub
    End Class

    ''' <summary>
    ''' Same layout as GetFundRptGrpRequest, under the AddFundRptGrp wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),
     System.CodeDom.Compiler.GeneratedCode("System.ServiceModel", "4.0.0.0"),
     System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Advanced),
     MessageContract(WrapperName:="AddFundRptGrp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>
    Public Class AddFundRptGrpRequest

        <MessageBodyMember(Namespace:="http://tempuri.org/", Order:=0),
         System.Xml.Serialization.XmlElement(IsNullable:=True)>
        Public FundCode As System.String

        <MessageBodyMember(Namespace:="http://tempuri.org/", Order:=1),
         System.Xml.Serialization.XmlElement(IsNullable:=True)>
        Public GrpCode As System.String

        Public Sub New()
        End Sub

        Public Sub New(ByVal FundCode As System.String, ByVal GrpCode As System.String)
            Me.FundCode = FundCode
            Me.GrpCode = GrpCode
        End Sub
    End Class

    ''' <summary>
    ''' Same layout again, under the DelFundRptGrp wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),
     System.CodeDom.Compiler.GeneratedCode("System.ServiceModel", "4.0.0.0"),
     System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Advanced),
     MessageContract(WrapperName:="DelFundRptGrp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>
    Public Class DelFundRptGrpRequest

        <MessageBodyMember(Namespace:="http://tempuri.org/", Order:=0),
         System.Xml.Serialization.XmlElement(IsNullable:=True)>
        Public FundCode As System.String

        <MessageBodyMember(Namespace:="http://tempuri.org/", Order:=1),
         System.Xml.Serialization.XmlElement(IsNullable:=True)>
        Public GrpCode As System.String

        Public Sub New()
        End Sub

        Public Sub New(ByVal FundCode As System.String, ByVal GrpCode As System.String)
            Me.FundCode = FundCode
            Me.GrpCode = GrpCode
        End Sub
    End Class

    ''' <summary>
    ''' The GetSecurityLookUp wrapper carries a stock code at Order 0 and v_strTop at Order 1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),
     System.CodeDom.Compiler.GeneratedCode("System.ServiceModel", "4.0.0.0"),
     System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Advanced),
     MessageContract(WrapperName:="GetSecurityLookUp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>
    Public Class GetSecurityLookUpRequest

        <MessageBodyMember(Namespace:="http://tempuri.org/", Order:=0),
         System.Xml.Serialization.XmlElement(IsNullable:=True)>
        Public v_strStockCode As System.String

        ''' <summary>
        ''' v_strTop is typed as String, so whatever text the caller supplies is sent as is. Any
        ''' number formatting is left to the caller. For example, "10" goes out as the element text
        ''' 10.
        ''' </summary>
        <MessageBodyMember(Namespace:="http://tempuri.org/", Order:=1),
         System.Xml.Serialization.XmlElement(IsNullable:=True)>
        Public v_strTop As System.String

        Public Sub New()
        End Sub

        Public Sub New(ByVal v_strStockCode As System.String, ByVal v_strTop As System.String)
            Me.v_strStockCode = v_strStockCode
            Me.v_strTop = v_strTop
        End Sub
    End Class

    ''' <summary>
    ''' This variant inserts a product type at Order 1, so the top value moves to Order 2. The field
    ''' names here use the v_s prefix rather than v_str. They therefore serialize as different
    ''' element names from GetSecurityLookUpRequest, even where the values mean the same thing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),
     System.CodeDom.Compiler.GeneratedCode("System.ServiceModel", "4.0.0.0"),
     System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Advanced),
     MessageContract(WrapperName:="GetSecurityLookUpByProductType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>
    Public Class GetSecurityLookUpByProductTypeRequest

        <MessageBodyMember(Namespace:="http://tempuri.org/", Order:=0),
         System.Xml.Serialization.XmlElement(IsNullable:=True)>
        Public v_sStockCode As System.String

        <MessageBodyMember(Namespace:="http://tempuri.org/", Order:=1),
         System.Xml.Serialization.XmlElement(IsNullable:=True)>
        Public v_sProductType As System.String

        <MessageBodyMember(Namespace:="http://tempuri.org/", Order:=2),
         System.Xml.Serialization.XmlElement(IsNullable:=True)>
        Public v_sSelectTop As System.String

        Public Sub New()
        End Sub

        ''' <summary>
        ''' Arguments are assigned positionally to the field of the same name. Swapping two string
        ''' arguments compiles silently and sends the values under the wrong elements.
        ''' </summary>
        Public Sub New(ByVal v_sStockCode As System.String, ByVal v_sProductType As System.String, ByVal v_sSelectTop As System.String)
            Me.v_sStockCode = v_sStockCode
            Me.v_sProductType = v_sProductType
            Me.v_sSelectTop = v_sSelectTop
        End Sub
    End Class

    ''' <summary>
    ''' The GetValuationMethod wrapper carries a product type at Order 0 and a security type at
    ''' Order 1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),
     System.CodeDom.Compiler.GeneratedCode("System.ServiceModel", "4.0.0.0"),
     System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Advanced),
     MessageContract(WrapperName:="GetValuationMethod", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>
    Public Class GetValuationMethodRequest

        <MessageBodyMember(Namespace:="http://tempuri.org/", Order:=0),
         System.Xml.Serialization.XmlElement(IsNullable:=True)>
        Public v_sProductType As System.String

        <MessageBodyMember(Namespace:="http://tempuri.org/", Order:=1),
         System.Xml.Serialization.XmlElement(IsNullable:=True)>
        Public v_sSecurityType As System.String

        Public Sub New()
        End Sub

        ''' <summary>
        ''' Both arguments are stored without checks. With the empty constructor instead, both
        ''' elements are sent as nil.
        ''' </summary>
        Public Sub New(ByVal v_sProductType As System.String, ByVal v_sSecurityType As System.String)
            Me.v_sProductType = v_sProductType
            Me.v_sSecurityType = v_sSecurityType
        End Sub
    End Class
End Namespace
