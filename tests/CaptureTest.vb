Public Class CaptureTest
    Inherits FormTest

    <Test> Public Sub TickFilesThePhotosUnderTheId()
        Fill("12345")
        Photo("temp01/a.jpg")
        Photo("temp01/B.JPG")
        Raise(Form1.Timer1, "OnTick")
        Dim names = Directory.GetFiles(Leaf(Primary)).Select(Function(f) Path.GetFileName(f)).OrderBy(Function(n) n).ToArray()
        Assert.AreEqual(2, names.Length)
        ' The folder's date comes from TextB7 (261216), but the names carry today's date from Now.
        ' Six unchecked digits follow, then an index that runs 0 and 1 in sorted order.
        Dim stamp = "12345_" & Now.ToString("yyMMdd")
        StringAssert.IsMatch("^" & stamp & "\d{6}_0\.(jpg|JPG)$", names(0))
        StringAssert.IsMatch("^" & stamp & "\d{6}_1\.(jpg|JPG)$", names(1))
        ' The differing extensions show that each photo kept its own case, .jpg or .JPG.
        Assert.AreNotEqual(Path.GetExtension(names(0)), Path.GetExtension(names(1)))
        For Each name In names
            Using picture = Drawing.Image.FromFile(Path.Combine(Leaf(Primary), name))
                Assert.AreEqual(800, picture.Width)
            End Using
            StringAssert.Contains(name, Form1.RichTextBox1.Text)
        Next
        ' The photos are moved, not copied: temp01 is left empty, and take.log lists their full
        ' filed paths.
        Assert.IsEmpty(Directory.GetFileSystemEntries("temp01"))
        CollectionAssert.AreEquivalent(names.Select(Function(n) Path.Combine(Leaf(Primary), n)), File.ReadAllLines("take.log"))
    End Sub

    <Test> Public Sub PhotosKeepTheirSizeWithoutASizeSetting()
        Fill("12345")
        Form1.TextB4.Text = ""
        Photo("temp01/a.jpg")
        Raise(Form1.Timer1, "OnTick")
        Dim filed = Directory.GetFiles(Leaf(Primary))
        Assert.AreEqual(1, filed.Length)
        Using picture = Drawing.Image.FromFile(filed(0))
            ' With TextB4 empty, the photo keeps the 1200-pixel width that Photo writes.
            Assert.AreEqual(1200, picture.Width)
        End Using
    End Sub

    <Test> Public Sub UnfinishedPhotoIsTakenOnTheNextTick()
        Fill("12345")
        Form1.Timer1.Enabled = True
        ' An empty file stands for a photo still being written. The tick leaves it and keeps
        ' Timer1 on, and the next tick files it once it is complete.
        File.WriteAllBytes("temp01/a.jpg", {})
        Raise(Form1.Timer1, "OnTick")
        Assert.IsTrue(Form1.Timer1.Enabled)
        Photo("temp01/a.jpg")
        Raise(Form1.Timer1, "OnTick")
        Assert.AreEqual(1, Directory.GetFiles(Leaf(Primary)).Length)
    End Sub

    <Test> Public Sub PhotosStayWithoutAnId()
        ' An ID of 0 counts as no ID, so the photo stays in temp01.
        Fill("0")
        Photo("temp01/a.jpg")
        Raise(Form1.Timer1, "OnTick")
        FileAssert.Exists("temp01/a.jpg")
    End Sub

    <Test> Public Sub MissingPrimaryStopsPolling()
        Fill("12345")
        Form1.TextB2.Text = Path.Combine(Work, "missing")
        Form1.Timer1.Enabled = True
        ' A missing primary root shows a single network-error box and turns polling off.
        Answering(Sub() Raise(Form1.Timer1, "OnTick"), "OK")
        CollectionAssert.AreEqual({"ネットワークエラー"}, Seen)
        Assert.IsFalse(Form1.Timer1.Enabled)
    End Sub

    <Test> Public Sub SlideshowShowsEachPhotoOnce()
        Fill("12345")
        Raise(Form1.Button6, "OnClick")
        Photo(Path.Combine(Leaf(Primary), "1.jpg"))
        Photo(Path.Combine(Leaf(Primary), "2.JPG"))
        Dim shown As New List(Of String)
        ' With two photos and three ticks, each photo is shown once and the third tick keeps the
        ' last one.
        For tick = 1 To 3
            Raise(Form1.Timer1, "OnTick")
            shown.Add(Form1.AxShockwaveFlash1.ImageLocation)
        Next
        CollectionAssert.AreEquivalent(Directory.GetFiles(Leaf(Primary)), shown.Take(2))
        Assert.AreEqual(shown(1), shown(2))
    End Sub

    <Test> Public Sub SlideshowGoesOnWithANewId()
        Fill("12345")
        Raise(Form1.Button6, "OnClick")
        Photo(Path.Combine(Leaf(Primary), "1.jpg"))
        Photo(Path.Combine(Leaf(Primary), "2.jpg"))
        Raise(Form1.Timer1, "OnTick")
        Raise(Form1.Timer1, "OnTick")
        ' ID 678 splits into 000/000/678, just as 12345 splits into 000/012/345, and the slideshow
        ' goes on with the new folder.
        Form1.TextB6.Text = "678"
        Photo("temp01/a.jpg")
        Raise(Form1.Timer1, "OnTick")
        Raise(Form1.Timer1, "OnTick")
        StringAssert.StartsWith(Path.Combine(Primary, "cat", "000", "000", "678"), Form1.AxShockwaveFlash1.ImageLocation)
    End Sub

    <Test> Public Sub LostTempFolderLeavesTheFiledPhotos()
        Fill("12345")
        Raise(Form1.Button6, "OnClick")
        Photo(Path.Combine(Leaf(Primary), "1.jpg"))
        Raise(Form1.Timer1, "OnTick")
        ' Losing temp01 mid-slideshow leaves the filed photo alone and keeps Timer1 on.
        Directory.Delete("temp01")
        Raise(Form1.Timer1, "OnTick")
        CollectionAssert.AreEqual({Path.Combine(Leaf(Primary), "1.jpg")}, Directory.GetFiles(Leaf(Primary)))
        Assert.IsTrue(Form1.Timer1.Enabled)
    End Sub

    <Test> Public Sub StartIsEnabledOnlyWithEveryField()
        Fill("12345")
        Assert.IsTrue(Form1.Button6.Enabled)
        ' Clearing the ID disables Button6 through the text change alone.
        Form1.TextB6.Text = ""
        Assert.IsFalse(Form1.Button6.Enabled)
    End Sub
End Class
