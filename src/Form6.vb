''' <summary>
''' Clicking PictureBox11 shows Form7 through Visual Basic's default form instance.
''' </summary>
Public Class Form6

    Private Sub PictureBox11_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub PictureBox11_Click_1(sender As Object, e As EventArgs) Handles PictureBox11.Click
        ' Show is modeless, so Form6 stays usable while Form7 is open.
        Form7.Show()
    End Sub
End Class
