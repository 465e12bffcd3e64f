''' <summary>
''' Checks that embedded images load: the tutorial form's preview picture and icon come out at their
''' expected pixel sizes, and each bitmap property of Resources returns an image.
''' </summary>
Public Class ResourceTests
    <Fact>
    Public Sub TutorialFormShowsThePreviewPictureAndItsIcon()
        Using form As New Hardware.TutorialForm()
            Assert.Equal(New Size(510, 439), form.PreviewBox.Image.Size)
            Assert.Equal(New Size(32, 32), form.Icon.Size)
        End Using
    End Sub

    <Fact>
    Public Sub ResourcesReturnsEachBitmap()
        Assert.NotNull(Infrastructure.Resources.BarBitmap)
        Assert.NotNull(Infrastructure.Resources.NewBarBitmap)
        Assert.NotNull(Infrastructure.Resources.WindowBitmap)
    End Sub
End Class
