''' <summary>
''' Opens the form's web links in the browser.
''' </summary>
Public Class HyperLink
    ''' <summary>
    ''' Opens Url and marks the clicked LinkLabel visited when Allowed is True; otherwise tells the
    ''' user that the link needs a registered copy.
    ''' </summary>
    Public Sub Visit(ByVal sender As Object, ByVal Url As String, ByVal Allowed As Boolean)
        If Not Allowed Then
            MsgBox("This link opens in a registered copy of Eyore.", MsgBoxStyle.Information)
            Exit Sub
        End If
        If Environment.OSVersion.Platform = PlatformID.Unix Then
            ' Process.Start(Url) finds no program for a URL under Mono, so xdg-open gets it.
            Dim Browser As New System.Diagnostics.ProcessStartInfo("xdg-open", """" & Url & """")
            Browser.UseShellExecute = False
            System.Diagnostics.Process.Start(Browser)
        Else
            System.Diagnostics.Process.Start(Url)
        End If
        sender.LinkVisited = True
    End Sub
End Class
