''' <summary>
''' Each button handler here only opens a vendor web page.
''' </summary>
Public Class fSetup

    Private Sub btnRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRegister.Click
        ' OpenPage hands the web address to Process.Start (to xdg-open on Unix), so the shell opens it in the default browser.
        OpenPage("http://www.vendor.example/vss2008/vss2008Serial.aspx")
    End Sub

    Private Sub btnInstall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInstall.Click
        OpenPage("http://www.vendor.example/vss2008/vss2008Download.aspx")
    End Sub

    Private Sub btnTrain_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTrain.Click
        OpenPage("http://www.vendor.example/vss2008/vss2008Help.aspx")
    End Sub

    Private Sub OpenPage(ByVal address As String)
        If Environment.OSVersion.Platform = PlatformID.Unix Then
            System.Diagnostics.Process.Start("xdg-open", address)
        Else
            System.Diagnostics.Process.Start(address)
        End If
    End Sub

End Class
