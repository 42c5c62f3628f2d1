<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class lessonstep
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
        Me.lbexit = New System.Windows.Forms.Label
        Me.lbintro = New System.Windows.Forms.Label
        Me.Lbtypingtext = New System.Windows.Forms.Label
        Me.lbgame = New System.Windows.Forms.Label
        Me.Lbindex = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.btrightcontrol = New System.Windows.Forms.Button
        Me.btRightclick = New System.Windows.Forms.Button
        Me.btwindowsRight = New System.Windows.Forms.Button
        Me.btrightAlt = New System.Windows.Forms.Button
        Me.btslash = New System.Windows.Forms.Button
        Me.btbig = New System.Windows.Forms.Button
        Me.btsmall = New System.Windows.Forms.Button
        Me.btm = New System.Windows.Forms.Button
        Me.btn = New System.Windows.Forms.Button
        Me.btb = New System.Windows.Forms.Button
        Me.btv = New System.Windows.Forms.Button
        Me.btc = New System.Windows.Forms.Button
        Me.btx = New System.Windows.Forms.Button
        Me.btz = New System.Windows.Forms.Button
        Me.btgor = New System.Windows.Forms.Button
        Me.btvor = New System.Windows.Forms.Button
        Me.btl = New System.Windows.Forms.Button
        Me.btk = New System.Windows.Forms.Button
        Me.btj = New System.Windows.Forms.Button
        Me.bth = New System.Windows.Forms.Button
        Me.btg = New System.Windows.Forms.Button
        Me.btf = New System.Windows.Forms.Button
        Me.btd = New System.Windows.Forms.Button
        Me.bts = New System.Windows.Forms.Button
        Me.bta = New System.Windows.Forms.Button
        Me.btlor = New System.Windows.Forms.Button
        Me.btbor = New System.Windows.Forms.Button
        Me.btp = New System.Windows.Forms.Button
        Me.bto = New System.Windows.Forms.Button
        Me.bti = New System.Windows.Forms.Button
        Me.btu = New System.Windows.Forms.Button
        Me.bty = New System.Windows.Forms.Button
        Me.btt = New System.Windows.Forms.Button
        Me.btr = New System.Windows.Forms.Button
        Me.bte = New System.Windows.Forms.Button
        Me.btw = New System.Windows.Forms.Button
        Me.btq = New System.Windows.Forms.Button
        Me.btenter = New System.Windows.Forms.Button
        Me.btback = New System.Windows.Forms.Button
        Me.btbackslash = New System.Windows.Forms.Button
        Me.btequal = New System.Windows.Forms.Button
        Me.btunderscore = New System.Windows.Forms.Button
        Me.btzero = New System.Windows.Forms.Button
        Me.bt9 = New System.Windows.Forms.Button
        Me.bt8 = New System.Windows.Forms.Button
        Me.bt7 = New System.Windows.Forms.Button
        Me.bt6 = New System.Windows.Forms.Button
        Me.bt5 = New System.Windows.Forms.Button
        Me.bt4 = New System.Windows.Forms.Button
        Me.bt3 = New System.Windows.Forms.Button
        Me.btspacebar = New System.Windows.Forms.Button
        Me.btleftAlt = New System.Windows.Forms.Button
        Me.bt2 = New System.Windows.Forms.Button
        Me.btwindowsleft = New System.Windows.Forms.Button
        Me.btleftcontrol = New System.Windows.Forms.Button
        Me.btrightsift = New System.Windows.Forms.Button
        Me.btleftsift = New System.Windows.Forms.Button
        Me.btcapslock = New System.Windows.Forms.Button
        Me.bttab = New System.Windows.Forms.Button
        Me.bt1 = New System.Windows.Forms.Button
        Me.btstar = New System.Windows.Forms.Button
        Me.rightpoint = New System.Windows.Forms.PictureBox
        Me.leftpoint = New System.Windows.Forms.PictureBox
        Me.lbnextlesson = New System.Windows.Forms.Label
        Me.lbbacklesson = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.locksound = New System.Windows.Forms.CheckBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.labelhide = New System.Windows.Forms.Label
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rightpoint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.leftpoint, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbexit
        '
        Me.lbexit.BackColor = System.Drawing.Color.Transparent
        Me.lbexit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbexit.Font = New System.Drawing.Font("Saysettha Unicode", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lbexit.ForeColor = System.Drawing.Color.White
        Me.lbexit.Location = New System.Drawing.Point(640, 504)
        Me.lbexit.Name = "lbexit"
        Me.lbexit.Size = New System.Drawing.Size(43, 28)
        Me.lbexit.TabIndex = 1
        Me.lbexit.Text = "ອອກ"
        '
        'lbintro
        '
        Me.lbintro.BackColor = System.Drawing.Color.Transparent
        Me.lbintro.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbintro.Font = New System.Drawing.Font("Saysettha Unicode", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lbintro.ForeColor = System.Drawing.Color.White
        Me.lbintro.Location = New System.Drawing.Point(471, 504)
        Me.lbintro.Name = "lbintro"
        Me.lbintro.Size = New System.Drawing.Size(83, 28)
        Me.lbintro.TabIndex = 1
        Me.lbintro.Text = "ຄຳແນະນຳ"
        '
        'Lbtypingtext
        '
        Me.Lbtypingtext.BackColor = System.Drawing.Color.Transparent
        Me.Lbtypingtext.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbtypingtext.Font = New System.Drawing.Font("Saysettha Unicode", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Lbtypingtext.ForeColor = System.Drawing.Color.White
        Me.Lbtypingtext.Location = New System.Drawing.Point(330, 504)
        Me.Lbtypingtext.Name = "Lbtypingtext"
        Me.Lbtypingtext.Size = New System.Drawing.Size(86, 28)
        Me.Lbtypingtext.TabIndex = 1
        Me.Lbtypingtext.Text = "ບົດທົດສອບ"
        '
        'lbgame
        '
        Me.lbgame.BackColor = System.Drawing.Color.Transparent
        Me.lbgame.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbgame.Font = New System.Drawing.Font("Saysettha Unicode", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lbgame.ForeColor = System.Drawing.Color.White
        Me.lbgame.Location = New System.Drawing.Point(184, 504)
        Me.lbgame.Name = "lbgame"
        Me.lbgame.Size = New System.Drawing.Size(61, 28)
        Me.lbgame.TabIndex = 1
        Me.lbgame.Text = "ຫຼີ້ນເກມ"
        '
        'Lbindex
        '
        Me.Lbindex.BackColor = System.Drawing.Color.Transparent
        Me.Lbindex.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbindex.Font = New System.Drawing.Font("Saysettha Unicode", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Lbindex.ForeColor = System.Drawing.Color.White
        Me.Lbindex.Location = New System.Drawing.Point(7, 504)
        Me.Lbindex.Name = "Lbindex"
        Me.Lbindex.Size = New System.Drawing.Size(116, 28)
        Me.Lbindex.TabIndex = 1
        Me.Lbindex.Text = "ກັບໄປໜ້າທຳອິດ"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.newhand
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(185, 313)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(294, 146)
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'btrightcontrol
        '
        Me.btrightcontrol.BackColor = System.Drawing.Color.LightSlateGray
        Me.btrightcontrol.BackgroundImage = My.Resources.Resources.CONTROL
        Me.btrightcontrol.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btrightcontrol.Enabled = False
        Me.btrightcontrol.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btrightcontrol.Location = New System.Drawing.Point(569, 260)
        Me.btrightcontrol.Name = "btrightcontrol"
        Me.btrightcontrol.Size = New System.Drawing.Size(50, 35)
        Me.btrightcontrol.TabIndex = 53
        Me.btrightcontrol.UseVisualStyleBackColor = False
        '
        'btRightclick
        '
        Me.btRightclick.BackColor = System.Drawing.Color.LightSlateGray
        Me.btRightclick.BackgroundImage = My.Resources.Resources.RIGHTCLICK
        Me.btRightclick.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btRightclick.Enabled = False
        Me.btRightclick.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btRightclick.Location = New System.Drawing.Point(520, 260)
        Me.btRightclick.Name = "btRightclick"
        Me.btRightclick.Size = New System.Drawing.Size(47, 35)
        Me.btRightclick.TabIndex = 53
        Me.btRightclick.UseVisualStyleBackColor = False
        '
        'btwindowsRight
        '
        Me.btwindowsRight.BackColor = System.Drawing.Color.LightSlateGray
        Me.btwindowsRight.BackgroundImage = My.Resources.Resources.WINDOWS
        Me.btwindowsRight.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btwindowsRight.Enabled = False
        Me.btwindowsRight.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btwindowsRight.Location = New System.Drawing.Point(471, 260)
        Me.btwindowsRight.Name = "btwindowsRight"
        Me.btwindowsRight.Size = New System.Drawing.Size(47, 35)
        Me.btwindowsRight.TabIndex = 52
        Me.btwindowsRight.UseVisualStyleBackColor = False
        '
        'btrightAlt
        '
        Me.btrightAlt.BackColor = System.Drawing.Color.LightSlateGray
        Me.btrightAlt.BackgroundImage = My.Resources.Resources.ALT
        Me.btrightAlt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btrightAlt.Enabled = False
        Me.btrightAlt.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btrightAlt.Location = New System.Drawing.Point(423, 260)
        Me.btrightAlt.Name = "btrightAlt"
        Me.btrightAlt.Size = New System.Drawing.Size(47, 35)
        Me.btrightAlt.TabIndex = 51
        Me.btrightAlt.UseVisualStyleBackColor = False
        '
        'btslash
        '
        Me.btslash.BackColor = System.Drawing.Color.LightSlateGray
        Me.btslash.BackgroundImage = My.Resources.Resources.SLASH
        Me.btslash.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btslash.Enabled = False
        Me.btslash.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btslash.Location = New System.Drawing.Point(483, 224)
        Me.btslash.Name = "btslash"
        Me.btslash.Size = New System.Drawing.Size(35, 35)
        Me.btslash.TabIndex = 50
        Me.btslash.UseVisualStyleBackColor = False
        '
        'btbig
        '
        Me.btbig.BackColor = System.Drawing.Color.LightSlateGray
        Me.btbig.BackgroundImage = My.Resources.Resources.BIG
        Me.btbig.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btbig.Enabled = False
        Me.btbig.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btbig.Location = New System.Drawing.Point(447, 224)
        Me.btbig.Name = "btbig"
        Me.btbig.Size = New System.Drawing.Size(35, 35)
        Me.btbig.TabIndex = 50
        Me.btbig.UseVisualStyleBackColor = False
        '
        'btsmall
        '
        Me.btsmall.BackColor = System.Drawing.Color.LightSlateGray
        Me.btsmall.BackgroundImage = My.Resources.Resources.SMALL
        Me.btsmall.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btsmall.Enabled = False
        Me.btsmall.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btsmall.Location = New System.Drawing.Point(411, 224)
        Me.btsmall.Name = "btsmall"
        Me.btsmall.Size = New System.Drawing.Size(35, 35)
        Me.btsmall.TabIndex = 49
        Me.btsmall.UseVisualStyleBackColor = False
        '
        'btm
        '
        Me.btm.BackColor = System.Drawing.Color.LightSlateGray
        Me.btm.BackgroundImage = My.Resources.Resources.M
        Me.btm.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btm.Enabled = False
        Me.btm.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btm.Location = New System.Drawing.Point(375, 224)
        Me.btm.Name = "btm"
        Me.btm.Size = New System.Drawing.Size(35, 35)
        Me.btm.TabIndex = 48
        Me.btm.UseVisualStyleBackColor = False
        '
        'btn
        '
        Me.btn.BackColor = System.Drawing.Color.LightSlateGray
        Me.btn.BackgroundImage = My.Resources.Resources.N
        Me.btn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn.Enabled = False
        Me.btn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn.Location = New System.Drawing.Point(339, 224)
        Me.btn.Name = "btn"
        Me.btn.Size = New System.Drawing.Size(35, 35)
        Me.btn.TabIndex = 47
        Me.btn.UseVisualStyleBackColor = False
        '
        'btb
        '
        Me.btb.BackColor = System.Drawing.Color.LightSlateGray
        Me.btb.BackgroundImage = My.Resources.Resources.B
        Me.btb.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btb.Enabled = False
        Me.btb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btb.Location = New System.Drawing.Point(303, 224)
        Me.btb.Name = "btb"
        Me.btb.Size = New System.Drawing.Size(35, 35)
        Me.btb.TabIndex = 46
        Me.btb.UseVisualStyleBackColor = False
        '
        'btv
        '
        Me.btv.BackColor = System.Drawing.Color.LightSlateGray
        Me.btv.BackgroundImage = My.Resources.Resources.V
        Me.btv.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btv.Enabled = False
        Me.btv.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btv.Location = New System.Drawing.Point(267, 224)
        Me.btv.Name = "btv"
        Me.btv.Size = New System.Drawing.Size(35, 35)
        Me.btv.TabIndex = 45
        Me.btv.UseVisualStyleBackColor = False
        '
        'btc
        '
        Me.btc.BackColor = System.Drawing.Color.LightSlateGray
        Me.btc.BackgroundImage = My.Resources.Resources.C
        Me.btc.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btc.Enabled = False
        Me.btc.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btc.Location = New System.Drawing.Point(231, 224)
        Me.btc.Name = "btc"
        Me.btc.Size = New System.Drawing.Size(35, 35)
        Me.btc.TabIndex = 44
        Me.btc.UseVisualStyleBackColor = False
        '
        'btx
        '
        Me.btx.BackColor = System.Drawing.Color.LightSlateGray
        Me.btx.BackgroundImage = My.Resources.Resources.X
        Me.btx.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btx.Enabled = False
        Me.btx.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btx.Location = New System.Drawing.Point(195, 224)
        Me.btx.Name = "btx"
        Me.btx.Size = New System.Drawing.Size(35, 35)
        Me.btx.TabIndex = 43
        Me.btx.UseVisualStyleBackColor = False
        '
        'btz
        '
        Me.btz.BackColor = System.Drawing.Color.LightSlateGray
        Me.btz.BackgroundImage = My.Resources.Resources.Z
        Me.btz.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btz.Enabled = False
        Me.btz.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btz.Location = New System.Drawing.Point(159, 224)
        Me.btz.Name = "btz"
        Me.btz.Size = New System.Drawing.Size(35, 35)
        Me.btz.TabIndex = 42
        Me.btz.UseVisualStyleBackColor = False
        '
        'btgor
        '
        Me.btgor.BackColor = System.Drawing.Color.LightSlateGray
        Me.btgor.BackgroundImage = My.Resources.Resources.GOR
        Me.btgor.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btgor.Enabled = False
        Me.btgor.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btgor.Location = New System.Drawing.Point(501, 188)
        Me.btgor.Name = "btgor"
        Me.btgor.Size = New System.Drawing.Size(35, 35)
        Me.btgor.TabIndex = 41
        Me.btgor.UseVisualStyleBackColor = False
        '
        'btvor
        '
        Me.btvor.BackColor = System.Drawing.Color.LightSlateGray
        Me.btvor.BackgroundImage = My.Resources.Resources.VOR
        Me.btvor.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btvor.Enabled = False
        Me.btvor.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btvor.Location = New System.Drawing.Point(465, 188)
        Me.btvor.Name = "btvor"
        Me.btvor.Size = New System.Drawing.Size(35, 35)
        Me.btvor.TabIndex = 41
        Me.btvor.UseVisualStyleBackColor = False
        '
        'btl
        '
        Me.btl.BackColor = System.Drawing.Color.LightSlateGray
        Me.btl.BackgroundImage = My.Resources.Resources.L
        Me.btl.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btl.Enabled = False
        Me.btl.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btl.Location = New System.Drawing.Point(429, 188)
        Me.btl.Name = "btl"
        Me.btl.Size = New System.Drawing.Size(35, 35)
        Me.btl.TabIndex = 40
        Me.btl.UseVisualStyleBackColor = False
        '
        'btk
        '
        Me.btk.BackColor = System.Drawing.Color.LightSlateGray
        Me.btk.BackgroundImage = My.Resources.Resources.K
        Me.btk.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btk.Enabled = False
        Me.btk.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btk.Location = New System.Drawing.Point(393, 188)
        Me.btk.Name = "btk"
        Me.btk.Size = New System.Drawing.Size(35, 35)
        Me.btk.TabIndex = 39
        Me.btk.UseVisualStyleBackColor = False
        '
        'btj
        '
        Me.btj.BackColor = System.Drawing.Color.LightSlateGray
        Me.btj.BackgroundImage = My.Resources.Resources.J
        Me.btj.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btj.Enabled = False
        Me.btj.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btj.Location = New System.Drawing.Point(357, 188)
        Me.btj.Name = "btj"
        Me.btj.Size = New System.Drawing.Size(35, 35)
        Me.btj.TabIndex = 38
        Me.btj.UseVisualStyleBackColor = False
        '
        'bth
        '
        Me.bth.BackColor = System.Drawing.Color.LightSlateGray
        Me.bth.BackgroundImage = My.Resources.Resources.H
        Me.bth.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bth.Enabled = False
        Me.bth.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bth.Location = New System.Drawing.Point(321, 188)
        Me.bth.Name = "bth"
        Me.bth.Size = New System.Drawing.Size(35, 35)
        Me.bth.TabIndex = 37
        Me.bth.UseVisualStyleBackColor = False
        '
        'btg
        '
        Me.btg.BackColor = System.Drawing.Color.LightSlateGray
        Me.btg.BackgroundImage = My.Resources.Resources.G
        Me.btg.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btg.Enabled = False
        Me.btg.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btg.Location = New System.Drawing.Point(285, 188)
        Me.btg.Name = "btg"
        Me.btg.Size = New System.Drawing.Size(35, 35)
        Me.btg.TabIndex = 36
        Me.btg.UseVisualStyleBackColor = False
        '
        'btf
        '
        Me.btf.BackColor = System.Drawing.Color.LightSlateGray
        Me.btf.BackgroundImage = My.Resources.Resources.F
        Me.btf.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btf.Enabled = False
        Me.btf.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btf.Location = New System.Drawing.Point(249, 188)
        Me.btf.Name = "btf"
        Me.btf.Size = New System.Drawing.Size(35, 35)
        Me.btf.TabIndex = 35
        Me.btf.UseVisualStyleBackColor = False
        '
        'btd
        '
        Me.btd.BackColor = System.Drawing.Color.LightSlateGray
        Me.btd.BackgroundImage = My.Resources.Resources.D
        Me.btd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btd.Enabled = False
        Me.btd.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btd.Location = New System.Drawing.Point(213, 188)
        Me.btd.Name = "btd"
        Me.btd.Size = New System.Drawing.Size(35, 35)
        Me.btd.TabIndex = 34
        Me.btd.UseVisualStyleBackColor = False
        '
        'bts
        '
        Me.bts.BackColor = System.Drawing.Color.LightSlateGray
        Me.bts.BackgroundImage = My.Resources.Resources.S
        Me.bts.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bts.Enabled = False
        Me.bts.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bts.Location = New System.Drawing.Point(177, 188)
        Me.bts.Name = "bts"
        Me.bts.Size = New System.Drawing.Size(35, 35)
        Me.bts.TabIndex = 33
        Me.bts.UseVisualStyleBackColor = False
        '
        'bta
        '
        Me.bta.BackColor = System.Drawing.Color.LightSlateGray
        Me.bta.BackgroundImage = My.Resources.Resources.A
        Me.bta.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bta.Enabled = False
        Me.bta.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bta.Location = New System.Drawing.Point(141, 188)
        Me.bta.Name = "bta"
        Me.bta.Size = New System.Drawing.Size(35, 35)
        Me.bta.TabIndex = 32
        Me.bta.UseVisualStyleBackColor = False
        '
        'btlor
        '
        Me.btlor.BackColor = System.Drawing.Color.LightSlateGray
        Me.btlor.BackgroundImage = My.Resources.Resources.LOR
        Me.btlor.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btlor.Enabled = False
        Me.btlor.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btlor.Location = New System.Drawing.Point(527, 152)
        Me.btlor.Name = "btlor"
        Me.btlor.Size = New System.Drawing.Size(35, 35)
        Me.btlor.TabIndex = 31
        Me.btlor.UseVisualStyleBackColor = False
        '
        'btbor
        '
        Me.btbor.BackColor = System.Drawing.Color.LightSlateGray
        Me.btbor.BackgroundImage = My.Resources.Resources.BOR
        Me.btbor.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btbor.Enabled = False
        Me.btbor.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btbor.Location = New System.Drawing.Point(491, 152)
        Me.btbor.Name = "btbor"
        Me.btbor.Size = New System.Drawing.Size(35, 35)
        Me.btbor.TabIndex = 31
        Me.btbor.UseVisualStyleBackColor = False
        '
        'btp
        '
        Me.btp.BackColor = System.Drawing.Color.LightSlateGray
        Me.btp.BackgroundImage = My.Resources.Resources.P
        Me.btp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btp.Enabled = False
        Me.btp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btp.Location = New System.Drawing.Point(455, 152)
        Me.btp.Name = "btp"
        Me.btp.Size = New System.Drawing.Size(35, 35)
        Me.btp.TabIndex = 30
        Me.btp.UseVisualStyleBackColor = False
        '
        'bto
        '
        Me.bto.BackColor = System.Drawing.Color.LightSlateGray
        Me.bto.BackgroundImage = My.Resources.Resources.O
        Me.bto.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bto.Enabled = False
        Me.bto.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bto.Location = New System.Drawing.Point(419, 152)
        Me.bto.Name = "bto"
        Me.bto.Size = New System.Drawing.Size(35, 35)
        Me.bto.TabIndex = 29
        Me.bto.UseVisualStyleBackColor = False
        '
        'bti
        '
        Me.bti.BackColor = System.Drawing.Color.LightSlateGray
        Me.bti.BackgroundImage = My.Resources.Resources.I
        Me.bti.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bti.Enabled = False
        Me.bti.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bti.Location = New System.Drawing.Point(383, 152)
        Me.bti.Name = "bti"
        Me.bti.Size = New System.Drawing.Size(35, 35)
        Me.bti.TabIndex = 28
        Me.bti.UseVisualStyleBackColor = False
        '
        'btu
        '
        Me.btu.BackColor = System.Drawing.Color.LightSlateGray
        Me.btu.BackgroundImage = My.Resources.Resources.U
        Me.btu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btu.Enabled = False
        Me.btu.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btu.Location = New System.Drawing.Point(347, 152)
        Me.btu.Name = "btu"
        Me.btu.Size = New System.Drawing.Size(35, 35)
        Me.btu.TabIndex = 27
        Me.btu.UseVisualStyleBackColor = False
        '
        'bty
        '
        Me.bty.BackColor = System.Drawing.Color.LightSlateGray
        Me.bty.BackgroundImage = My.Resources.Resources.Y
        Me.bty.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bty.Enabled = False
        Me.bty.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bty.Location = New System.Drawing.Point(311, 152)
        Me.bty.Name = "bty"
        Me.bty.Size = New System.Drawing.Size(35, 35)
        Me.bty.TabIndex = 26
        Me.bty.UseVisualStyleBackColor = False
        '
        'btt
        '
        Me.btt.BackColor = System.Drawing.Color.LightSlateGray
        Me.btt.BackgroundImage = My.Resources.Resources.T
        Me.btt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btt.Enabled = False
        Me.btt.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btt.Location = New System.Drawing.Point(275, 152)
        Me.btt.Name = "btt"
        Me.btt.Size = New System.Drawing.Size(35, 35)
        Me.btt.TabIndex = 25
        Me.btt.UseVisualStyleBackColor = False
        '
        'btr
        '
        Me.btr.BackColor = System.Drawing.Color.LightSlateGray
        Me.btr.BackgroundImage = My.Resources.Resources.R
        Me.btr.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btr.Enabled = False
        Me.btr.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btr.Location = New System.Drawing.Point(239, 152)
        Me.btr.Name = "btr"
        Me.btr.Size = New System.Drawing.Size(35, 35)
        Me.btr.TabIndex = 24
        Me.btr.UseVisualStyleBackColor = False
        '
        'bte
        '
        Me.bte.BackColor = System.Drawing.Color.LightSlateGray
        Me.bte.BackgroundImage = My.Resources.Resources.E
        Me.bte.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bte.Enabled = False
        Me.bte.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bte.Location = New System.Drawing.Point(203, 152)
        Me.bte.Name = "bte"
        Me.bte.Size = New System.Drawing.Size(35, 35)
        Me.bte.TabIndex = 23
        Me.bte.UseVisualStyleBackColor = False
        '
        'btw
        '
        Me.btw.BackColor = System.Drawing.Color.LightSlateGray
        Me.btw.BackgroundImage = My.Resources.Resources.W
        Me.btw.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btw.Enabled = False
        Me.btw.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btw.Location = New System.Drawing.Point(167, 152)
        Me.btw.Name = "btw"
        Me.btw.Size = New System.Drawing.Size(35, 35)
        Me.btw.TabIndex = 22
        Me.btw.UseVisualStyleBackColor = False
        '
        'btq
        '
        Me.btq.BackColor = System.Drawing.Color.LightSlateGray
        Me.btq.BackgroundImage = My.Resources.Resources.Q
        Me.btq.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btq.Enabled = False
        Me.btq.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btq.Location = New System.Drawing.Point(130, 152)
        Me.btq.Name = "btq"
        Me.btq.Size = New System.Drawing.Size(35, 35)
        Me.btq.TabIndex = 21
        Me.btq.UseVisualStyleBackColor = False
        '
        'btenter
        '
        Me.btenter.BackColor = System.Drawing.Color.LightSlateGray
        Me.btenter.BackgroundImage = My.Resources.Resources.ENTERKEY
        Me.btenter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btenter.Enabled = False
        Me.btenter.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btenter.Location = New System.Drawing.Point(537, 152)
        Me.btenter.Name = "btenter"
        Me.btenter.Size = New System.Drawing.Size(82, 72)
        Me.btenter.TabIndex = 20
        Me.btenter.UseVisualStyleBackColor = False
        '
        'btback
        '
        Me.btback.BackColor = System.Drawing.Color.LightSlateGray
        Me.btback.BackgroundImage = My.Resources.Resources.BACKSPACE
        Me.btback.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btback.Enabled = False
        Me.btback.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btback.Location = New System.Drawing.Point(584, 116)
        Me.btback.Name = "btback"
        Me.btback.Size = New System.Drawing.Size(35, 35)
        Me.btback.TabIndex = 19
        Me.btback.UseVisualStyleBackColor = False
        '
        'btbackslash
        '
        Me.btbackslash.BackColor = System.Drawing.Color.LightSlateGray
        Me.btbackslash.BackgroundImage = My.Resources.Resources.BACKSLASH
        Me.btbackslash.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btbackslash.Enabled = False
        Me.btbackslash.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btbackslash.Location = New System.Drawing.Point(548, 116)
        Me.btbackslash.Name = "btbackslash"
        Me.btbackslash.Size = New System.Drawing.Size(35, 35)
        Me.btbackslash.TabIndex = 19
        Me.btbackslash.UseVisualStyleBackColor = False
        '
        'btequal
        '
        Me.btequal.BackColor = System.Drawing.Color.LightSlateGray
        Me.btequal.BackgroundImage = My.Resources.Resources.TAOKUB
        Me.btequal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btequal.Enabled = False
        Me.btequal.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btequal.Location = New System.Drawing.Point(512, 116)
        Me.btequal.Name = "btequal"
        Me.btequal.Size = New System.Drawing.Size(35, 35)
        Me.btequal.TabIndex = 19
        Me.btequal.UseVisualStyleBackColor = False
        '
        'btunderscore
        '
        Me.btunderscore.BackColor = System.Drawing.Color.LightSlateGray
        Me.btunderscore.BackgroundImage = My.Resources.Resources._xor
        Me.btunderscore.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btunderscore.Enabled = False
        Me.btunderscore.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btunderscore.Location = New System.Drawing.Point(476, 116)
        Me.btunderscore.Name = "btunderscore"
        Me.btunderscore.Size = New System.Drawing.Size(35, 35)
        Me.btunderscore.TabIndex = 18
        Me.btunderscore.UseVisualStyleBackColor = False
        '
        'btzero
        '
        Me.btzero.BackColor = System.Drawing.Color.LightSlateGray
        Me.btzero.BackgroundImage = My.Resources.Resources.zero
        Me.btzero.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btzero.Enabled = False
        Me.btzero.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btzero.Location = New System.Drawing.Point(440, 116)
        Me.btzero.Name = "btzero"
        Me.btzero.Size = New System.Drawing.Size(35, 35)
        Me.btzero.TabIndex = 17
        Me.btzero.UseVisualStyleBackColor = False
        '
        'bt9
        '
        Me.bt9.BackColor = System.Drawing.Color.LightSlateGray
        Me.bt9.BackgroundImage = My.Resources.Resources._9
        Me.bt9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bt9.Enabled = False
        Me.bt9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bt9.Location = New System.Drawing.Point(404, 116)
        Me.bt9.Name = "bt9"
        Me.bt9.Size = New System.Drawing.Size(35, 35)
        Me.bt9.TabIndex = 16
        Me.bt9.UseVisualStyleBackColor = False
        '
        'bt8
        '
        Me.bt8.BackColor = System.Drawing.Color.LightSlateGray
        Me.bt8.BackgroundImage = My.Resources.Resources._8
        Me.bt8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bt8.Enabled = False
        Me.bt8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bt8.Location = New System.Drawing.Point(368, 116)
        Me.bt8.Name = "bt8"
        Me.bt8.Size = New System.Drawing.Size(35, 35)
        Me.bt8.TabIndex = 15
        Me.bt8.UseVisualStyleBackColor = False
        '
        'bt7
        '
        Me.bt7.BackColor = System.Drawing.Color.LightSlateGray
        Me.bt7.BackgroundImage = My.Resources.Resources._7
        Me.bt7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bt7.Enabled = False
        Me.bt7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bt7.Location = New System.Drawing.Point(332, 116)
        Me.bt7.Name = "bt7"
        Me.bt7.Size = New System.Drawing.Size(35, 35)
        Me.bt7.TabIndex = 14
        Me.bt7.UseVisualStyleBackColor = False
        '
        'bt6
        '
        Me.bt6.BackColor = System.Drawing.Color.LightSlateGray
        Me.bt6.BackgroundImage = My.Resources.Resources._6
        Me.bt6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bt6.Enabled = False
        Me.bt6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bt6.Location = New System.Drawing.Point(296, 116)
        Me.bt6.Name = "bt6"
        Me.bt6.Size = New System.Drawing.Size(35, 35)
        Me.bt6.TabIndex = 13
        Me.bt6.UseVisualStyleBackColor = False
        '
        'bt5
        '
        Me.bt5.BackColor = System.Drawing.Color.LightSlateGray
        Me.bt5.BackgroundImage = My.Resources.Resources._5
        Me.bt5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bt5.Enabled = False
        Me.bt5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bt5.Location = New System.Drawing.Point(260, 116)
        Me.bt5.Name = "bt5"
        Me.bt5.Size = New System.Drawing.Size(35, 35)
        Me.bt5.TabIndex = 12
        Me.bt5.UseVisualStyleBackColor = False
        '
        'bt4
        '
        Me.bt4.BackColor = System.Drawing.Color.LightSlateGray
        Me.bt4.BackgroundImage = My.Resources.Resources._4
        Me.bt4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bt4.Enabled = False
        Me.bt4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bt4.Location = New System.Drawing.Point(224, 116)
        Me.bt4.Name = "bt4"
        Me.bt4.Size = New System.Drawing.Size(35, 35)
        Me.bt4.TabIndex = 11
        Me.bt4.UseVisualStyleBackColor = False
        '
        'bt3
        '
        Me.bt3.BackColor = System.Drawing.Color.LightSlateGray
        Me.bt3.BackgroundImage = My.Resources.Resources._3
        Me.bt3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bt3.Enabled = False
        Me.bt3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bt3.Location = New System.Drawing.Point(188, 116)
        Me.bt3.Name = "bt3"
        Me.bt3.Size = New System.Drawing.Size(35, 35)
        Me.bt3.TabIndex = 10
        Me.bt3.UseVisualStyleBackColor = False
        '
        'btspacebar
        '
        Me.btspacebar.BackColor = System.Drawing.Color.LightSlateGray
        Me.btspacebar.Enabled = False
        Me.btspacebar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btspacebar.Location = New System.Drawing.Point(225, 260)
        Me.btspacebar.Name = "btspacebar"
        Me.btspacebar.Size = New System.Drawing.Size(197, 35)
        Me.btspacebar.TabIndex = 8
        Me.btspacebar.UseVisualStyleBackColor = False
        '
        'btleftAlt
        '
        Me.btleftAlt.BackColor = System.Drawing.Color.LightSlateGray
        Me.btleftAlt.BackgroundImage = My.Resources.Resources.ALT
        Me.btleftAlt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btleftAlt.Enabled = False
        Me.btleftAlt.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btleftAlt.Location = New System.Drawing.Point(176, 260)
        Me.btleftAlt.Name = "btleftAlt"
        Me.btleftAlt.Size = New System.Drawing.Size(47, 35)
        Me.btleftAlt.TabIndex = 8
        Me.btleftAlt.UseVisualStyleBackColor = False
        '
        'bt2
        '
        Me.bt2.BackColor = System.Drawing.Color.LightSlateGray
        Me.bt2.BackgroundImage = My.Resources.Resources._2
        Me.bt2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bt2.Enabled = False
        Me.bt2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bt2.Location = New System.Drawing.Point(152, 116)
        Me.bt2.Name = "bt2"
        Me.bt2.Size = New System.Drawing.Size(35, 35)
        Me.bt2.TabIndex = 9
        Me.bt2.UseVisualStyleBackColor = False
        '
        'btwindowsleft
        '
        Me.btwindowsleft.BackColor = System.Drawing.Color.LightSlateGray
        Me.btwindowsleft.BackgroundImage = My.Resources.Resources.WINDOWS
        Me.btwindowsleft.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btwindowsleft.Enabled = False
        Me.btwindowsleft.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btwindowsleft.Location = New System.Drawing.Point(128, 260)
        Me.btwindowsleft.Name = "btwindowsleft"
        Me.btwindowsleft.Size = New System.Drawing.Size(47, 35)
        Me.btwindowsleft.TabIndex = 8
        Me.btwindowsleft.UseVisualStyleBackColor = False
        '
        'btleftcontrol
        '
        Me.btleftcontrol.BackColor = System.Drawing.Color.LightSlateGray
        Me.btleftcontrol.BackgroundImage = My.Resources.Resources.CONTROL
        Me.btleftcontrol.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btleftcontrol.Enabled = False
        Me.btleftcontrol.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btleftcontrol.Location = New System.Drawing.Point(80, 260)
        Me.btleftcontrol.Name = "btleftcontrol"
        Me.btleftcontrol.Size = New System.Drawing.Size(47, 35)
        Me.btleftcontrol.TabIndex = 8
        Me.btleftcontrol.UseVisualStyleBackColor = False
        '
        'btrightsift
        '
        Me.btrightsift.BackColor = System.Drawing.Color.LightSlateGray
        Me.btrightsift.BackgroundImage = My.Resources.Resources.RIGTHSHIFT
        Me.btrightsift.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btrightsift.Enabled = False
        Me.btrightsift.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btrightsift.Location = New System.Drawing.Point(520, 224)
        Me.btrightsift.Name = "btrightsift"
        Me.btrightsift.Size = New System.Drawing.Size(99, 35)
        Me.btrightsift.TabIndex = 8
        Me.btrightsift.UseVisualStyleBackColor = False
        '
        'btleftsift
        '
        Me.btleftsift.BackColor = System.Drawing.Color.LightSlateGray
        Me.btleftsift.BackgroundImage = My.Resources.Resources.LEFTSHIFT
        Me.btleftsift.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btleftsift.Enabled = False
        Me.btleftsift.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btleftsift.Location = New System.Drawing.Point(80, 224)
        Me.btleftsift.Name = "btleftsift"
        Me.btleftsift.Size = New System.Drawing.Size(78, 35)
        Me.btleftsift.TabIndex = 8
        Me.btleftsift.UseVisualStyleBackColor = False
        '
        'btcapslock
        '
        Me.btcapslock.BackColor = System.Drawing.Color.LightSlateGray
        Me.btcapslock.BackgroundImage = My.Resources.Resources.CAPS_LOCK
        Me.btcapslock.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btcapslock.Enabled = False
        Me.btcapslock.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btcapslock.Location = New System.Drawing.Point(80, 188)
        Me.btcapslock.Name = "btcapslock"
        Me.btcapslock.Size = New System.Drawing.Size(60, 35)
        Me.btcapslock.TabIndex = 8
        Me.btcapslock.UseVisualStyleBackColor = False
        '
        'bttab
        '
        Me.bttab.BackColor = System.Drawing.Color.LightSlateGray
        Me.bttab.BackgroundImage = My.Resources.Resources.TAB
        Me.bttab.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bttab.Enabled = False
        Me.bttab.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bttab.Location = New System.Drawing.Point(80, 152)
        Me.bttab.Name = "bttab"
        Me.bttab.Size = New System.Drawing.Size(49, 35)
        Me.bttab.TabIndex = 8
        Me.bttab.UseVisualStyleBackColor = False
        '
        'bt1
        '
        Me.bt1.BackColor = System.Drawing.Color.LightSlateGray
        Me.bt1.BackgroundImage = My.Resources.Resources._1
        Me.bt1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bt1.Enabled = False
        Me.bt1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bt1.Location = New System.Drawing.Point(116, 116)
        Me.bt1.Name = "bt1"
        Me.bt1.Size = New System.Drawing.Size(35, 35)
        Me.bt1.TabIndex = 8
        Me.bt1.UseVisualStyleBackColor = False
        '
        'btstar
        '
        Me.btstar.BackColor = System.Drawing.Color.LightSlateGray
        Me.btstar.BackgroundImage = My.Resources.Resources.star
        Me.btstar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btstar.Enabled = False
        Me.btstar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btstar.Location = New System.Drawing.Point(80, 116)
        Me.btstar.Name = "btstar"
        Me.btstar.Size = New System.Drawing.Size(35, 35)
        Me.btstar.TabIndex = 8
        Me.btstar.UseVisualStyleBackColor = False
        '
        'rightpoint
        '
        Me.rightpoint.BackgroundImage = My.Resources.Resources.handbackg
        Me.rightpoint.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.rightpoint.Location = New System.Drawing.Point(462, 366)
        Me.rightpoint.Name = "rightpoint"
        Me.rightpoint.Size = New System.Drawing.Size(17, 17)
        Me.rightpoint.TabIndex = 12
        Me.rightpoint.TabStop = False
        '
        'leftpoint
        '
        Me.leftpoint.BackgroundImage = My.Resources.Resources.handbackg
        Me.leftpoint.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.leftpoint.Location = New System.Drawing.Point(191, 366)
        Me.leftpoint.Name = "leftpoint"
        Me.leftpoint.Size = New System.Drawing.Size(17, 17)
        Me.leftpoint.TabIndex = 13
        Me.leftpoint.TabStop = False
        '
        'lbnextlesson
        '
        Me.lbnextlesson.BackColor = System.Drawing.Color.Transparent
        Me.lbnextlesson.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbnextlesson.Font = New System.Drawing.Font("Saysettha Unicode", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbnextlesson.ForeColor = System.Drawing.Color.Black
        Me.lbnextlesson.Image = My.Resources.Resources.nextlesson
        Me.lbnextlesson.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbnextlesson.Location = New System.Drawing.Point(541, 406)
        Me.lbnextlesson.Name = "lbnextlesson"
        Me.lbnextlesson.Size = New System.Drawing.Size(78, 32)
        Me.lbnextlesson.TabIndex = 14
        Me.lbnextlesson.Text = "ໜ້າຕໍ່ໄປ"
        Me.lbnextlesson.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbbacklesson
        '
        Me.lbbacklesson.BackColor = System.Drawing.Color.Transparent
        Me.lbbacklesson.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbbacklesson.Font = New System.Drawing.Font("Saysettha Unicode", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbbacklesson.ForeColor = System.Drawing.Color.Black
        Me.lbbacklesson.Image = My.Resources.Resources.backlesson
        Me.lbbacklesson.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbbacklesson.Location = New System.Drawing.Point(77, 406)
        Me.lbbacklesson.Name = "lbbacklesson"
        Me.lbbacklesson.Size = New System.Drawing.Size(74, 32)
        Me.lbbacklesson.TabIndex = 15
        Me.lbbacklesson.Text = "ກັບຄືນ"
        Me.lbbacklesson.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.LightSlateGray
        Me.Label1.Font = New System.Drawing.Font("Saysettha Unicode", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.Location = New System.Drawing.Point(78, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 60)
        Me.Label1.TabIndex = 55
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.LightSlateGray
        Me.Label2.Font = New System.Drawing.Font("Saysettha Unicode", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.Location = New System.Drawing.Point(147, 31)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 60)
        Me.Label2.TabIndex = 55
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.LightSlateGray
        Me.Label3.Font = New System.Drawing.Font("Saysettha Unicode", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.Location = New System.Drawing.Point(216, 31)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 60)
        Me.Label3.TabIndex = 55
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.LightSlateGray
        Me.Label4.Font = New System.Drawing.Font("Saysettha Unicode", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label4.Location = New System.Drawing.Point(285, 31)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 60)
        Me.Label4.TabIndex = 55
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.LightSlateGray
        Me.Label5.Font = New System.Drawing.Font("Saysettha Unicode", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label5.Image = My.Resources.Resources.spaceBartext
        Me.Label5.Location = New System.Drawing.Point(357, 31)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(262, 60)
        Me.Label5.TabIndex = 55
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'locksound
        '
        Me.locksound.AutoSize = True
        Me.locksound.BackColor = System.Drawing.Color.Transparent
        Me.locksound.Cursor = System.Windows.Forms.Cursors.Hand
        Me.locksound.Font = New System.Drawing.Font("Saysettha Unicode", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.locksound.ForeColor = System.Drawing.Color.Black
        Me.locksound.Location = New System.Drawing.Point(546, 355)
        Me.locksound.Name = "locksound"
        Me.locksound.Size = New System.Drawing.Size(64, 28)
        Me.locksound.TabIndex = 56
        Me.locksound.Text = "ປິດສຽງ"
        Me.locksound.UseVisualStyleBackColor = False
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.Black
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Location = New System.Drawing.Point(269, 509)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(36, 13)
        Me.TextBox1.TabIndex = 57
        '
        'labelhide
        '
        Me.labelhide.BackColor = System.Drawing.Color.Black
        Me.labelhide.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.labelhide.Location = New System.Drawing.Point(260, 505)
        Me.labelhide.Name = "labelhide"
        Me.labelhide.Size = New System.Drawing.Size(35, 28)
        Me.labelhide.TabIndex = 58
        '
        'lessonstep
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.Lessonstep
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(700, 540)
        Me.Controls.Add(Me.labelhide)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.lbnextlesson)
        Me.Controls.Add(Me.lbbacklesson)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btrightcontrol)
        Me.Controls.Add(Me.btRightclick)
        Me.Controls.Add(Me.leftpoint)
        Me.Controls.Add(Me.btwindowsRight)
        Me.Controls.Add(Me.rightpoint)
        Me.Controls.Add(Me.btrightAlt)
        Me.Controls.Add(Me.btslash)
        Me.Controls.Add(Me.btbig)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btsmall)
        Me.Controls.Add(Me.Lbindex)
        Me.Controls.Add(Me.btm)
        Me.Controls.Add(Me.lbgame)
        Me.Controls.Add(Me.btn)
        Me.Controls.Add(Me.Lbtypingtext)
        Me.Controls.Add(Me.btb)
        Me.Controls.Add(Me.lbintro)
        Me.Controls.Add(Me.btv)
        Me.Controls.Add(Me.lbexit)
        Me.Controls.Add(Me.btc)
        Me.Controls.Add(Me.btd)
        Me.Controls.Add(Me.btx)
        Me.Controls.Add(Me.btstar)
        Me.Controls.Add(Me.btz)
        Me.Controls.Add(Me.bt1)
        Me.Controls.Add(Me.btgor)
        Me.Controls.Add(Me.bttab)
        Me.Controls.Add(Me.btvor)
        Me.Controls.Add(Me.btcapslock)
        Me.Controls.Add(Me.btl)
        Me.Controls.Add(Me.btleftsift)
        Me.Controls.Add(Me.btk)
        Me.Controls.Add(Me.btrightsift)
        Me.Controls.Add(Me.btj)
        Me.Controls.Add(Me.btleftcontrol)
        Me.Controls.Add(Me.bth)
        Me.Controls.Add(Me.btwindowsleft)
        Me.Controls.Add(Me.btg)
        Me.Controls.Add(Me.bt2)
        Me.Controls.Add(Me.btf)
        Me.Controls.Add(Me.btleftAlt)
        Me.Controls.Add(Me.btspacebar)
        Me.Controls.Add(Me.bts)
        Me.Controls.Add(Me.bt3)
        Me.Controls.Add(Me.bta)
        Me.Controls.Add(Me.bt4)
        Me.Controls.Add(Me.btlor)
        Me.Controls.Add(Me.bt5)
        Me.Controls.Add(Me.btbor)
        Me.Controls.Add(Me.bt6)
        Me.Controls.Add(Me.btp)
        Me.Controls.Add(Me.bt7)
        Me.Controls.Add(Me.bto)
        Me.Controls.Add(Me.bt8)
        Me.Controls.Add(Me.bti)
        Me.Controls.Add(Me.bt9)
        Me.Controls.Add(Me.btu)
        Me.Controls.Add(Me.btzero)
        Me.Controls.Add(Me.bty)
        Me.Controls.Add(Me.btunderscore)
        Me.Controls.Add(Me.btt)
        Me.Controls.Add(Me.btequal)
        Me.Controls.Add(Me.btr)
        Me.Controls.Add(Me.btbackslash)
        Me.Controls.Add(Me.bte)
        Me.Controls.Add(Me.btback)
        Me.Controls.Add(Me.btw)
        Me.Controls.Add(Me.btenter)
        Me.Controls.Add(Me.btq)
        Me.Controls.Add(Me.locksound)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "lessonstep"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "o"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rightpoint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.leftpoint, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbexit As System.Windows.Forms.Label
    Friend WithEvents lbintro As System.Windows.Forms.Label
    Friend WithEvents Lbtypingtext As System.Windows.Forms.Label
    Friend WithEvents lbgame As System.Windows.Forms.Label
    Friend WithEvents Lbindex As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btrightcontrol As System.Windows.Forms.Button
    Friend WithEvents btRightclick As System.Windows.Forms.Button
    Friend WithEvents btwindowsRight As System.Windows.Forms.Button
    Friend WithEvents btrightAlt As System.Windows.Forms.Button
    Friend WithEvents btslash As System.Windows.Forms.Button
    Friend WithEvents btbig As System.Windows.Forms.Button
    Friend WithEvents btsmall As System.Windows.Forms.Button
    Friend WithEvents btm As System.Windows.Forms.Button
    Friend WithEvents btn As System.Windows.Forms.Button
    Friend WithEvents btb As System.Windows.Forms.Button
    Friend WithEvents btv As System.Windows.Forms.Button
    Friend WithEvents btc As System.Windows.Forms.Button
    Friend WithEvents btx As System.Windows.Forms.Button
    Friend WithEvents btz As System.Windows.Forms.Button
    Friend WithEvents btgor As System.Windows.Forms.Button
    Friend WithEvents btvor As System.Windows.Forms.Button
    Friend WithEvents btl As System.Windows.Forms.Button
    Friend WithEvents btk As System.Windows.Forms.Button
    Friend WithEvents btj As System.Windows.Forms.Button
    Friend WithEvents bth As System.Windows.Forms.Button
    Friend WithEvents btg As System.Windows.Forms.Button
    Friend WithEvents btf As System.Windows.Forms.Button
    Friend WithEvents btd As System.Windows.Forms.Button
    Friend WithEvents bts As System.Windows.Forms.Button
    Friend WithEvents bta As System.Windows.Forms.Button
    Friend WithEvents btlor As System.Windows.Forms.Button
    Friend WithEvents btbor As System.Windows.Forms.Button
    Friend WithEvents btp As System.Windows.Forms.Button
    Friend WithEvents bto As System.Windows.Forms.Button
    Friend WithEvents bti As System.Windows.Forms.Button
    Friend WithEvents btu As System.Windows.Forms.Button
    Friend WithEvents bty As System.Windows.Forms.Button
    Friend WithEvents btt As System.Windows.Forms.Button
    Friend WithEvents btr As System.Windows.Forms.Button
    Friend WithEvents bte As System.Windows.Forms.Button
    Friend WithEvents btw As System.Windows.Forms.Button
    Friend WithEvents btq As System.Windows.Forms.Button
    Friend WithEvents btenter As System.Windows.Forms.Button
    Friend WithEvents btback As System.Windows.Forms.Button
    Friend WithEvents btbackslash As System.Windows.Forms.Button
    Friend WithEvents btequal As System.Windows.Forms.Button
    Friend WithEvents btunderscore As System.Windows.Forms.Button
    Friend WithEvents btzero As System.Windows.Forms.Button
    Friend WithEvents bt9 As System.Windows.Forms.Button
    Friend WithEvents bt8 As System.Windows.Forms.Button
    Friend WithEvents bt7 As System.Windows.Forms.Button
    Friend WithEvents bt6 As System.Windows.Forms.Button
    Friend WithEvents bt5 As System.Windows.Forms.Button
    Friend WithEvents bt4 As System.Windows.Forms.Button
    Friend WithEvents bt3 As System.Windows.Forms.Button
    Friend WithEvents btspacebar As System.Windows.Forms.Button
    Friend WithEvents btleftAlt As System.Windows.Forms.Button
    Friend WithEvents bt2 As System.Windows.Forms.Button
    Friend WithEvents btwindowsleft As System.Windows.Forms.Button
    Friend WithEvents btleftcontrol As System.Windows.Forms.Button
    Friend WithEvents btrightsift As System.Windows.Forms.Button
    Friend WithEvents btleftsift As System.Windows.Forms.Button
    Friend WithEvents btcapslock As System.Windows.Forms.Button
    Friend WithEvents bttab As System.Windows.Forms.Button
    Friend WithEvents bt1 As System.Windows.Forms.Button
    Friend WithEvents btstar As System.Windows.Forms.Button
    Friend WithEvents rightpoint As System.Windows.Forms.PictureBox
    Friend WithEvents leftpoint As System.Windows.Forms.PictureBox
    Friend WithEvents lbnextlesson As System.Windows.Forms.Label
    Friend WithEvents lbbacklesson As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents locksound As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents labelhide As System.Windows.Forms.Label
End Class
