Imports System.IO
Imports System.Windows.Forms
Imports Xunit

Public Class fSetupTests

    <Fact>
    Public Sub WindowComesUpWithBannerAndIconFromItsResources()
        Using form As New fSetup()
            form.Show()
            ' The banner is looked up by control name, so renaming the picture box in the form
            ' breaks this lookup.
            Dim banner = CType(form.Controls("PictureBox1"), PictureBox).Image
            Assert.NotNull(banner)
            Assert.Equal(New Drawing.Size(438, 91), banner.Size)
            Assert.NotNull(form.Icon)
            Assert.Equal("Visual Slide Studio 2008", form.Text)
        End Using
    End Sub

    <Theory>
    <InlineData("btnRegister", "http://www.vendor.example/vss2008/vss2008Serial.aspx")>
    <InlineData("btnInstall", "http://www.vendor.example/vss2008/vss2008Download.aspx")>
    <InlineData("btnTrain", "http://www.vendor.example/vss2008/vss2008Help.aspx")>
    Public Sub ButtonOpensItsPageInTheBrowser(button As String, address As String)
        Dim stubs = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "stubs"))
        Dim log = Path.GetTempFileName()
        ' Putting the stubs folder first on PATH lets any program the form launches by name
        ' resolve there before a real one.
        Environment.SetEnvironmentVariable("PATH", stubs & Path.PathSeparator & Environment.GetEnvironmentVariable("PATH"))
        Environment.SetEnvironmentVariable("BROWSER_LOG", log)
        Using form As New fSetup()
            form.Show()
            CType(form.Controls(button), Button).PerformClick()
        End Using
        ' The launch finishes asynchronously, so the log is polled every 50 ms for up to ten
        ' seconds until something is written.
        Dim deadline = DateTime.Now.AddSeconds(10)
        While File.ReadAllText(log) = "" AndAlso DateTime.Now < deadline
            Threading.Thread.Sleep(50)
        End While
        ' An exact match requires one address followed by a single line feed, so a second launch
        ' or a different line ending fails the test.
        Assert.Equal(address & vbLf, File.ReadAllText(log))
        File.Delete(log)
    End Sub

End Class
