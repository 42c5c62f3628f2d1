<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class game_sea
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(game_sea))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lbdistance = New System.Windows.Forms.Label
        Me.Label_top = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.panel2 = New System.Windows.Forms.Panel
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.AxShockwaveFlash1 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.btexit = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.btstart = New System.Windows.Forms.Button
        Me.btseaintro = New System.Windows.Forms.Button
        Me.Label3hide = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.locksound = New System.Windows.Forms.CheckBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.labelscore = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.panel2.SuspendLayout()
        CType(Me.AxShockwaveFlash1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.DimGray
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.lbdistance)
        Me.Panel1.Controls.Add(Me.Label_top)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.panel2)
        Me.Panel1.Controls.Add(Me.AxShockwaveFlash1)
        Me.Panel1.Enabled = False
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(688, 462)
        Me.Panel1.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(680, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(20, 540)
        Me.Label2.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Orange
        Me.Label3.Font = New System.Drawing.Font("Saysettha Unicode", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(20, 19)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 20)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "ໄລຍະທາງ"
        '
        'lbdistance
        '
        Me.lbdistance.BackColor = System.Drawing.Color.LimeGreen
        Me.lbdistance.Font = New System.Drawing.Font("Saysettha Unicode", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbdistance.Location = New System.Drawing.Point(80, 19)
        Me.lbdistance.Name = "lbdistance"
        Me.lbdistance.Size = New System.Drawing.Size(598, 20)
        Me.lbdistance.TabIndex = 6
        '
        'Label_top
        '
        Me.Label_top.Location = New System.Drawing.Point(12, 0)
        Me.Label_top.Name = "Label_top"
        Me.Label_top.Size = New System.Drawing.Size(676, 19)
        Me.Label_top.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(20, 540)
        Me.Label1.TabIndex = 2
        '
        'panel2
        '
        Me.panel2.BackColor = System.Drawing.Color.White
        Me.panel2.BackgroundImage = CType(resources.GetObject("panel2.BackgroundImage"), System.Drawing.Image)
        Me.panel2.Controls.Add(Me.RichTextBox1)
        Me.panel2.Location = New System.Drawing.Point(475, 217)
        Me.panel2.Name = "panel2"
        Me.panel2.Size = New System.Drawing.Size(170, 51)
        Me.panel2.TabIndex = 4
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.Font = New System.Drawing.Font("Saysettha Unicode", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.Location = New System.Drawing.Point(30, 22)
        Me.RichTextBox1.Multiline = False
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox1.Size = New System.Drawing.Size(134, 26)
        Me.RichTextBox1.TabIndex = 0
        Me.RichTextBox1.Text = ""
        Me.RichTextBox1.WordWrap = False
        '
        'AxShockwaveFlash1
        '
        Me.AxShockwaveFlash1.Enabled = True
        Me.AxShockwaveFlash1.Location = New System.Drawing.Point(0, 0)
        Me.AxShockwaveFlash1.Margin = New System.Windows.Forms.Padding(0)
        Me.AxShockwaveFlash1.Name = "AxShockwaveFlash1"
        Me.AxShockwaveFlash1.OcxState = CType(resources.GetObject("AxShockwaveFlash1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxShockwaveFlash1.Size = New System.Drawing.Size(700, 467)
        Me.AxShockwaveFlash1.TabIndex = 0
        '
        'btexit
        '
        Me.btexit.BackColor = System.Drawing.Color.SlateGray
        Me.btexit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btexit.Font = New System.Drawing.Font("Saysettha Unicode", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btexit.Location = New System.Drawing.Point(288, 484)
        Me.btexit.Name = "btexit"
        Me.btexit.Size = New System.Drawing.Size(80, 37)
        Me.btexit.TabIndex = 1
        Me.btexit.Text = "ອອກເກມ"
        Me.btexit.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 30
        '
        'btstart
        '
        Me.btstart.BackColor = System.Drawing.Color.SlateGray
        Me.btstart.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btstart.Font = New System.Drawing.Font("Saysettha Unicode", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btstart.Location = New System.Drawing.Point(203, 483)
        Me.btstart.Name = "btstart"
        Me.btstart.Size = New System.Drawing.Size(79, 38)
        Me.btstart.TabIndex = 1
        Me.btstart.Text = "ເລີ່ມເກມ"
        Me.btstart.UseVisualStyleBackColor = False
        '
        'btseaintro
        '
        Me.btseaintro.BackColor = System.Drawing.Color.SlateGray
        Me.btseaintro.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btseaintro.Font = New System.Drawing.Font("Saysettha Unicode", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btseaintro.Location = New System.Drawing.Point(374, 483)
        Me.btseaintro.Name = "btseaintro"
        Me.btseaintro.Size = New System.Drawing.Size(91, 38)
        Me.btseaintro.TabIndex = 1
        Me.btseaintro.Text = "ຄຳແນະນຳ"
        Me.btseaintro.UseVisualStyleBackColor = False
        '
        'Label3hide
        '
        Me.Label3hide.BackColor = System.Drawing.Color.DimGray
        Me.Label3hide.Location = New System.Drawing.Point(637, 488)
        Me.Label3hide.Name = "Label3hide"
        Me.Label3hide.Size = New System.Drawing.Size(37, 40)
        Me.Label3hide.TabIndex = 3
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.DimGray
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Location = New System.Drawing.Point(645, 500)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(37, 13)
        Me.TextBox1.TabIndex = 4
        '
        'locksound
        '
        Me.locksound.AutoSize = True
        Me.locksound.Cursor = System.Windows.Forms.Cursors.Hand
        Me.locksound.Font = New System.Drawing.Font("Saysettha Unicode", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.locksound.ForeColor = System.Drawing.Color.White
        Me.locksound.Location = New System.Drawing.Point(505, 490)
        Me.locksound.Name = "locksound"
        Me.locksound.Size = New System.Drawing.Size(64, 28)
        Me.locksound.TabIndex = 9
        Me.locksound.Text = "ປິດສຽງ"
        Me.locksound.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Saysettha Unicode", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(19, 484)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(70, 29)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "ຄະແນນ: "
        '
        'labelscore
        '
        Me.labelscore.BackColor = System.Drawing.Color.Transparent
        Me.labelscore.Font = New System.Drawing.Font("Saysettha Unicode", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelscore.ForeColor = System.Drawing.Color.White
        Me.labelscore.Location = New System.Drawing.Point(79, 485)
        Me.labelscore.Name = "labelscore"
        Me.labelscore.Size = New System.Drawing.Size(102, 29)
        Me.labelscore.TabIndex = 11
        '
        'game_sea
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DimGray
        Me.ClientSize = New System.Drawing.Size(700, 540)
        Me.Controls.Add(Me.labelscore)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.locksound)
        Me.Controls.Add(Me.Label3hide)
        Me.Controls.Add(Me.btseaintro)
        Me.Controls.Add(Me.btstart)
        Me.Controls.Add(Me.btexit)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Panel1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "game_sea"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "game_sea"
        Me.Panel1.ResumeLayout(False)
        Me.panel2.ResumeLayout(False)
        CType(Me.AxShockwaveFlash1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents AxShockwaveFlash1 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents btexit As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents btstart As System.Windows.Forms.Button
    Friend WithEvents btseaintro As System.Windows.Forms.Button
    Friend WithEvents Label3hide As System.Windows.Forms.Label
    Friend WithEvents panel2 As System.Windows.Forms.Panel
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label_top As System.Windows.Forms.Label
    Friend WithEvents locksound As System.Windows.Forms.CheckBox
    Friend WithEvents lbdistance As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents labelscore As System.Windows.Forms.Label
End Class
