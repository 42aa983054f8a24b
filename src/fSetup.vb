''' <summary>
''' Each button handler here only opens a vendor web page.
''' </summary>
Public Class fSetup

    Private Sub btnLibrary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLibrary.Click
        ' Process.Start with a web address lets the shell open it in the default browser.
        System.Diagnostics.Process.Start("http://www.vendor.example/vss2008/vss2008Serial.aspx")
    End Sub

    Private Sub btnInstall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInstall.Click
        System.Diagnostics.Process.Start("http://www.vendor.example/vss2008/vss2008Serial.aspx")
    End Sub

    Private Sub btnTrain_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTrain.Click
        System.Diagnostics.Process.Start("http://www.vendor.example/vss2008/vss2008Help.aspx")
    End Sub

End Class
