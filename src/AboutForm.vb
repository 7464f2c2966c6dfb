''' <summary>
''' Shows an about window that takes the main window's background image and size, then fills its
''' labels with a year-bearing notice, the file version, the product name and the runtime version. A
''' left-button drag moves the form: mouse-down records the form location and the screen cursor
''' point, and each move shifts the form by the cursor's offset since then. Double-click or Escape
''' closes it, and Button5 opens ExitPromptForm modally. Load writes the shared YearText variable,
''' which ExitPromptForm's Load also overwrites.
''' </summary>
Public Class AboutForm
    ''' <summary>
    ''' These have no declared type, so both are Object and the X/Y arithmetic in MouseMove on them
    ''' is late bound.
    ''' </summary>
    Public DragStartFormLocation
    Public DragStartCursorPosition


    Private Sub AboutForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Right over the full length returns the whole string, so YearText is Str's output, which
        ' reserves a leading sign position for non-negative numbers.
        YearText = Strings.Right(Str(Date.Now.Year), Len(Str(Date.Now.Year)))
        ' Right space fix 
        If Strings.Left(YearText, 1) = Resources.StringTable.GetString109() Then
            YearText = Strings.Right(YearText, Len(YearText) - 1)
        End If
        LabelC.Text = Resources.StringTable.GetString197() & YearText & Resources.StringTable.GetString198()
        Dim FVI As FileVersionInfo = FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly().Location)
        Label1.Text = Resources.StringTable.GetString199() & FVI.FileVersion()
        Label2.Text = Application.ProductName
        Label3.Text = Resources.StringTable.GetString200() & Environment.Version.ToString()
        ' Background
        Me.BackgroundImage = MainForm.PictureBox1.Image
        Me.Width = MainForm.Width
        Me.Height = MainForm.Height
    End Sub

    Private Sub AboutForm_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            DragStartFormLocation = Me.Location()
            DragStartCursorPosition = Me.PointToScreen(New Point(e.X, e.Y))
        End If
    End Sub

    Private Sub AboutForm_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Dim CursorPosition As Point = Me.PointToScreen(New Point(e.X, e.Y))
            ' Worked example: form at (100,100), press at screen (150,120), cursor now at
            ' (170,125) gives a new location of (120,105).
            Me.Location = New Point(DragStartFormLocation.X + CursorPosition.X - DragStartCursorPosition.X, DragStartFormLocation.Y + CursorPosition.Y - DragStartCursorPosition.Y)
        End If
    End Sub

    Private Sub AboutForm_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.DoubleClick
        Me.Close()
    End Sub

    Private Sub AboutForm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim ExitPrompt As New ExitPromptForm()
        ExitPrompt.ShowDialog()
    End Sub

    Private Sub Button5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button5.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub
End Class
