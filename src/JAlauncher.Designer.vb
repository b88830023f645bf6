Partial Class JAlauncher
    Inherits System.Windows.Forms.Form

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

	'Required for Windows Form Designer support
	Friend WithEvents SPlauncher As System.Windows.Forms.Button
	Friend WithEvents MPlauncher As System.Windows.Forms.Button
	Friend WithEvents ExitLauncher As System.Windows.Forms.Button
	Friend WithEvents launcherlbl As System.Windows.Forms.Label
	Friend WithEvents userlvl As System.Windows.Forms.Button
	Friend WithEvents playercfg As System.Windows.Forms.Button
	Friend WithEvents lvlSelect As System.Windows.Forms.Button
	Friend WithEvents Label1 As System.Windows.Forms.Label
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(JAlauncher))
        Me.SPlauncher = New System.Windows.Forms.Button
        Me.MPlauncher = New System.Windows.Forms.Button
        Me.ExitLauncher = New System.Windows.Forms.Button
        Me.launcherlbl = New System.Windows.Forms.Label
        Me.userlvl = New System.Windows.Forms.Button
        Me.playercfg = New System.Windows.Forms.Button
        Me.lvlSelect = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'SPlauncher
        '
        Me.SPlauncher.BackColor = System.Drawing.Color.Black
        Me.SPlauncher.BackgroundImage = CType(resources.GetObject("SPlauncher.BackgroundImage"), System.Drawing.Image)
        Me.SPlauncher.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SPlauncher.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SPlauncher.ForeColor = System.Drawing.Color.White
        Me.SPlauncher.Location = New System.Drawing.Point(16, 264)
        Me.SPlauncher.Name = "SPlauncher"
        Me.SPlauncher.Size = New System.Drawing.Size(272, 24)
        Me.SPlauncher.TabIndex = 1
        Me.SPlauncher.Text = ".:Single Player:."
        '
        'MPlauncher
        '
        Me.MPlauncher.BackgroundImage = CType(resources.GetObject("MPlauncher.BackgroundImage"), System.Drawing.Image)
        Me.MPlauncher.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MPlauncher.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MPlauncher.ForeColor = System.Drawing.Color.White
        Me.MPlauncher.Location = New System.Drawing.Point(16, 296)
        Me.MPlauncher.Name = "MPlauncher"
        Me.MPlauncher.Size = New System.Drawing.Size(272, 24)
        Me.MPlauncher.TabIndex = 2
        Me.MPlauncher.Text = ".:Multiplayer:."
        '
        'ExitLauncher
        '
        Me.ExitLauncher.BackgroundImage = CType(resources.GetObject("ExitLauncher.BackgroundImage"), System.Drawing.Image)
        Me.ExitLauncher.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExitLauncher.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitLauncher.ForeColor = System.Drawing.Color.White
        Me.ExitLauncher.Location = New System.Drawing.Point(16, 328)
        Me.ExitLauncher.Name = "ExitLauncher"
        Me.ExitLauncher.Size = New System.Drawing.Size(272, 24)
        Me.ExitLauncher.TabIndex = 3
        Me.ExitLauncher.Text = ".:Exit:."
        '
        'launcherlbl
        '
        Me.launcherlbl.BackColor = System.Drawing.Color.Transparent
        Me.launcherlbl.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.launcherlbl.Font = New System.Drawing.Font("Arial Rounded MT Bold", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.launcherlbl.ForeColor = System.Drawing.Color.Black
        Me.launcherlbl.Location = New System.Drawing.Point(264, 13)
        Me.launcherlbl.Name = "launcherlbl"
        Me.launcherlbl.Size = New System.Drawing.Size(32, 16)
        Me.launcherlbl.TabIndex = 4
        Me.launcherlbl.Text = "about"
        Me.launcherlbl.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'userlvl
        '
        Me.userlvl.BackColor = System.Drawing.Color.Black
        Me.userlvl.BackgroundImage = CType(resources.GetObject("userlvl.BackgroundImage"), System.Drawing.Image)
        Me.userlvl.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.userlvl.ForeColor = System.Drawing.Color.White
        Me.userlvl.Location = New System.Drawing.Point(208, 246)
        Me.userlvl.Name = "userlvl"
        Me.userlvl.Size = New System.Drawing.Size(80, 16)
        Me.userlvl.TabIndex = 8
        Me.userlvl.Text = "User Level"
        '
        'playercfg
        '
        Me.playercfg.BackColor = System.Drawing.Color.Black
        Me.playercfg.BackgroundImage = CType(resources.GetObject("playercfg.BackgroundImage"), System.Drawing.Image)
        Me.playercfg.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playercfg.ForeColor = System.Drawing.Color.White
        Me.playercfg.Location = New System.Drawing.Point(16, 246)
        Me.playercfg.Name = "playercfg"
        Me.playercfg.Size = New System.Drawing.Size(80, 16)
        Me.playercfg.TabIndex = 9
        Me.playercfg.Text = "User Profile"
        '
        'lvlSelect
        '
        Me.lvlSelect.BackColor = System.Drawing.Color.Black
        Me.lvlSelect.BackgroundImage = CType(resources.GetObject("lvlSelect.BackgroundImage"), System.Drawing.Image)
        Me.lvlSelect.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvlSelect.ForeColor = System.Drawing.Color.White
        Me.lvlSelect.Location = New System.Drawing.Point(112, 246)
        Me.lvlSelect.Name = "lvlSelect"
        Me.lvlSelect.Size = New System.Drawing.Size(80, 16)
        Me.lvlSelect.TabIndex = 10
        Me.lvlSelect.Text = "Level Select"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(13, 240)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(279, 104)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Label1"
        '
        'JAlauncher
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(304, 368)
        Me.Controls.Add(Me.lvlSelect)
        Me.Controls.Add(Me.playercfg)
        Me.Controls.Add(Me.userlvl)
        Me.Controls.Add(Me.launcherlbl)
        Me.Controls.Add(Me.ExitLauncher)
        Me.Controls.Add(Me.MPlauncher)
        Me.Controls.Add(Me.SPlauncher)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "JAlauncher"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Jedi Academy Launcher v1.1"
        Me.TransparencyKey = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ResumeLayout(False)

    End Sub

End Class
