''' <summary>
''' Checks Images.GetImage: "slideshow_3.JPG" must yield a 3x3 bitmap and "slideshow_30" one 30
''' wide, so the suffix is optional, while "slideshow_31.jpg" and a Nothing name must both yield
''' Nothing.
''' </summary>
Public Class ImagesTests
    <Fact>
    Public Sub GetImageGivesThePictureTheNameDesignatesWithOrWithoutJpg()
        Dim images As New Images()
        Dim third As System.Drawing.Bitmap = images.GetImage("slideshow_3.JPG")
        Assert.Equal(3, third.Width)
        Assert.Equal(3, third.Height)
        Assert.Equal(30, images.GetImage("slideshow_30").Width)
    End Sub

    <Fact>
    Public Sub GetImageGivesNothingForANameThatDesignatesNoPicture()
        Dim images As New Images()
        Assert.Null(images.GetImage("slideshow_31.jpg"))
        Assert.Null(images.GetImage(Nothing))
    End Sub
End Class
