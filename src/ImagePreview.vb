''' <summary>
''' Opens at point (1, 1) and closes when its picture is clicked.
''' </summary>
Public Class ImagePreview

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Me.Close()
    End Sub

    Private Sub ImagePreview_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Location = New Point(1, 1)
    End Sub
End Class
