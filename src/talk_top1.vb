''' <summary>
''' Clicking slot N makes talk_top2.ButtonN the only visible confirm button and shows talk_top2,
''' which then sends its preview to slot N.
''' </summary>
Public Class talk_top1

    Private Sub PictureBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click, PictureBox2.Click, PictureBox3.Click, PictureBox4.Click, PictureBox5.Click, PictureBox6.Click, PictureBox7.Click, PictureBox8.Click
        Dim slot As String = CType(sender, System.Windows.Forms.PictureBox).Name.Substring("PictureBox".Length)
        For i As Integer = 1 To 8
            talk_top2.Controls("Button" & i).Visible = (i.ToString() = slot)
        Next
        talk_top2.Show()
    End Sub
End Class
