' Defines the wrapped request message for a PortfolioTrnDetails service operation, carrying a
' valuation date, fund group and product type as ordered body elements inside one
' PortfolioTrnDetails wrapper element.
Option Strict On
Option Explicit On


Namespace RS_RadarReport
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PortfolioTrnDetails", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class PortfolioTrnDetailsRequest
        
        ''' <summary>
        ''' Order fixes the element sequence in the body (date, then fund group, then product type),
        ''' so changing these values reorders the serialized XML.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_dtValDate As Date
        
        ''' <summary>
        ''' Under XmlSerializer, IsNullable makes a Nothing fund group appear as an explicit nil
        ''' element instead of being omitted.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundGrp As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sProductType As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Me is required because each parameter shadows the same-named field it is copied into.
        ''' </summary>
        Public Sub New(ByVal v_dtValDate As Date, ByVal v_sFundGrp As String, ByVal v_sProductType As String)
            MyBase.New
            Me.v_dtValDate = v_dtValDate
            Me.v_sFundGrp = v_sFundGrp
            Me.v_sProductType = v_sProductType
        End Sub
    End Class
   
End Namespace
