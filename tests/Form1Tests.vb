Imports System.Windows.Forms
Imports Xunit

' One class: the stand-in server's settings are process-wide environment variables.
Public Class Form1Tests

    Private boxTitle As String

    ' Shows Form1 against the DvApi32 stand-in and returns the ID in its text box; an error box is read and closed.
    Private Function ShowForm1(ByVal majorVersion As String, ByVal siteId As String, ByVal description As String) As String
        Environment.SetEnvironmentVariable("DVAPI_MAJORVERSION", majorVersion)
        Environment.SetEnvironmentVariable("DVAPI_SITEID", siteId)
        Environment.SetEnvironmentVariable("DVAPI_DESCRIPTION", description)
        boxTitle = Nothing
        Using closer As New Timer With {.Interval = 100}
            AddHandler closer.Tick,
                Sub()
                    For Each box As Form In Application.OpenForms
                        If TypeOf box IsNot VID_Reader.Form1 Then
                            boxTitle = box.Text
                            closer.Stop()
                            box.Close()
                            Exit For
                        End If
                    Next
                End Sub
            closer.Start()
            Using form As New VID_Reader.Form1
                form.Show()
                Return form.Controls.Find("TextBox1", True)(0).Text
            End Using
        End Using
    End Function

    <Theory>
    <InlineData("12-34", "33240756")>
    <InlineData("99999-99999", "9966756774")>
    Public Sub Version7IdComesFromSiteId(ByVal siteId As String, ByVal expected As String)
        Assert.Equal(expected, ShowForm1("7", siteId, Nothing))
        Assert.Null(boxTitle)
    End Sub

    ' Under Mono the hash code of "Technik" lies near the lower end of the Integer range.
    <Theory>
    <InlineData("Zentrale Hamburg")>
    <InlineData("Technik")>
    Public Sub OlderVersionIdIsTenDigitsFromDescription(ByVal description As String)
        Dim id As String = ShowForm1("6", Nothing, description)
        Assert.Matches("^[0-9]{10}$", id)
        Assert.Equal(id, ShowForm1("6", Nothing, description))
    End Sub

    <Theory>
    <InlineData(Nothing, "12-34")>
    <InlineData("7", "1234")>
    Public Sub FailureShowsErrorBoxAndNoId(ByVal majorVersion As String, ByVal siteId As String)
        Assert.Equal("", ShowForm1(majorVersion, siteId, Nothing))
        Assert.Equal("Fehlermeldung", boxTitle)
    End Sub

End Class
