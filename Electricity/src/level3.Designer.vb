Partial Class level3
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Wall1 As Wall.Wall
    Friend WithEvents Wall2 As Wall.Wall
    Friend WithEvents Wall3 As Wall.Wall
    Friend WithEvents Wall4 As Wall.Wall
    Friend WithEvents Wall5 As Wall.Wall
    Friend WithEvents Wall6 As Wall.Wall
    Friend WithEvents Wall7 As Wall.Wall
    Friend WithEvents Wall8 As Wall.Wall
    Friend WithEvents Wall9 As Wall.Wall
    Friend WithEvents ball As System.Windows.Forms.PictureBox
    Friend WithEvents Wall10 As Wall.Wall
    Friend WithEvents goal As Wall.Wall
    Friend WithEvents Wall11 As Wall.Wall
    Friend WithEvents Wall12 As Wall.Wall
    Friend WithEvents Wall13 As Wall.Wall
    Friend WithEvents Wall14 As Wall.Wall
    Friend WithEvents Wall15 As Wall.Wall
    Friend WithEvents Wall16 As Wall.Wall
    Friend WithEvents Wall17 As Wall.Wall
    Friend WithEvents Wall18 As Wall.Wall
    Friend WithEvents Wall19 As Wall.Wall
    Friend WithEvents Wall20 As Wall.Wall
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Wall21 As Wall.Wall
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    '-----------------------------------------------------------------------------
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ball = New System.Windows.Forms.PictureBox
        Me.Wall1 = New Wall.Wall
        Me.Wall2 = New Wall.Wall
        Me.Wall3 = New Wall.Wall
        Me.Wall4 = New Wall.Wall
        Me.Wall5 = New Wall.Wall
        Me.Wall6 = New Wall.Wall
        Me.Wall7 = New Wall.Wall
        Me.Wall8 = New Wall.Wall
        Me.Wall9 = New Wall.Wall
        Me.Wall10 = New Wall.Wall
        Me.Wall12 = New Wall.Wall
        Me.Wall11 = New Wall.Wall
        Me.Wall13 = New Wall.Wall
        Me.Wall14 = New Wall.Wall
        Me.Wall15 = New Wall.Wall
        Me.Wall16 = New Wall.Wall
        Me.Wall17 = New Wall.Wall
        Me.Wall18 = New Wall.Wall
        Me.Wall19 = New Wall.Wall
        Me.Wall20 = New Wall.Wall
        Me.Wall21 = New Wall.Wall
        Me.goal = New Wall.Wall
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'ball
        '
        Me.ball.BackColor = System.Drawing.Color.Red
        Me.ball.Location = New System.Drawing.Point(16, 232)
        Me.ball.Name = "ball"
        Me.ball.Size = New System.Drawing.Size(16, 16)
        Me.ball.TabIndex = 0
        Me.ball.TabStop = False
        '
        'Wall1
        '
        Me.Wall1.BackColor = System.Drawing.SystemColors.ControlText
        Me.Wall1.Location = New System.Drawing.Point(0, 256)
        Me.Wall1.Name = "Wall1"
        Me.Wall1.Size = New System.Drawing.Size(744, 16)
        Me.Wall1.TabIndex = 1
        Me.Wall1.TabStop = False
        '
        'Wall2
        '
        Me.Wall2.BackColor = System.Drawing.SystemColors.ControlText
        Me.Wall2.Location = New System.Drawing.Point(-8, 0)
        Me.Wall2.Name = "Wall2"
        Me.Wall2.Size = New System.Drawing.Size(768, 8)
        Me.Wall2.TabIndex = 2
        Me.Wall2.TabStop = False
        '
        'Wall3
        '
        Me.Wall3.BackColor = System.Drawing.SystemColors.ControlText
        Me.Wall3.Location = New System.Drawing.Point(0, 8)
        Me.Wall3.Name = "Wall3"
        Me.Wall3.Size = New System.Drawing.Size(8, 256)
        Me.Wall3.TabIndex = 3
        Me.Wall3.TabStop = False
        '
        'Wall4
        '
        Me.Wall4.BackColor = System.Drawing.SystemColors.ControlText
        Me.Wall4.Location = New System.Drawing.Point(736, 0)
        Me.Wall4.Name = "Wall4"
        Me.Wall4.Size = New System.Drawing.Size(8, 256)
        Me.Wall4.TabIndex = 4
        Me.Wall4.TabStop = False
        '
        'Wall5
        '
        Me.Wall5.BackColor = System.Drawing.SystemColors.ControlText
        Me.Wall5.Location = New System.Drawing.Point(40, 120)
        Me.Wall5.Name = "Wall5"
        Me.Wall5.Size = New System.Drawing.Size(8, 136)
        Me.Wall5.TabIndex = 5
        Me.Wall5.TabStop = False
        '
        'Wall6
        '
        Me.Wall6.BackColor = System.Drawing.SystemColors.ControlText
        Me.Wall6.Location = New System.Drawing.Point(40, -48)
        Me.Wall6.Name = "Wall6"
        Me.Wall6.Size = New System.Drawing.Size(8, 136)
        Me.Wall6.TabIndex = 6
        Me.Wall6.TabStop = False
        '
        'Wall7
        '
        Me.Wall7.BackColor = System.Drawing.SystemColors.ControlText
        Me.Wall7.Location = New System.Drawing.Point(120, 72)
        Me.Wall7.Name = "Wall7"
        Me.Wall7.Size = New System.Drawing.Size(8, 160)
        Me.Wall7.TabIndex = 7
        Me.Wall7.TabStop = False
        '
        'Wall8
        '
        Me.Wall8.BackColor = System.Drawing.SystemColors.ControlText
        Me.Wall8.Location = New System.Drawing.Point(120, -96)
        Me.Wall8.Name = "Wall8"
        Me.Wall8.Size = New System.Drawing.Size(8, 136)
        Me.Wall8.TabIndex = 8
        Me.Wall8.TabStop = False
        '
        'Wall9
        '
        Me.Wall9.BackColor = System.Drawing.SystemColors.ControlText
        Me.Wall9.Location = New System.Drawing.Point(192, 8)
        Me.Wall9.Name = "Wall9"
        Me.Wall9.Size = New System.Drawing.Size(8, 160)
        Me.Wall9.TabIndex = 9
        Me.Wall9.TabStop = False
        '
        'Wall10
        '
        Me.Wall10.BackColor = System.Drawing.SystemColors.ControlText
        Me.Wall10.Location = New System.Drawing.Point(192, 200)
        Me.Wall10.Name = "Wall10"
        Me.Wall10.Size = New System.Drawing.Size(8, 160)
        Me.Wall10.TabIndex = 10
        Me.Wall10.TabStop = False
        '
        'Wall12
        '
        Me.Wall12.BackColor = System.Drawing.SystemColors.ControlText
        Me.Wall12.Location = New System.Drawing.Point(288, 8)
        Me.Wall12.Name = "Wall12"
        Me.Wall12.Size = New System.Drawing.Size(8, 120)
        Me.Wall12.TabIndex = 12
        Me.Wall12.TabStop = False
        '
        'Wall11
        '
        Me.Wall11.BackColor = System.Drawing.SystemColors.ControlText
        Me.Wall11.Location = New System.Drawing.Point(288, 152)
        Me.Wall11.Name = "Wall11"
        Me.Wall11.Size = New System.Drawing.Size(8, 120)
        Me.Wall11.TabIndex = 13
        Me.Wall11.TabStop = False
        '
        'Wall13
        '
        Me.Wall13.BackColor = System.Drawing.SystemColors.ControlText
        Me.Wall13.Location = New System.Drawing.Point(360, 0)
        Me.Wall13.Name = "Wall13"
        Me.Wall13.Size = New System.Drawing.Size(8, 160)
        Me.Wall13.TabIndex = 14
        Me.Wall13.TabStop = False
        '
        'Wall14
        '
        Me.Wall14.BackColor = System.Drawing.SystemColors.ControlText
        Me.Wall14.Location = New System.Drawing.Point(408, 96)
        Me.Wall14.Name = "Wall14"
        Me.Wall14.Size = New System.Drawing.Size(8, 160)
        Me.Wall14.TabIndex = 15
        Me.Wall14.TabStop = False
        '
        'Wall15
        '
        Me.Wall15.BackColor = System.Drawing.SystemColors.ControlText
        Me.Wall15.Location = New System.Drawing.Point(456, 8)
        Me.Wall15.Name = "Wall15"
        Me.Wall15.Size = New System.Drawing.Size(8, 216)
        Me.Wall15.TabIndex = 16
        Me.Wall15.TabStop = False
        '
        'Wall16
        '
        Me.Wall16.BackColor = System.Drawing.SystemColors.ControlText
        Me.Wall16.Location = New System.Drawing.Point(504, 32)
        Me.Wall16.Name = "Wall16"
        Me.Wall16.Size = New System.Drawing.Size(8, 232)
        Me.Wall16.TabIndex = 17
        Me.Wall16.TabStop = False
        '
        'Wall17
        '
        Me.Wall17.BackColor = System.Drawing.SystemColors.ControlText
        Me.Wall17.Location = New System.Drawing.Point(568, 8)
        Me.Wall17.Name = "Wall17"
        Me.Wall17.Size = New System.Drawing.Size(8, 176)
        Me.Wall17.TabIndex = 18
        Me.Wall17.TabStop = False
        '
        'Wall18
        '
        Me.Wall18.BackColor = System.Drawing.SystemColors.ControlText
        Me.Wall18.Location = New System.Drawing.Point(568, 216)
        Me.Wall18.Name = "Wall18"
        Me.Wall18.Size = New System.Drawing.Size(8, 48)
        Me.Wall18.TabIndex = 19
        Me.Wall18.TabStop = False
        '
        'Wall19
        '
        Me.Wall19.BackColor = System.Drawing.SystemColors.ControlText
        Me.Wall19.Location = New System.Drawing.Point(632, 0)
        Me.Wall19.Name = "Wall19"
        Me.Wall19.Size = New System.Drawing.Size(8, 104)
        Me.Wall19.TabIndex = 20
        Me.Wall19.TabStop = False
        '
        'Wall20
        '
        Me.Wall20.BackColor = System.Drawing.SystemColors.ControlText
        Me.Wall20.Location = New System.Drawing.Point(632, 136)
        Me.Wall20.Name = "Wall20"
        Me.Wall20.Size = New System.Drawing.Size(8, 120)
        Me.Wall20.TabIndex = 21
        Me.Wall20.TabStop = False
        '
        'Wall21
        '
        Me.Wall21.BackColor = System.Drawing.SystemColors.ControlText
        Me.Wall21.Location = New System.Drawing.Point(680, 8)
        Me.Wall21.Name = "Wall21"
        Me.Wall21.Size = New System.Drawing.Size(8, 216)
        Me.Wall21.TabIndex = 22
        Me.Wall21.TabStop = False
        '
        'goal
        '
        Me.goal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.goal.Location = New System.Drawing.Point(712, 24)
        Me.goal.Name = "goal"
        Me.goal.Size = New System.Drawing.Size(16, 16)
        Me.goal.TabIndex = 23
        Me.goal.TabStop = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1
        '
        'level3
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(744, 266)
        Me.ControlBox = False
        Me.Controls.Add(Me.goal)
        Me.Controls.Add(Me.Wall21)
        Me.Controls.Add(Me.Wall20)
        Me.Controls.Add(Me.Wall19)
        Me.Controls.Add(Me.Wall18)
        Me.Controls.Add(Me.Wall17)
        Me.Controls.Add(Me.Wall16)
        Me.Controls.Add(Me.Wall15)
        Me.Controls.Add(Me.Wall14)
        Me.Controls.Add(Me.Wall13)
        Me.Controls.Add(Me.Wall11)
        Me.Controls.Add(Me.Wall12)
        Me.Controls.Add(Me.Wall10)
        Me.Controls.Add(Me.Wall9)
        Me.Controls.Add(Me.Wall8)
        Me.Controls.Add(Me.Wall7)
        Me.Controls.Add(Me.Wall6)
        Me.Controls.Add(Me.Wall5)
        Me.Controls.Add(Me.Wall4)
        Me.Controls.Add(Me.Wall3)
        Me.Controls.Add(Me.Wall2)
        Me.Controls.Add(Me.Wall1)
        Me.Controls.Add(Me.ball)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "level3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "level 3"
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
