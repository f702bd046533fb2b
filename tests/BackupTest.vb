''' <summary>
''' Checks the backup that Button5 runs, and that the exit button Button13 also runs. The ID's dated
''' folder under the primary root replaces the same folder under the backup root. An empty ID asks
''' twice before copying, and a missing backup root ends in the network-error box.
''' </summary>
Public Class BackupTest
    Inherits FormTest

    <Test> Public Sub BackupReplacesTheIdsFolder()
        Fill("12345")
        Photo(Path.Combine(Directory.CreateDirectory(Leaf(Primary)).FullName, "new.jpg"))
        Photo(Path.Combine(Directory.CreateDirectory(Leaf(Backup)).FullName, "old.jpg"))
        Raise(Form1.Button5, "OnClick")
        CollectionAssert.AreEqual({Path.Combine(Leaf(Backup), "new.jpg")}, Directory.GetFiles(Leaf(Backup)))
        StringAssert.StartsWith("バックアップが完了しました。", Form1.RichTextBox1.Text)
    End Sub

    <Test> Public Sub BackupWithoutAnIdAsksFirst()
        Fill("")
        Photo(Path.Combine(Primary, "new.jpg"))
        ' Answering No to the first box stops the backup. In the next run, Yes and then Cancel
        ' puts a second title in Seen, and the backup root stays empty.
        Answering(Sub() Raise(Form1.Button5, "OnClick"), "No")
        Answering(Sub() Raise(Form1.Button5, "OnClick"), "Yes", "Cancel")
        CollectionAssert.AreEqual({"このバックアップには時間がかかる場合があります！！", "このバックアップには時間がかかる場合があります！！", "注意してください！！"}, Seen)
        Assert.IsEmpty(Directory.GetFileSystemEntries(Backup))
    End Sub

    <Test> Public Sub BackupWithoutTheBackupFolderShowsTheNetworkError()
        Fill("12345")
        Form1.TextB3.Text = Path.Combine(Work, "missing")
        Answering(Sub() Raise(Form1.Button5, "OnClick"), "OK")
        CollectionAssert.AreEqual({"ネットワークエラー"}, Seen)
    End Sub

    <Test> Public Sub ExitRunsTheBackup()
        Fill("12345")
        Photo(Path.Combine(Directory.CreateDirectory(Leaf(Primary)).FullName, "new.jpg"))
        ' Reading Handle makes the form create its window before the exit click.
        Dim handle = Form1.Handle
        Raise(Form1.Button13, "OnClick")
        FileAssert.Exists(Path.Combine(Leaf(Backup), "new.jpg"))
    End Sub
End Class
