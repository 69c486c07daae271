''' <summary>
''' Runs the first maze level: arrow keys set a shared direction string, and each timer tick moves
''' the ball control by Speed pixels that way. After the move, the ball's rectangle is tested
''' against ten walls and a goal. A wall hit clears the direction, stops the timer, hides this form
''' and shows the game-over form. Reaching the goal shows the win form, sets level to 2 and puts the
''' ball back at its start. The FastMaze module holds the form instances and the speed, direction
''' and rectangle fields the forms share, and Main starts the program on the start form.
''' </summary>
Public Class frmMain
    Private Sub tmrMove_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrMove.Tick
        ' An empty or unmatched Direction selects no case, so after a wall hit clears it the ball
        ' stays still.
        Select Case Direction
            Case "up"
                ball.Top = ball.Top - Speed
            Case "down"
                ball.Top = ball.Top + Speed
            Case "left"
                ball.Left = ball.Left - Speed
            Case "right"
                ball.Left = ball.Left + Speed
        End Select
        ' Only the position is copied each tick, from the ball's new Left and Top; the size was
        ' set in Load.
        rctBall.X = ball.Left
        rctBall.Y = ball.Top

        ' Any wall hit stops the ball and the timer, hides level 1 and shows the game over form.
        If rctBall.IntersectsWith(Wall1.Bound) Then
            Direction = ""
            Level1.Hide()
            game.Show()
            tmrMove.Enabled = False
        End If
        If rctBall.IntersectsWith(Wall2.Bound) Then
            Direction = ""
            Level1.Hide()
            game.Show()
            tmrMove.Enabled = False
        End If
        If rctBall.IntersectsWith(Wall3.Bound) Then
            Direction = ""
            Level1.Hide()
            game.Show()
            tmrMove.Enabled = False
        End If
        If rctBall.IntersectsWith(Wall4.Bound) Then
            Direction = ""
            Level1.Hide()
            game.Show()
            tmrMove.Enabled = False
        End If
        ' Every wall check still runs after an earlier one matched, so overlapping two walls just
        ' repeats the same stop steps.
        If rctBall.IntersectsWith(Wall5.Bound) Then
            Direction = ""
            Level1.Hide()
            game.Show()
            tmrMove.Enabled = False
        End If
        If rctBall.IntersectsWith(Wall6.Bound) Then
            Direction = ""
            Level1.Hide()
            game.Show()
            tmrMove.Enabled = False
        End If
        If rctBall.IntersectsWith(Wall7.Bound) Then
            Direction = ""
            Level1.Hide()
            game.Show()
            tmrMove.Enabled = False
        End If
        If rctBall.IntersectsWith(Wall8.Bound) Then
            Direction = ""
            Level1.Hide()
            game.Show()
            tmrMove.Enabled = False
        End If
        If rctBall.IntersectsWith(Wall9.Bound) Then
            Direction = ""
            Level1.Hide()
            game.Show()
            tmrMove.Enabled = False
        End If
        If rctBall.IntersectsWith(Wall10.Bound) Then
            Direction = ""
            Level1.Hide()
            game.Show()
            tmrMove.Enabled = False
        End If
        ' The goal test comes last, after the wall tests on the same rectangle; on a match the
        ' ball returns to Left 24, Top 280.
        If rctBall.IntersectsWith(Goal.Bound) Then
            Direction = ""
            frmwin.Show()
            Direction = ""
            level = 2
            Level1.Hide()
            ball.Left = 24
            ball.Top = 280

        End If
    End Sub

    Private Sub frmMain_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Only the four arrow keys change Direction; any other key keeps the current one, so the
        ' ball keeps moving.
        If e.KeyCode = Keys.Up Then
            Direction = "up"
        End If
        If e.KeyCode = Keys.Left Then
            Direction = "left"
        End If
        If e.KeyCode = Keys.Right Then
            Direction = "right"
        End If
        If e.KeyCode = Keys.Down Then
            Direction = "down"
        End If
    End Sub

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Level starts at 1 here; with Speed 5, a 100-pixel corridor takes 20 timer ticks to
        ' cross.
        level = 1
        Speed = 5 'set the speed of the ball
        ' Speed and the rectangle size must be set here before ticks move the ball, because an
        ' unset Speed is zero.
        rctBall.Height = ball.Height 'get the height of the ball
        rctBall.Width = ball.Width 'get width of ball

    End Sub

    Private Sub ball_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles ball.Move

    End Sub
End Class
''' <summary>
''' Module fields are created once and shared, so Show and Hide on these instances always act on the
''' same form objects.
''' </summary>
Module FastMaze
    'level1
    Public Level1 As New frmMain()
    Public game As New GameOver()
    Public frmwin As New Win()
    Public Speed As Integer 'set the speed it will move for every timer interval
    Public Direction As String 'will be up, down left or right
    Public rctBall As Rectangle 'the rectangle of the ball used for collision checks
    'level2
    Public Speed2 As Integer
    Public Direction2 As String
    Public rctBall2 As Rectangle
    Public frmlevel2 As New level2()
    'Start
    Public start As New frmStart()
    'level3
    Public Speed3 As Integer
    Public Direction3 As String
    Public rctBall3 As Rectangle
    Public frmlevel3 As New level3()
    'instructions
    Public frminstructions As New instructions()
    'demo finish
    Public frmend As New EndDemo()
    ''' <summary>
    ''' Shared level number: 1 from Load, 2 after the level 1 goal.
    ''' </summary>
    Public level As Integer

    Sub Main()
        ' Application.Run shows the start form and runs the message loop; the program ends when
        ' that form closes.
        Application.Run(start)
    End Sub
End Module
