Partial Class Win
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
	Friend WithEvents Label1 As System.Windows.Forms.Label

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	Friend WithEvents cmdContinue As System.Windows.Forms.Button
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.cmdContinue = New System.Windows.Forms.Button
		Me.cmdQuit = New System.Windows.Forms.Button
		Me.Label1 = New System.Windows.Forms.Label
		Me.SuspendLayout()
		'
		'cmdContinue
		'
		Me.cmdContinue.Location = New System.Drawing.Point(8, 192)
		Me.cmdContinue.Name = "cmdContinue"
		Me.cmdContinue.Size = New System.Drawing.Size(75, 56)
		Me.cmdContinue.TabIndex = 0
		Me.cmdContinue.Text = "&Continue"
		'
		'cmdQuit
		'
		Me.cmdQuit.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.cmdQuit.Location = New System.Drawing.Point(184, 192)
		Me.cmdQuit.Name = "cmdQuit"
		Me.cmdQuit.Size = New System.Drawing.Size(75, 56)
		Me.cmdQuit.TabIndex = 2
		Me.cmdQuit.Text = "&Quit"
		'
		'Label1
		'
		Me.Label1.Font = New System.Drawing.Font("Sylfaen", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.Location = New System.Drawing.Point(0, 64)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(296, 40)
		Me.Label1.TabIndex = 3
		Me.Label1.Text = "You Have Completed The Level"
		'
		'Win
		'
		Me.AcceptButton = Me.cmdContinue
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.CancelButton = Me.cmdQuit
		Me.ClientSize = New System.Drawing.Size(292, 266)
		Me.ControlBox = False
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.cmdQuit)
		Me.Controls.Add(Me.cmdContinue)
		Me.Name = "Win"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Congratulations"
		Me.ResumeLayout(False)

	End Sub

	Friend WithEvents cmdQuit As System.Windows.Forms.Button
End Class
