Partial Class frmStart
	Inherits System.Windows.Forms.Form

	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Friend WithEvents cmdNew As System.Windows.Forms.Button

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	Friend WithEvents cmdLoad As System.Windows.Forms.Button
	Friend WithEvents lblGame As System.Windows.Forms.Label
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.cmdNew = New System.Windows.Forms.Button
		Me.cmdLoad = New System.Windows.Forms.Button
		Me.lblGame = New System.Windows.Forms.Label
		Me.SuspendLayout()
		'
		'cmdNew
		'
		Me.cmdNew.Location = New System.Drawing.Point(16, 176)
		Me.cmdNew.Name = "cmdNew"
		Me.cmdNew.Size = New System.Drawing.Size(75, 56)
		Me.cmdNew.TabIndex = 0
		Me.cmdNew.Text = "New Game"
		'
		'cmdLoad
		'
		Me.cmdLoad.Location = New System.Drawing.Point(232, 176)
		Me.cmdLoad.Name = "cmdLoad"
		Me.cmdLoad.Size = New System.Drawing.Size(75, 56)
		Me.cmdLoad.TabIndex = 2
		Me.cmdLoad.Text = "Instructions"
		'
		'lblGame
		'
		Me.lblGame.Font = New System.Drawing.Font("Sylfaen", 27.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblGame.Location = New System.Drawing.Point(0, 40)
		Me.lblGame.Name = "lblGame"
		Me.lblGame.Size = New System.Drawing.Size(328, 40)
		Me.lblGame.TabIndex = 4
		Me.lblGame.Text = "Fast Maze"
		Me.lblGame.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'frmStart
		'
		Me.AcceptButton = Me.cmdNew
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.ClientSize = New System.Drawing.Size(328, 266)
		Me.Controls.Add(Me.lblGame)
		Me.Controls.Add(Me.cmdLoad)
		Me.Controls.Add(Me.cmdNew)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Name = "frmStart"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Fast Maze"
		Me.ResumeLayout(False)

	End Sub
End Class
