Partial Public Class level2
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents goal As Wall.Wall
    Friend WithEvents Wall1 As Wall.Wall
    Friend WithEvents Wall2 As Wall.Wall
    Friend WithEvents Wall3 As Wall.Wall
    Friend WithEvents Wall4 As Wall.Wall
    Friend WithEvents Wall5 As Wall.Wall
    Friend WithEvents Wall6 As Wall.Wall
    Friend WithEvents Wall7 As Wall.Wall
    Friend WithEvents Wall8 As Wall.Wall
    Friend WithEvents Wall9 As Wall.Wall
    Friend WithEvents Wall10 As Wall.Wall
    Friend WithEvents Wall11 As Wall.Wall
    Friend WithEvents Wall12 As Wall.Wall
    Friend WithEvents tmrMove As System.Windows.Forms.Timer
    Friend WithEvents ball As System.Windows.Forms.PictureBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.goal = New Wall.Wall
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
        Me.Wall11 = New Wall.Wall
        Me.Wall12 = New Wall.Wall
        Me.tmrMove = New System.Windows.Forms.Timer(Me.components)
        Me.ball = New System.Windows.Forms.PictureBox
        Me.SuspendLayout()
        '
        'goal
        '
        Me.goal.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(128, Byte), CType(0, Byte))
        Me.goal.Location = New System.Drawing.Point(648, 264)
        Me.goal.Name = "goal"
        Me.goal.Size = New System.Drawing.Size(16, 16)
        Me.goal.TabIndex = 1
        Me.goal.TabStop = False
        '
        'Wall1
        '
        Me.Wall1.BackColor = System.Drawing.SystemColors.ControlText
        Me.Wall1.Location = New System.Drawing.Point(0, 0)
        Me.Wall1.Name = "Wall1"
        Me.Wall1.Size = New System.Drawing.Size(8, 304)
        Me.Wall1.TabIndex = 2
        Me.Wall1.TabStop = False
        '
        'Wall2
        '
        Me.Wall2.BackColor = System.Drawing.SystemColors.ControlText
        Me.Wall2.Location = New System.Drawing.Point(672, 0)
        Me.Wall2.Name = "Wall2"
        Me.Wall2.Size = New System.Drawing.Size(8, 304)
        Me.Wall2.TabIndex = 3
        Me.Wall2.TabStop = False
        '
        'Wall3
        '
        Me.Wall3.BackColor = System.Drawing.SystemColors.ControlText
        Me.Wall3.Location = New System.Drawing.Point(0, 0)
        Me.Wall3.Name = "Wall3"
        Me.Wall3.Size = New System.Drawing.Size(672, 8)
        Me.Wall3.TabIndex = 4
        Me.Wall3.TabStop = False
        '
        'Wall4
        '
        Me.Wall4.BackColor = System.Drawing.SystemColors.ControlText
        Me.Wall4.Location = New System.Drawing.Point(8, 296)
        Me.Wall4.Name = "Wall4"
        Me.Wall4.Size = New System.Drawing.Size(680, 8)
        Me.Wall4.TabIndex = 5
        Me.Wall4.TabStop = False
        '
        'Wall5
        '
        Me.Wall5.BackColor = System.Drawing.SystemColors.ControlText
        Me.Wall5.Location = New System.Drawing.Point(72, 56)
        Me.Wall5.Name = "Wall5"
        Me.Wall5.Size = New System.Drawing.Size(8, 240)
        Me.Wall5.TabIndex = 6
        Me.Wall5.TabStop = False
        '
        'Wall6
        '
        Me.Wall6.BackColor = System.Drawing.SystemColors.ControlText
        Me.Wall6.Location = New System.Drawing.Point(152, 8)
        Me.Wall6.Name = "Wall6"
        Me.Wall6.Size = New System.Drawing.Size(8, 152)
        Me.Wall6.TabIndex = 7
        Me.Wall6.TabStop = False
        '
        'Wall7
        '
        Me.Wall7.BackColor = System.Drawing.SystemColors.ControlText
        Me.Wall7.Location = New System.Drawing.Point(232, 56)
        Me.Wall7.Name = "Wall7"
        Me.Wall7.Size = New System.Drawing.Size(8, 240)
        Me.Wall7.TabIndex = 8
        Me.Wall7.TabStop = False
        '
        'Wall8
        '
        Me.Wall8.BackColor = System.Drawing.SystemColors.ControlText
        Me.Wall8.Location = New System.Drawing.Point(312, 8)
        Me.Wall8.Name = "Wall8"
        Me.Wall8.Size = New System.Drawing.Size(8, 112)
        Me.Wall8.TabIndex = 9
        Me.Wall8.TabStop = False
        '
        'Wall9
        '
        Me.Wall9.BackColor = System.Drawing.SystemColors.ControlText
        Me.Wall9.Location = New System.Drawing.Point(360, 48)
        Me.Wall9.Name = "Wall9"
        Me.Wall9.Size = New System.Drawing.Size(8, 256)
        Me.Wall9.TabIndex = 10
        Me.Wall9.TabStop = False
        '
        'Wall10
        '
        Me.Wall10.BackColor = System.Drawing.SystemColors.ControlText
        Me.Wall10.Location = New System.Drawing.Point(448, 40)
        Me.Wall10.Name = "Wall10"
        Me.Wall10.Size = New System.Drawing.Size(8, 224)
        Me.Wall10.TabIndex = 11
        Me.Wall10.TabStop = False
        '
        'Wall11
        '
        Me.Wall11.BackColor = System.Drawing.SystemColors.ControlText
        Me.Wall11.Location = New System.Drawing.Point(536, 8)
        Me.Wall11.Name = "Wall11"
        Me.Wall11.Size = New System.Drawing.Size(8, 216)
        Me.Wall11.TabIndex = 12
        Me.Wall11.TabStop = False
        '
        'Wall12
        '
        Me.Wall12.BackColor = System.Drawing.SystemColors.ControlText
        Me.Wall12.Location = New System.Drawing.Point(632, 40)
        Me.Wall12.Name = "Wall12"
        Me.Wall12.Size = New System.Drawing.Size(8, 256)
        Me.Wall12.TabIndex = 13
        Me.Wall12.TabStop = False
        '
        'tmrMove
        '
        Me.tmrMove.Enabled = True
        Me.tmrMove.Interval = 1
        '
        'ball
        '
        Me.ball.BackColor = System.Drawing.Color.Red
        Me.ball.Location = New System.Drawing.Point(16, 272)
        Me.ball.Name = "ball"
        Me.ball.Size = New System.Drawing.Size(16, 16)
        Me.ball.TabIndex = 14
        Me.ball.TabStop = False
        '
        'level2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(680, 302)
        Me.ControlBox = False
        Me.Controls.Add(Me.ball)
        Me.Controls.Add(Me.Wall12)
        Me.Controls.Add(Me.Wall11)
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
        Me.Controls.Add(Me.goal)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "level2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "level2"
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
