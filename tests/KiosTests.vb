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

End Class
