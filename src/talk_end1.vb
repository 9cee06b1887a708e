''' <summary>
''' Clicking slot N makes talk_end2.ButtonN the only visible confirm button and shows talk_end2,
''' which then sends its preview to slot N.
''' </summary>
Public Class talk_end1

    Private Sub PictureBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click, PictureBox2.Click, PictureBox3.Click, PictureBox4.Click, PictureBox5.Click, PictureBox6.Click, PictureBox7.Click
        Dim slot As String = CType(sender, System.Windows.Forms.PictureBox).Name.Substring("PictureBox".Length)
        For i As Integer = 1 To 7
            talk_end2.Controls("Button" & i).Visible = (i.ToString() = slot)
        Next
        talk_end2.Show()
    End Sub
End Class
