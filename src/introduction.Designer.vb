<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class introduction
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
        Me.components = New System.ComponentModel.Container
        Dim Node2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ຕັ້ງຄ່າໜ້າຈໍ")
        Dim Node3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ພາສາລາວ")
        Dim Node0 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ການຕັ້ງຄ່າໂປຣມເກຣມ", New System.Windows.Forms.TreeNode() {Node2, Node3})
        Dim Node7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ສະຖານທີ່ສຳລັບພິມ")
        Dim Node8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ການນັ່ງພິມ")
        Dim Node6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ການກະກຽມກ່ອນພິມ", New System.Windows.Forms.TreeNode() {Node7, Node8})
        Dim Node11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ວາງມືເທິງແຖວຫຼັກ")
        Dim Node12 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ການພິມເທິງແຖວອື່ນໆ")
        Dim Node10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ການເຝິກພິມ", New System.Windows.Forms.TreeNode() {Node11, Node12})
        Dim Node3_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ເກມກົບ")
        Dim Node6_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ເກມຊ່ວຍຄົນເຈັບ")
        Dim Node7_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ເກມເຮືອ")
        Dim Node2_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ການຫຼີ້ນເກມ", New System.Windows.Forms.TreeNode() {Node3_2, Node6_2, Node7_2})
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(introduction))
        Me.Lbexit = New System.Windows.Forms.Label
        Me.Lbtypingtext = New System.Windows.Forms.Label
        Me.lblesson = New System.Windows.Forms.Label
        Me.lbgame = New System.Windows.Forms.Label
        Me.Lbindex = New System.Windows.Forms.Label
        Me.TreeView1 = New System.Windows.Forms.TreeView
        Me.Label6 = New System.Windows.Forms.Label
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.Lbexit.TabIndex = 0
        Me.Lbexit.Text = "ອອກ"
        '
        'Lbtypingtext
        '
        Me.Lbtypingtext.BackColor = System.Drawing.Color.Transparent
        Me.Lbtypingtext.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbtypingtext.Font = New System.Drawing.Font("Saysettha Unicode", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Lbtypingtext.ForeColor = System.Drawing.Color.White
        Me.Lbtypingtext.Location = New System.Drawing.Point(471, 504)
        Me.Lbtypingtext.Name = "Lbtypingtext"
        Me.Lbtypingtext.Size = New System.Drawing.Size(85, 28)
        Me.Lbtypingtext.TabIndex = 0
        Me.Lbtypingtext.Text = "ບົດທົດສອບ"
        '
        'lblesson
        '
        Me.lblesson.BackColor = System.Drawing.Color.Transparent
        Me.lblesson.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblesson.Font = New System.Drawing.Font("Saysettha Unicode", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lblesson.ForeColor = System.Drawing.Color.White
        Me.lblesson.Location = New System.Drawing.Point(330, 504)
        Me.lblesson.Name = "lblesson"
        Me.lblesson.Size = New System.Drawing.Size(62, 28)
        Me.lblesson.TabIndex = 0
        Me.lblesson.Text = "ເຝິກພິມ"
        '
        'lbgame
        '
        Me.lbgame.BackColor = System.Drawing.Color.Transparent
        Me.lbgame.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbgame.Font = New System.Drawing.Font("Saysettha Unicode", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lbgame.ForeColor = System.Drawing.Color.White
        Me.lbgame.Location = New System.Drawing.Point(184, 504)
        Me.lbgame.Name = "lbgame"
        Me.lbgame.Size = New System.Drawing.Size(62, 28)
        Me.lbgame.TabIndex = 0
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
        Me.Lbindex.Size = New System.Drawing.Size(118, 28)
        Me.Lbindex.TabIndex = 0
        Me.Lbindex.Text = "ກັບໄປໜ້າທຳອິດ"
        '
        'TreeView1
        '
        Me.TreeView1.BackColor = System.Drawing.Color.White
        Me.TreeView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TreeView1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TreeView1.Font = New System.Drawing.Font("Saysettha Unicode", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TreeView1.ForeColor = System.Drawing.Color.DodgerBlue
        Me.TreeView1.ItemHeight = 27
        Me.TreeView1.Location = New System.Drawing.Point(485, 50)
        Me.TreeView1.Name = "TreeView1"
        Node2.Name = "Node2"
        Node2.NodeFont = New System.Drawing.Font("Saysettha Unicode", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Node2.Text = "ຕັ້ງຄ່າໜ້າຈໍ"
        Node3.Name = "Node3"
        Node3.NodeFont = New System.Drawing.Font("Saysettha Unicode", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Node3.Text = "ພາສາລາວ"
        Node0.BackColor = System.Drawing.Color.White
        Node0.ForeColor = System.Drawing.Color.Black
        Node0.Name = "Node0"
        Node0.NodeFont = New System.Drawing.Font("Saysettha Unicode", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Node0.Text = "ການຕັ້ງຄ່າໂປຣມເກຣມ"
        Node7.Name = "Node7"
        Node7.NodeFont = New System.Drawing.Font("Saysettha Unicode", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Node7.Text = "ສະຖານທີ່ສຳລັບພິມ"
        Node8.Name = "Node8"
        Node8.NodeFont = New System.Drawing.Font("Saysettha Unicode", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Node8.Text = "ການນັ່ງພິມ"
        Node6.BackColor = System.Drawing.Color.White
        Node6.ForeColor = System.Drawing.Color.Black
        Node6.Name = "Node6"
        Node6.NodeFont = New System.Drawing.Font("Saysettha Unicode", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Node6.Text = "ການກະກຽມກ່ອນພິມ"
        Node11.Name = "Node11"
        Node11.NodeFont = New System.Drawing.Font("Saysettha Unicode", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Node11.Text = "ວາງມືເທິງແຖວຫຼັກ"
        Node12.Name = "Node12"
        Node12.NodeFont = New System.Drawing.Font("Saysettha Unicode", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Node12.Text = "ການພິມເທິງແຖວອື່ນໆ"
        Node10.BackColor = System.Drawing.Color.White
        Node10.ForeColor = System.Drawing.Color.Black
        Node10.Name = "Node10"
        Node10.NodeFont = New System.Drawing.Font("Saysettha Unicode", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Node10.Text = "ການເຝິກພິມ"
        Node3_2.Name = "Node3"
        Node3_2.NodeFont = New System.Drawing.Font("Saysettha Unicode", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Node3_2.Text = "ເກມກົບ"
        Node6_2.Name = "Node6"
        Node6_2.NodeFont = New System.Drawing.Font("Saysettha Unicode", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Node6_2.Text = "ເກມຊ່ວຍຄົນເຈັບ"
        Node7_2.Name = "Node7"
        Node7_2.NodeFont = New System.Drawing.Font("Saysettha Unicode", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Node7_2.Text = "ເກມເຮືອ"
        Node2_2.ForeColor = System.Drawing.Color.Black
        Node2_2.Name = "Node2"
        Node2_2.NodeFont = New System.Drawing.Font("Saysettha Unicode", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Node2_2.Text = "ການຫຼີ້ນເກມ"
        Me.TreeView1.Nodes.AddRange(New System.Windows.Forms.TreeNode() {Node0, Node6, Node10, Node2_2})
        Me.TreeView1.Scrollable = False
        Me.TreeView1.Size = New System.Drawing.Size(203, 406)
        Me.TreeView1.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Saysettha Unicode", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(485, 12)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(203, 37)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "ເລືອກຄຳແນະນຳ"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "")
        Me.ImageList1.Images.SetKeyName(1, "")
        Me.ImageList1.Images.SetKeyName(2, "")
        Me.ImageList1.Images.SetKeyName(3, "1.jpg")
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.hand_on_home
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(467, 302)
        Me.PictureBox1.TabIndex = 12
        Me.PictureBox1.TabStop = False
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.Color.White
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.Font = New System.Drawing.Font("Saysettha Unicode", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.Location = New System.Drawing.Point(12, 320)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.RichTextBox1.Size = New System.Drawing.Size(467, 136)
        Me.RichTextBox1.TabIndex = 0
        Me.RichTextBox1.Text = ""
        '
        'introduction
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.OtherBackg
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(700, 540)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TreeView1)
        Me.Controls.Add(Me.Lbindex)
        Me.Controls.Add(Me.lbgame)
        Me.Controls.Add(Me.lblesson)
        Me.Controls.Add(Me.Lbtypingtext)
        Me.Controls.Add(Me.Lbexit)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "introduction"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "introduction"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Lbexit As System.Windows.Forms.Label
    Friend WithEvents Lbtypingtext As System.Windows.Forms.Label
    Friend WithEvents lblesson As System.Windows.Forms.Label
    Friend WithEvents lbgame As System.Windows.Forms.Label
    Friend WithEvents Lbindex As System.Windows.Forms.Label
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
End Class
