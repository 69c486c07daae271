Option Strict Off
Option Explicit On
Public Class GameOver

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call


	End Sub

	''' <summary>
	''' Ends the program as the win dialog's Quit does.
	''' </summary>
	Private Sub cmdQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdQuit.Click

		End
	End Sub

End Class
