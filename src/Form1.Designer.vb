<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.lbmenu = New System.Windows.Forms.Label()
        Me.lbintro = New System.Windows.Forms.Label()
        Me.lblesson = New System.Windows.Forms.Label()
        Me.lbtypetext = New System.Windows.Forms.Label()
        Me.lbgame = New System.Windows.Forms.Label()
        Me.lbteamwork = New System.Windows.Forms.Label()
        Me.lbexit = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lbmenu
        '
        Me.lbmenu.BackColor = System.Drawing.Color.Transparent
        Me.lbmenu.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbmenu.Font = New System.Drawing.Font("Saysettha Unicode", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lbmenu.Location = New System.Drawing.Point(489, 135)
        Me.lbmenu.Name = "lbmenu"
        Me.lbmenu.Size = New System.Drawing.Size(153, 42)
        Me.lbmenu.TabIndex = 0
        Me.lbmenu.Text = "ລາຍການ"
        '
        'lbintro
        '
        Me.lbintro.BackColor = System.Drawing.Color.Transparent
        Me.lbintro.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbintro.Font = New System.Drawing.Font("Saysettha Unicode", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lbintro.Location = New System.Drawing.Point(477, 197)
        Me.lbintro.Name = "lbintro"
        Me.lbintro.Size = New System.Drawing.Size(106, 39)
        Me.lbintro.TabIndex = 0
        Me.lbintro.Text = "ຄຳແນະນຳ"
        '
        'lblesson
        '
        Me.lblesson.BackColor = System.Drawing.Color.Transparent
        Me.lblesson.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblesson.Font = New System.Drawing.Font("Saysettha Unicode", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lblesson.Location = New System.Drawing.Point(455, 245)
        Me.lblesson.Name = "lblesson"
        Me.lblesson.Size = New System.Drawing.Size(82, 36)
        Me.lblesson.TabIndex = 0
        Me.lblesson.Text = "ເຝິກພິມ"
        '
        'lbtypetext
        '
        Me.lbtypetext.BackColor = System.Drawing.Color.Transparent
        Me.lbtypetext.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbtypetext.Font = New System.Drawing.Font("Saysettha Unicode", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lbtypetext.Location = New System.Drawing.Point(434, 295)
        Me.lbtypetext.Name = "lbtypetext"
        Me.lbtypetext.Size = New System.Drawing.Size(115, 33)
        Me.lbtypetext.TabIndex = 0
        Me.lbtypetext.Text = "ບົດທົດສອບ"
        '
        'lbgame
        '
        Me.lbgame.BackColor = System.Drawing.Color.Transparent
        Me.lbgame.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbgame.Font = New System.Drawing.Font("Saysettha Unicode", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lbgame.Location = New System.Drawing.Point(411, 345)
        Me.lbgame.Name = "lbgame"
        Me.lbgame.Size = New System.Drawing.Size(82, 37)
        Me.lbgame.TabIndex = 0
        Me.lbgame.Text = "ຫຼີ້ນເກມ"
        '
        'lbteamwork
        '
        Me.lbteamwork.BackColor = System.Drawing.Color.Transparent
        Me.lbteamwork.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbteamwork.Font = New System.Drawing.Font("Saysettha Unicode", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lbteamwork.Location = New System.Drawing.Point(387, 395)
        Me.lbteamwork.Name = "lbteamwork"
        Me.lbteamwork.Size = New System.Drawing.Size(70, 36)
        Me.lbteamwork.TabIndex = 0
        Me.lbteamwork.Text = "ຜູ້ຂຽນ"
        '
        'lbexit
        '
        Me.lbexit.BackColor = System.Drawing.Color.Transparent
        Me.lbexit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbexit.Font = New System.Drawing.Font("Saysettha Unicode", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lbexit.Location = New System.Drawing.Point(618, 489)
        Me.lbexit.Name = "lbexit"
        Me.lbexit.Size = New System.Drawing.Size(47, 36)
        Me.lbexit.TabIndex = 0
        Me.lbexit.Text = "ອອກ"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Saysettha Unicode", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label1.Location = New System.Drawing.Point(11, 159)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(263, 276)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(63, 490)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(235, 23)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "www.keyboard-school.example"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.BackgroundImage = My.Resources.Resources.indextform
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(700, 540)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lbexit)
        Me.Controls.Add(Me.lbteamwork)
        Me.Controls.Add(Me.lbgame)
        Me.Controls.Add(Me.lbtypetext)
        Me.Controls.Add(Me.lblesson)
        Me.Controls.Add(Me.lbintro)
        Me.Controls.Add(Me.lbmenu)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lbmenu As System.Windows.Forms.Label
    Friend WithEvents lbintro As System.Windows.Forms.Label
    Friend WithEvents lblesson As System.Windows.Forms.Label
    Friend WithEvents lbtypetext As System.Windows.Forms.Label
    Friend WithEvents lbgame As System.Windows.Forms.Label
    Friend WithEvents lbteamwork As System.Windows.Forms.Label
    Friend WithEvents lbexit As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label

End Class
