''' <summary>
''' Constructs the login form and checks that its image list holds two images, that its background
''' image and nicon's icon load, and that three controls sit directly on the form.
''' </summary>
Public Class LoginTests
    <Fact>
    Public Sub LoginWindowBuildsFromItsEmbeddedResources()
        Using window As New pritario.login()
            Assert.Equal(2, window.ImageList1.Images.Count)
            Assert.NotNull(window.BackgroundImage)
            Assert.NotNull(window.nicon.Icon)
            Assert.Same(window, window.txtid.Parent)
            Assert.Same(window, window.txtpaylocation.Parent)
            Assert.Same(window, window.btnlogin.Parent)
        End Using
    End Sub
End Class
