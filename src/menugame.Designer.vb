<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class menugame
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
        Me.lbindex = New System.Windows.Forms.Label
        Me.lbintro = New System.Windows.Forms.Label
        Me.lblesson = New System.Windows.Forms.Label
        Me.Lbtypingtext = New System.Windows.Forms.Label
        Me.lbexit = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lbhideblack = New System.Windows.Forms.Label
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbindex
        '
        Me.lbindex.BackColor = System.Drawing.Color.Black
        Me.lbindex.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbindex.Font = New System.Drawing.Font("Saysettha Unicode", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lbindex.ForeColor = System.Drawing.Color.White
        Me.lbindex.Location = New System.Drawing.Point(7, 504)
        Me.lbindex.Name = "lbindex"
        Me.lbindex.Size = New System.Drawing.Size(118, 28)
        Me.lbindex.TabIndex = 4
        Me.lbindex.Text = "ກັບໄປໜ້າທຳອິດ"
        '
        'lbintro
        '
        Me.lbintro.BackColor = System.Drawing.Color.Black
        Me.lbintro.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbintro.Font = New System.Drawing.Font("Saysettha Unicode", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lbintro.ForeColor = System.Drawing.Color.White
        Me.lbintro.Location = New System.Drawing.Point(471, 504)
        Me.lbintro.Name = "lbintro"
        Me.lbintro.Size = New System.Drawing.Size(87, 28)
        Me.lbintro.TabIndex = 5
        Me.lbintro.Text = "ຄຳແນະນຳ"
        '
        'lblesson
        '
        Me.lblesson.BackColor = System.Drawing.Color.Black
        Me.lblesson.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblesson.Font = New System.Drawing.Font("Saysettha Unicode", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lblesson.ForeColor = System.Drawing.Color.White
        Me.lblesson.Location = New System.Drawing.Point(184, 504)
        Me.lblesson.Name = "lblesson"
        Me.lblesson.Size = New System.Drawing.Size(81, 28)
        Me.lblesson.TabIndex = 3
        Me.lblesson.Text = "ເຝິກພິມ"
        '
        'Lbtypingtext
        '
        Me.Lbtypingtext.BackColor = System.Drawing.Color.Black
        Me.Lbtypingtext.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbtypingtext.Font = New System.Drawing.Font("Saysettha Unicode", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Lbtypingtext.ForeColor = System.Drawing.Color.White
        Me.Lbtypingtext.Location = New System.Drawing.Point(330, 504)
        Me.Lbtypingtext.Name = "Lbtypingtext"
        Me.Lbtypingtext.Size = New System.Drawing.Size(86, 28)
        Me.Lbtypingtext.TabIndex = 1
        Me.Lbtypingtext.Text = "ບົດທົດສອບ"
        '
        'lbexit
        '
        Me.lbexit.BackColor = System.Drawing.Color.Black
        Me.lbexit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbexit.Font = New System.Drawing.Font("Saysettha Unicode", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lbexit.ForeColor = System.Drawing.Color.White
        Me.lbexit.Location = New System.Drawing.Point(640, 504)
        Me.lbexit.Name = "lbexit"
        Me.lbexit.Size = New System.Drawing.Size(43, 28)
        Me.lbexit.TabIndex = 2
        Me.lbexit.Text = "ອອກ"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.Mkob
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(83, 90)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(544, 371)
        Me.PictureBox1.TabIndex = 14
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1.Font = New System.Drawing.Font("Saysettha Unicode", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Image = My.Resources.Resources.b1
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label1.Location = New System.Drawing.Point(87, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(176, 54)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "ເກມກົບ"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label2.Font = New System.Drawing.Font("Saysettha Unicode", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Image = My.Resources.Resources.b1
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label2.Location = New System.Drawing.Point(269, 30)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(176, 54)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "ເກມຊ່ວຍຄົນເຈັບ"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label3.Font = New System.Drawing.Font("Saysettha Unicode", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Image = My.Resources.Resources.b1
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label3.Location = New System.Drawing.Point(451, 30)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(176, 54)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "ເກມເຮືອ"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbhideblack
        '
        Me.lbhideblack.BackColor = System.Drawing.Color.Black
        Me.lbhideblack.Location = New System.Drawing.Point(0, 501)
        Me.lbhideblack.Name = "lbhideblack"
        Me.lbhideblack.Size = New System.Drawing.Size(700, 40)
        Me.lbhideblack.TabIndex = 19
        '
        'menugame
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.MenuGame
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(700, 540)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lbindex)
        Me.Controls.Add(Me.lbintro)
        Me.Controls.Add(Me.lblesson)
        Me.Controls.Add(Me.Lbtypingtext)
        Me.Controls.Add(Me.lbexit)
        Me.Controls.Add(Me.lbhideblack)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "menugame"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "menugame"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lbindex As System.Windows.Forms.Label
    Friend WithEvents lbintro As System.Windows.Forms.Label
    Friend WithEvents lblesson As System.Windows.Forms.Label
    Friend WithEvents Lbtypingtext As System.Windows.Forms.Label
    Friend WithEvents lbexit As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lbhideblack As System.Windows.Forms.Label
End Class
