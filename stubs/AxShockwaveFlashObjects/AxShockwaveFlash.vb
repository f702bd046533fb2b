' Stand-in for the Flash Player ActiveX control, which has no COM host here. It plays no movie:
' Play shows the picture file named by the variable "_root.fname", the one file the program
' hands the movie, so the slideshow can be seen.

Public Class AxShockwaveFlash
    Inherits PictureBox

    Private ReadOnly variables As New Dictionary(Of String, String)

    Public Property OcxState As AxHost.State
    Public Property Movie As String

    Public Sub New()
        SizeMode = PictureBoxSizeMode.Zoom
    End Sub

    Public Sub SetVariable(ByVal name As String, ByVal value As String)
        variables(name) = value
    End Sub

    Public Sub Play()
        Load(variables("_root.fname"))
    End Sub
End Class
