' Stand-in for the Fendaren server's CommonService.svc (the real one can't be had), over the GZip +
' binary + HTTP binding: only RunQuery, with the Action and message contracts of the add-in's
' client (SylaNia.RS_Common). The SQL runs as sent.
Imports System.ServiceModel
Imports SylaNia.RS_Common

<ServiceContract(Name:="ICommonService", [Namespace]:="http://tempuri.org/")>
Public Interface ICommonService

    <OperationContract(Action:="http://tempuri.org/ICommonService/RunQuery", ReplyAction:="http://tempuri.org/ICommonService/RunQueryResponse"), XmlSerializerFormat>
    Function RunQuery(request As RunQueryRequest) As RunQueryResponse

End Interface

<ServiceBehavior(IncludeExceptionDetailInFaults:=True)>
Public Class CommonService
    Implements ICommonService

    Public Function RunQuery(request As RunQueryRequest) As RunQueryResponse Implements ICommonService.RunQuery
        Return New RunQueryResponse(Database.RunQuery(request.SQL))
    End Function

End Class
