<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Menutyping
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
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.lbnextlesson = New System.Windows.Forms.Label
        Me.Lbindex = New System.Windows.Forms.Label
        Me.lbgame = New System.Windows.Forms.Label
        Me.Lbtypingtext = New System.Windows.Forms.Label
        Me.lbintro = New System.Windows.Forms.Label
        Me.lbexit = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lb1 = New System.Windows.Forms.Label
        Me.lb2 = New System.Windows.Forms.Label
        Me.lb3 = New System.Windows.Forms.Label
        Me.lb4 = New System.Windows.Forms.Label
        Me.lbback = New System.Windows.Forms.Label
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.hand_kb
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(245, 39)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(443, 359)
        Me.PictureBox1.TabIndex = 8
        Me.PictureBox1.TabStop = False
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.SystemColors.Info
        Me.ListBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox1.Font = New System.Drawing.Font("Saysettha Unicode", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 29
        Me.ListBox1.Location = New System.Drawing.Point(16, 77)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(223, 321)
        Me.ListBox1.TabIndex = 7
        '
        'lbnextlesson
        '
        Me.lbnextlesson.BackColor = System.Drawing.Color.Transparent
        Me.lbnextlesson.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbnextlesson.Font = New System.Drawing.Font("Saysettha Unicode", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbnextlesson.ForeColor = System.Drawing.Color.Black
        Me.lbnextlesson.Image = My.Resources.Resources.nextlesson
        Me.lbnextlesson.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbnextlesson.Location = New System.Drawing.Point(128, 401)
        Me.lbnextlesson.Name = "lbnextlesson"
        Me.lbnextlesson.Size = New System.Drawing.Size(111, 32)
        Me.lbnextlesson.TabIndex = 16
        Me.lbnextlesson.Text = "ເຂົ້າສູ່ການພິມ"
        Me.lbnextlesson.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.Lbindex.TabIndex = 20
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
        Me.lbgame.Size = New System.Drawing.Size(61, 28)
        Me.lbgame.TabIndex = 21
        Me.lbgame.Text = "ຫຼີ້ນເກມ"
        '
        'Lbtypingtext
        '
        Me.Lbtypingtext.BackColor = System.Drawing.Color.Transparent
        Me.Lbtypingtext.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbtypingtext.Font = New System.Drawing.Font("Saysettha Unicode", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Lbtypingtext.ForeColor = System.Drawing.Color.White
        Me.Lbtypingtext.Location = New System.Drawing.Point(330, 504)
        Me.Lbtypingtext.Name = "Lbtypingtext"
        Me.Lbtypingtext.Size = New System.Drawing.Size(89, 28)
        Me.Lbtypingtext.TabIndex = 19
        Me.Lbtypingtext.Text = "ບົດທົດສອບ"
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
        Me.lbintro.TabIndex = 17
        Me.lbintro.Text = "ຄຳແນະນຳ"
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
        Me.lbexit.TabIndex = 18
        Me.lbexit.Text = "ອອກ"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Saysettha Unicode", 20.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(10, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(81, 48)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "ບົດທີ່:"
        '
        'lb1
        '
        Me.lb1.BackColor = System.Drawing.Color.YellowGreen
        Me.lb1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb1.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1.Location = New System.Drawing.Point(86, 40)
        Me.lb1.Name = "lb1"
        Me.lb1.Size = New System.Drawing.Size(30, 23)
        Me.lb1.TabIndex = 23
        Me.lb1.Text = "1"
        Me.lb1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb2
        '
        Me.lb2.BackColor = System.Drawing.Color.YellowGreen
        Me.lb2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb2.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2.Location = New System.Drawing.Point(126, 40)
        Me.lb2.Name = "lb2"
        Me.lb2.Size = New System.Drawing.Size(30, 23)
        Me.lb2.TabIndex = 24
        Me.lb2.Text = "2"
        Me.lb2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb3
        '
        Me.lb3.BackColor = System.Drawing.Color.YellowGreen
        Me.lb3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb3.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3.Location = New System.Drawing.Point(166, 40)
        Me.lb3.Name = "lb3"
        Me.lb3.Size = New System.Drawing.Size(30, 23)
        Me.lb3.TabIndex = 24
        Me.lb3.Text = "3"
        Me.lb3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb4
        '
        Me.lb4.BackColor = System.Drawing.Color.YellowGreen
        Me.lb4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb4.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4.Location = New System.Drawing.Point(206, 40)
        Me.lb4.Name = "lb4"
        Me.lb4.Size = New System.Drawing.Size(30, 23)
        Me.lb4.TabIndex = 24
        Me.lb4.Text = "4"
        Me.lb4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbback
        '
        Me.lbback.BackColor = System.Drawing.Color.Transparent
        Me.lbback.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbback.Font = New System.Drawing.Font("Saysettha Unicode", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbback.ForeColor = System.Drawing.Color.Black
        Me.lbback.Image = My.Resources.Resources.backlesson
        Me.lbback.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbback.Location = New System.Drawing.Point(15, 401)
        Me.lbback.Name = "lbback"
        Me.lbback.Size = New System.Drawing.Size(70, 32)
        Me.lbback.TabIndex = 25
        Me.lbback.Text = "ກັບຄືນ"
        Me.lbback.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Menutyping
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.Lessonstep
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(700, 540)
        Me.Controls.Add(Me.lbback)
        Me.Controls.Add(Me.lb4)
        Me.Controls.Add(Me.lb3)
        Me.Controls.Add(Me.lb2)
        Me.Controls.Add(Me.lb1)
        Me.Controls.Add(Me.Lbindex)
        Me.Controls.Add(Me.lbgame)
        Me.Controls.Add(Me.Lbtypingtext)
        Me.Controls.Add(Me.lbintro)
        Me.Controls.Add(Me.lbexit)
        Me.Controls.Add(Me.lbnextlesson)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Label1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Menutyping"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Menutyping"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents lbnextlesson As System.Windows.Forms.Label
    Friend WithEvents Lbindex As System.Windows.Forms.Label
    Friend WithEvents lbgame As System.Windows.Forms.Label
    Friend WithEvents Lbtypingtext As System.Windows.Forms.Label
    Friend WithEvents lbintro As System.Windows.Forms.Label
    Friend WithEvents lbexit As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lb1 As System.Windows.Forms.Label
    Friend WithEvents lb2 As System.Windows.Forms.Label
    Friend WithEvents lb3 As System.Windows.Forms.Label
    Friend WithEvents lb4 As System.Windows.Forms.Label
    Friend WithEvents lbback As System.Windows.Forms.Label
End Class
