Public Class ExitPromptForm
    Private Sub Splash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        t = Strings.Right(Str(Date.Now.Year), Len(Str(Date.Now.Year)))
        ' Right space fix 
        If Strings.Left(t, 1) = Resources.StringTable.GetString109() Then
            t = Strings.Right(t, Len(t) - 1)
        End If


        t = Resources.StringTable.GetString208() & t & Resources.StringTable.GetString198()


        Dim CA As String = Resources.StringTable.GetString028() & t & Resources.StringTable.GetString209()

        Label1.Text = CA

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' End stops the process at once, so the closing events of open forms never run; a ticked
        ' box only closes this prompt.
        If CheckBox1.Checked = False Then
            End
        Else
            Me.Close()
        End If
    End Sub
End Class
