' Stands in for the encoder factory and encoder behind GZipMessageEncodingBindingElement (assembly
' GZipEncoder), which no registry serves. Written on WCF's MessageEncoderFactory and MessageEncoder
' extension points: the inner encoder makes and reads the message, this one gzips and unzips its bytes.
Imports System.IO
Imports System.IO.Compression
Imports System.ServiceModel
Imports System.ServiceModel.Channels

Friend NotInheritable Class GZipMessageEncoderFactory
    Inherits MessageEncoderFactory

    Private ReadOnly _encoder As MessageEncoder

    Public Sub New(innerFactory As MessageEncoderFactory)
        _encoder = New GZipMessageEncoder(innerFactory.Encoder)
    End Sub

    Public Overrides ReadOnly Property Encoder As MessageEncoder
        Get
            Return _encoder
        End Get
    End Property

    Public Overrides ReadOnly Property MessageVersion As MessageVersion
        Get
            Return _encoder.MessageVersion
        End Get
    End Property

End Class

Friend NotInheritable Class GZipMessageEncoder
    Inherits MessageEncoder

    Private Const GZipContentType As String = "application/x-gzip"
    Private ReadOnly _inner As MessageEncoder

    Public Sub New(inner As MessageEncoder)
        _inner = inner
    End Sub

    Public Overrides ReadOnly Property ContentType As String
        Get
            Return GZipContentType
        End Get
    End Property

    Public Overrides ReadOnly Property MediaType As String
        Get
            Return GZipContentType
        End Get
    End Property

    Public Overrides ReadOnly Property MessageVersion As MessageVersion
        Get
            Return _inner.MessageVersion
        End Get
    End Property

    ' Buffered and streamed alike go through the inner encoder's stream methods (Mono's binary
    ' encoder has no buffered ones); the buffered forms take and give the transport's pooled buffers.
    Public Overrides Function ReadMessage(buffer As ArraySegment(Of Byte), bufferManager As BufferManager, contentType As String) As Message
        Dim plain As New MemoryStream()
        Using gz As New GZipStream(New MemoryStream(buffer.Array, buffer.Offset, buffer.Count, False), CompressionMode.Decompress)
            gz.CopyTo(plain)
        End Using
        bufferManager.ReturnBuffer(buffer.Array)
        plain.Position = 0
        Return _inner.ReadMessage(plain, Integer.MaxValue, _inner.ContentType)
    End Function

    Public Overrides Function ReadMessage(stream As Stream, maxSizeOfHeaders As Integer, contentType As String) As Message
        Return _inner.ReadMessage(New GZipStream(stream, CompressionMode.Decompress), maxSizeOfHeaders, _inner.ContentType)
    End Function

    ' The zipped bytes go into a pooled buffer that leaves messageOffset bytes free at its start.
    Public Overrides Function WriteMessage(message As Message, maxMessageSize As Integer, bufferManager As BufferManager, messageOffset As Integer) As ArraySegment(Of Byte)
        Dim zipped As New MemoryStream()
        WriteMessage(message, zipped)
        If zipped.Length > maxMessageSize Then
            Throw New QuotaExceededException(String.Format("The message is larger than maxMessageSize ({0}).", maxMessageSize))
        End If
        Dim pooled As Byte() = bufferManager.TakeBuffer(messageOffset + CInt(zipped.Length))
        System.Buffer.BlockCopy(zipped.GetBuffer(), 0, pooled, messageOffset, CInt(zipped.Length))
        Return New ArraySegment(Of Byte)(pooled, messageOffset, CInt(zipped.Length))
    End Function

    Public Overrides Sub WriteMessage(message As Message, stream As Stream)
        Using gz As New GZipStream(stream, CompressionMode.Compress, True)
            _inner.WriteMessage(message, gz)
        End Using
    End Sub

End Class
