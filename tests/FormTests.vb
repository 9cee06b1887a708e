''' <summary>
''' What a person does with the program, through its default form instances: the main window's
''' buttons, then a slot click on an editor and the picker's visible confirm button.
''' </summary>
Public Class FormTests

    <Fact>
    Public Sub Form0ButtonsShowTheDefaultEditors()
        Dim main As like_LINE_Theme.Form0 = MyProject.Forms.Form0
        main.Show()
        main.Button1.PerformClick()
        main.Button2.PerformClick()
        main.Button3.PerformClick()
        Assert.True(MyProject.Forms.password1.Visible)
        Assert.True(MyProject.Forms.talk_top1.Visible)
        Assert.True(MyProject.Forms.talk_end1.Visible)
        For Each f As Form In New Form() {main, MyProject.Forms.password1, MyProject.Forms.talk_top1, MyProject.Forms.talk_end1}
            f.Close()
        Next
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub Password1SlotsGetTheirOwnImages()
        FillSlots(MyProject.Forms.password1, Function() MyProject.Forms.password2)
    End Sub

    <Fact>
    Public Sub TalkTop1SlotsGetTheirOwnImages()
        FillSlots(MyProject.Forms.talk_top1, Function() MyProject.Forms.talk_top2)
    End Sub

    <Fact>
    Public Sub TalkEnd1SlotsGetTheirOwnImages()
        FillSlots(MyProject.Forms.talk_end1, Function() MyProject.Forms.talk_end2)
    End Sub

    ' Slot 5 gets one image, after a file that is no picture was picked for it; then slot 3 is
    ' clicked and, with its picker still open, slot 2, which must be the one that gets the next image.
    Private Shared Sub FillSlots(editor As Form, picker As Func(Of Form))
        Dim first As New Bitmap(4, 4), second As New Bitmap(4, 4)
        editor.Show()
        ClickSlot(editor, 5)
        PickNoPicture(picker())
        Confirm(picker(), first)
        ClickSlot(editor, 3)
        ClickSlot(editor, 2)
        Confirm(picker(), second)
        Assert.Same(first, Slot(editor, 5).Image)
        Assert.Same(second, Slot(editor, 2).Image)
        Assert.Null(Slot(editor, 3).Image)
        editor.Close()
        Application.DoEvents()
    End Sub

    Private Shared Function Slot(editor As Form, n As Integer) As PictureBox
        Return CType(editor.Controls("PictureBox" & n), PictureBox)
    End Function

    ' Raises the slot's Click as a mouse click on it does.
    Private Shared Sub ClickSlot(editor As Form, n As Integer)
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Slot(editor, n), New Object() {EventArgs.Empty})
    End Sub

    ' Clicks the picker's preview, opens a text file in its file dialog and answers the message that
    ' follows; the preview stays empty.
    Private Shared Sub PickNoPicture(picker As Form)
        Dim path As String = IO.Path.GetTempFileName()
        IO.File.WriteAllText(path, "no picture")
        Dim dialog = CType(picker.GetType().GetProperty("OpenFileDialog1", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(picker), OpenFileDialog)
        dialog.FileName = path
        Dim answer As New Timer With {.Interval = 300}
        AddHandler answer.Tick, Sub()
                                    For Each f As Form In Application.OpenForms.Cast(Of Form)().Where(Function(o) o.Modal).ToArray()
                                        f.AcceptButton.PerformClick()
                                    Next
                                End Sub
        answer.Start()
        ClickSlot(picker, 2)
        answer.Dispose()
        IO.File.Delete(path)
        Assert.Null(CType(picker.Controls("PictureBox2"), PictureBox).Image)
    End Sub

    ' Puts the image in the picker's preview and presses its one visible confirm button.
    Private Shared Sub Confirm(picker As Form, image As Image)
        CType(picker.Controls("PictureBox2"), PictureBox).Image = image
        Dim shown As Button() = picker.Controls.OfType(Of Button)().Where(Function(b) b.Visible).ToArray()
        Assert.Single(shown)
        shown(0).PerformClick()
        Application.DoEvents()
        Assert.True(picker.IsDisposed)
    End Sub
End Class
