''' <summary>
''' Runs one maze level in which the player steers a ball picture with the arrow keys and must reach
''' a goal without touching a wall. The key handler only records a direction in the shared
''' Direction3 string, and each timer tick moves the ball by Speed3 in that direction. The tick then
''' copies the ball's position into rctBall and tests it against every wall's Bound and then the
''' goal's Bound. A wall hit shows game and stops the timer, while reaching the goal hides frmlevel3
''' and shows frmend.
''' </summary>
Public Class level3

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub level3_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Stores the level number in shared state outside this form.
        level = 3
        ' Sets the step used by every tick, so the ball moves 5 pixels per tick.
        Speed3 = 5
        frmwin.Hide()


    End Sub

    ''' <summary>
    ''' Only the four arrow keys change Direction3, and other keys are ignored. The value is kept
    ''' after the key is released, so the ball keeps moving in the last chosen direction until
    ''' another arrow is pressed or a collision clears it.
    ''' </summary>
    Private Sub level3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Up Then
            Direction3 = "up"
        End If
        If e.KeyCode = Keys.Left Then
            Direction3 = "left"
        End If
        If e.KeyCode = Keys.Right Then
            Direction3 = "right"
        End If
        If e.KeyCode = Keys.Down Then
            Direction3 = "down"

        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' An empty or unknown Direction3 matches no case, so the ball stays still. For example,
        ' with Top at 100, "up" and Speed3 at 5, Top becomes 95.
        Select Case Direction3
            Case "up"
                ball.Top -= Speed3
            Case "down"
                ball.Top += Speed3
            Case "left"
                ball.Left -= Speed3
            Case "right"
                ball.Left += Speed3
        End Select


        ' Only the position is copied, so rctBall's width and height must already match the ball.
        ' Collisions are tested after the move, so the ball can enter a wall by up to Speed3
        ' pixels before it is caught.
        rctBall.X = ball.Left
        rctBall.Y = ball.Top

        ' Clearing Direction3 stops the ball, and stopping the timer ends the level. Every wall is tested,
        ' so the game-over form can be shown more than once in one tick.
        If rctBall.IntersectsWith(Wall1.Bound) Then
            Direction3 = ""
            game.Show()
            Timer1.Enabled = False
        End If
        If rctBall.IntersectsWith(Wall2.Bound) Then
            Direction3 = ""
            game.Show()
            Timer1.Enabled = False
        End If
        If rctBall.IntersectsWith(Wall3.Bound) Then
            Direction3 = ""
            game.Show()
            Timer1.Enabled = False
        End If
        If rctBall.IntersectsWith(Wall4.Bound) Then
            Direction3 = ""
            game.Show()
            Timer1.Enabled = False

        End If
        If rctBall.IntersectsWith(Wall5.Bound) Then
            Direction3 = ""
            game.Show()
            Timer1.Enabled = False
        End If
        If rctBall.IntersectsWith(Wall6.Bound) Then
            Direction3 = ""
            game.Show()
            Timer1.Enabled = False

        End If
        If rctBall.IntersectsWith(Wall7.Bound) Then
            Direction3 = ""
            game.Show()
            Timer1.Enabled = False
        End If
        If rctBall.IntersectsWith(Wall8.Bound) Then
            Direction3 = ""
            game.Show()
            Timer1.Enabled = False
        End If
        If rctBall.IntersectsWith(Wall9.Bound) Then
            Direction3 = ""
            game.Show()
            Timer1.Enabled = False
        End If
        If rctBall.IntersectsWith(Wall10.Bound) Then
            Direction3 = ""
            game.Show()
            Timer1.Enabled = False
        End If

        If rctBall.IntersectsWith(Wall11.Bound) Then
            Direction3 = ""
            game.Show()
            Timer1.Enabled = False
        End If
        If rctBall.IntersectsWith(Wall12.Bound) Then
            Direction3 = ""
            game.Show()
            Timer1.Enabled = False
        End If
        If rctBall.IntersectsWith(Wall13.Bound) Then
            Direction3 = ""
            game.Show()
            Timer1.Enabled = False
        End If
        If rctBall.IntersectsWith(Wall14.Bound) Then
            Direction3 = ""
            game.Show()
            Timer1.Enabled = False
        End If
        If rctBall.IntersectsWith(Wall15.Bound) Then
            Direction3 = ""
            game.Show()
            Timer1.Enabled = False
        End If
        If rctBall.IntersectsWith(Wall16.Bound) Then
            Direction3 = ""
            game.Show()
            Timer1.Enabled = False
        End If
        If rctBall.IntersectsWith(Wall17.Bound) Then
            Direction3 = ""
            game.Show()
            Timer1.Enabled = False

        End If
        If rctBall.IntersectsWith(Wall18.Bound) Then
            Direction3 = ""
            game.Show()
            Timer1.Enabled = False
        End If
        If rctBall.IntersectsWith(Wall19.Bound) Then
            Direction3 = ""
            game.Show()
            Timer1.Enabled = False
        End If
        If rctBall.IntersectsWith(Wall20.Bound) Then
            Direction3 = ""
            game.Show()
            Timer1.Enabled = False
        End If
        If rctBall.IntersectsWith(Wall21.Bound) Then
            Direction3 = ""
            game.Show()
            Timer1.Enabled = False
        End If
        ' The goal is tested after all the walls. A tick that touches both a wall and the goal
        ' therefore shows game and also frmend.
        If rctBall.IntersectsWith(goal.Bound) Then
            Direction3 = ""
            frmlevel3.Hide()
            frmend.Show()
            Timer1.Enabled = False

        End If



    End Sub

    Private Sub level3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.GotFocus

    End Sub
End Class
