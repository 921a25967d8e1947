' When the form loads, it logs on through a COM API object, turns the account into a numeric ID,
' logs off and shows the ID in TextBox1; any failure shows a German error box instead.
Imports DvApi32
Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim objAcc As DvApi32.Account = Nothing
        Try
            Dim vid As Double
            Dim objDV As DvApi32.DavidAPI
            objDV = CreateObject("DVOBJAPILib.DvISEAPI")
            objDV.LoginOptions = DvLoginOptions.dvDisableWaitForStartedSites
            objAcc = objDV.Logon
            Dim res As Double
            Dim siteIdParts As String()
            If objDV.MajorVersion >= 7 Then
                siteIdParts = objAcc.SiteInformation.SiteID.Split("-"c)
                ' Both parts are strings, so + joins them before the Double conversion: site ID
                ' 12-34 gives 1234, then 2468, then 33240756 after the subtraction and sign flip.
                ' Fewer than two parts throws into the Catch.
                res = siteIdParts(0) + siteIdParts(1)
                res *= 2
                res -= 33243224
                If res < 0 Then
                    res *= -1
                End If
                If res > 9999999999 Then
                    res -= 10000000000
                End If
                vid = res
            Else

                ' Widened to Long so the shifts and sign flip below cannot overflow Integer.
                Dim hash As Long = objAcc.Description.GetHashCode

                hash += 4543
                hash -= 222000403
                If hash < 0 Then
                    hash *= -1
                End If
                ' Keeps the ID at ten digits, since hash tops out at 2369479508.
                If hash < 1000000000 Then
                    hash += 1000000000
                End If

                vid = hash
            End If

            objAcc.Logoff()
            TextBox1.Text = vid

        Catch ex As Exception
            ' objAcc stays Nothing when Logon itself failed.
            If Not objAcc Is Nothing Then objAcc.Logoff()
            MsgBox("Diese Funktion wird von Ihren Computer nicht unterstützt wenn kein Infocenter installiert ist.", MsgBoxStyle.Critical + MsgBoxStyle.OKOnly, "Fehlermeldung")
        End Try

    End Sub
End Class
