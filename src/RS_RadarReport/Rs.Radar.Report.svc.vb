' Declares the radar report service contract with two operations, one taking eight values and one
' taking fifteen. Neither returns a value, yet each has a ReplyAction and is not marked one-way,
' so callers still wait for an empty reply message.
Imports System.ServiceModel

Namespace RS_RadarReport
''' <summary>
''' XmlSerializerFormat sends parameters through XmlSerializer, consistent with the
''' Xml.Serialization attributes on the request classes.
''' </summary>
<ServiceContract(), XmlSerializerFormat()> _
Public Interface Rs_Radar_Report

    <OperationContract(Action:="http://tempuri.org/IRs_Radar_Report/UpdateCollateParamSetting", ReplyAction:="http://tempuri.org/IRs_Radar_Report/UpdateCollateParamSettingResponse")> _
    Sub UpdateCollateParamSetting(v_sTaskName As String, v_sParameter As String, v_sType As String, v_sSubSearch As String, v_sDefValue As String, v_sCaption As String, v_sMailGroup As String, v_iTaskID As System.Nullable(Of Integer))

    ''' <summary>
    ''' Task ID and sequence are nullable here, while v_iDelete is a plain Integer that must always
    ''' be supplied.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IRs_Radar_Report/CollateParamUpdateInsert", ReplyAction:="http://tempuri.org/IRs_Radar_Report/CollateParamUpdateInsertResponse")> _
    Sub CollateParamUpdateInsert(v_iTaskID As System.Nullable(Of Integer), v_sTaskName As String, v_sStandardParameter As String, v_sType As String, v_sSubSearch As String, v_sDefValue As String, v_sCaption As String, v_sMailGroup As String, v_sUserID As String, v_sReportID As String, v_sParameter As String, v_iSequence As System.Nullable(Of Integer), v_sFunction As String, v_iDelete As Integer, v_sOriginalTaskName As String)
End Interface


End Namespace
