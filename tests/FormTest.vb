' What the tests share: each begins behind the licence check, as Form1_Load does after it, with
' a new working folder and a new default instance of Form1, which is never shown.
Public MustInherit Class FormTest
    Protected Work, Primary, Backup As String
    ''' <summary>Titles of the modal boxes and dialogs answered, in order.</summary>
    Protected Seen As List(Of String)

    Protected Shared ReadOnly Property Form1 As WindowsApplication1.Form1
        Get
            Return MyProject.Forms.Form1
        End Get
    End Property

    ''' <summary>A control's own Visible setting: Visible reads False on a form that is not shown.</summary>
    Protected Shared Function IsSetVisible(control As Control) As Boolean
        Return CBool(GetType(Control).GetField("is_visible", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(control))
    End Function

    <SetUp> Public Sub BeginBehindLicenceCheck()
        Seen = New List(Of String)
        Work = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(Path.Combine(Work, "temp01"))
        Environment.CurrentDirectory = Work
        Primary = Directory.CreateDirectory(Path.Combine(Work, "primary")).FullName
        Backup = Directory.CreateDirectory(Path.Combine(Work, "backup")).FullName
        MyProject.Forms.Form1 = Nothing
        Form1.GroupBox1.Visible = False
        Form1.ProgressBar1.Minimum = 0
        Form1.ProgressBar1.Maximum = 1
        Form1.TextB1.Text = "temp01"
        Form1.TextB7.Text = "261216"
    End Sub

    <TearDown> Public Sub RemoveWorkingFolder()
        Environment.CurrentDirectory = Path.GetTempPath()
        Directory.Delete(Work, True)
    End Sub

    ''' <summary>Fills every field as a user does: the folders, size 800, the ID and the category "cat".</summary>
    Protected Sub Fill(id As String)
        Form1.TextB2.Text = Primary
        Form1.TextB3.Text = Backup
        Form1.TextB4.Text = "800"
        Form1.ComboBox1.Text = "cat"
        Form1.TextB6.Text = id
    End Sub

    ''' <summary>The folder of ID 12345, category "cat" and date 261216 under a root folder.</summary>
    Protected Shared Function Leaf(root As String) As String
        Return Path.Combine(root, "cat", "000", "012", "345", "261216")
    End Function

    ''' <summary>Writes a 1200x900 photo.</summary>
    Protected Shared Sub Photo(file As String)
        Using picture As New Drawing.Bitmap(1200, 900)
            picture.Save(file, Drawing.Imaging.ImageFormat.Jpeg)
        End Using
    End Sub

    ''' <summary>Raises an event as the program joins it, through the control's own protected method.</summary>
    Protected Shared Sub Raise(target As Object, method As String, Optional e As EventArgs = Nothing)
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {If(e, EventArgs.Empty)})
    End Sub

    ''' <summary>
    ''' Runs the action while a timer answers each modal box or dialog that it opens, in turn, by
    ''' clicking the button labelled with the answer. An answer "Save|name" first types the name
    ''' into the file dialog. A box beyond the answers is closed, and its title still goes to Seen.
    ''' </summary>
    Protected Sub Answering(action As Action, ParamArray answers() As String)
        Dim queue As New Queue(Of String)(answers)
        Dim timer As New Timer With {.Interval = 50}
        Dim answered As Form = Nothing
        AddHandler timer.Tick,
            Sub()
                Dim box = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal)
                If box Is Nothing OrElse box Is answered Then Exit Sub
                answered = box
                Seen.Add(box.Text)
                If queue.Count = 0 Then box.Close() : Exit Sub
                Dim answer = queue.Dequeue().Split("|"c)
                If answer.Length > 1 Then box.Controls.OfType(Of ComboBox)().First(Function(c) c.Text.StartsWith("No_")).Text = answer(1)
                box.Controls.OfType(Of Button)().First(Function(b) b.Text = answer(0)).PerformClick()
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Stop()
        End Try
    End Sub
End Class
