' Carries the two data tables sent in one AddProStockSecurityWizard service call, wrapped as a
' single SOAP body element with the Pro security table first and the AAA security table second.
Option Strict On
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
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddProStockSecurityWizard", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddProStockSecurityWizardRequest
        
        ''' <summary>
        ''' Order 0 puts this table first inside the wrapper, and IsNullable makes a Nothing table
        ''' go out as a nil element instead of being left out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTPro As dsProProFo.aaProSecurityPdfDataTable
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTSec As dsSDFTran.aaAAASecuritySdfDataTable
        
        ''' <summary>
        ''' Leaves both tables Nothing so the serializer can create the object first and fill the
        ''' fields afterward.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Only stores the given references without checking them, so Nothing is accepted for
        ''' either table.
        ''' </summary>
        Public Sub New(ByVal DTPro As dsProProFo.aaProSecurityPdfDataTable, ByVal DTSec As dsSDFTran.aaAAASecuritySdfDataTable)
            MyBase.New
            Me.DTPro = DTPro
            Me.DTSec = DTSec
        End Sub
    End Class
End Namespace
