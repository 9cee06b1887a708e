''' <summary>
''' Lets the user preview a picture chosen from disk, then place it into one of seven picture slots
''' on the talk_end1 form. Clicking PictureBox2 opens the file dialog and loads the preview. Each
''' numbered button copies the preview's image into the same-numbered PictureBox on talk_end1, then
''' closes this form. A slot button pressed before any file loads passes on whatever PictureBox2
''' held initially.
''' </summary>
Public Class talk_end2
    Private Sub PictureBox2_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox2.Click
        ' Cancelling, or picking a file that is no picture, keeps the image already previewed.
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
            Return
        Else
            ' Load throws on a file it cannot decode as an image, and the Catch turns that into a
            ' message.
            Try
                PictureBox2.Load(OpenFileDialog1.FileName)
            Catch ex As Exception
                MsgBox("這個檔案不是可以開啟的圖片。")
            End Try
        End If
    End Sub
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' talk_end1 is reached through its Visual Basic default form instance.
        talk_end1.PictureBox2.Image = PictureBox2.Image
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        talk_end1.PictureBox1.Image = PictureBox2.Image
        Me.Close()
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        talk_end1.PictureBox4.Image = PictureBox2.Image
        Me.Close()
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        talk_end1.PictureBox3.Image = PictureBox2.Image
        Me.Close()
    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        talk_end1.PictureBox5.Image = PictureBox2.Image
        Me.Close()
    End Sub

    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        talk_end1.PictureBox6.Image = PictureBox2.Image
        Me.Close()
    End Sub

    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        talk_end1.PictureBox7.Image = PictureBox2.Image
        Me.Close()
    End Sub

End Class
