''' <summary>
''' Compares each embedded image with a same-named PNG by size and top-left pixel.
''' </summary>
Public Class ResourcesTest

    <Fact>
    Public Sub EachPictureComesFromItsFile()
        Dim pictures As New Dictionary(Of String, Bitmap) From {
            {"ap1", My.Resources.ap1}, {"ap11", My.Resources.ap11}, {"ap2", My.Resources.ap2},
            {"bom", My.Resources.bom}, {"kago1", My.Resources.kago1}, {"ki", My.Resources.ki}}
        For Each picture In pictures
            ' The relative path resolves against the current directory, where the PNG files must
            ' be.
            Using file As New Bitmap(picture.Key & ".png")
                Assert.Equal(file.Size, picture.Value.Size)
                Assert.Equal(file.GetPixel(0, 0), picture.Value.GetPixel(0, 0))
            End Using
        Next
    End Sub
End Class
