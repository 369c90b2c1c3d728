Public Class KiosTests

    ' Starts the program through its own entry point, hands the kios form to act once it is shown, then closes it so Run returns.
    Private Shared Sub RunKiosk(act As Action(Of kios))
        Dim onIdle As EventHandler = Sub(sender, e)
                                         Dim form = Application.OpenForms.OfType(Of kios)().FirstOrDefault()
                                         If form Is Nothing Then Return
                                         RemoveHandler Application.Idle, onIdle
                                         act(form)
                                         form.Close()
                                     End Sub
        AddHandler Application.Idle, onIdle
        Try
            GetType(kios).Assembly.EntryPoint.Invoke(Nothing, New Object() {New String() {}})
        Finally
            RemoveHandler Application.Idle, onIdle
        End Try
    End Sub

    <Fact>
    Public Sub StartOpensKiosWithLogo()
        Dim opened As kios = Nothing
        Dim logo As Drawing.Image = Nothing
        RunKiosk(Sub(form)
                     opened = form
                     logo = CType(form.Controls.Find("PictureBox1", False).Single(), PictureBox).Image
                 End Sub)
        Assert.NotNull(opened)
        Assert.NotNull(logo)
    End Sub

    ' Button1 must lie on top where a click lands. Mono looks a URL up as a program on PATH (mono/mono#19836), so a stand-in browser waits at the path that the presentation URL names.
    <Fact>
    Public Sub Button1OpensThePresentation()
        Dim url = "https://docs.google.com/presentation/d/e/PRESENTATION_ID/pub?start=true&loop=true&delayms=5000"
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        Dim ran = IO.Path.Combine(folder, "ran")
        Dim browser = folder & "/" & url.Replace("//", "/")
        Dim path = Environment.GetEnvironmentVariable("PATH")
        RunShell(String.Format("mkdir -p '{0}' && printf '#!/bin/sh\ntouch {1}\n' > '{2}' && chmod +x '{2}'", IO.Path.GetDirectoryName(browser), ran, browser))
        Environment.SetEnvironmentVariable("PATH", folder & ":" & path)
        Dim atButton1 As Control = Nothing
        Try
            RunKiosk(Sub(form)
                         Dim button1 = CType(form.Controls.Find("Button1", False).Single(), Button)
                         atButton1 = form.GetChildAtPoint(button1.Location)
                         button1.PerformClick()
                     End Sub)
            Assert.Equal("Button1", atButton1.Name)
            Assert.True(Threading.SpinWait.SpinUntil(Function() IO.File.Exists(ran), 10000))
        Finally
            Environment.SetEnvironmentVariable("PATH", path)
            RunShell("rm -rf '" & folder & "'")
        End Try
    End Sub

    ' Mono's System.IO drops the ':' of a folder named https:, so the shell makes and removes it.
    Private Shared Sub RunShell(script As String)
        Process.Start("/bin/sh", "-c """ & script & """").WaitForExit()
    End Sub

End Class
