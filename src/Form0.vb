''' <summary>
''' The main window: each button shows the default instance of one editor, the instance that its
''' picker writes into.
''' </summary>
Public Class Form0

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        password1.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        talk_top1.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        talk_end1.Show()
    End Sub
End Class
