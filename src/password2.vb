''' <summary>
''' Lets the user choose a picture file and place it in one of the eight numbered picture boxes on
''' the default instance of the password1 form. Clicking the preview box loads an image into it.
''' Each button then copies that preview image into its matching box on password1 and closes this
''' form. The preview image is the only state the handlers share, so a picture should be loaded
''' before a button is pressed.
''' </summary>
Public Class password2

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        ' Cancel, or a file that is no picture, keeps the current preview; else the chosen file is
        ' loaded.
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub
        Try
            Me.PictureBox2.Load(OpenFileDialog1.FileName)
        Catch ex As Exception
            MsgBox("這個檔案不是可以開啟的圖片。")
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The Image object itself is assigned, not a copy of it, so password1's box and this
        ' preview refer to the same picture.
        password1.PictureBox2.Image = Me.PictureBox2.Image
        ' Closing straight after the assignment means each visit to this form fills one slot.
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        password1.PictureBox1.Image = Me.PictureBox2.Image
        Me.Close()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        password1.PictureBox4.Image = Me.PictureBox2.Image
        Me.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        password1.PictureBox3.Image = Me.PictureBox2.Image
        Me.Close()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        password1.PictureBox5.Image = Me.PictureBox2.Image
        Me.Close()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        password1.PictureBox6.Image = Me.PictureBox2.Image
        Me.Close()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        password1.PictureBox7.Image = Me.PictureBox2.Image
        Me.Close()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' The button-to-box mapping is by number throughout, e.g. Button8 fills PictureBox8.
        password1.PictureBox8.Image = Me.PictureBox2.Image
        Me.Close()
    End Sub
End Class
