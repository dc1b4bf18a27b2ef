Imports System.Web.Services.Protocols

''' <summary>
''' Allowed on methods only. m_priority starts at 0 and m_filename at Nothing until set.
''' </summary>
<AttributeUsage(AttributeTargets.Method)> _
Public Class TraceExtensionAttribute
    Inherits SoapExtensionAttribute

    Private m_filename As String
    Private m_priority As Integer

    Public Sub New()
    End Sub

    Public Overrides ReadOnly Property ExtensionType() As Type
        Get
            ' Tells the SOAP framework which SoapExtension to create for a method marked with this
            ' attribute; here that is TraceExtension.
            Return GetType(TraceExtension)
        End Get
    End Property

    Public Overrides Property Priority() As Integer
        Get
            Return m_priority
        End Get
        Set(ByVal value As Integer)
            m_priority = value
        End Set
    End Property

    Public Property Filename() As String
        Get
            Return m_filename
        End Get
        Set(ByVal value As String)
            m_filename = value
        End Set
    End Property
End Class

''' <summary>
''' Writes each SOAP request and reply through CLogger and counts them in CsoapStats.
''' </summary>
Public Class TraceExtension
    Inherits SoapExtension

    ''' <summary>
    ''' Shared between ChainStream and ProcessMessage. ChainStream must run first for each message
    ''' so both fields are set before either stage copies data.
    ''' </summary>
    Private oldStream, newStream As IO.Stream

    Public Overrides Function ChainStream(ByVal stream As IO.Stream) As IO.Stream
        ' The real stream is kept in oldStream, while the framework is handed an in-memory stream.
        ' Serializing then writes into memory and deserializing reads from memory, letting
        ' ProcessMessage capture the text on the way through.
        oldStream = stream
        newStream = New IO.MemoryStream
        Return newStream
    End Function

    Public Overloads Overrides Function GetInitializer(ByVal methodInfo As LogicalMethodInfo, ByVal attribute As SoapExtensionAttribute) As Object
        ' Returning Nothing means Initialize receives Nothing, so no per-method state is carried
        ' into the extension.
        Return Nothing
    End Function

    Public Overloads Overrides Function GetInitializer(ByVal WebServiceType As Type) As Object
        Return Nothing
    End Function

    Public Overrides Sub Initialize(ByVal initializer As Object)
    End Sub

    Public Overrides Sub ProcessMessage(ByVal message As SoapMessage)
        Select Case message.Stage
            Case SoapMessageStage.AfterSerialize
                ' After serialization the request sits only in newStream. Copying it to oldStream
                ' is what actually sends it; skipping this copy would send an empty body.
                Dim text As String = Copy(newStream, oldStream)
                CLogger.WriteSOAPout(text)
                ' Length counts characters of the decoded text, so a character taking two bytes in
                ' UTF-8 adds 1, not 2.
                CsoapStats.IncTxBytes(text.Length)
                CsoapStats.IncTxMsgs()
            Case SoapMessageStage.BeforeDeserialize
                ' Before deserialization the reply is in oldStream and must be copied into
                ' newStream, because newStream is what the deserializer reads.
                Dim text As String = Copy(oldStream, newStream)
                CLogger.WriteSOAPin(text)
                CsoapStats.IncRxBytes(text.Length)
                CsoapStats.IncRxMsgs()
        End Select
    End Sub

    ''' <summary>
    ''' Copies the whole message from one stream to the other and returns its text.
    ''' </summary>
    Private Shared Function Copy(ByVal source As IO.Stream, ByVal target As IO.Stream) As String
        ' The writer leaves the position at the end. Rewinding first ensures the whole message is
        ' copied instead of nothing.
        If source.CanSeek Then source.Position = 0
        Dim buffer As New IO.MemoryStream
        source.CopyTo(buffer)
        buffer.WriteTo(target)
        ' Rewinding lets the next reader of target, such as the deserializer, start at the first
        ' byte.
        If target.CanSeek Then target.Position = 0
        Return Text.Encoding.UTF8.GetString(buffer.ToArray())
    End Function
End Class
