''' <summary>
''' Checks a session. Button6 saves info.ini, swaps Timer2 for Timer1 and shows the Flash control
''' until Button14 goes back. Timer2 reports a photo waiting before the start, and Button8 saves the
''' transfer record.
''' </summary>
Public Class SessionTest
    Inherits FormTest

    <Test> Public Sub StartAndBack()
        Fill("12345")
        Form1.Timer2.Enabled = True
        Raise(Form1.Button6, "OnClick")
        FileAssert.Exists("info.ini")
        Assert.IsFalse(Form1.Timer2.Enabled)
        Assert.IsTrue(Form1.Timer1.Enabled)
        ' The movie path lies under the application's startup folder and carries a query n after
        ' .swf.
        StringAssert.StartsWith(Application.StartupPath & "\", Form1.AxShockwaveFlash1.Movie)
        StringAssert.Contains(".swf?n=", Form1.AxShockwaveFlash1.Movie)
        Assert.IsTrue(IsSetVisible(Form1.AxShockwaveFlash1) And IsSetVisible(Form1.Button14))
        Assert.IsFalse(Form1.Button6.Enabled)

        Raise(Form1.Button14, "OnClick")
        Assert.IsFalse(IsSetVisible(Form1.AxShockwaveFlash1) Or IsSetVisible(Form1.Button14))
        Assert.IsTrue(Form1.Button6.Enabled)
    End Sub

    <Test> Public Sub StartWithoutTheBackupFolderStartsNothing()
        Fill("12345")
        Form1.TextB3.Text = Path.Combine(Work, "missing")
        ' A missing backup root stops the start before info.ini is written or Timer1 runs.
        Answering(Sub() Raise(Form1.Button6, "OnClick"), "OK")
        CollectionAssert.AreEqual({"ネットワークエラー"}, Seen)
        Assert.IsFalse(Form1.Timer1.Enabled)
        FileAssert.DoesNotExist("info.ini")
    End Sub

    <Test> Public Sub WaitingPhotoBeforeStartIsReportedOnce()
        Photo("temp01/a.jpg")
        Form1.Timer2.Enabled = True
        Answering(Sub() Raise(Form1.Timer2, "OnTick"), "OK")
        CollectionAssert.AreEqual({"転送エラー"}, Seen)
        ' The report turns Panel3 light blue and Timer2 off, so it is shown once.
        Assert.AreEqual(Drawing.Color.LightBlue, Form1.Panel3.BackColor)
        Assert.IsFalse(Form1.Timer2.Enabled)
    End Sub

    <Test> Public Sub TransferRecordIsSavedAsText()
        Fill("12345")
        Answering(Sub() Raise(Form1.Button8, "OnClick"), "Save|" & Path.Combine(Work, "log.txt"))
        StringAssert.StartsWith(Primary, Form1.RichTextBox1.Text)
        StringAssert.Contains("上記フォルダ内に合計：0ファイルが保存されました。", Form1.RichTextBox1.Text)
        StringAssert.StartsWith(Primary, File.ReadAllText(Path.Combine(Work, "log.txt")))
        ' A .csv name writes no file.
        Answering(Sub() Raise(Form1.Button8, "OnClick"), "Save|" & Path.Combine(Work, "log.csv"))
        FileAssert.DoesNotExist(Path.Combine(Work, "log.csv"))
    End Sub

    <Test> Public Sub TransferRecordNeedsAnId()
        ' Without an ID, Button8 opens no dialog and leaves RichTextBox1 empty.
        Answering(Sub() Raise(Form1.Button8, "OnClick"))
        Assert.IsEmpty(Seen)
        Assert.AreEqual("", Form1.RichTextBox1.Text)
    End Sub
End Class
