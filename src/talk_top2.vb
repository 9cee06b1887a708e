''' <summary>
''' A picture picker for talk_top1: clicking the preview box loads an image file into it, and each
''' of eight buttons hands that preview image to talk_top1's picture box with the same number, then
''' closes this form. A file should be loaded first, or whatever image the preview already holds,
''' possibly none, is handed over.
''' </summary>
Public Class talk_top2

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        ' On Cancel, or with a file that is no picture, the current preview stays as it is; else the
        ' chosen file is loaded.
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub
        Try
            PictureBox2.Load(OpenFileDialog1.FileName)
        Catch ex As Exception
            MsgBox("這個檔案不是可以開啟的圖片。")
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The Image is passed by reference, not copied, so this slot and the preview share one
        ' instance; the PictureBox2 here is talk_top1's, not this form's preview.
        talk_top1.PictureBox2.Image = PictureBox2.Image
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        talk_top1.PictureBox1.Image = PictureBox2.Image
        Me.Close()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        talk_top1.PictureBox4.Image = PictureBox2.Image
        Me.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        talk_top1.PictureBox3.Image = PictureBox2.Image
        Me.Close()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        talk_top1.PictureBox5.Image = PictureBox2.Image
        Me.Close()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        talk_top1.PictureBox6.Image = PictureBox2.Image
        Me.Close()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        talk_top1.PictureBox7.Image = PictureBox2.Image
        Me.Close()
    End Sub


    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' As with each button, the image is assigned before Close runs.
        talk_top1.PictureBox8.Image = PictureBox2.Image
        Me.Close()
    End Sub
End Class
