''' <summary>
''' Fetches a project resource as a bitmap by name, with any ".jpg" text removed before lookup.
''' </summary>
Public Class Images
    Public Function GetImage(ImageName As String) As System.Drawing.Bitmap
        Try
            ' Matching ignores case and removes every occurrence, so "Logo.JPG" looks up the
            ' resource "Logo".
            Return My.Resources.ResourceManager.GetObject(Replace(ImageName, ".jpg", "", 1, , CompareMethod.Text))
        Catch ex As Exception
            ' A failed lookup or conversion returns Nothing instead of raising an exception.
            Return Nothing
        End Try

    End Function
End Class
