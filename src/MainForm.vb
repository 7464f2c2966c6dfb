Public Class MainForm
    ''' <summary>
    ''' Shows the About screen over the window when it first appears, and on a click on the picture.
    ''' </summary>
    Private Sub ShowAbout(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown, PictureBox1.Click
        Dim About As New AboutForm()
        About.ShowDialog(Me)
    End Sub
End Class
