''' <summary>
''' Loads the emblem for the typed gamertag into the generator's main image, resets its size to 90,
''' then closes.
''' </summary>
Public Class Search

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        EmblemGenerator.MainImage.ImageLocation = "http://emblems.example/emblem.asp?gt=" & Gamertag.Text
        EmblemGenerator.ImageSize.Value = 90
        ' The label text must stay in step with the size value set just above.
        EmblemGenerator.LabelSize.Text = "90 x 90"
        Me.Close()
    End Sub
End Class
