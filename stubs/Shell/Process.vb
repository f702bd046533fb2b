' Stand-in for the Windows shell (Explorer and its open verb), which can't be had here: the
' program hands it the folders and files to open. Like the shell, it fails when nothing is at
' the path, taken from the working folder when relative; otherwise it reports on standard output
' the full path it was asked to open.
Class Process
    Public Shared Sub Start(ByVal fileName As String)
        Dim fullPath As String = IO.Path.GetFullPath(fileName)
        If Not IO.File.Exists(fullPath) And Not IO.Directory.Exists(fullPath) Then
            Throw New ComponentModel.Win32Exception(2)
        End If
        Console.WriteLine(fullPath)
    End Sub
End Class
