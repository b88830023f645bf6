<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class lvlMenu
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(lvlMenu))
        Me.Label1 = New System.Windows.Forms.Label
        Me.lvlexit = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.yavin1b = New System.Windows.Forms.Button
        Me.academy1 = New System.Windows.Forms.Button
        Me.yavin2 = New System.Windows.Forms.Button
        Me.t1_danger = New System.Windows.Forms.Button
        Me.t1_fatal = New System.Windows.Forms.Button
        Me.yavin1 = New System.Windows.Forms.Button
        Me.t1_inter = New System.Windows.Forms.Button
        Me.t1_rail = New System.Windows.Forms.Button
        Me.t1_sour = New System.Windows.Forms.Button
        Me.t1_surprise = New System.Windows.Forms.Button
        Me.academy2 = New System.Windows.Forms.Button
        Me.hoth2 = New System.Windows.Forms.Button
        Me.hoth3 = New System.Windows.Forms.Button
        Me.academy3 = New System.Windows.Forms.Button
        Me.t2_dpred = New System.Windows.Forms.Button
        Me.t2_rancor = New System.Windows.Forms.Button
        Me.t2_rogue = New System.Windows.Forms.Button
        Me.t2_trip = New System.Windows.Forms.Button
        Me.t2_wedge = New System.Windows.Forms.Button
        Me.academy4 = New System.Windows.Forms.Button
        Me.vjun1 = New System.Windows.Forms.Button
        Me.vjun2 = New System.Windows.Forms.Button
        Me.vjun3 = New System.Windows.Forms.Button
        Me.academy5 = New System.Windows.Forms.Button
        Me.t3_bounty = New System.Windows.Forms.Button
        Me.t3_byss = New System.Windows.Forms.Button
        Me.t3_hevil = New System.Windows.Forms.Button
        Me.t3_rift = New System.Windows.Forms.Button
        Me.t3_stamp = New System.Windows.Forms.Button
        Me.academy6 = New System.Windows.Forms.Button
        Me.taspir1 = New System.Windows.Forms.Button
        Me.taspir2 = New System.Windows.Forms.Button
        Me.kor1 = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.kor2 = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(136, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Level Select"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lvlexit
        '
        Me.lvlexit.BackgroundImage = CType(resources.GetObject("lvlexit.BackgroundImage"), System.Drawing.Image)
        Me.lvlexit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvlexit.Location = New System.Drawing.Point(24, 40)
        Me.lvlexit.Name = "lvlexit"
        Me.lvlexit.Size = New System.Drawing.Size(128, 16)
        Me.lvlexit.TabIndex = 1
        Me.lvlexit.Text = "Return"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(168, 64)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        '
        'yavin1b
        '
        Me.yavin1b.BackgroundImage = CType(resources.GetObject("yavin1b.BackgroundImage"), System.Drawing.Image)
        Me.yavin1b.Font = New System.Drawing.Font("Arial Black", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.yavin1b.Location = New System.Drawing.Point(96, 72)
        Me.yavin1b.Name = "yavin1b"
        Me.yavin1b.Size = New System.Drawing.Size(72, 16)
        Me.yavin1b.TabIndex = 3
        Me.yavin1b.Text = "yavin1b"
        '
        'academy1
        '
        Me.academy1.BackgroundImage = CType(resources.GetObject("academy1.BackgroundImage"), System.Drawing.Image)
        Me.academy1.Font = New System.Drawing.Font("Arial Black", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.academy1.Location = New System.Drawing.Point(16, 88)
        Me.academy1.Name = "academy1"
        Me.academy1.Size = New System.Drawing.Size(72, 16)
        Me.academy1.TabIndex = 8
        Me.academy1.Text = "academy1"
        '
        'yavin2
        '
        Me.yavin2.BackgroundImage = CType(resources.GetObject("yavin2.BackgroundImage"), System.Drawing.Image)
        Me.yavin2.Font = New System.Drawing.Font("Arial Black", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.yavin2.Location = New System.Drawing.Point(96, 88)
        Me.yavin2.Name = "yavin2"
        Me.yavin2.Size = New System.Drawing.Size(72, 16)
        Me.yavin2.TabIndex = 4
        Me.yavin2.Text = "yavin2"
        '
        't1_danger
        '
        Me.t1_danger.BackgroundImage = CType(resources.GetObject("t1_danger.BackgroundImage"), System.Drawing.Image)
        Me.t1_danger.Font = New System.Drawing.Font("Arial Black", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t1_danger.Location = New System.Drawing.Point(96, 104)
        Me.t1_danger.Name = "t1_danger"
        Me.t1_danger.Size = New System.Drawing.Size(72, 16)
        Me.t1_danger.TabIndex = 5
        Me.t1_danger.Text = "t1_danger"
        '
        't1_fatal
        '
        Me.t1_fatal.BackgroundImage = CType(resources.GetObject("t1_fatal.BackgroundImage"), System.Drawing.Image)
        Me.t1_fatal.Font = New System.Drawing.Font("Arial Black", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t1_fatal.Location = New System.Drawing.Point(96, 120)
        Me.t1_fatal.Name = "t1_fatal"
        Me.t1_fatal.Size = New System.Drawing.Size(72, 16)
        Me.t1_fatal.TabIndex = 6
        Me.t1_fatal.Text = "t1_fatal"
        '
        'yavin1
        '
        Me.yavin1.BackgroundImage = CType(resources.GetObject("yavin1.BackgroundImage"), System.Drawing.Image)
        Me.yavin1.Font = New System.Drawing.Font("Arial Black", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.yavin1.Location = New System.Drawing.Point(16, 72)
        Me.yavin1.Name = "yavin1"
        Me.yavin1.Size = New System.Drawing.Size(72, 16)
        Me.yavin1.TabIndex = 7
        Me.yavin1.Text = "yavin1"
        '
        't1_inter
        '
        Me.t1_inter.BackgroundImage = CType(resources.GetObject("t1_inter.BackgroundImage"), System.Drawing.Image)
        Me.t1_inter.Font = New System.Drawing.Font("Arial Black", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t1_inter.Location = New System.Drawing.Point(16, 136)
        Me.t1_inter.Name = "t1_inter"
        Me.t1_inter.Size = New System.Drawing.Size(72, 16)
        Me.t1_inter.TabIndex = 9
        Me.t1_inter.Text = "t1_inter"
        '
        't1_rail
        '
        Me.t1_rail.BackgroundImage = CType(resources.GetObject("t1_rail.BackgroundImage"), System.Drawing.Image)
        Me.t1_rail.Font = New System.Drawing.Font("Arial Black", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t1_rail.Location = New System.Drawing.Point(96, 136)
        Me.t1_rail.Name = "t1_rail"
        Me.t1_rail.Size = New System.Drawing.Size(72, 16)
        Me.t1_rail.TabIndex = 10
        Me.t1_rail.Text = "t1_rail"
        '
        't1_sour
        '
        Me.t1_sour.BackgroundImage = CType(resources.GetObject("t1_sour.BackgroundImage"), System.Drawing.Image)
        Me.t1_sour.Font = New System.Drawing.Font("Arial Black", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t1_sour.Location = New System.Drawing.Point(96, 152)
        Me.t1_sour.Name = "t1_sour"
        Me.t1_sour.Size = New System.Drawing.Size(72, 16)
        Me.t1_sour.TabIndex = 11
        Me.t1_sour.Text = "t1_sour"
        '
        't1_surprise
        '
        Me.t1_surprise.BackgroundImage = CType(resources.GetObject("t1_surprise.BackgroundImage"), System.Drawing.Image)
        Me.t1_surprise.Font = New System.Drawing.Font("Arial Black", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t1_surprise.Location = New System.Drawing.Point(96, 168)
        Me.t1_surprise.Name = "t1_surprise"
        Me.t1_surprise.Size = New System.Drawing.Size(72, 16)
        Me.t1_surprise.TabIndex = 12
        Me.t1_surprise.Text = "t1_surprise"
        '
        'academy2
        '
        Me.academy2.BackgroundImage = CType(resources.GetObject("academy2.BackgroundImage"), System.Drawing.Image)
        Me.academy2.Font = New System.Drawing.Font("Arial Black", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.academy2.Location = New System.Drawing.Point(16, 184)
        Me.academy2.Name = "academy2"
        Me.academy2.Size = New System.Drawing.Size(72, 16)
        Me.academy2.TabIndex = 13
        Me.academy2.Text = "academy2"
        '
        'hoth2
        '
        Me.hoth2.BackgroundImage = CType(resources.GetObject("hoth2.BackgroundImage"), System.Drawing.Image)
        Me.hoth2.Font = New System.Drawing.Font("Arial Black", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hoth2.Location = New System.Drawing.Point(96, 184)
        Me.hoth2.Name = "hoth2"
        Me.hoth2.Size = New System.Drawing.Size(72, 16)
        Me.hoth2.TabIndex = 14
        Me.hoth2.Text = "hoth2"
        '
        'hoth3
        '
        Me.hoth3.BackgroundImage = CType(resources.GetObject("hoth3.BackgroundImage"), System.Drawing.Image)
        Me.hoth3.Font = New System.Drawing.Font("Arial Black", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hoth3.Location = New System.Drawing.Point(96, 200)
        Me.hoth3.Name = "hoth3"
        Me.hoth3.Size = New System.Drawing.Size(72, 16)
        Me.hoth3.TabIndex = 15
        Me.hoth3.Text = "hoth3"
        '
        'academy3
        '
        Me.academy3.BackgroundImage = CType(resources.GetObject("academy3.BackgroundImage"), System.Drawing.Image)
        Me.academy3.Font = New System.Drawing.Font("Arial Black", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.academy3.Location = New System.Drawing.Point(16, 216)
        Me.academy3.Name = "academy3"
        Me.academy3.Size = New System.Drawing.Size(72, 16)
        Me.academy3.TabIndex = 16
        Me.academy3.Text = "academy3"
        '
        't2_dpred
        '
        Me.t2_dpred.BackgroundImage = CType(resources.GetObject("t2_dpred.BackgroundImage"), System.Drawing.Image)
        Me.t2_dpred.Font = New System.Drawing.Font("Arial Black", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t2_dpred.Location = New System.Drawing.Point(96, 216)
        Me.t2_dpred.Name = "t2_dpred"
        Me.t2_dpred.Size = New System.Drawing.Size(72, 16)
        Me.t2_dpred.TabIndex = 17
        Me.t2_dpred.Text = "t2_dpred"
        '
        't2_rancor
        '
        Me.t2_rancor.BackgroundImage = CType(resources.GetObject("t2_rancor.BackgroundImage"), System.Drawing.Image)
        Me.t2_rancor.Font = New System.Drawing.Font("Arial Black", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t2_rancor.Location = New System.Drawing.Point(96, 232)
        Me.t2_rancor.Name = "t2_rancor"
        Me.t2_rancor.Size = New System.Drawing.Size(72, 16)
        Me.t2_rancor.TabIndex = 18
        Me.t2_rancor.Text = "t2_rancor"
        '
        't2_rogue
        '
        Me.t2_rogue.BackgroundImage = CType(resources.GetObject("t2_rogue.BackgroundImage"), System.Drawing.Image)
        Me.t2_rogue.Font = New System.Drawing.Font("Arial Black", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t2_rogue.Location = New System.Drawing.Point(96, 248)
        Me.t2_rogue.Name = "t2_rogue"
        Me.t2_rogue.Size = New System.Drawing.Size(72, 16)
        Me.t2_rogue.TabIndex = 19
        Me.t2_rogue.Text = "t2_rogue"
        '
        't2_trip
        '
        Me.t2_trip.BackgroundImage = CType(resources.GetObject("t2_trip.BackgroundImage"), System.Drawing.Image)
        Me.t2_trip.Font = New System.Drawing.Font("Arial Black", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t2_trip.Location = New System.Drawing.Point(96, 264)
        Me.t2_trip.Name = "t2_trip"
        Me.t2_trip.Size = New System.Drawing.Size(72, 16)
        Me.t2_trip.TabIndex = 20
        Me.t2_trip.Text = "t2_trip"
        '
        't2_wedge
        '
        Me.t2_wedge.BackgroundImage = CType(resources.GetObject("t2_wedge.BackgroundImage"), System.Drawing.Image)
        Me.t2_wedge.Font = New System.Drawing.Font("Arial Black", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t2_wedge.Location = New System.Drawing.Point(96, 280)
        Me.t2_wedge.Name = "t2_wedge"
        Me.t2_wedge.Size = New System.Drawing.Size(72, 16)
        Me.t2_wedge.TabIndex = 21
        Me.t2_wedge.Text = "t2_wedge"
        '
        'academy4
        '
        Me.academy4.BackgroundImage = CType(resources.GetObject("academy4.BackgroundImage"), System.Drawing.Image)
        Me.academy4.Font = New System.Drawing.Font("Arial Black", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.academy4.Location = New System.Drawing.Point(16, 296)
        Me.academy4.Name = "academy4"
        Me.academy4.Size = New System.Drawing.Size(72, 16)
        Me.academy4.TabIndex = 22
        Me.academy4.Text = "academy4"
        '
        'vjun1
        '
        Me.vjun1.BackgroundImage = CType(resources.GetObject("vjun1.BackgroundImage"), System.Drawing.Image)
        Me.vjun1.Font = New System.Drawing.Font("Arial Black", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vjun1.Location = New System.Drawing.Point(96, 296)
        Me.vjun1.Name = "vjun1"
        Me.vjun1.Size = New System.Drawing.Size(72, 16)
        Me.vjun1.TabIndex = 23
        Me.vjun1.Text = "vjun1"
        '
        'vjun2
        '
        Me.vjun2.BackgroundImage = CType(resources.GetObject("vjun2.BackgroundImage"), System.Drawing.Image)
        Me.vjun2.Font = New System.Drawing.Font("Arial Black", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vjun2.Location = New System.Drawing.Point(96, 312)
        Me.vjun2.Name = "vjun2"
        Me.vjun2.Size = New System.Drawing.Size(72, 16)
        Me.vjun2.TabIndex = 24
        Me.vjun2.Text = "vjun2"
        '
        'vjun3
        '
        Me.vjun3.BackgroundImage = CType(resources.GetObject("vjun3.BackgroundImage"), System.Drawing.Image)
        Me.vjun3.Font = New System.Drawing.Font("Arial Black", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vjun3.Location = New System.Drawing.Point(96, 328)
        Me.vjun3.Name = "vjun3"
        Me.vjun3.Size = New System.Drawing.Size(72, 16)
        Me.vjun3.TabIndex = 25
        Me.vjun3.Text = "vjun3"
        '
        'academy5
        '
        Me.academy5.BackgroundImage = CType(resources.GetObject("academy5.BackgroundImage"), System.Drawing.Image)
        Me.academy5.Font = New System.Drawing.Font("Arial Black", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.academy5.Location = New System.Drawing.Point(16, 344)
        Me.academy5.Name = "academy5"
        Me.academy5.Size = New System.Drawing.Size(72, 16)
        Me.academy5.TabIndex = 26
        Me.academy5.Text = "academy5"
        '
        't3_bounty
        '
        Me.t3_bounty.BackgroundImage = CType(resources.GetObject("t3_bounty.BackgroundImage"), System.Drawing.Image)
        Me.t3_bounty.Font = New System.Drawing.Font("Arial Black", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t3_bounty.Location = New System.Drawing.Point(96, 344)
        Me.t3_bounty.Name = "t3_bounty"
        Me.t3_bounty.Size = New System.Drawing.Size(72, 16)
        Me.t3_bounty.TabIndex = 27
        Me.t3_bounty.Text = "t3_bounty"
        '
        't3_byss
        '
        Me.t3_byss.BackgroundImage = CType(resources.GetObject("t3_byss.BackgroundImage"), System.Drawing.Image)
        Me.t3_byss.Font = New System.Drawing.Font("Arial Black", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t3_byss.Location = New System.Drawing.Point(96, 360)
        Me.t3_byss.Name = "t3_byss"
        Me.t3_byss.Size = New System.Drawing.Size(72, 16)
        Me.t3_byss.TabIndex = 28
        Me.t3_byss.Text = "t3_byss"
        '
        't3_hevil
        '
        Me.t3_hevil.BackgroundImage = CType(resources.GetObject("t3_hevil.BackgroundImage"), System.Drawing.Image)
        Me.t3_hevil.Font = New System.Drawing.Font("Arial Black", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t3_hevil.Location = New System.Drawing.Point(96, 376)
        Me.t3_hevil.Name = "t3_hevil"
        Me.t3_hevil.Size = New System.Drawing.Size(72, 16)
        Me.t3_hevil.TabIndex = 29
        Me.t3_hevil.Text = "t3_hevil"
        '
        't3_rift
        '
        Me.t3_rift.BackgroundImage = CType(resources.GetObject("t3_rift.BackgroundImage"), System.Drawing.Image)
        Me.t3_rift.Font = New System.Drawing.Font("Arial Black", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t3_rift.Location = New System.Drawing.Point(96, 392)
        Me.t3_rift.Name = "t3_rift"
        Me.t3_rift.Size = New System.Drawing.Size(72, 16)
        Me.t3_rift.TabIndex = 30
        Me.t3_rift.Text = "t3_rift"
        '
        't3_stamp
        '
        Me.t3_stamp.BackgroundImage = CType(resources.GetObject("t3_stamp.BackgroundImage"), System.Drawing.Image)
        Me.t3_stamp.Font = New System.Drawing.Font("Arial Black", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t3_stamp.Location = New System.Drawing.Point(96, 408)
        Me.t3_stamp.Name = "t3_stamp"
        Me.t3_stamp.Size = New System.Drawing.Size(72, 16)
        Me.t3_stamp.TabIndex = 31
        Me.t3_stamp.Text = "t3_stamp"
        '
        'academy6
        '
        Me.academy6.BackgroundImage = CType(resources.GetObject("academy6.BackgroundImage"), System.Drawing.Image)
        Me.academy6.Font = New System.Drawing.Font("Arial Black", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.academy6.Location = New System.Drawing.Point(16, 424)
        Me.academy6.Name = "academy6"
        Me.academy6.Size = New System.Drawing.Size(72, 16)
        Me.academy6.TabIndex = 32
        Me.academy6.Text = "academy6"
        '
        'taspir1
        '
        Me.taspir1.BackgroundImage = CType(resources.GetObject("taspir1.BackgroundImage"), System.Drawing.Image)
        Me.taspir1.Font = New System.Drawing.Font("Arial Black", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.taspir1.Location = New System.Drawing.Point(96, 424)
        Me.taspir1.Name = "taspir1"
        Me.taspir1.Size = New System.Drawing.Size(72, 16)
        Me.taspir1.TabIndex = 33
        Me.taspir1.Text = "taspir1"
        '
        'taspir2
        '
        Me.taspir2.BackgroundImage = CType(resources.GetObject("taspir2.BackgroundImage"), System.Drawing.Image)
        Me.taspir2.Font = New System.Drawing.Font("Arial Black", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.taspir2.Location = New System.Drawing.Point(96, 440)
        Me.taspir2.Name = "taspir2"
        Me.taspir2.Size = New System.Drawing.Size(72, 16)
        Me.taspir2.TabIndex = 34
        Me.taspir2.Text = "taspir2"
        '
        'kor1
        '
        Me.kor1.BackColor = System.Drawing.Color.Black
        Me.kor1.BackgroundImage = CType(resources.GetObject("kor1.BackgroundImage"), System.Drawing.Image)
        Me.kor1.Font = New System.Drawing.Font("Arial Black", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.kor1.Location = New System.Drawing.Point(88, 400)
        Me.kor1.Name = "kor1"
        Me.kor1.Size = New System.Drawing.Size(72, 16)
        Me.kor1.TabIndex = 36
        Me.kor1.Text = "kor1"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.kor2)
        Me.GroupBox2.Controls.Add(Me.kor1)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 56)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(168, 440)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        '
        'kor2
        '
        Me.kor2.BackColor = System.Drawing.Color.Black
        Me.kor2.BackgroundImage = CType(resources.GetObject("kor2.BackgroundImage"), System.Drawing.Image)
        Me.kor2.Font = New System.Drawing.Font("Arial Black", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.kor2.Location = New System.Drawing.Point(88, 416)
        Me.kor2.Name = "kor2"
        Me.kor2.Size = New System.Drawing.Size(72, 16)
        Me.kor2.TabIndex = 37
        Me.kor2.Text = "kor2"
        '
        'lvlMenu
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(184, 504)
        Me.Controls.Add(Me.taspir2)
        Me.Controls.Add(Me.taspir1)
        Me.Controls.Add(Me.academy6)
        Me.Controls.Add(Me.t3_stamp)
        Me.Controls.Add(Me.t3_rift)
        Me.Controls.Add(Me.t3_hevil)
        Me.Controls.Add(Me.t3_byss)
        Me.Controls.Add(Me.t3_bounty)
        Me.Controls.Add(Me.academy5)
        Me.Controls.Add(Me.vjun3)
        Me.Controls.Add(Me.vjun2)
        Me.Controls.Add(Me.vjun1)
        Me.Controls.Add(Me.academy4)
        Me.Controls.Add(Me.t2_wedge)
        Me.Controls.Add(Me.t2_trip)
        Me.Controls.Add(Me.t2_rogue)
        Me.Controls.Add(Me.t2_rancor)
        Me.Controls.Add(Me.t2_dpred)
        Me.Controls.Add(Me.academy3)
        Me.Controls.Add(Me.hoth3)
        Me.Controls.Add(Me.hoth2)
        Me.Controls.Add(Me.academy2)
        Me.Controls.Add(Me.t1_surprise)
        Me.Controls.Add(Me.t1_sour)
        Me.Controls.Add(Me.t1_rail)
        Me.Controls.Add(Me.t1_inter)
        Me.Controls.Add(Me.academy1)
        Me.Controls.Add(Me.yavin1)
        Me.Controls.Add(Me.t1_fatal)
        Me.Controls.Add(Me.t1_danger)
        Me.Controls.Add(Me.yavin2)
        Me.Controls.Add(Me.yavin1b)
        Me.Controls.Add(Me.lvlexit)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "lvlMenu"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "lvlMenu"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lvlexit As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents yavin1b As System.Windows.Forms.Button
    Friend WithEvents yavin2 As System.Windows.Forms.Button
    Friend WithEvents t1_danger As System.Windows.Forms.Button
    Friend WithEvents t1_fatal As System.Windows.Forms.Button
    Friend WithEvents yavin1 As System.Windows.Forms.Button
    Friend WithEvents academy1 As System.Windows.Forms.Button
    Friend WithEvents t1_inter As System.Windows.Forms.Button
    Friend WithEvents t1_rail As System.Windows.Forms.Button
    Friend WithEvents t1_sour As System.Windows.Forms.Button
    Friend WithEvents t1_surprise As System.Windows.Forms.Button
    Friend WithEvents academy2 As System.Windows.Forms.Button
    Friend WithEvents hoth2 As System.Windows.Forms.Button
    Friend WithEvents hoth3 As System.Windows.Forms.Button
    Friend WithEvents academy3 As System.Windows.Forms.Button
    Friend WithEvents t2_dpred As System.Windows.Forms.Button
    Friend WithEvents t2_rancor As System.Windows.Forms.Button
    Friend WithEvents t2_rogue As System.Windows.Forms.Button
    Friend WithEvents t2_trip As System.Windows.Forms.Button
    Friend WithEvents t2_wedge As System.Windows.Forms.Button
    Friend WithEvents academy4 As System.Windows.Forms.Button
    Friend WithEvents vjun1 As System.Windows.Forms.Button
    Friend WithEvents vjun2 As System.Windows.Forms.Button
    Friend WithEvents vjun3 As System.Windows.Forms.Button
    Friend WithEvents academy5 As System.Windows.Forms.Button
    Friend WithEvents t3_bounty As System.Windows.Forms.Button
    Friend WithEvents t3_byss As System.Windows.Forms.Button
    Friend WithEvents t3_hevil As System.Windows.Forms.Button
    Friend WithEvents kor2 As System.Windows.Forms.Button
    Friend WithEvents kor1 As System.Windows.Forms.Button
    Friend WithEvents t3_rift As System.Windows.Forms.Button
    Friend WithEvents taspir2 As System.Windows.Forms.Button
    Friend WithEvents t3_stamp As System.Windows.Forms.Button
    Friend WithEvents taspir1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents academy6 As System.Windows.Forms.Button
End Class
