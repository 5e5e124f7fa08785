''' <summary>
''' For each command-line argument, asks a new Images instance for that name's picture and prints
''' its width-by-height size, or "no picture" when Nothing comes back.
''' </summary>
Module Program
    Sub Main(args As String())
        For Each name As String In args
            Dim img As System.Drawing.Bitmap = New Images().GetImage(name)
            If img Is Nothing Then
                Console.WriteLine("""" & name & """: no picture")
            Else
                Console.WriteLine("""" & name & """: " & img.Width & "x" & img.Height)
            End If
        Next
    End Sub
End Module
