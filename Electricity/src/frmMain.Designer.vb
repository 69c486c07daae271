<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ball As System.Windows.Forms.PictureBox
    Friend WithEvents tmrMove As System.Windows.Forms.Timer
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
    Friend WithEvents Goal As Wall.Wall
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmMain))
        Me.ball = New System.Windows.Forms.PictureBox
        Me.tmrMove = New System.Windows.Forms.Timer(Me.components)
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
        Me.Goal = New Wall.Wall
        Me.SuspendLayout()
        '
        'ball
        '
        Me.ball.BackColor = System.Drawing.Color.Brown
        Me.ball.Location = New System.Drawing.Point(24, 280)
        Me.ball.Name = "ball"
        Me.ball.Size = New System.Drawing.Size(16, 16)
        Me.ball.TabIndex = 0
        Me.ball.TabStop = False
        '
        'tmrMove
        '
        Me.tmrMove.Enabled = True
        Me.tmrMove.Interval = 1
        '
        'Wall1
        '
        Me.Wall1.BackColor = System.Drawing.SystemColors.ControlText
        Me.Wall1.Location = New System.Drawing.Point(264, 0)
        Me.Wall1.Name = "Wall1"
        Me.Wall1.Size = New System.Drawing.Size(8, 96)
        Me.Wall1.TabIndex = 12
        Me.Wall1.TabStop = False
        '
        'Wall2
        '
        Me.Wall2.BackColor = System.Drawing.SystemColors.ControlText
        Me.Wall2.Location = New System.Drawing.Point(400, 208)
        Me.Wall2.Name = "Wall2"
        Me.Wall2.Size = New System.Drawing.Size(8, 112)
        Me.Wall2.TabIndex = 13
        Me.Wall2.TabStop = False
        '
        'Wall3
        '
        Me.Wall3.BackColor = System.Drawing.SystemColors.ControlText
        Me.Wall3.Location = New System.Drawing.Point(672, 216)
        Me.Wall3.Name = "Wall3"
        Me.Wall3.Size = New System.Drawing.Size(8, 104)
        Me.Wall3.TabIndex = 14
        Me.Wall3.TabStop = False
        '
        'Wall4
        '
        Me.Wall4.BackColor = System.Drawing.SystemColors.ControlText
        Me.Wall4.Location = New System.Drawing.Point(560, 8)
        Me.Wall4.Name = "Wall4"
        Me.Wall4.Size = New System.Drawing.Size(8, 120)
        Me.Wall4.TabIndex = 15
        Me.Wall4.TabStop = False
        '
        'Wall5
        '
        Me.Wall5.BackColor = System.Drawing.SystemColors.ControlText
        Me.Wall5.Location = New System.Drawing.Point(96, 0)
        Me.Wall5.Name = "Wall5"
        Me.Wall5.Size = New System.Drawing.Size(8, 56)
        Me.Wall5.TabIndex = 16
        Me.Wall5.TabStop = False
        '
        'Wall6
        '
        Me.Wall6.BackColor = System.Drawing.SystemColors.ControlText
        Me.Wall6.Location = New System.Drawing.Point(96, 192)
        Me.Wall6.Name = "Wall6"
        Me.Wall6.Size = New System.Drawing.Size(8, 128)
        Me.Wall6.TabIndex = 17
        Me.Wall6.TabStop = False
        '
        'Wall7
        '
        Me.Wall7.BackColor = System.Drawing.SystemColors.ControlText
        Me.Wall7.Location = New System.Drawing.Point(0, 8)
        Me.Wall7.Name = "Wall7"
        Me.Wall7.Size = New System.Drawing.Size(8, 312)
        Me.Wall7.TabIndex = 18
        Me.Wall7.TabStop = False
        '
        'Wall8
        '
        Me.Wall8.BackColor = System.Drawing.SystemColors.ControlText
        Me.Wall8.Location = New System.Drawing.Point(736, 8)
        Me.Wall8.Name = "Wall8"
        Me.Wall8.Size = New System.Drawing.Size(8, 312)
        Me.Wall8.TabIndex = 19
        Me.Wall8.TabStop = False
        '
        'Wall9
        '
        Me.Wall9.BackColor = System.Drawing.SystemColors.ControlText
        Me.Wall9.Location = New System.Drawing.Point(0, 320)
        Me.Wall9.Name = "Wall9"
        Me.Wall9.Size = New System.Drawing.Size(744, 8)
        Me.Wall9.TabIndex = 20
        Me.Wall9.TabStop = False
        '
        'Wall10
        '
        Me.Wall10.BackColor = System.Drawing.SystemColors.ControlText
        Me.Wall10.Location = New System.Drawing.Point(0, 0)
        Me.Wall10.Name = "Wall10"
        Me.Wall10.Size = New System.Drawing.Size(744, 8)
        Me.Wall10.TabIndex = 21
        Me.Wall10.TabStop = False
        '
        'Goal
        '
        Me.Goal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Goal.Location = New System.Drawing.Point(680, 40)
        Me.Goal.Name = "Goal"
        Me.Goal.Size = New System.Drawing.Size(32, 24)
        Me.Goal.TabIndex = 22
        Me.Goal.TabStop = False
        '
        'frmMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(744, 326)
        Me.ControlBox = False
        Me.Controls.Add(Me.Goal)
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
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Level 1"
        Me.ResumeLayout(False)

    End Sub

End Class
