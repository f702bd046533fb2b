' Shared helpers that read and change Form1's and Form3's controls directly. They build a nested
' photo folder from a zero-padded number, keep the category list and save settings to info.ini,
' and show numbered message boxes. They also check the entry fields to enable a button and browse
' the folder, and stretch a photo into a picture box. selectmsg fills the shared msg, title and
' style that showmsg then hands to MsgBox, so it always runs first.
Option Strict Off
Option Explicit On

Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.IO
Module Module1
    ''' <summary>
    ''' Ratio of the box width to the photo's own width, set by each loadmypic call. For example, a
    ''' 600 wide box and a 3000 wide photo give 0.2.
    ''' </summary>
    Private rt As Double = 0
    ''' <summary>
    ''' Filled by selectmsg and read by showmsg. An unmatched number leaves the previous message in
    ''' place.
    ''' </summary>
    Private msg, title As String
    Private style As MsgBoxStyle
    ''' <summary>
    ''' Only when TextB6 holds a number does it create folname\category\tA\tB\tC\TextB7 one level at
    ''' a time and return that path. Otherwise folname comes back unchanged and nothing is created.
    ''' </summary>
    Public Function changeDirName(ByVal ptNo As String, ByVal folname As String) As String
        If Form1.TextB6.Text <> "" Then
            ptNo = "00000000" & ptNo
            ' Pads to nine digits and keeps the last nine. For example, "12345" becomes
            ' "000012345", giving tA "000", tB "012" and tC "345". Longer numbers lose their
            ' leading digits.
            ptNo = ptNo.Substring(ptNo.Length - 9, 9)
            Dim tA As String = ptNo.Substring(0, 3)
            Dim tB As String = ptNo.Substring(3, 3)
            Dim tC As String = ptNo.Substring(ptNo.Length - 3, 3)
            ' MkDir raises an error for a folder that already exists, so errors are skipped and
            ' the full path is returned whether or not creation succeeded.
            On Error Resume Next
            folname = folname & IO.Path.DirectorySeparatorChar & Form1.ComboBox1.Text
            FileSystem.MkDir(folname)
            FileSystem.MkDir(folname & IO.Path.DirectorySeparatorChar & tA)
            FileSystem.MkDir(folname & IO.Path.DirectorySeparatorChar & tA & IO.Path.DirectorySeparatorChar & tB)
            FileSystem.MkDir(folname & IO.Path.DirectorySeparatorChar & tA & IO.Path.DirectorySeparatorChar & tB & IO.Path.DirectorySeparatorChar & tC)

            changeDirName = folname & IO.Path.DirectorySeparatorChar & tA & IO.Path.DirectorySeparatorChar & tB & IO.Path.DirectorySeparatorChar & tC
            Dim addFN As String
            addFN = IO.Path.DirectorySeparatorChar & Form1.TextB7.Text
            FileSystem.MkDir(changeDirName & addFN)
            changeDirName = changeDirName & addFN
        Else
            changeDirName = folname
        End If
    End Function
    ''' <summary>
    ''' The typed category is added only when the list lacks it, so duplicates never appear. An
    ''' empty entry can still be added, but savemyparameta drops it.
    ''' </summary>
    Public Sub addtextmyComboBox1()
        If Form1.ComboBox1.Items.Contains(Form1.ComboBox1.Text) Then
            Exit Sub
        End If
        Form1.ComboBox1.Items.Add(Form1.ComboBox1.Text)
    End Sub
    ''' <summary>
    ''' Writes one line of "*"-separated fields to info.ini in the working directory, replacing the
    ''' file. The last field holds the non-empty categories, each followed by a comma.
    ''' </summary>
    Public Sub savemyparameta()
        Dim stmp As String = ""
        Dim i As Integer
        For i = 0 To Form1.ComboBox1.Items.Count - 1
            If Form1.ComboBox1.Items.Item(i) <> "" Then
                stmp = stmp & Form1.ComboBox1.Items.Item(i) & ","
            End If
        Next i
        Dim param As String = Form1.TextB0.Text & "*" & _
        Form1.TextB2.Text & "*" & _
        Form1.TextB3.Text & "*" & _
        Form1.TextB4.Text & "*" & _
        Form1.TextB6.Text & "*" & _
        stmp
        Dim fileName As String = "info.ini"
        '保存する
        File.WriteAllText(fileName, param)
    End Sub
    ''' <summary>
    ''' Returns the MsgBox result, such as Yes or No for cases 2 and 8.
    ''' </summary>
    Public Function showmsg(ByVal i As Integer)
        selectmsg(i)
        Return MsgBox(msg, style, title)
    End Function
    Public Sub selectmsg(ByVal i As Integer)
        Select Case i
            Case 1
                title = "ネットワークエラー"
                msg = "ネットワーク上に保存先が見つかりません。"
                style = vbOKOnly
                ' Cases 1, 6, 7 and 8 prepend a line to the log, so the newest entry is on top.
                ' Refresh paints it before the modal box blocks the form.
                Form1.RichTextBox1.Text = msg & vbNewLine & Form1.RichTextBox1.Text
                Form1.RichTextBox1.Refresh()
            Case 2
                title = "このバックアップには時間がかかる場合があります！！"
                msg = "複数フォルダのバックアップを実行しますか？"
                style = vbYesNo
            Case 3
                title = "ライセンスエラー"
                msg = "このマシンでeZpathを実行することはできません"
                style = vbOKOnly
            Case 4
                title = "転送エラー"
                msg = "カメラフォルダに写真が検出されましたが、転送先が確定していません。番号と分類を確定して、写真撮影を開始してください。"
                style = vbOKOnly
            Case 5
                title = "注意してください！！"
                msg = "この次に行われるコピー作業を途中でキャンセルするとバックアップサーバ内のファイルが壊れますので注意してください。"
                style = vbOKCancel
            Case 6
                title = "スタートアップ"
                msg = "ネットワーク上にファイル保存先があるかどうかを検索します。全ネットワーク上を検索するので、スタートアップには時間がかかる場合があります。"
                style = vbOKOnly
                Form1.RichTextBox1.Text = "検索開始..." & vbNewLine & Form1.RichTextBox1.Text
                Form1.RichTextBox1.Refresh()
            Case 7
                title = "スタートアップ"
                msg = "正常終了。ネットワーク上に保存先を発見しました。"
                style = vbOKOnly
                Form1.RichTextBox1.Text = msg & vbNewLine & Form1.RichTextBox1.Text
                Form1.RichTextBox1.Refresh()
            Case 8
                title = "スタートアップ"
                msg = "再検索しますか？"
                style = vbYesNo
                Form1.RichTextBox1.Text = "再度検索が必要です。" & vbNewLine & Form1.RichTextBox1.Text
                Form1.RichTextBox1.Refresh()
        End Select
    End Sub
    ''' <summary>
    ''' Button6 is enabled only when all seven fields are filled. The browser then shows the entry's
    ''' folder if it exists; otherwise it navigates to an empty address.
    ''' </summary>
    Public Sub 受信確認()
        If Form1.TextB1.Text <> "" And Form1.TextB2.Text <> "" And _
        Form1.TextB3.Text <> "" And Form1.TextB4.Text <> "" And _
        Form1.TextB6.Text <> "" And Form1.TextB7.Text <> "" And Form1.ComboBox1.Text <> "" Then
            Form1.Button6.Enabled = True
            Dim r As String
            r = "00000000" & Form1.TextB6.Text
            r = r.Substring(r.Length - 9, 9)
            Dim tA As String = r.Substring(0, 3)
            Dim tB As String = r.Substring(3, 3)
            Dim tC As String = r.Substring(r.Length - 3, 3)
            On Error Resume Next

            Dim folname As String
            ' The path here is share, the category, the three digit groups, then TextB7, as changeDirName makes it.
            folname = Form1.TextB2.Text & IO.Path.DirectorySeparatorChar & Form1.ComboBox1.Text & IO.Path.DirectorySeparatorChar & tA & IO.Path.DirectorySeparatorChar & tB & IO.Path.DirectorySeparatorChar & tC & IO.Path.DirectorySeparatorChar & Form1.TextB7.Text
            If IO.Directory.Exists(folname) Then
                Form1.WebBrowser1.Navigate(folname)
            Else
                Form1.WebBrowser1.Navigate("")
            End If
        Else
            Form1.Button6.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' obj is late bound and must expose Image, Width and Height. A flip is applied only when i is
    ''' 1 or 3 and mode is "自動". Rotate180FlipX mirrors the photo top to bottom.
    ''' </summary>
    Public Sub loadmypic(ByVal obj As Object, ByVal i As Integer, ByVal s As String, ByVal mode As String)
        obj.Image = Image.FromFile(s)
        rt = obj.Width / obj.Image.Width
        ' Stretches the photo to the box size without keeping its aspect ratio. The loaded photo is
        ' then disposed, which releases its file.
        Dim loaded As Image = obj.Image
        obj.Image = Magnify(obj.Image, obj.Width, obj.Height, InterpolationMode.HighQualityBicubic)
        loaded.Dispose()
        Select Case i
            Case 1
                If mode = "自動" Then
                    obj.Image.RotateFlip(RotateFlipType.Rotate180FlipX)
                End If
            Case 3
                If mode = "自動" Then
                    obj.Image.RotateFlip(RotateFlipType.Rotate180FlipX)
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Draws Source at 0,0 into a new ww by hh bitmap, which the caller owns. A missing source
    ''' gives Nothing, and a size of zero or less throws.
    ''' </summary>
    Private Function Magnify(ByVal Source As Image, ByVal ww As Integer, ByVal hh As Integer, Optional ByVal Quality As InterpolationMode = InterpolationMode.HighQualityBicubic) As Image
        If IsNothing(Source) Then Return Nothing
        If ww <= 0 OrElse hh <= 0 Then
            Throw New ArgumentException("処理後の画像のサイズが0以下になります。Rateには十分大きな値を指定してください。")
        End If
        Dim Dest As Rectangle
        Dest.Width = ww
        Dest.Height = hh
        Dim NewBmp As New Bitmap(Dest.Width, Dest.Height)
        Dim g As Graphics = Graphics.FromImage(NewBmp)
        g.InterpolationMode = Quality
        g.DrawImage(Source, Dest)
        g.Dispose()
        Return NewBmp
    End Function
    ''' <summary>
    ''' The box is the form width less 150, at two thirds of that height, centred across the form;
    ''' its top is left as it is. For example, a form 1350 wide gives 1200 by 800 at left 75.
    ''' </summary>
    Public Sub setscreen(ByVal s As String)
        Dim posY As Integer
        Dim posX As Integer
        posX = Form3.Width - 150
        posY = 2 * posX / 3
        Form3.PictureBox3.Width = posX
        Form3.PictureBox3.Height = posY
        Form3.PictureBox3.Left = (Form3.Width - posX) / 2
        ' An empty string passes this check, so Form3's Resize handler tests for empty text before
        ' calling.
        If Not IsNothing(s) Then
            loadmypic(Form3.PictureBox3, 0, s, "")
        End If
    End Sub
End Module
