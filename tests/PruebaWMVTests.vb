''' <summary>
''' These tests check that each test button opens the player form with a title naming the element
''' under test, and that it loads the URL of its own field into the media player control. Files are
''' served locally so the URLs exist. In the second test the link box points to a different path, so
''' the player must take the media:content URL.
''' </summary>
Public Class PruebaWMVTests

    <Fact>
    Public Sub LinkProbarAbreElReproductorConElLink()
        Using servidor As New Servidor(New Dictionary(Of String, Byte()) From {{"video", {1, 2, 3}}}), f = Abre()
            f.tblink.Text = servidor.Raiz & "video"

            Pulsa(f.btTestLink)

            Assert.True(Reproductor.Visible)
            Assert.Equal("Prueba de <link>", Reproductor.Text)
            Assert.Equal(f.tblink.Text, Reproductor.AxWindowsMediaPlayer1.URL)
        End Using
    End Sub

    <Fact>
    Public Sub MediaContentProbarAbreElReproductorConSuUrl()
        Using servidor As New Servidor(New Dictionary(Of String, Byte()) From {{"clip.mp4", {1, 2, 3}}}), f = Abre()
            f.tblink.Text = servidor.Raiz & "otro"
            f.tbmediacontenturl.Text = servidor.Raiz & "clip.mp4"

            Pulsa(f.btmediacontentProbar)

            Assert.True(Reproductor.Visible)
            Assert.Equal("Prueba de <media:content>", Reproductor.Text)
            Assert.Equal(f.tbmediacontenturl.Text, Reproductor.AxWindowsMediaPlayer1.URL)
        End Using
    End Sub

End Class
