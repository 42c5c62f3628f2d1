<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MenuTypingText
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
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Lbindex = New System.Windows.Forms.Label()
        Me.lbgame = New System.Windows.Forms.Label()
        Me.lblesson = New System.Windows.Forms.Label()
        Me.lbintro = New System.Windows.Forms.Label()
        Me.Lbexit = New System.Windows.Forms.Label()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.ListBox3 = New System.Windows.Forms.ListBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.lbtextsize = New System.Windows.Forms.Label()
        Me.lbwarning = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.DarkKhaki
        Me.Label4.Font = New System.Drawing.Font("Saysettha Unicode", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(253, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(191, 35)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "ເລືອກຫົວບົດ"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.DarkKhaki
        Me.Label5.Font = New System.Drawing.Font("Saysettha Unicode", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(472, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(191, 35)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "ເລືອກຫົວບົດ"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBox1
        '
        Me.CheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox1.Font = New System.Drawing.Font("Saysettha Unicode", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.CheckBox1.ForeColor = System.Drawing.Color.White
        Me.CheckBox1.Location = New System.Drawing.Point(253, 341)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(74, 27)
        Me.CheckBox1.TabIndex = 1
        Me.CheckBox1.Text = "1 ນາທີ"
        Me.CheckBox1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'CheckBox2
        '
        Me.CheckBox2.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox2.Font = New System.Drawing.Font("Saysettha Unicode", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.CheckBox2.ForeColor = System.Drawing.Color.White
        Me.CheckBox2.Location = New System.Drawing.Point(253, 369)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(74, 33)
        Me.CheckBox2.TabIndex = 1
        Me.CheckBox2.Text = "3 ນາທີ"
        Me.CheckBox2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CheckBox2.UseVisualStyleBackColor = False
        '
        'CheckBox3
        '
        Me.CheckBox3.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox3.Font = New System.Drawing.Font("Saysettha Unicode", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.CheckBox3.ForeColor = System.Drawing.Color.White
        Me.CheckBox3.Location = New System.Drawing.Point(253, 401)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(74, 27)
        Me.CheckBox3.TabIndex = 1
        Me.CheckBox3.Text = "6 ນາທີ"
        Me.CheckBox3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CheckBox3.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Saysettha Unicode", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(252, 257)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(158, 32)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "ຄວາມຍາວຂອງບົດ:"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Font = New System.Drawing.Font("Saysettha Unicode", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(570, 399)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(93, 35)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "ເຂົ້າສູ່ບົດ>>"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Saysettha Unicode", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(251, 309)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(99, 29)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "ເລືອກເວລາ"
        '
        'Lbindex
        '
        Me.Lbindex.BackColor = System.Drawing.Color.Transparent
        Me.Lbindex.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbindex.Font = New System.Drawing.Font("Saysettha Unicode", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Lbindex.ForeColor = System.Drawing.Color.White
        Me.Lbindex.Location = New System.Drawing.Point(7, 504)
        Me.Lbindex.Name = "Lbindex"
        Me.Lbindex.Size = New System.Drawing.Size(118, 28)
        Me.Lbindex.TabIndex = 9
        Me.Lbindex.Text = "ກັບໄປໜ້າທຳອິດ"
        '
        'lbgame
        '
        Me.lbgame.BackColor = System.Drawing.Color.Transparent
        Me.lbgame.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbgame.Font = New System.Drawing.Font("Saysettha Unicode", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lbgame.ForeColor = System.Drawing.Color.White
        Me.lbgame.Location = New System.Drawing.Point(184, 504)
        Me.lbgame.Name = "lbgame"
        Me.lbgame.Size = New System.Drawing.Size(69, 28)
        Me.lbgame.TabIndex = 10
        Me.lbgame.Text = "ຫຼີ້ນເກມ"
        '
        'lblesson
        '
        Me.lblesson.BackColor = System.Drawing.Color.Transparent
        Me.lblesson.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblesson.Font = New System.Drawing.Font("Saysettha Unicode", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lblesson.ForeColor = System.Drawing.Color.White
        Me.lblesson.Location = New System.Drawing.Point(330, 504)
        Me.lblesson.Name = "lblesson"
        Me.lblesson.Size = New System.Drawing.Size(64, 28)
        Me.lblesson.TabIndex = 8
        Me.lblesson.Text = "ເຝິກພິມ"
        '
        'lbintro
        '
        Me.lbintro.BackColor = System.Drawing.Color.Transparent
        Me.lbintro.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbintro.Font = New System.Drawing.Font("Saysettha Unicode", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lbintro.ForeColor = System.Drawing.Color.White
        Me.lbintro.Location = New System.Drawing.Point(471, 504)
        Me.lbintro.Name = "lbintro"
        Me.lbintro.Size = New System.Drawing.Size(80, 28)
        Me.lbintro.TabIndex = 6
        Me.lbintro.Text = "ຄຳແນະນຳ"
        '
        'Lbexit
        '
        Me.Lbexit.BackColor = System.Drawing.Color.Transparent
        Me.Lbexit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbexit.Font = New System.Drawing.Font("Saysettha Unicode", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Lbexit.ForeColor = System.Drawing.Color.White
        Me.Lbexit.Location = New System.Drawing.Point(640, 504)
        Me.Lbexit.Name = "Lbexit"
        Me.Lbexit.Size = New System.Drawing.Size(43, 28)
        Me.Lbexit.TabIndex = 7
        Me.Lbexit.Text = "ອອກ"
        '
        'ListBox2
        '
        Me.ListBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox2.Font = New System.Drawing.Font("Saysettha Unicode", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.ItemHeight = 29
        Me.ListBox2.Items.AddRange(New Object() {"ອົງປະກອບຂອງຄອມພິວເຕິ", "ພາສາຄອມພິວເຕິ", "ໄວຣັສຄອມພິວເຕິ", "ຄວາມສຳຄັນຂອງອິນເທີເນັດ", "ຄວາມໝາຍຂອງເວິບໄຊ໌"})
        Me.ListBox2.Location = New System.Drawing.Point(253, 44)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(191, 145)
        Me.ListBox2.TabIndex = 4
        '
        'ListBox3
        '
        Me.ListBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox3.Font = New System.Drawing.Font("Saysettha Unicode", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.ItemHeight = 29
        Me.ListBox3.Items.AddRange(New Object() {"ວິວັດທະນາການຂອງມະນຸດ", "ຜົນກະທົບຂອງບັນຫາໂລກຮ້ອນ", "ຜົນຮ້າຍຂອງຢາເສບຕິດ", "ການເປັນຜູ້ນຳທີ່ດີ", "ຄວາມສຳຄັນຂອງການບໍລິຫານ"})
        Me.ListBox3.Location = New System.Drawing.Point(472, 44)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(191, 145)
        Me.ListBox3.TabIndex = 11
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.DarkKhaki
        Me.Label3.Font = New System.Drawing.Font("Saysettha Unicode", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(34, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(191, 35)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "ເລືອກຫົວບົດ"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ListBox1
        '
        Me.ListBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox1.Font = New System.Drawing.Font("Saysettha Unicode", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 29
        Me.ListBox1.Items.AddRange(New Object() {"ປະເທດລາວ", "ພາສາລາວ", "ວັດທະນະທຳລາວ", "ປີໃໝ່ລາວ", "ແມ່ນ້ຳຂອງ"})
        Me.ListBox1.Location = New System.Drawing.Point(34, 44)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(191, 145)
        Me.ListBox1.TabIndex = 3
        '
        'lbtextsize
        '
        Me.lbtextsize.BackColor = System.Drawing.Color.Transparent
        Me.lbtextsize.Font = New System.Drawing.Font("Saysettha Unicode", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lbtextsize.ForeColor = System.Drawing.Color.White
        Me.lbtextsize.Location = New System.Drawing.Point(407, 257)
        Me.lbtextsize.Name = "lbtextsize"
        Me.lbtextsize.Size = New System.Drawing.Size(132, 29)
        Me.lbtextsize.TabIndex = 2
        '
        'lbwarning
        '
        Me.lbwarning.BackColor = System.Drawing.Color.Transparent
        Me.lbwarning.Font = New System.Drawing.Font("Saysettha Unicode", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbwarning.ForeColor = System.Drawing.Color.Crimson
        Me.lbwarning.Location = New System.Drawing.Point(96, 220)
        Me.lbwarning.Name = "lbwarning"
        Me.lbwarning.Size = New System.Drawing.Size(537, 35)
        Me.lbwarning.TabIndex = 12
        Me.lbwarning.Text = "(ກະລຸນາເລືອກຫົວບົດທີ່ຕ້ອງການພິມແລະ ເວລາ ແລ້ວຈິ່ງເຂົ້າສູ່ການພິມ)"
        Me.lbwarning.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MenuTypingText
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.BackgroundImage = My.Resources.Resources.OtherBackg
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(700, 540)
        Me.Controls.Add(Me.lbwarning)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ListBox3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Lbindex)
        Me.Controls.Add(Me.lbgame)
        Me.Controls.Add(Me.lblesson)
        Me.Controls.Add(Me.lbintro)
        Me.Controls.Add(Me.Lbexit)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.lbtextsize)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.CheckBox1)
        Me.DoubleBuffered = True
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "MenuTypingText"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MenuTypingText"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Lbindex As System.Windows.Forms.Label
    Friend WithEvents lbgame As System.Windows.Forms.Label
    Friend WithEvents lblesson As System.Windows.Forms.Label
    Friend WithEvents lbintro As System.Windows.Forms.Label
    Friend WithEvents Lbexit As System.Windows.Forms.Label
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents lbtextsize As System.Windows.Forms.Label
    Friend WithEvents lbwarning As System.Windows.Forms.Label
End Class
