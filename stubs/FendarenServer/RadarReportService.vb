' Stand-in for the Fendaren server's RadarReportService.svc (the real one can't be had), over the
' GZip + binary + HTTP binding: only PortfolioTrnDetails, with the Action, message contracts and
' typed table of the add-in's client (SylaNia.RS_RadarReport), answered by the database function.
Imports System.ServiceModel
Imports SylaNia.RS_RadarReport

<ServiceContract(Name:="IRadarReportService", [Namespace]:="http://tempuri.org/")>
Public Interface IRadarReportService

    <OperationContract(Action:="http://tempuri.org/IRadarReportService/PortfolioTrnDetails", ReplyAction:="http://tempuri.org/IRadarReportService/PortfolioTrnDetailsResponse"), XmlSerializerFormat>
    Function PortfolioTrnDetails(request As PortfolioTrnDetailsRequest) As PortfolioTrnDetailsResponse

End Interface

<ServiceBehavior(IncludeExceptionDetailInFaults:=True)>
Public Class RadarReportService
    Implements IRadarReportService

    ' The table takes whatever columns sp_RPTMSTTRNDetails answers
    Public Function PortfolioTrnDetails(request As PortfolioTrnDetailsRequest) As PortfolioTrnDetailsResponse Implements IRadarReportService.PortfolioTrnDetails
        Return New PortfolioTrnDetailsResponse(Database.Fill(New SylaNia.DsProBndBo.sp_RPTMSTTRNDetailsDataTable(),
            "SELECT * FROM sp_RPTMSTTRNDetails(CAST(@p0 AS date), @p1, @p2)", request.v_dtValDate, request.v_sFundGrp, request.v_sProductType))
    End Function

End Class
