Public Class Images
    Public Function GetImage(ImageName As String) As System.Drawing.Bitmap
        Try
            ' Strips every ".jpg" in any case: "slideshow_3.JPG" becomes "slideshow_3".
            Dim img As System.Drawing.Bitmap = My.Resources.ResourceManager.GetObject(Replace(ImageName, ".jpg", "", 1, , CompareMethod.Text))
            Return img
        Catch ex As Exception
            ' Lookup or cast failures return Nothing, like unknown names.
            Return Nothing
        End Try

    End Function
End Class
