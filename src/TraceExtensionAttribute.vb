' Method attribute that makes the SOAP runtime apply TraceExtension, carrying a priority and a
' file name that defaults to "c:\log.txt".
Imports System.Web.Services.Protocols

<AttributeUsage(AttributeTargets.Method)>
Public Class TraceExtensionAttribute
    Inherits SoapExtensionAttribute

    Private m_filename As String = "c:\log.txt"
    Private m_priority As Integer

    Public Overrides ReadOnly Property ExtensionType() As Type
        Get
            ' The SOAP runtime creates this type as the extension for each method marked with the
            ' attribute.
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
