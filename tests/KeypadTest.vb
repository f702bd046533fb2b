''' <summary>
''' Checks the keypad in GroupBox1. Focusing TextB6 shows it, and the digit buttons append 1 to 0.
''' Button25 drops the last digit and does nothing on empty text, Button26 clears the text, and a
''' click on the group hides it.
''' </summary>
Public Class KeypadTest
    Inherits FormTest

    <Test> Public Sub KeypadTypesTheId()
        Raise(Form1.TextB6, "OnGotFocus")
        Assert.IsTrue(IsSetVisible(Form1.GroupBox1))
        For Each key In {Form1.Button16, Form1.Button17, Form1.Button18, Form1.Button19, Form1.Button20,
                         Form1.Button23, Form1.Button24, Form1.Button21, Form1.Button22, Form1.Button15}
            Raise(key, "OnClick")
        Next
        Assert.AreEqual("1234567890", Form1.TextB6.Text)
        Raise(Form1.Button25, "OnClick")
        Assert.AreEqual("123456789", Form1.TextB6.Text)
        Raise(Form1.Button26, "OnClick")
        Assert.AreEqual("", Form1.TextB6.Text)
        Raise(Form1.Button25, "OnClick")
        Assert.AreEqual("", Form1.TextB6.Text)
        Raise(Form1.GroupBox1, "OnClick")
        Assert.IsFalse(IsSetVisible(Form1.GroupBox1))
    End Sub
End Class
