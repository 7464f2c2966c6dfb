''' <summary>
''' Puts a year-bearing message in Label1 on load; Button1 either ends the whole application or,
''' with CheckBox1 ticked, closes only this dialog.
''' </summary>
Public Class ExitPromptForm
    Private Sub ExitPromptForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        YearText = Strings.Right(Str(Date.Now.Year), Len(Str(Date.Now.Year)))
        ' Right space fix 
        If Strings.Left(YearText, 1) = Resources.StringTable.GetString109() Then
            YearText = Strings.Right(YearText, Len(YearText) - 1)
        End If


        YearText = Resources.StringTable.GetString208() & YearText & Resources.StringTable.GetString198()


        Label1.Text = Resources.StringTable.GetString028() & YearText & Resources.StringTable.GetString209()

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' End stops the process at once, skipping other forms' closing handlers.
        If CheckBox1.Checked = False Then
            End
        Else
            Me.Close()
        End If
    End Sub
End Class
