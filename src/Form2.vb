''' <summary>
''' Closes itself when Button1 is clicked, and opens a fixed web address when PictureBox3 is
''' clicked.
''' </summary>
Public Class Form2

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Close()
    End Sub

    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        Process.Start("http://www.facebook.com/sample.author")
    End Sub
End Class
