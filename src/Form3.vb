Public Class Form3
    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        Me.Close()
    End Sub

    Private Sub Form3_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Skips the Resize raised while the form is made, at its design width or scaled to the
        ' screen's font. The photo is drawn once the form is maximized and on later resizes.
        If Form1.TextB8.Text <> "" And Me.IsHandleCreated Then
            setscreen(Form1.TextB8.Text)
        End If
    End Sub

End Class
