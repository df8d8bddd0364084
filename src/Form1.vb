''' <summary>
''' Fills FlowLayoutPanel1 with one framed, auto-sized PictureBox per embedded image when the form
''' loads.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' The array order sets the panel order, which the test compares position by position.
        For Each picture As Image In {My.Resources.ki, My.Resources.kago1, My.Resources.ap1, My.Resources.ap2, My.Resources.ap11, My.Resources.bom}
            FlowLayoutPanel1.Controls.Add(New PictureBox With {.Image = picture, .SizeMode = PictureBoxSizeMode.AutoSize, .BorderStyle = BorderStyle.FixedSingle})
        Next
    End Sub
End Class
