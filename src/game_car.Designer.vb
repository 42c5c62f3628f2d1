<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class game_car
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(game_car))
        Me.btstart = New System.Windows.Forms.Button
        Me.btexit = New System.Windows.Forms.Button
        Me.btintroduce = New System.Windows.Forms.Button
        Me.locksound = New System.Windows.Forms.CheckBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panelbody = New System.Windows.Forms.Panel
        Me.picturebody = New System.Windows.Forms.PictureBox
        Me.lbtime = New System.Windows.Forms.Label
        Me.lbscore = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.AxShockwaveFlash1 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Labelhide = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panelbody.SuspendLayout()
        CType(Me.picturebody, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxShockwaveFlash1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btstart
        '
        Me.btstart.BackColor = System.Drawing.Color.SlateGray
        Me.btstart.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btstart.Font = New System.Drawing.Font("Saysettha Unicode", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btstart.Location = New System.Drawing.Point(196, 464)
        Me.btstart.Name = "btstart"
        Me.btstart.Size = New System.Drawing.Size(82, 37)
        Me.btstart.TabIndex = 1
        Me.btstart.Text = "ເລີ່ມເກມ"
        Me.btstart.UseVisualStyleBackColor = False
        '
        'btexit
        '
        Me.btexit.BackColor = System.Drawing.Color.SlateGray
        Me.btexit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btexit.Font = New System.Drawing.Font("Saysettha Unicode", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btexit.Location = New System.Drawing.Point(296, 464)
        Me.btexit.Name = "btexit"
        Me.btexit.Size = New System.Drawing.Size(82, 37)
        Me.btexit.TabIndex = 4
        Me.btexit.Text = "ອອກເກມ"
        Me.btexit.UseVisualStyleBackColor = False
        '
        'btintroduce
        '
        Me.btintroduce.BackColor = System.Drawing.Color.SlateGray
        Me.btintroduce.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btintroduce.Font = New System.Drawing.Font("Saysettha Unicode", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btintroduce.Location = New System.Drawing.Point(397, 464)
        Me.btintroduce.Name = "btintroduce"
        Me.btintroduce.Size = New System.Drawing.Size(87, 37)
        Me.btintroduce.TabIndex = 5
        Me.btintroduce.Text = "ຄຳແນະນຳ"
        Me.btintroduce.UseVisualStyleBackColor = False
        '
        'locksound
        '
        Me.locksound.AutoSize = True
        Me.locksound.Cursor = System.Windows.Forms.Cursors.Hand
        Me.locksound.Font = New System.Drawing.Font("Saysettha Unicode", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.locksound.ForeColor = System.Drawing.Color.White
        Me.locksound.Location = New System.Drawing.Point(32, 470)
        Me.locksound.Name = "locksound"
        Me.locksound.Size = New System.Drawing.Size(64, 28)
        Me.locksound.TabIndex = 9
        Me.locksound.Text = "ປິດສຽງ"
        Me.locksound.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.AxShockwaveFlash1)
        Me.Panel1.Enabled = False
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(700, 449)
        Me.Panel1.TabIndex = 10
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Controls.Add(Me.Panelbody)
        Me.Panel3.Controls.Add(Me.lbtime)
        Me.Panel3.Controls.Add(Me.lbscore)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.Panel2)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Font = New System.Drawing.Font("Saysettha Unicode", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Panel3.ForeColor = System.Drawing.Color.White
        Me.Panel3.Location = New System.Drawing.Point(62, 12)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(582, 110)
        Me.Panel3.TabIndex = 7
        '
        'Panelbody
        '
        Me.Panelbody.BackColor = System.Drawing.Color.Red
        Me.Panelbody.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panelbody.Controls.Add(Me.picturebody)
        Me.Panelbody.Location = New System.Drawing.Point(255, 4)
        Me.Panelbody.Name = "Panelbody"
        Me.Panelbody.Size = New System.Drawing.Size(61, 99)
        Me.Panelbody.TabIndex = 12
        '
        'picturebody
        '
        Me.picturebody.BackColor = System.Drawing.Color.Transparent
        Me.picturebody.BackgroundImage = CType(resources.GetObject("picturebody.BackgroundImage"), System.Drawing.Image)
        Me.picturebody.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picturebody.Location = New System.Drawing.Point(0, 0)
        Me.picturebody.Name = "picturebody"
        Me.picturebody.Size = New System.Drawing.Size(61, 99)
        Me.picturebody.TabIndex = 0
        Me.picturebody.TabStop = False
        '
        'lbtime
        '
        Me.lbtime.BackColor = System.Drawing.Color.White
        Me.lbtime.Font = New System.Drawing.Font("Saysettha Unicode", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbtime.Location = New System.Drawing.Point(86, 32)
        Me.lbtime.Name = "lbtime"
        Me.lbtime.Size = New System.Drawing.Size(104, 29)
        Me.lbtime.TabIndex = 12
        '
        'lbscore
        '
        Me.lbscore.BackColor = System.Drawing.Color.White
        Me.lbscore.Font = New System.Drawing.Font("Saysettha Unicode", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbscore.Location = New System.Drawing.Point(88, 73)
        Me.lbscore.Name = "lbscore"
        Me.lbscore.Size = New System.Drawing.Size(104, 29)
        Me.lbscore.TabIndex = 10
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.Font = New System.Drawing.Font("Saysettha Unicode", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(3, 31)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(92, 29)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "ເວລາ: "
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.Font = New System.Drawing.Font("Saysettha Unicode", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(3, 73)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(92, 29)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "ຄະແນນ: "
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.CadetBlue
        Me.Label5.Font = New System.Drawing.Font("Saysettha Unicode", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(528, 62)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(40, 40)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "5"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = CType(resources.GetObject("Panel2.BackgroundImage"), System.Drawing.Image)
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel2.Location = New System.Drawing.Point(353, 12)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(24, 48)
        Me.Panel2.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.CadetBlue
        Me.Label4.Font = New System.Drawing.Font("Saysettha Unicode", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(482, 62)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 40)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "4"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.CadetBlue
        Me.Label2.Font = New System.Drawing.Font("Saysettha Unicode", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(390, 62)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 40)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "2"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.CadetBlue
        Me.Label3.Font = New System.Drawing.Font("Saysettha Unicode", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(436, 62)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 40)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "3"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.CadetBlue
        Me.Label1.Font = New System.Drawing.Font("Saysettha Unicode", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(344, 62)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 40)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'AxShockwaveFlash1
        '
        Me.AxShockwaveFlash1.Enabled = True
        Me.AxShockwaveFlash1.Location = New System.Drawing.Point(0, 0)
        Me.AxShockwaveFlash1.Name = "AxShockwaveFlash1"
        Me.AxShockwaveFlash1.OcxState = CType(resources.GetObject("AxShockwaveFlash1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxShockwaveFlash1.Size = New System.Drawing.Size(700, 440)
        Me.AxShockwaveFlash1.TabIndex = 0
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.DimGray
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Location = New System.Drawing.Point(618, 470)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(31, 14)
        Me.TextBox1.TabIndex = 11
        '
        'Labelhide
        '
        Me.Labelhide.BackColor = System.Drawing.Color.DimGray
        Me.Labelhide.Location = New System.Drawing.Point(595, 452)
        Me.Labelhide.Name = "Labelhide"
        Me.Labelhide.Size = New System.Drawing.Size(49, 49)
        Me.Labelhide.TabIndex = 12
        '
        'game_car
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DimGray
        Me.ClientSize = New System.Drawing.Size(700, 540)
        Me.Controls.Add(Me.Labelhide)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.locksound)
        Me.Controls.Add(Me.btintroduce)
        Me.Controls.Add(Me.btexit)
        Me.Controls.Add(Me.btstart)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximumSize = New System.Drawing.Size(700, 540)
        Me.MinimumSize = New System.Drawing.Size(700, 540)
        Me.Name = "game_car"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panelbody.ResumeLayout(False)
        CType(Me.picturebody, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxShockwaveFlash1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btstart As System.Windows.Forms.Button
    Friend WithEvents btexit As System.Windows.Forms.Button
    Friend WithEvents btintroduce As System.Windows.Forms.Button
    Friend WithEvents locksound As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents AxShockwaveFlash1 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Labelhide As System.Windows.Forms.Label
    Friend WithEvents lbscore As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lbtime As System.Windows.Forms.Label
    Friend WithEvents Panelbody As System.Windows.Forms.Panel
    Friend WithEvents picturebody As System.Windows.Forms.PictureBox
End Class
