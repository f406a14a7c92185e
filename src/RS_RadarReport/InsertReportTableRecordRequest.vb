' Carries the arguments of one InsertReportTableRecord call as a wrapped message contract. The six
' public fields become child elements of a single InsertReportTableRecord wrapper element, written
' in their Order values 0 through 5. A caller either sets the fields after the parameterless
' constructor or passes all six values to the second constructor.
Option Strict On
Option Explicit On


Namespace RS_RadarReport
    
    ''' <summary>
    ''' The debugger steps over this class's code, and editors hide it from default completion
    ''' lists.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InsertReportTableRecord", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class InsertReportTableRecordRequest
        
        ''' <summary>
        ''' With IsNullable, a string left as Nothing is still written as an element marked nil
        ''' rather than omitted.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sRepID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sTableName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sQuery As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sType As String
        
        ''' <summary>
        ''' Date is a value type, so it has no IsNullable setting; an unset KeyinDate goes out as
        ''' the default Date value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public KeyinDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public KeyInBy As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow the same sequence as the fields' Order values, and each is copied to
        ''' the field of the same name.
        ''' </summary>
        Public Sub New(ByVal sRepID As String, ByVal sTableName As String, ByVal sQuery As String, ByVal sType As String, ByVal KeyinDate As Date, ByVal KeyInBy As String)
            MyBase.New
            Me.sRepID = sRepID
            Me.sTableName = sTableName
            Me.sQuery = sQuery
            Me.sType = sType
            Me.KeyinDate = KeyinDate
            Me.KeyInBy = KeyInBy
        End Sub
    End Class
    
End Namespace
