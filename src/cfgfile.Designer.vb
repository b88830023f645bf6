<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cfgfile
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents cfg1 As System.Windows.Forms.Button
    Friend WithEvents cfg2 As System.Windows.Forms.Button
    Friend WithEvents cfg3 As System.Windows.Forms.Button
    Friend WithEvents cfg4 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents mpcfg2 As System.Windows.Forms.Button
    Friend WithEvents mpcfg3 As System.Windows.Forms.Button
    Friend WithEvents mpcfg4 As System.Windows.Forms.Button
    Friend WithEvents mpcfg1 As System.Windows.Forms.Button
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(cfgfile))
        Me.cfg1 = New System.Windows.Forms.Button
        Me.cfg2 = New System.Windows.Forms.Button
        Me.cfg3 = New System.Windows.Forms.Button
        Me.cfg4 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.mpcfg2 = New System.Windows.Forms.Button
        Me.mpcfg3 = New System.Windows.Forms.Button
        Me.mpcfg4 = New System.Windows.Forms.Button
        Me.mpcfg1 = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'cfg1
        '
        Me.cfg1.BackColor = System.Drawing.Color.Black
        Me.cfg1.BackgroundImage = CType(resources.GetObject("cfg1.BackgroundImage"), System.Drawing.Image)
        Me.cfg1.ForeColor = System.Drawing.Color.White
        Me.cfg1.Location = New System.Drawing.Point(8, 16)
        Me.cfg1.Name = "cfg1"
        Me.cfg1.Size = New System.Drawing.Size(56, 24)
        Me.cfg1.TabIndex = 0
        Me.cfg1.Text = "Player 1"
        '
        'cfg2
        '
        Me.cfg2.BackColor = System.Drawing.Color.Black
        Me.cfg2.BackgroundImage = CType(resources.GetObject("cfg2.BackgroundImage"), System.Drawing.Image)
        Me.cfg2.ForeColor = System.Drawing.Color.White
        Me.cfg2.Location = New System.Drawing.Point(64, 16)
        Me.cfg2.Name = "cfg2"
        Me.cfg2.Size = New System.Drawing.Size(56, 24)
        Me.cfg2.TabIndex = 1
        Me.cfg2.Text = "Player 2"
        '
        'cfg3
        '
        Me.cfg3.BackColor = System.Drawing.Color.Black
        Me.cfg3.BackgroundImage = CType(resources.GetObject("cfg3.BackgroundImage"), System.Drawing.Image)
        Me.cfg3.ForeColor = System.Drawing.Color.White
        Me.cfg3.Location = New System.Drawing.Point(120, 16)
        Me.cfg3.Name = "cfg3"
        Me.cfg3.Size = New System.Drawing.Size(56, 24)
        Me.cfg3.TabIndex = 2
        Me.cfg3.Text = "Player 3"
        '
        'cfg4
        '
        Me.cfg4.BackColor = System.Drawing.Color.Black
        Me.cfg4.BackgroundImage = CType(resources.GetObject("cfg4.BackgroundImage"), System.Drawing.Image)
        Me.cfg4.ForeColor = System.Drawing.Color.White
        Me.cfg4.Location = New System.Drawing.Point(176, 16)
        Me.cfg4.Name = "cfg4"
        Me.cfg4.Size = New System.Drawing.Size(56, 24)
        Me.cfg4.TabIndex = 3
        Me.cfg4.Text = "Player 4"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label1.Location = New System.Drawing.Point(32, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(192, 16)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Select Profile to Play"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.cfg2)
        Me.GroupBox1.Controls.Add(Me.cfg3)
        Me.GroupBox1.Controls.Add(Me.cfg4)
        Me.GroupBox1.Controls.Add(Me.cfg1)
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(8, 40)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(240, 48)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Single Player Profiles"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Black
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(8, 152)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(240, 24)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "Return"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Location = New System.Drawing.Point(8, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(240, 32)
        Me.GroupBox2.TabIndex = 7
        Me.GroupBox2.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.mpcfg2)
        Me.GroupBox3.Controls.Add(Me.mpcfg3)
        Me.GroupBox3.Controls.Add(Me.mpcfg4)
        Me.GroupBox3.Controls.Add(Me.mpcfg1)
        Me.GroupBox3.ForeColor = System.Drawing.Color.White
        Me.GroupBox3.Location = New System.Drawing.Point(8, 96)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(240, 48)
        Me.GroupBox3.TabIndex = 8
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Multiplayer Configurations"
        '
        'mpcfg2
        '
        Me.mpcfg2.BackColor = System.Drawing.Color.Black
        Me.mpcfg2.BackgroundImage = CType(resources.GetObject("mpcfg2.BackgroundImage"), System.Drawing.Image)
        Me.mpcfg2.ForeColor = System.Drawing.Color.White
        Me.mpcfg2.Location = New System.Drawing.Point(64, 16)
        Me.mpcfg2.Name = "mpcfg2"
        Me.mpcfg2.Size = New System.Drawing.Size(56, 24)
        Me.mpcfg2.TabIndex = 1
        Me.mpcfg2.Text = "Player 2"
        '
        'mpcfg3
        '
        Me.mpcfg3.BackColor = System.Drawing.Color.Black
        Me.mpcfg3.BackgroundImage = CType(resources.GetObject("mpcfg3.BackgroundImage"), System.Drawing.Image)
        Me.mpcfg3.ForeColor = System.Drawing.Color.White
        Me.mpcfg3.Location = New System.Drawing.Point(120, 16)
        Me.mpcfg3.Name = "mpcfg3"
        Me.mpcfg3.Size = New System.Drawing.Size(56, 24)
        Me.mpcfg3.TabIndex = 2
        Me.mpcfg3.Text = "Player 3"
        '
        'mpcfg4
        '
        Me.mpcfg4.BackColor = System.Drawing.Color.Black
        Me.mpcfg4.BackgroundImage = CType(resources.GetObject("mpcfg4.BackgroundImage"), System.Drawing.Image)
        Me.mpcfg4.ForeColor = System.Drawing.Color.White
        Me.mpcfg4.Location = New System.Drawing.Point(176, 16)
        Me.mpcfg4.Name = "mpcfg4"
        Me.mpcfg4.Size = New System.Drawing.Size(56, 24)
        Me.mpcfg4.TabIndex = 3
        Me.mpcfg4.Text = "Player 4"
        '
        'mpcfg1
        '
        Me.mpcfg1.BackColor = System.Drawing.Color.Black
        Me.mpcfg1.BackgroundImage = CType(resources.GetObject("mpcfg1.BackgroundImage"), System.Drawing.Image)
        Me.mpcfg1.ForeColor = System.Drawing.Color.White
        Me.mpcfg1.Location = New System.Drawing.Point(8, 16)
        Me.mpcfg1.Name = "mpcfg1"
        Me.mpcfg1.Size = New System.Drawing.Size(56, 24)
        Me.mpcfg1.TabIndex = 0
        Me.mpcfg1.Text = "Player 1"
        '
        'cfgfile
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(256, 184)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "cfgfile"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "cfgfile"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
