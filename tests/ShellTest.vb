Public Class ShellTest
    Inherits FormTest

    ''' <summary>Raises a click and returns what the shell's stand-in reported.</summary>
    Private Shared Function Opened(button As Button) As String
        Dim output As New StringWriter
        Dim before = Console.Out
        ' Output is captured for the click only and restored in Finally, even if the click throws.
        Console.SetOut(output)
        Try
            Raise(button, "OnClick")
        Finally
            Console.SetOut(before)
        End Try
        Return output.ToString()
    End Function

    <Test> Public Sub CurrentOpensTheIdsFolder()
        Fill("12345")
        Assert.AreEqual(Leaf(Primary) & Environment.NewLine, Opened(Form1.Button11))
        ' Button11 creates the ID's folder before opening it.
        DirectoryAssert.Exists(Leaf(Primary))
    End Sub

    <Test> Public Sub OpenHandsNothingOnWithoutThePrimaryFolder()
        Form1.TextB2.Text = Path.Combine(Work, "missing")
        Assert.AreEqual("", Opened(Form1.Button1))
    End Sub
End Class
