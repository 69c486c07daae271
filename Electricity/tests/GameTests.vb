' The forms are made once by module FastMaze and shared by every test, and their timers tick only
' on the thread that made them, so all tests run one at a time on one thread.
<Assembly: CollectionBehavior(DisableTestParallelization:=True, MaxParallelThreads:=1)>

''' <summary>
''' Drives the real forms of module FastMaze: their buttons, their KeyDown handling and their timers.
''' </summary>
Public Class GameTests

    ''' <summary>
    ''' Each test starts with every form hidden and every block standing still. Level 1 is loaded
    ''' first, as in the game, since level 3 tests the rctBall that level 1's Load sizes.
    ''' </summary>
    Public Sub New()
        Level1.Show()
        For Each form As Form In New Form() {start, Level1, frmlevel2, frmlevel3, game, frmwin, frmend}
            form.Hide()
        Next
        Direction = ""
        Direction2 = ""
        Direction3 = ""
        ' A wall hit stops a level's timer, and so do the goals of levels 2 and 3. Each block is put
        ' outside its maze first, so that the restarted timers do not meet the last test's hit again.
        For Each ball In New PictureBox() {Level1.ball, frmlevel2.ball, frmlevel3.ball}
            ball.Location = New Point(-100, -100)
        Next
        Level1.tmrMove.Enabled = True
        frmlevel2.tmrMove.Enabled = True
        frmlevel3.Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Pumps the message loop, and so the forms' timers, until done holds or the time is up.
    ''' </summary>
    Private Shared Function PumpUntil(done As Func(Of Boolean), Optional milliseconds As Integer = 5000) As Boolean
        Dim clock = Diagnostics.Stopwatch.StartNew()
        Do Until done() OrElse clock.ElapsedMilliseconds > milliseconds
            Application.DoEvents()
        Loop
        Return done()
    End Function

    ''' <summary>
    ''' Presses an arrow key on a level, through that form's own KeyDown handling.
    ''' </summary>
    Private Shared Sub Press(form As Form, key As Keys)
        Dim onKeyDown = GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        onKeyDown.Invoke(form, New Object() {New KeyEventArgs(key)})
    End Sub

    ''' <summary>
    ''' Shows a level, puts its block one pixel before target and sends it there with the arrow key.
    ''' </summary>
    Private Shared Sub Approach(form As Form, ball As PictureBox, target As Control, key As Keys)
        form.Show()
        Select Case key
            Case Keys.Right
                ball.Location = New Point(target.Left - ball.Width - 1, target.Top)
            Case Keys.Down
                ball.Location = New Point(target.Left, target.Top - ball.Height - 1)
            Case Keys.Up
                ball.Location = New Point(target.Left, target.Bottom + 1)
        End Select
        Press(form, key)
    End Sub

    ''' <summary>
    ''' Asserts that the block is hit and stopped, and that the level stays over: game over, once
    ''' hidden, is not shown again, and an arrow key no longer moves the block.
    ''' </summary>
    Private Shared Sub AssertStopped(form As Form, ball As PictureBox, direction As Func(Of String))
        Assert.True(PumpUntil(Function() game.Visible))
        Assert.Equal("", direction())
        game.Hide()
        Press(form, Keys.Left)
        Dim stoppedAt = ball.Location
        PumpUntil(Function() game.Visible OrElse ball.Location <> stoppedAt, 200)
        Assert.False(game.Visible)
        Assert.Equal(stoppedAt, ball.Location)
    End Sub

    <Fact>
    Public Sub StartShowsTheStartForm()
        Dim shown = False
        ' Destroying the start form's window ends Main's message loop as closing it would, but
        ' leaves the shared form undisposed for the other tests.
        Dim look As EventHandler = Sub()
                                       shown = start.Visible AndAlso start.Text = "Fast Maze"
                                       GetType(Control).GetMethod("DestroyHandle", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(start, Nothing)
                                   End Sub
        AddHandler Application.Idle, look
        FastMaze.Main()
        RemoveHandler Application.Idle, look
        Assert.True(shown)
    End Sub

    <Fact>
    Public Sub NewGameHidesTheStartFormAndShowsLevel1()
        start.Show()
        level = 3
        start.cmdNew.PerformClick()
        Assert.False(start.Visible)
        Assert.True(Level1.Visible)
        Assert.Equal(1, level)
    End Sub

    <Fact>
    Public Sub ArrowKeyMovesTheBlockStepByStep()
        Level1.Show()
        Level1.ball.Location = New Point(24, 280)
        Press(Level1, Keys.Right)
        Assert.Equal("right", Direction)
        Assert.True(PumpUntil(Function() Level1.ball.Left >= 24 + 3 * Speed))
        Assert.Equal(0, (Level1.ball.Left - 24) Mod Speed)
        Assert.Equal(280, Level1.ball.Top)
    End Sub

    <Fact>
    Public Sub RunningIntoAWallStopsTheBlockAndShowsGameOver()
        Approach(Level1, Level1.ball, Level1.Wall6, Keys.Right)
        AssertStopped(Level1, Level1.ball, Function() Direction)
        Assert.False(Level1.Visible)

        Approach(frmlevel2, frmlevel2.ball, frmlevel2.Wall5, Keys.Right)
        AssertStopped(frmlevel2, frmlevel2.ball, Function() Direction2)

        Approach(frmlevel3, frmlevel3.ball, frmlevel3.Wall5, Keys.Right)
        AssertStopped(frmlevel3, frmlevel3.ball, Function() Direction3)
    End Sub

    <Fact>
    Public Sub GoalsOfLevels1And2ShowTheWinDialog()
        Approach(Level1, Level1.ball, Level1.Goal, Keys.Down)
        Assert.True(PumpUntil(Function() frmwin.Visible))
        Assert.False(Level1.Visible)
        Assert.Equal(2, level)
        Assert.Equal(New Point(24, 280), Level1.ball.Location)

        frmwin.Hide()
        Approach(frmlevel2, frmlevel2.ball, frmlevel2.goal, Keys.Down)
        Assert.True(PumpUntil(Function() frmwin.Visible))
        Assert.False(frmlevel2.Visible)
        Assert.Equal(3, level)
        Assert.False(frmlevel2.tmrMove.Enabled)
    End Sub

    <Fact>
    Public Sub ContinueShowsTheLevelThatLevelNames()
        level = 2
        frmwin.Show()
        frmwin.cmdContinue.PerformClick()
        Assert.False(frmwin.Visible)
        Assert.True(frmlevel2.Visible)

        level = 3
        frmwin.Show()
        frmwin.cmdContinue.PerformClick()
        Assert.False(frmwin.Visible)
        Assert.True(frmlevel3.Visible)
    End Sub

    <Fact>
    Public Sub GoalOfLevel3ShowsTheEndOfDemoNotice()
        Approach(frmlevel3, frmlevel3.ball, frmlevel3.goal, Keys.Up)
        Assert.True(PumpUntil(Function() frmend.Visible))
        Assert.False(frmlevel3.Visible)
        Assert.False(frmlevel3.Timer1.Enabled)
    End Sub

    <Fact>
    Public Sub InstructionsOpenAgainAfterTheyAreClosed()
        start.Show()
        Dim timesRead = 0
        Using closer As New Timer With {.Interval = 1, .Enabled = True}
            AddHandler closer.Tick, Sub()
                                        If frminstructions.Visible Then
                                            timesRead += 1
                                            frminstructions.Close()
                                        End If
                                    End Sub
            For Each click In Enumerable.Range(1, 2)
                start.cmdLoad.PerformClick()
                PumpUntil(Function() Not frminstructions.Visible)
            Next
        End Using
        Assert.Equal(2, timesRead)
    End Sub

    <Fact>
    Public Sub WallBoundsAreWhereTheFormsPutTheWalls()
        For Each form As Form In New Form() {Level1, frmlevel2, frmlevel3}
            form.Show()
            For Each mazeWall In form.Controls.OfType(Of Wall.Wall)()
                Assert.Equal(mazeWall.Bounds, mazeWall.Bound)
            Next
        Next
    End Sub
End Class
