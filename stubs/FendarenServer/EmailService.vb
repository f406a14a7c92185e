' Stand-in for the e-mail service (CTM_WCF/EmailService.svc) that the add-in sends its mail through
' (the real one can't be had), over BasicHttpBinding: only SendMail, with the Action and message
' contracts of the add-in's client (SylaNia.CTM_WCFService). It sends nothing: it keeps each mail
' in the SentMail table, where a run can read it.
Imports System.ServiceModel
Imports SylaNia.CTM_WCFService

<ServiceContract(Name:="IEmailService", [Namespace]:="http://tempuri.org/")>
Public Interface IEmailService

    <OperationContract(Action:="http://tempuri.org/IEmailService/SendMail", ReplyAction:="http://tempuri.org/IEmailService/SendMailResponse"), XmlSerializerFormat>
    Function SendMail(request As SendMailRequest) As SendMailResponse

End Interface

<ServiceBehavior(IncludeExceptionDetailInFaults:=True)>
Public Class EmailService
    Implements IEmailService

    Public Function SendMail(request As SendMailRequest) As SendMailResponse Implements IEmailService.SendMail
        Database.Execute("INSERT INTO SentMail (MailTo, Subject, Body) VALUES (@p0, @p1, @p2)", request.v_sEmailAddress, request.v_sHeader, request.v_sBody)
        Return New SendMailResponse()
    End Function

End Class
