''' <summary>
''' Watches a working folder (TextB1) for incoming pictures, renames its jpgs with the ID in TextB6
''' and a timestamp, moves the folder's contents into the folder changeDirName builds from TextB6
''' and TextB2, and plays that folder's jpgs one at a time through a Flash movie. Load reads
''' settings from info.ini, then Timer2 polls until Start (Button6) switches polling to Timer1. Each
''' Timer1 tick either hands a non-empty working folder to photoCatcher, which calls save_my_log for
''' each file and then コピー実行, or passes the next unshown jpg of newdir to Flash. 同期 copies newdir to
''' a backup root (TextB3) on close or on Button5. addfilename, newdir, carentfile and filecounter
''' are shared between the timers and these methods.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Set to 1 in Load; it builds the working folder name "temp01" and the window title.
    ''' </summary>
    Private user_id As Integer
    Private sysfol As String
    ''' <summary>
    ''' Latest file listing, overwritten by Timer1 and Timer2; photoCatcher renames exactly the
    ''' paths Timer1 stored here just before calling it.
    ''' </summary>
    Private addfilename() As String
    ''' <summary>
    ''' Raised once per Timer1 tick that finds the working folder non-empty, so it counts batches,
    ''' not files; Button8 reports it.
    ''' </summary>
    Private fCounter As Integer
    ''' <summary>
    ''' Number of jpgs in newdir already handed to the slideshow. Reset to 0 on Start and when newdir
    ''' changes.
    ''' </summary>
    Private filecounter As Integer
    ''' <summary>
    ''' Destination folder for moved batches and the source of the slideshow. It is recomputed by
    ''' Start, コピー実行, 同期 and save_my_log.
    ''' </summary>
    Private newdir As String
    ''' <summary>
    ''' Full path of the jpg last handed to Flash. Timer1 checks whether it starts with newdir to
    ''' detect a folder change.
    ''' </summary>
    Private carentfile As String
    Private pb3t As Integer
    Private pb3L As Integer
    Private pb3w As Integer
    Private pb3h As Integer

    ''' <summary>
    ''' Only the first dropped path is used. It goes to TextB8 before Form3 opens.
    ''' </summary>
    Private Sub Form1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Me.DragDrop
        Dim files() As String = e.Data.GetData("FileDrop", False)
        TextB8.Text = files(0)
        Form3.Show()
    End Sub

    ''' <summary>
    ''' Accepting only file drops ensures that DragDrop always finds "FileDrop" data.
    ''' </summary>
    Private Sub Form1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Me.DragEnter
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    ''' <summary>
    ''' Closing always runs 同期, so its prompts and the backup copy happen before exit.
    ''' </summary>
    Private Sub Form1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        同期()
    End Sub

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        GroupBox1.Visible = False
        ' Without this file the program shows a message and stops at once, before any setting is
        ' read.
        If Not System.IO.File.Exists("C:\WINDOWS\winins64.ini") Then
            showmsg(3)
            End
        End If
        user_id = 1

        Dim myfilename As String = "info.ini"
        If System.IO.File.Exists(myfilename) Then
            Dim iniFile As String = System.IO.File.ReadAllText(myfilename, System.Text.Encoding.UTF8)
            ' Fields are separated by '*'. Fields 0 to 4 fill TextB0, TextB2, TextB3, TextB4 and
            ' TextB6, and field 5 is a comma list of ComboBox items. A file with fewer than six
            ' fields throws here.
            Dim data As String() = iniFile.Split(CChar("*"))
            TextB0.Text = data(0)
            TextB2.Text = data(1)
            TextB3.Text = data(2)
            TextB4.Text = data(3)
            TextB6.Text = data(4)
            ComboBox1.Items.AddRange(data(5).Split(","))
        End If
        ' AndAlso means the prompt appears only after LANkensaku returns 0. The check repeats
        ' while the user answers Yes, and the loop ends when both folders exist or the user
        ' declines.
        Do While LANkensaku() = 0 AndAlso showmsg(8) = MsgBoxResult.Yes
        Loop

        ' A 0 to 1 range lets Timer1 flip the bar as a heartbeat on every tick.
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = 1
        ProgressBar1.Value = 0

        ' Six digits, yyMMdd. Prefixing "0" and taking two characters pads single digits, so month
        ' 7 becomes "07".
        TextB7.Text = (Strings.Right(Year(System.DateTime.Today), 2) _
     & Strings.Right("0" & Month(System.DateTime.Today), 2) _
     & Strings.Right("0" & DateAndTime.Day(System.DateTime.Today), 2))

        ' A relative path, so the folder is resolved against the current directory. Setting it
        ' fires TB1_TextChanged.
        TextB1.Text = ("temp0" & user_id)

        Me.Text = Me.Text & " for user" & user_id

        ' Fits the browser to the form with 30 px right and 50 px bottom margins, while the Flash
        ' control covers the whole form.
        WebBrowser1.Width = Me.Width - WebBrowser1.Left - 30
        WebBrowser1.Height = Me.Height - WebBrowser1.Top - 50

        AxShockwaveFlash1.Width = Me.Width
        AxShockwaveFlash1.Height = Me.Height

        ' Aligns Button13 with the browser's right edge and puts Button14 directly to its left.
        Button13.Left = WebBrowser1.Left + WebBrowser1.Width - Button13.Width
        Button14.Left = Button13.Left - Button14.Width
        AllowDrop = True

        ComboBox1.Focus()

        Button14.Visible = False
        Timer2.Enabled = True
    End Sub
    ''' <summary>
    ''' Returns 1 only when both TextB2 and TextB3 exist, otherwise 0. With And, both existence
    ''' checks always run.
    ''' </summary>
    Function LANkensaku()
        showmsg(6)
        If System.IO.Directory.Exists(TextB2.Text) And _
            System.IO.Directory.Exists(TextB3.Text) Then
            showmsg(7)
            Return 1
        Else
            showmsg(1)
            Return 0
        End If
    End Function
    ''' <summary>
    ''' A tick processes a whole batch, or advances the slideshow by at most one jpg, never both.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If System.IO.Directory.Exists(TextB2.Text) Then
            ' Alternates the bar value 0, 1, 0, …
            ProgressBar1.Value = 1 - ProgressBar1.Value
            ' From here a failing statement raises nothing and the next one runs. If GetFiles
            ' fails, addfilename stays Nothing and the tick ends.
            On Error Resume Next
            addfilename = Nothing
            addfilename = System.IO.Directory.GetFiles(TextB1.Text)
            If addfilename Is Nothing Then
                Exit Sub
            End If
            If addfilename.Length > 0 Then
                fCounter = fCounter + 1
                ' Stops the timer so no new tick starts a second batch while photoCatcher is
                ' renaming and moving files.
                Timer1.Enabled = False
                photoCatcher()
                ' Polling starts again once the batch is done, or has failed and is tried again.
                Timer1.Enabled = True
            Else
                ' Keeps only names ending in .jpg in any letter case. GetFiles order is not
                ' guaranteed to be sorted.
                addfilename = System.IO.Directory.GetFiles(newdir).Where(Function(f) f.EndsWith(".jpg", StringComparison.OrdinalIgnoreCase)).ToArray()
                ' A new folder, for a new ID, category or date, is shown from its first jpg.
                If InStr(carentfile, newdir) <> 1 Then filecounter = 0
                ' filecounter indexes the next jpg not yet shown. With 5 jpgs and filecounter 5,
                ' nothing is played until a sixth appears.
                If addfilename.Length > filecounter Then
                    'カレントを更新する
                    If addfilename(filecounter) <> carentfile Then
                        If System.IO.Path.GetExtension(addfilename(filecounter)) = ".jpg" Or _
                        System.IO.Path.GetExtension(addfilename(filecounter)) = ".JPG" Then
                            carentfile = addfilename(filecounter)
                            ' The movie reads the path from _root.fname, so the variable must be
                            ' set before Play.
                            AxShockwaveFlash1.SetVariable("_root.fname", carentfile)
                            AxShockwaveFlash1.Play()
                            filecounter = filecounter + 1
                        End If
                    End If
                End If
            End If
        Else
            ' The output folder vanished, so polling stops instead of repeating the message on
            ' every tick.
            showmsg(1)
            Timer1.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Uses the addfilename array that Timer1 filled just before calling it, renames each jpg in it
    ''' inside the working folder, then moves the folder's contents through コピー実行.
    ''' </summary>
    Sub photoCatcher()
        If System.IO.Directory.Exists(TextB2.Text) Then
            Dim i As Integer
            Dim newfilename As String
            ' Left-pads the ID to ten characters, for example "12" becomes "0000000012". Longer
            ' IDs keep their last ten characters.
            Dim ta_ID As String = "0000000000" & TextB6.Text
            ta_ID = ta_ID.Substring(ta_ID.Length - 10, 10)
            Dim f0len As Integer
            Dim extension As String
            If TextB4.Text <> "" Then
                CreateThumbnail.resizepicture2(TextB1.Text, "_")
            End If
            ProgressBar1.Value = 1
            ' An empty or zero-only ID pads to ten zeros, and then the whole batch is left in
            ' place.
            If ta_ID <> "0000000000" Then
                For i = 0 To addfilename.Length - 1
                    newfilename = addfilename(i)
                    ' Position of the last separator, so the Substring below yields the bare file
                    ' name.
                    f0len = InStrRev(newfilename, IO.Path.DirectorySeparatorChar)
                    ' Only four-character extensions match, so ".jpeg" files are passed over.
                    extension = Strings.Right(newfilename, 4)
                    If extension = ".jpg" Or extension = ".JPG" Then
                        ' Name pattern is ID_yyMMddHHmmss_index plus extension, for example
                        ' 12_…090507_3.jpg for the fourth listed file. The index keeps files
                        ' renamed within the same second distinct.
                        Dim newname As String = TextB6.Text & "_" _
                                & Strings.Right(Now.Year, 2) _
                                & Strings.Right("0" & Now.Month, 2) _
                                & Strings.Right("0" & Now.Day, 2) _
                                & Strings.Right("0" & Now.Hour, 2) _
                                & Strings.Right("0" & Now.Minute, 2) _
                                & Strings.Right("0" & Now.Second, 2) & "_" _
                                & i & extension
                        ' With a size set, the original is deleted and its resized copy
                        ' TextB1\_<original name> is renamed, for example temp01\_IMG1.jpg for
                        ' temp01\IMG1.jpg. With no size, the original itself is renamed.
                        If TextB4.Text <> "" Then
                            Kill(newfilename)
                            newfilename = TextB1.Text & IO.Path.DirectorySeparatorChar & "_" & _
                                newfilename.Substring(f0len, newfilename.Length - f0len)
                        End If
                        ' RenameFile takes only a new name, so the file stays in the working
                        ' folder until コピー実行 moves it.
                        My.Computer.FileSystem.RenameFile(newfilename, newname)

                        ' Prepends, so the newest name is at the top of the log box.
                        RichTextBox1.Text = newname & vbNewLine & RichTextBox1.Text
                        save_my_log(newname, i)
                    End If
                Next i
                コピー実行()
                ' Timer1 is enabled again here and again by the caller after return.
                Timer1.Enabled = True
            End If
        Else
            showmsg(1)
        End If
    End Sub
    Private Sub save_my_log(ByVal newname As String, ByVal i As Integer)
        ' newdir is recomputed when it is not this ID's folder, whichever entry of the batch comes first.
        If newdir <> changeDirName(TextB6.Text, TextB2.Text) Then
            newdir = changeDirName(TextB6.Text, TextB2.Text)
        End If
        ' Appends to take.log in the current directory, one full destination path per line.
        Dim writer As New System.IO.StreamWriter("take.log", True)
        writer.WriteLine(newdir & IO.Path.DirectorySeparatorChar & newname)
        writer.Close()
    End Sub

    ''' <summary>
    ''' Moves the working folder to newdir, then recreates the empty working folder so the next
    ''' GetFiles in the timers finds it.
    ''' </summary>
    Sub コピー実行()
        If System.IO.Directory.Exists(TextB2.Text) Then
            newdir = changeDirName(TextB6.Text, TextB2.Text)
            ' UICancelOption.DoNothing means a user cancel in the dialog does not throw.
            My.Computer.FileSystem.MoveDirectory(TextB1.Text, newdir, _
        FileIO.UIOption.AllDialogs, _
        FileIO.UICancelOption.DoNothing)
            MkDir(TextB1.Text)
            CreateThumbnail.getfolsize()
        Else
            showmsg(1)
        End If
    End Sub

    ''' <summary>
    ''' With the ID or the category blank, a No to message 2 or a Cancel to message 5 aborts.
    ''' Otherwise the backup folder is deleted and rebuilt as a full copy of newdir.
    ''' </summary>
    Private Sub 同期()
        If TextB6.Text = "" Or ComboBox1.Text = "" Then
            If showmsg(2) = MsgBoxResult.No Then
                Exit Sub
            End If
            If showmsg(5) = MsgBoxResult.Cancel Then
                Exit Sub
            End If
        End If
        ' Polling pauses while the copy runs. Timer1 is enabled at the end even if it was off
        ' before.
        Timer1.Enabled = False
        If System.IO.Directory.Exists(TextB3.Text) Then
            Dim bakupfile As String = changeDirName(TextB6.Text, TextB3.Text)
            System.IO.Directory.Delete(bakupfile, True)
            newdir = changeDirName(TextB6.Text, TextB2.Text)
            My.Computer.FileSystem.CopyDirectory(newdir, bakupfile, _
                FileIO.UIOption.AllDialogs, _
                FileIO.UICancelOption.DoNothing)
            RichTextBox1.Text = "バックアップが完了しました。" & vbNewLine & RichTextBox1.Text
        Else
            showmsg(1)
        End If
        Timer1.Enabled = True
    End Sub


    ''' <summary>
    ''' The parameter is late-bound, so any control with Text works. A drive root such as "D:\"
    ''' (three characters) is trimmed to "D:".
    ''' </summary>
    Function FolBrowsDialogShow(ByVal mytextB) As Boolean
        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            mytextB.Text = FolderBrowserDialog1.SelectedPath
            If Len(mytextB.Text) = 3 Then
                mytextB.Text = Strings.Left(mytextB.Text, 2)
            End If

        End If
    End Function

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        FolBrowsDialogShow(TextB2)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        FolBrowsDialogShow(TextB3)
    End Sub

    ''' <summary>
    ''' Opens the output folder in Explorer, but only if it exists.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TextB2.Text <> "" And System.IO.Directory.Exists(TextB2.Text) Then
            Process.Start(TextB2.Text)
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If TextB3.Text <> "" And System.IO.Directory.Exists(TextB3.Text) Then
            Process.Start(TextB3.Text)
        End If
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        If TextB1.Text <> "" Then
            Process.Start(TextB1.Text)
        End If
    End Sub

    ''' <summary>
    ''' Prepends a summary using fCounter to the log, then saves the log as plain text only if the
    ''' chosen name ends in ".txt".
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        If TextB6.Text <> "" Then
            RichTextBox1.Text = TextB2.Text _
            & vbNewLine & "上記フォルダ内に合計：" _
             & fCounter & "ファイルが保存されました。" + vbNewLine + vbNewLine _
            & RichTextBox1.Text
            With SaveFileDialog1
                .Filter = "テキストファイル(*.txt)|*.txt"
                .Title = "保存するファイル名を決めて実行してください。"
                .FileName = "No_" & TextB6.Text
                .InitialDirectory = My.Computer.FileSystem.SpecialDirectories.Desktop
                'ダイアログを表示する
                If .ShowDialog() = DialogResult.OK _
           And .FileName.Length > 0 Then
                    ' Names shorter than four characters would throw at Substring, but the .txt
                    ' filter usually appends the extension.
                    If .FileName.Substring(.FileName.Length - 4, 4) = ".txt" Then
                        RichTextBox1.SaveFile(.FileName, RichTextBoxStreamType.PlainText)
                    End If
                End If
            End With
        End If
    End Sub

    ''' <summary>
    ''' Start works only when both folders exist. It saves settings, swaps Timer2 for Timer1 and
    ''' disables itself, so it can run once per session.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If System.IO.Directory.Exists(TextB2.Text) And System.IO.Directory.Exists(TextB3.Text) Then
            'iniファイルを更新する
            savemyparameta()

            Timer2.Enabled = False
            Button6.Enabled = False
            Timer1.Enabled = True
            Me.WindowState = FormWindowState.Maximized
            Dim rnd1 As New System.Random
            ' A random n value from 0 to 9999 gives each Start a different movie URL.
            Dim myflashfile As String = System.Windows.Forms.Application.StartupPath & "\ezpath.swf?n=" & rnd1.Next(0, 10000)
            ' Resetting before newdir is set makes the slideshow begin at the first jpg of the
            ' current folder.
            filecounter = 0
            AxShockwaveFlash1.Movie = myflashfile
            AxShockwaveFlash1.Visible = True
            Button14.Visible = True

            newdir = changeDirName(TextB6.Text, TextB2.Text)
            ' Shows the current output folder's listing in the embedded browser.
            WebBrowser1.Navigate(newdir)

            WebBrowser1.Refresh()
            WebBrowser1.Width = Me.Width - WebBrowser1.Left - 30
            WebBrowser1.Height = Me.Height - WebBrowser1.Top - 50
        Else
            showmsg(1)
        End If

    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        'iniファイルを更新する
        savemyparameta()
        MsgBox("保存しました。", MsgBoxStyle.OkOnly, "情報")
    End Sub

    Private Sub ComboBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.LostFocus
        addtextmyComboBox1()
    End Sub
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Dim myfilename As String = "info.ini"
        If System.IO.File.Exists(myfilename) Then
            Process.Start(myfilename)
        End If
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        opencurrent()
    End Sub
    ''' <summary>
    ''' Opens the folder that changeDirName builds from the ID and TextB2, whether or not a batch
    ''' has arrived.
    ''' </summary>
    Sub opencurrent()
        If TextB2.Text <> "" Then
            Dim currentdir As String = changeDirName(TextB6.Text, TextB2.Text)
            Process.Start(currentdir)
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        受信確認()
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Process.Start("video.lnk")
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        同期()
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Button13.Enabled = False
        Me.Close()
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        opencurrent()
        Form2.Show()
        Form2.PictureBox6.Visible = False
        Form2.PictureBox7.Visible = False
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        opencurrent()
        Form2.PictureBox1.Visible = False
        Form2.PictureBox2.Visible = False
        Form2.PictureBox3.Visible = False
        Form2.PictureBox4.Visible = False
        Form2.PictureBox5.Visible = False
        Form2.Show()
    End Sub

    ''' <summary>
    ''' Polls the working folder. Message 4 and the Panel3 colour appear only when files are present
    ''' and Start's button is already disabled, and then polling stops.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        addfilename = System.IO.Directory.GetFiles(TextB1.Text)
        If addfilename.Length = 0 Then
            Exit Sub
        End If
        If Button6.Enabled = False Then
            Timer2.Enabled = False
            showmsg(4)
            Panel3.BackColor = Color.LightBlue
        End If
    End Sub

    ''' <summary>
    ''' Hides the slideshow so the form controls are visible again.
    ''' </summary>
    Private Sub Button14_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        AxShockwaveFlash1.Visible = False
        Button14.Visible = False
        受信確認()
    End Sub
    Private Sub TB1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextB1.TextChanged
        受信確認()
    End Sub

    Private Sub TB2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextB2.TextChanged
        受信確認()
    End Sub

    Private Sub TB3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextB3.TextChanged
        受信確認()
    End Sub
    ''' <summary>
    ''' GroupBox1 acts as an on-screen keypad for the ID. It opens when TextB6 gets focus and closes
    ''' when clicked.
    ''' </summary>
    Private Sub TextB6_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextB6.GotFocus
        GroupBox1.Visible = True
    End Sub
    Private Sub TB6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextB6.TextChanged
        受信確認()
    End Sub

    Private Sub TextB7_TextChanged(sender As Object, e As EventArgs) Handles TextB7.TextChanged
        受信確認()
    End Sub

    Private Sub GroupBox1_Click(sender As Object, e As EventArgs) Handles GroupBox1.Click
        GroupBox1.Visible = False
    End Sub

    ''' <summary>
    ''' Clears the ID. Like every keypad button, this fires TB6_TextChanged.
    ''' </summary>
    Private Sub Button26_Click(sender As Object, e As EventArgs) Handles Button26.Click
        TextB6.Text = ""
    End Sub

    ''' <summary>
    ''' Backspace: removes the last character, and does nothing on an empty ID.
    ''' </summary>
    Private Sub Button25_Click(sender As Object, e As EventArgs) Handles Button25.Click
        If TextB6.Text <> "" Then
            TextB6.Text = Strings.Left(TextB6.Text, Len(TextB6.Text) - 1)
        End If
    End Sub

    ''' <summary>
    ''' Digit buttons append their digit as text. Button names do not follow digit order, for
    ''' example Button23 adds 6 and Button21 adds 8.
    ''' </summary>
    Private Sub Button15_Click_1(sender As Object, e As EventArgs) Handles Button15.Click
        TextB6.Text = TextB6.Text & 0
    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        TextB6.Text = TextB6.Text & 1
    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        TextB6.Text = TextB6.Text & 2
    End Sub

    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        TextB6.Text = TextB6.Text & 3
    End Sub

    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        TextB6.Text = TextB6.Text & 4
    End Sub

    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click
        TextB6.Text = TextB6.Text & 5
    End Sub

    Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.Click
        TextB6.Text = TextB6.Text & 6
    End Sub

    Private Sub Button24_Click(sender As Object, e As EventArgs) Handles Button24.Click
        TextB6.Text = TextB6.Text & 7
    End Sub

    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click
        TextB6.Text = TextB6.Text & 8
    End Sub

    Private Sub Button22_Click(sender As Object, e As EventArgs) Handles Button22.Click
        TextB6.Text = TextB6.Text & 9
    End Sub
End Class
