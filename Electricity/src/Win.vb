' Load clears the shared Direction2 and Direction3 values, Continue hides frmwin and shows the
' form picked by the shared level value, and Quit ends the program.
Option Strict Off
Option Explicit On
Public Class Win

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call


	End Sub

	Private Sub cmdQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdQuit.Click

		End
	End Sub

	Private Sub Win_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		Direction2 = ""
		Direction3 = ""
	End Sub

	Private Sub cmdContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdContinue.Click
		Select Case level
			Case 1
				frmwin.Hide()
				' Only level 1 resets state before showing: the ball goes back to 24, 280 and
				' Direction is cleared.
				Level1.ball.Left = 24
				Level1.ball.Top = 280
				Direction = ""
				Level1.Show()
			Case 2
				frmwin.Hide()
				frmlevel2.Show()
			Case 3
				frmwin.Hide()
				frmlevel3.Show()
		End Select

	End Sub

End Class
