Namespace B
    Public Class MainForm
        ''' <summary>
        ''' The open main window.
        ''' </summary>
        Public Shared Function C() As MainForm
            Return Application.OpenForms.OfType(Of MainForm)().First()
        End Function

        ''' <summary>
        ''' The open main window; the About screen takes its size.
        ''' </summary>
        Public Shared Function E() As MainForm
            Return C()
        End Function

        ''' <summary>
        ''' A new exit prompt, for the About screen to show.
        ''' </summary>
        Public Shared Function f() As ExitPromptForm
            Return New ExitPromptForm()
        End Function

        ''' <summary>
        ''' The picture that fills the window; the About screen takes its Image as background.
        ''' </summary>
        Public Function B() As PictureBox
            Return PictureBox1
        End Function

        ''' <summary>
        ''' Shows the About screen over the window when it first appears, and on a click on the picture.
        ''' </summary>
        Private Sub ShowAbout(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown, PictureBox1.Click
            Dim About As New AboutForm()
            About.ShowDialog(Me)
        End Sub
    End Class
End Namespace
