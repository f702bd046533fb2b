''' <summary>
''' Checks the settings. A typed category joins ComboBox1 once, Button9 writes info.ini, and Button3
''' and Button4 fill TextB2 and TextB3 from the folder dialog.
''' </summary>
Public Class SettingsTest
    Inherits FormTest

    <Test> Public Sub TypedCategoryJoinsTheListOnce()
        Form1.ComboBox1.Text = "cat"
        Raise(Form1.ComboBox1, "OnLostFocus")
        Raise(Form1.ComboBox1, "OnLostFocus")
        CollectionAssert.AreEqual({"cat"}, Form1.ComboBox1.Items)
    End Sub

    <Test> Public Sub SaveWritesInfoIni()
        Fill("12345")
        Form1.TextB0.Text = "0"
        Form1.ComboBox1.Items.AddRange({"cat1", "", "cat2"})
        Answering(Sub() Raise(Form1.Button9, "OnClick"), "OK")
        ' The fields are joined by *: TextB0, both roots, the size and the ID. Then come the
        ' categories, each followed by a comma, with the empty item left out.
        Assert.AreEqual("0*" & Primary & "*" & Backup & "*800*12345*cat1,cat2,", File.ReadAllText("info.ini"))
        CollectionAssert.AreEqual({"情報"}, Seen)
    End Sub

    <Test> Public Sub ChosenFoldersLandInTheirFields()
        Form1.FolderBrowserDialog1.SelectedPath = Primary
        Answering(Sub() Raise(Form1.Button3, "OnClick"), "OK")
        Form1.FolderBrowserDialog1.SelectedPath = Backup
        Answering(Sub() Raise(Form1.Button4, "OnClick"), "OK")
        Form1.FolderBrowserDialog1.SelectedPath = Work
        ' Cancel leaves TextB3 at the earlier choice.
        Answering(Sub() Raise(Form1.Button4, "OnClick"), "Cancel")
        Assert.AreEqual(Primary, Form1.TextB2.Text)
        Assert.AreEqual(Backup, Form1.TextB3.Text)
    End Sub
End Class
