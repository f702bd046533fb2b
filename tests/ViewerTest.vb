Public Class ViewerTest
    Inherits FormTest

    <Test> Public Sub DroppedPhotoFillsTheViewerUntilClicked()
        Dim file = Path.Combine(Work, "a.jpg")
        Photo(file)
        Raise(Form1, "OnDragDrop", New DragEventArgs(New DataObject(DataFormats.FileDrop, {file}), 0, 0, 0, DragDropEffects.All, DragDropEffects.All))
        Dim viewer = MyProject.Forms.Form3
        Dim box = viewer.PictureBox3
        ' Xvfb has no window manager to maximize the form, as Form3_Load asks: the test does it.
        viewer.Bounds = Screen.PrimaryScreen.Bounds
        Assert.AreEqual(viewer.Width - 150, box.Width)
        Assert.AreEqual(CInt(2 * box.Width / 3), box.Height)
        Assert.AreEqual(75, box.Left)
        Assert.IsNotNull(box.Image)
        Raise(box, "OnClick")
        Assert.IsTrue(viewer.IsDisposed)
    End Sub
End Class
