''' <summary>
''' Clicking slot N makes password2.ButtonN the only visible confirm button and shows password2,
''' which then sends its preview to slot N.
''' </summary>
Public Class password1

    Private Sub PictureBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click, PictureBox2.Click, PictureBox3.Click, PictureBox4.Click, PictureBox5.Click, PictureBox6.Click, PictureBox7.Click, PictureBox8.Click
        Dim slot As String = CType(sender, System.Windows.Forms.PictureBox).Name.Substring("PictureBox".Length)
        For i As Integer = 1 To 8
            password2.Controls("Button" & i).Visible = (i.ToString() = slot)
        Next
        password2.Show()
    End Sub
End Class
