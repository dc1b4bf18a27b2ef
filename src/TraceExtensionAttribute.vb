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

    ''' <summary>
    ''' Returns Nothing, so the attribute names no extension type to the SOAP pipeline.
    ''' </summary>
    Public Overrides ReadOnly Property ExtensionType() As Type
        Get
            Return Nothing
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
