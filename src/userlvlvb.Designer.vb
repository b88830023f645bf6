<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class userlvlvb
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
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lvlstart As System.Windows.Forms.Button
    Friend WithEvents levelname As System.Windows.Forms.TextBox
    Friend WithEvents lvllaunchreturn As System.Windows.Forms.Button
    Friend WithEvents mplayerlaunch As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(userlvlvb))
        Me.levelname = New System.Windows.Forms.TextBox()
        Me.lvlstart = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.mplayerlaunch = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lvllaunchreturn = New System.Windows.Forms.Button()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'levelname
        '
        Me.levelname.Location = New System.Drawing.Point(8, 16)
        Me.levelname.Name = "levelname"
        Me.levelname.Size = New System.Drawing.Size(168, 20)
        Me.levelname.TabIndex = 8
        Me.levelname.Text = ""
        '
        'lvlstart
        '
        Me.lvlstart.BackgroundImage = CType(resources.GetObject("lvlstart.BackgroundImage"), System.Drawing.Image)
        Me.lvlstart.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvlstart.Location = New System.Drawing.Point(8, 40)
        Me.lvlstart.Name = "lvlstart"
        Me.lvlstart.Size = New System.Drawing.Size(80, 32)
        Me.lvlstart.TabIndex = 9
        Me.lvlstart.Text = "Single Player Level"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.levelname)
        Me.GroupBox2.Controls.Add(Me.mplayerlaunch)
        Me.GroupBox2.Controls.Add(Me.lvlstart)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 24)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(184, 80)
        Me.GroupBox2.TabIndex = 10
        Me.GroupBox2.TabStop = False
        '
        'mplayerlaunch
        '
        Me.mplayerlaunch.BackgroundImage = CType(resources.GetObject("mplayerlaunch.BackgroundImage"), System.Drawing.Image)
        Me.mplayerlaunch.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mplayerlaunch.Location = New System.Drawing.Point(96, 40)
        Me.mplayerlaunch.Name = "mplayerlaunch"
        Me.mplayerlaunch.Size = New System.Drawing.Size(80, 32)
        Me.mplayerlaunch.TabIndex = 13
        Me.mplayerlaunch.Text = "Multiplayer Level"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(184, 16)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Custom Level Launcher"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lvllaunchreturn
        '
        Me.lvllaunchreturn.BackgroundImage = CType(resources.GetObject("lvllaunchreturn.BackgroundImage"), System.Drawing.Image)
        Me.lvllaunchreturn.Location = New System.Drawing.Point(8, 112)
        Me.lvllaunchreturn.Name = "lvllaunchreturn"
        Me.lvllaunchreturn.Size = New System.Drawing.Size(184, 24)
        Me.lvllaunchreturn.TabIndex = 12
        Me.lvllaunchreturn.Text = "Return"
        '
        'userlvlvb
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(200, 144)
        Me.Controls.Add(Me.lvllaunchreturn)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "userlvlvb"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "userlvlvb"
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
