' Stand-in for DvApi32, the COM interop of the messaging server's API, which can't be had here.
' It answers from settings given as environment variables: DVAPI_MAJORVERSION (no server when unset),
' DVAPI_SITEID and DVAPI_DESCRIPTION. Only the members that the program calls.
Imports System.Runtime.InteropServices

Namespace DvApi32

    Public Enum DvLoginOptions
        dvDisableWaitForStartedSites
    End Enum

    <ProgId("DVOBJAPILib.DvISEAPI")>
    Public Class DavidAPI

        Public Property LoginOptions As DvLoginOptions

        Public ReadOnly Property MajorVersion As Integer
            Get
                Return CInt(Environment.GetEnvironmentVariable("DVAPI_MAJORVERSION"))
            End Get
        End Property

        Public Function Logon() As Account
            If Environment.GetEnvironmentVariable("DVAPI_MAJORVERSION") Is Nothing Then
                Throw New COMException("No server is installed on this computer.")
            End If
            Return New Account
        End Function

    End Class

    Public Class SiteInformation

        Public Property SiteID As String

    End Class

    Public Class Account

        Private ReadOnly site As New SiteInformation With {.SiteID = Environment.GetEnvironmentVariable("DVAPI_SITEID")}
        Private ReadOnly accountDescription As String = Environment.GetEnvironmentVariable("DVAPI_DESCRIPTION")
        Private loggedOn As Boolean = True

        Public ReadOnly Property SiteInformation As SiteInformation
            Get
                CheckLoggedOn()
                Return site
            End Get
        End Property

        Public ReadOnly Property Description As String
            Get
                CheckLoggedOn()
                Return accountDescription
            End Get
        End Property

        Public Sub Logoff()
            loggedOn = False
        End Sub

        Private Sub CheckLoggedOn()
            If Not loggedOn Then Throw New InvalidOperationException("The account is logged off.")
        End Sub

    End Class

End Namespace
