Imports System.ServiceModel.Channels
Imports System.ServiceModel.Configuration
Imports System.ServiceModel.Description
Imports System.ServiceModel.Dispatcher

''' <summary>
''' Endpoint behaviour (and its behaviour extension element) that FendarenServices adds to every
''' service endpoint: each outgoing message carries a header naming the machine it comes from.
''' </summary>
Public Class HeaderBehaviorExtension
    Inherits BehaviorExtensionElement
    Implements IEndpointBehavior

    Public Overrides ReadOnly Property BehaviorType As Type
        Get
            Return GetType(HeaderBehaviorExtension)
        End Get
    End Property

    Protected Overrides Function CreateBehavior() As Object
        Return New HeaderBehaviorExtension()
    End Function

    Public Sub AddBindingParameters(endpoint As ServiceEndpoint, bindingParameters As BindingParameterCollection) Implements IEndpointBehavior.AddBindingParameters
    End Sub

    Public Sub ApplyClientBehavior(endpoint As ServiceEndpoint, clientRuntime As ClientRuntime) Implements IEndpointBehavior.ApplyClientBehavior
        clientRuntime.MessageInspectors.Add(New HeaderMessageInspector())
    End Sub

    Public Sub ApplyDispatchBehavior(endpoint As ServiceEndpoint, endpointDispatcher As EndpointDispatcher) Implements IEndpointBehavior.ApplyDispatchBehavior
    End Sub

    Public Sub Validate(endpoint As ServiceEndpoint) Implements IEndpointBehavior.Validate
    End Sub

End Class

''' <summary>
''' Adds the MachineName header (the machine name that Authentication also sends) to each request.
''' </summary>
Public Class HeaderMessageInspector
    Implements IClientMessageInspector

    Public Const HeaderName As String = "MachineName"
    Public Const HeaderNamespace As String = "http://tempuri.org/"

    Public Function BeforeSendRequest(ByRef request As Message, channel As System.ServiceModel.IClientChannel) As Object Implements IClientMessageInspector.BeforeSendRequest
        request.Headers.Add(MessageHeader.CreateHeader(HeaderName, HeaderNamespace, Environment.MachineName))
        Return Nothing
    End Function

    Public Sub AfterReceiveReply(ByRef reply As Message, correlationState As Object) Implements IClientMessageInspector.AfterReceiveReply
    End Sub

End Class
