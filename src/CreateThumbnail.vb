' Shrinks every .jpg in a folder so its longer side fits the limit typed in Form1.TextB4, saving
' each copy in the same folder under a prefixed name, and reports the disk space of the folder's
' drive. Both routines prepend their text to Form1.RichTextBox1, so the newest lines appear first.
Imports System.Drawing.Imaging
Imports System.IO
Class CreateThumbnail

    Public Shared Function dummy() As Boolean
        Return False
    End Function 'dummy


    Overloads Shared Sub resizepicture2(ByVal dir As String, ByVal nn As String)
        Dim rs, rw, cnt As Integer

        Dim file As String

        ' The list is taken once before the loop, so copies saved into the same folder during the
        ' run are not picked up again; only top-level files count, with the extension matched
        ' case-insensitively.
        Dim farray() As String = System.IO.Directory.GetFiles(dir).Where(Function(f) f.EndsWith(".jpg", StringComparison.OrdinalIgnoreCase)).ToArray()

        Dim canvas As Graphics
        Dim bmp As Bitmap
        Dim original As Bitmap

        For Each file In farray

            ''プログレスバーの値
            cnt += 1
            Form1.RichTextBox1.Text = cnt & "/" & farray.Length & file & vbCrLf & Form1.RichTextBox1.Text

            Form1.RichTextBox1.Refresh()
            Console.WriteLine(file)

            original = System.Drawing.Image.FromFile(file)

            ' Square images take the landscape branch; for example, with a limit of 800, 3000x2000
            ' gives rw 800 and rs 800*(2000/3000) = 533.33, stored as 533.
            If original.Width < original.Height Then
                If original.Height > Form1.TextB4.Text Then
                    rs = Form1.TextB4.Text
                    rw = rs * (original.Width / original.Height)
                Else
                    rw = original.Width
                    rs = original.Height
                End If

            Else
                If original.Width < Form1.TextB4.Text Then
                    rw = original.Width
                    rs = original.Height
                Else
                    rw = Form1.TextB4.Text
                    rs = rw * (original.Height / original.Width)

                End If

            End If

            canvas = Form1.PictureBox1.CreateGraphics

            bmp = New Bitmap(original, rw, rs)

            bmp.Save(dir & IO.Path.DirectorySeparatorChar & nn & Path.GetFileName(file), ImageFormat.Jpeg)

            canvas.Dispose()
            bmp.Dispose()
            original.Dispose()


        Next
    End Sub


    Public Shared Sub getfolsize()

        Dim tSize, fSize, uSize As Integer

        Dim folderSize As New System.IO.DirectoryInfo(Form1.TextB2.Text)
        ' フルパスでcドライブを示す
        If folderSize.FullName.Substring(0, 1) = "C" Then

            Dim drvinfo As New System.IO.DriveInfo(folderSize.Root.FullName)
            ' Sizes are megabytes of 1,000,000 bytes, held as whole numbers.
            tSize = Math.Round(drvinfo.TotalSize / 1000000, 2)
            fSize = Math.Round(drvinfo.TotalFreeSpace / 1000000, 2)
            uSize = tSize - fSize

            Dim dd As Integer
            ' This is the free share; for example, 400000 used of 500000 gives (1 - 0.8) * 100 =
            ' 20.
            dd = (1 - (Math.Round(uSize / tSize, 2))) * 100

            ' Each line goes on top of the previous ones, so writing in reverse order leaves the
            ' capacity header first.
            Form1.RichTextBox1.Text = vbCrLf & Form1.RichTextBox1.Text
            Form1.RichTextBox1.Text = "------------------------------------" & vbCrLf & Form1.RichTextBox1.Text
            Form1.RichTextBox1.Text = " " & "空き領域 : " & fSize & "MB" & vbCrLf & Form1.RichTextBox1.Text
            Form1.RichTextBox1.Text = " " & "使用領域 : " & uSize & "MB" & vbCrLf & Form1.RichTextBox1.Text
            Form1.RichTextBox1.Text = " " & "サーバ残量  : " & dd & "％" & vbCrLf & Form1.RichTextBox1.Text
            Form1.RichTextBox1.Text = " " & "■ サーバ情報（容量 : " & tSize & "MB）　------ " & vbCrLf & Form1.RichTextBox1.Text
        End If

    End Sub

End Class
