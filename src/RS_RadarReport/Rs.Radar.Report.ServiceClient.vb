Option Strict On
Option Explicit On

'The client of the Rs_Radar_Report contract (Rs.Radar.Report.svc.vb) that the RS_RadarReport module
'holds as Rs_Radar_Report_Service_ServiceClient.Rs_Radar_Report_ServiceClient.

Namespace RS_RadarReport.Rs_Radar_Report_Service_ServiceClient
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class Rs_Radar_Report_ServiceClient
        Inherits System.ServiceModel.ClientBase(Of SylaNia.RS_RadarReport.Rs_Radar_Report)
        Implements SylaNia.RS_RadarReport.Rs_Radar_Report
        
        ''' <summary>
        ''' Reads both the binding and the address from the application configuration entry for this
        ''' client's contract. Construction throws if that configuration does not resolve to a
        ''' single endpoint.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The name picks one endpoint entry when the configuration holds several for the same
        ''' contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Works like the EndpointAddress overload below, but the address arrives as text. It is
        ''' turned into an EndpointAddress, so it must parse as a URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Uses no configuration at all, so the binding passed in has to match what the service
        ''' expects.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Hands all eight values to the channel unchanged and in the same order. v_iTaskID can be
        ''' Nothing because it is nullable. With no return value, a failure can reach the caller
        ''' only as an exception.
        ''' </summary>
        Public Sub UpdateCollateParamSetting(ByVal v_sTaskName As String, ByVal v_sParameter As String, ByVal v_sType As String, ByVal v_sSubSearch As String, ByVal v_sDefValue As String, ByVal v_sCaption As String, ByVal v_sMailGroup As String, ByVal v_iTaskID As System.Nullable(Of Integer)) Implements SylaNia.RS_RadarReport.Rs_Radar_Report.UpdateCollateParamSetting
            MyBase.Channel.UpdateCollateParamSetting(v_sTaskName, v_sParameter, v_sType, v_sSubSearch, v_sDefValue, v_sCaption, v_sMailGroup, v_iTaskID)
        End Sub
        
        ''' <summary>
        ''' Passes the fifteen arguments straight through, in an order that differs from
        ''' UpdateCollateParamSetting: here v_iTaskID comes first. v_iDelete is a plain Integer, so
        ''' unlike v_iTaskID and v_iSequence it cannot be sent as Nothing.
        ''' </summary>
        Public Sub CollateParamUpdateInsert(ByVal v_iTaskID As System.Nullable(Of Integer), ByVal v_sTaskName As String, ByVal v_sStandardParameter As String, ByVal v_sType As String, ByVal v_sSubSearch As String, ByVal v_sDefValue As String, ByVal v_sCaption As String, ByVal v_sMailGroup As String, ByVal v_sUserID As String, ByVal v_sReportID As String, ByVal v_sParameter As String, ByVal v_iSequence As System.Nullable(Of Integer), ByVal v_sFunction As String, ByVal v_iDelete As Integer, ByVal v_sOriginalTaskName As String) Implements SylaNia.RS_RadarReport.Rs_Radar_Report.CollateParamUpdateInsert
            MyBase.Channel.CollateParamUpdateInsert(v_iTaskID, v_sTaskName, v_sStandardParameter, v_sType, v_sSubSearch, v_sDefValue, v_sCaption, v_sMailGroup, v_sUserID, v_sReportID, v_sParameter, v_iSequence, v_sFunction, v_iDelete, v_sOriginalTaskName)
        End Sub
    End Class
End Namespace
