' Stands in for the GZip message encoding binding element that FendarenServices puts in its binding
' (Microsoft.ServiceModel.Samples, assembly GZipEncoder), which no registry serves. Written on WCF's
' MessageEncodingBindingElement extension point: it wraps an inner encoding (binary, in the callers)
' and hands WCF an encoder that gzips what the inner encoder writes and unzips what it reads.
Imports System.ServiceModel.Channels

Public NotInheritable Class GZipMessageEncodingBindingElement
    Inherits MessageEncodingBindingElement

    Private ReadOnly _inner As MessageEncodingBindingElement

    Public Sub New(innerBindingElement As MessageEncodingBindingElement)
        _inner = innerBindingElement
    End Sub

    Public Overrides Property MessageVersion As MessageVersion
        Get
            Return _inner.MessageVersion
        End Get
        Set(value As MessageVersion)
            _inner.MessageVersion = value
        End Set
    End Property

    Public Overrides Function CreateMessageEncoderFactory() As MessageEncoderFactory
        Return New GZipMessageEncoderFactory(_inner.CreateMessageEncoderFactory())
    End Function

    Public Overrides Function Clone() As BindingElement
        Return New GZipMessageEncodingBindingElement(CType(_inner.Clone(), MessageEncodingBindingElement))
    End Function

    Public Overrides Function GetProperty(Of T As Class)(context As BindingContext) As T
        ' The inner encoding answers for what it owns (its reader quotas, say) and asks below for the rest.
        Return _inner.GetProperty(Of T)(context)
    End Function

    ' The transport below finds the encoding among the binding parameters.
    Public Overrides Function BuildChannelFactory(Of TChannel)(context As BindingContext) As IChannelFactory(Of TChannel)
        context.BindingParameters.Add(Me)
        Return context.BuildInnerChannelFactory(Of TChannel)()
    End Function

    Public Overrides Function BuildChannelListener(Of TChannel As {Class, IChannel})(context As BindingContext) As IChannelListener(Of TChannel)
        context.BindingParameters.Add(Me)
        Return context.BuildInnerChannelListener(Of TChannel)()
    End Function

End Class
