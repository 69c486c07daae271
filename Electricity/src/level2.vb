' A maze level where the arrow keys choose a direction and a timer moves the ball control by Speed
' pixels on each tick in that direction. After each move, a rectangle sized to the ball is placed
' at the ball's new spot and tested against twelve wall bounds and a goal bound. Hitting a wall
' stops the ball and the timer and shows game. Reaching the goal hides frmlevel2, sets level to 3
' and shows frmwin. Load must run first so the hit-test rectangle has the ball's size.
Partial Public Class level2
    ''' <summary>
    ''' Hit-test rectangle whose size is copied from ball in Load and whose position is refreshed on
    ''' every tick.
    ''' </summary>
    Dim rctball As Rectangle

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    Private Sub tmrMove_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrMove.Tick
        ' Any other value, including the empty string set after a hit, leaves the ball still; with
        ' Speed 6, "up" moves Top from 100 to 94.
        Select Case Direction2

            Case "up"
                ball.Top -= Speed
            Case "down"
                ball.Top += Speed
            Case "left"
                ball.Left -= Speed
            Case "right"
                ball.Left += Speed
        End Select
        ' Syncing after the move makes the tests below use the new position.
        rctball.X = ball.Left
        rctball.Y = ball.Top
        If rctball.IntersectsWith(Wall1.Bound) Then
            ' Clearing the direction halts the block, and stopping the timer ends the level.
            Direction2 = ""
            game.Show()
            tmrMove.Enabled = False
        End If
        If rctball.IntersectsWith(Wall2.Bound) Then
            Direction2 = ""
            game.Show()
            tmrMove.Enabled = False
        End If
        If rctball.IntersectsWith(Wall3.Bound) Then
            Direction2 = ""
            game.Show()
            tmrMove.Enabled = False
        End If
        If rctball.IntersectsWith(Wall4.Bound) Then
            Direction2 = ""
            game.Show()
            tmrMove.Enabled = False
        End If
        If rctball.IntersectsWith(Wall5.Bound) Then
            Direction2 = ""
            game.Show()
            tmrMove.Enabled = False
        End If
        If rctball.IntersectsWith(Wall6.Bound) Then
            Direction2 = ""
            game.Show()
            tmrMove.Enabled = False
        End If
        If rctball.IntersectsWith(Wall7.Bound) Then
            Direction2 = ""
            game.Show()
            tmrMove.Enabled = False
        End If
        If rctball.IntersectsWith(Wall8.Bound) Then
            Direction2 = ""
            game.Show()
            tmrMove.Enabled = False
        End If
        If rctball.IntersectsWith(Wall9.Bound) Then
            Direction2 = ""
            game.Show()
            tmrMove.Enabled = False
        End If
        If rctball.IntersectsWith(Wall10.Bound) Then
            Direction2 = ""
            game.Show()
            tmrMove.Enabled = False
        End If
        If rctball.IntersectsWith(Wall11.Bound) Then
            Direction2 = ""
            game.Show()
            tmrMove.Enabled = False
        End If
        If rctball.IntersectsWith(Wall12.Bound) Then
            Direction2 = ""
            game.Show()
            tmrMove.Enabled = False
        End If
        ' Walls are checked first, but if a wall and the goal both intersect on one tick, both
        ' branches run.
        If rctball.IntersectsWith(goal.Bound) Then
            Direction2 = ""
            frmlevel2.Hide()
            level = 3
            frmwin.Show()
            tmrMove.Enabled = False
        End If

    End Sub

    Private Sub level2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Other keys leave Direction2 unchanged, so the ball keeps its last heading.
        If e.KeyCode = Keys.Up Then Direction2 = "up"
        If e.KeyCode = Keys.Left Then Direction2 = "left"
        If e.KeyCode = Keys.Right Then Direction2 = "right"
        If e.KeyCode = Keys.Down Then Direction2 = "down"
    End Sub

    Private Sub level2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        level = 2
        Speed = 6
        rctball.Height = ball.Height
        rctball.Width = ball.Width
    End Sub
End Class
