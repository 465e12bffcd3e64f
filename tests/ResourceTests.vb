Public Class ResourceTests
    <Fact>
    Public Sub TutorialFormShowsThePreviewPictureAndItsIcon()
        Using form As New Hardware.TutorialForm()
            Assert.Equal(New Size(510, 439), form.PreviewBox.Image.Size)
            Assert.Equal(New Size(32, 32), form.Icon.Size)
        End Using
    End Sub

    <Fact>
    Public Sub ResourceStringsReturnsEachBitmap()
        Assert.NotNull(Infrastructure.ResourceStrings.GetBarBitmap)
        Assert.NotNull(Infrastructure.ResourceStrings.GetNewBarBitmap)
        Assert.NotNull(Infrastructure.ResourceStrings.GetWindowBitmap)
    End Sub
End Class
