''' <summary>
''' Clicking Button1 opens a published Google Slides deck through the shell's default URL handler.
''' </summary>
Public Class kios

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' The query makes the deck start at once, loop, and advance every 5000 ms.
        Dim strUrl As String = "https://docs.google.com/presentation/d/e/PRESENTATION_ID/pub?start=true&loop=true&delayms=5000"
        System.Diagnostics.Process.Start(strUrl)

    End Sub
End Class
