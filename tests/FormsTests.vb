Imports AboutForms.Resources

''' <summary>
''' Runs the program from its own start and, on a timer inside its message loops, hands each
''' step the topmost open form once that form is of the step's type.
''' </summary>
Public Class FormsTests
    Private ReadOnly Steps As New Queue(Of KeyValuePair(Of Type, Action(Of Form)))

    Private Sub OnTop(Of T As Form)(ByVal act As Action(Of T))
        Steps.Enqueue(New KeyValuePair(Of Type, Action(Of Form))(GetType(T), Sub(shown) act(DirectCast(shown, T))))
    End Sub

    ''' <summary>
    ''' Starts the program and returns when its main window has closed; a failing or never-run
    ''' step ends the program and fails the test.
    ''' </summary>
    Private Sub RunProgram()
        Dim failure As Exception = Nothing
        Dim deadline As Date = Date.Now.AddSeconds(30)
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick,
                Sub()
                    If Application.OpenForms.Count = 0 Then Return
                    Dim top As Form = Application.OpenForms(Application.OpenForms.Count - 1)
                    If failure IsNot Nothing Then
                        ' Ends the program after a failure, a window a tick.
                        top.Close()
                    ElseIf Steps.Count > 0 AndAlso Steps.Peek().Key.IsInstanceOfType(top) Then
                        ' Posted, as Mono's timer does not tick while its handler runs, and a step
                        ' may wait in a modal dialog's loop.
                        Dim current As Action(Of Form) = Steps.Dequeue().Value
                        top.BeginInvoke(New Action(
                            Sub()
                                Try
                                    current(top)
                                Catch ex As Exception
                                    failure = ex
                                End Try
                            End Sub))
                    ElseIf Date.Now > deadline Then
                        failure = New TimeoutException("Still on top: " & top.GetType().Name)
                    End If
                End Sub
            timer.Start()
            MainForm.Main()
        End Using
        If failure IsNot Nothing Then Throw New Exception("Step failed", failure)
        Assert.Empty(Steps)
    End Sub

    ''' <summary>
    ''' Calls a control's protected event raiser, as Windows Forms does on input.
    ''' </summary>
    Private Shared Sub Raise(ByVal target As Control, ByVal raiser As String, ByVal e As EventArgs)
        GetType(Control).GetMethod(raiser, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(target, {e})
    End Sub

    Private Sub CloseMainWindow()
        OnTop(Of MainForm)(Sub(main) main.Close())
    End Sub

    ''' <summary>
    ''' Runs the program and hands act the About screen shown at start, then closes it and the main
    ''' window.
    ''' </summary>
    Private Sub RunAbout(ByVal act As Action(Of AboutForm))
        OnTop(Of AboutForm)(
            Sub(about)
                act(about)
                about.Close()
            End Sub)
        CloseMainWindow()
        RunProgram()
    End Sub

    ''' <summary>
    ''' Runs the program with Button5 pressed on the About screen, hands the exit prompt to act, and
    ''' expects the About screen back on top when act is done.
    ''' </summary>
    Private Sub RunExitPrompt(ByVal act As Action(Of ExitPromptForm))
        OnTop(Of AboutForm)(Sub(about) about.Button5.PerformClick())
        OnTop(act)
        OnTop(Of AboutForm)(Sub(about) about.Close())
        CloseMainWindow()
        RunProgram()
    End Sub

    <Fact>
    Public Sub StartShowsAboutOverMainWindowAndPictureClickShowsItAgain()
        Dim owners As New List(Of Form)
        Dim closeAbout As Action(Of AboutForm) =
            Sub(about)
                Assert.True(about.Modal)
                owners.Add(about.Owner)
                about.Close()
            End Sub
        OnTop(closeAbout)
        OnTop(Of MainForm)(Sub(main) Raise(main.PictureBox1, "OnClick", EventArgs.Empty))
        OnTop(closeAbout)
        CloseMainWindow()
        RunProgram()
        Assert.Equal(2, owners.Count)
        Assert.All(owners, Sub(owner) Assert.IsType(Of MainForm)(owner))
    End Sub

    <Fact>
    Public Sub AboutShowsVersionsYearAndTakesMainWindowsPictureAndSize()
        RunAbout(
            Sub(about)
                Dim main As MainForm = about.Owner
                Dim program As FileVersionInfo = FileVersionInfo.GetVersionInfo(GetType(AboutForm).Assembly.Location)
                Assert.Equal(StringTable.GetString199() & program.FileVersion, about.Label1.Text)
                Assert.Equal(program.ProductName, about.Label2.Text)
                Assert.Equal(StringTable.GetString200() & Environment.Version.ToString(), about.Label3.Text)
                Assert.StartsWith(StringTable.GetString197(), about.LabelC.Text)
                Assert.Contains(CStr(Date.Now.Year), about.LabelC.Text)
                Assert.EndsWith(StringTable.GetString198(), about.LabelC.Text)
                Assert.Same(main.PictureBox1.Image, about.BackgroundImage)
                Assert.Equal(main.Size, about.Size)
            End Sub)
    End Sub

    <Fact>
    Public Sub LeftDragMovesAboutByCursorsTravelAndOtherButtonsDoNot()
        RunAbout(
            Sub(about)
                Dim moved As Point = about.Location + New Size(10, -5)
                Raise(about, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 300, 200, 0))
                Raise(about, "OnMouseDown", New MouseEventArgs(MouseButtons.Right, 1, 0, 0, 0))
                Raise(about, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 310, 195, 0))
                Assert.Equal(moved, about.Location)
                Raise(about, "OnMouseMove", New MouseEventArgs(MouseButtons.Right, 0, 350, 250, 0))
                Assert.Equal(moved, about.Location)
            End Sub)
    End Sub

    <Fact>
    Public Sub AboutClosesOnEscapeAlsoFromButton5AndOnDoubleClickButNotOnOtherKeys()
        OnTop(Of AboutForm)(
            Sub(about)
                Raise(about, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                Raise(about.Button5, "OnKeyDown", New KeyEventArgs(Keys.Space))
                Assert.True(about.Visible)
                Raise(about, "OnKeyDown", New KeyEventArgs(Keys.Escape))
            End Sub)
        OnTop(Of MainForm)(Sub(main) Raise(main.PictureBox1, "OnClick", EventArgs.Empty))
        OnTop(Of AboutForm)(Sub(about) Raise(about.Button5, "OnKeyDown", New KeyEventArgs(Keys.Escape)))
        OnTop(Of MainForm)(Sub(main) Raise(main.PictureBox1, "OnClick", EventArgs.Empty))
        OnTop(Of AboutForm)(Sub(about) Raise(about, "OnDoubleClick", EventArgs.Empty))
        CloseMainWindow()
        RunProgram()
    End Sub

    <Fact>
    Public Sub Button5OpensExitPromptAsModalDialog()
        RunExitPrompt(
            Sub(prompt)
                Assert.True(prompt.Modal)
                prompt.Close()
            End Sub)
    End Sub

    ''' <summary>
    ''' The unticked box ends the whole process, this test run with it, so only the ticked one is run.
    ''' </summary>
    <Fact>
    Public Sub ExitPromptShowsYearAndWithBoxTickedOnlyCloses()
        RunExitPrompt(
            Sub(prompt)
                Assert.StartsWith(StringTable.GetString028() & StringTable.GetString208(), prompt.Label1.Text)
                Assert.Contains(CStr(Date.Now.Year), prompt.Label1.Text)
                Assert.EndsWith(StringTable.GetString198() & StringTable.GetString209(), prompt.Label1.Text)
                prompt.CheckBox1.Checked = True
                prompt.Button1.PerformClick()
            End Sub)
    End Sub
End Class
