''' <summary>
''' Checks LANkensaku, which returns 1 when both roots are found and 0 when the backup root is
''' missing. It shows a box at each step and writes a status line to RichTextBox1. Setting TextB3
''' last also enables Button6.
''' </summary>
Public Class StartupTest
    Inherits FormTest

    <Test> Public Sub SearchFindsBothFolders()
        Fill("12345")
        Dim found As Object = Nothing
        Answering(Sub() found = Form1.LANkensaku(), "OK", "OK")
        Assert.AreEqual(1, found)
        CollectionAssert.AreEqual({"スタートアップ", "スタートアップ"}, Seen)
        StringAssert.StartsWith("正常終了。", Form1.RichTextBox1.Text)
    End Sub

    <Test> Public Sub SearchMissesTheBackupFolder()
        Fill("12345")
        Form1.TextB3.Text = Path.Combine(Work, "missing")
        Dim found As Object = Nothing
        Answering(Sub() found = Form1.LANkensaku(), "OK", "OK")
        Assert.AreEqual(0, found)
        ' The second box becomes the network error when the backup root is missing.
        CollectionAssert.AreEqual({"スタートアップ", "ネットワークエラー"}, Seen)
        StringAssert.StartsWith("ネットワーク上に保存先が見つかりません。", Form1.RichTextBox1.Text)
    End Sub

    <Test> Public Sub ChoosingTheBackupFolderLastEnablesStart()
        Fill("12345")
        Form1.TextB3.Text = ""
        Assert.IsFalse(Form1.Button6.Enabled)
        Form1.TextB3.Text = Backup
        Assert.IsTrue(Form1.Button6.Enabled)
    End Sub
End Class
