<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class errorscrean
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
    Friend WithEvents errortext As System.Windows.Forms.Label
    Friend WithEvents errorok As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(errorscrean))
        Me.errortext = New System.Windows.Forms.Label()
        Me.errorok = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'errortext
        '
        Me.errortext.BackColor = System.Drawing.Color.Transparent
        Me.errortext.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.errortext.ForeColor = System.Drawing.Color.White
        Me.errortext.Location = New System.Drawing.Point(8, 16)
        Me.errortext.Name = "errortext"
        Me.errortext.Size = New System.Drawing.Size(192, 64)
        Me.errortext.TabIndex = 0
        Me.errortext.Text = "The Jedi Academy executables were not found. Please place this launcher in the """ & _
        "base"" directory."
        '
        'errorok
        '
        Me.errorok.BackColor = System.Drawing.Color.Black
        Me.errorok.BackgroundImage = CType(resources.GetObject("errorok.BackgroundImage"), System.Drawing.Image)
        Me.errorok.Location = New System.Drawing.Point(40, 96)
        Me.errorok.Name = "errorok"
        Me.errorok.Size = New System.Drawing.Size(136, 24)
        Me.errorok.TabIndex = 1
        Me.errorok.Text = "OK"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.errortext)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(8, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(208, 88)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        '
        'errorscrean
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(224, 128)
        Me.Controls.Add(Me.errorok)
        Me.Controls.Add(Me.GroupBox1)
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "errorscrean"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "File Not Found"
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
