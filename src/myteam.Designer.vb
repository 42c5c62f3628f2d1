<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class myteam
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(myteam))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.AxShockwaveFlash1 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.lbindex = New System.Windows.Forms.Label
        Me.lbintro = New System.Windows.Forms.Label
        Me.lblesson = New System.Windows.Forms.Label
        Me.Lbtypingtext = New System.Windows.Forms.Label
        Me.lbexit = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        CType(Me.AxShockwaveFlash1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.AxShockwaveFlash1)
        Me.Panel1.Enabled = False
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(700, 460)
        Me.Panel1.TabIndex = 1
        '
        'AxShockwaveFlash1
        '
        Me.AxShockwaveFlash1.Enabled = True
        Me.AxShockwaveFlash1.Location = New System.Drawing.Point(0, 0)
        Me.AxShockwaveFlash1.Name = "AxShockwaveFlash1"
        Me.AxShockwaveFlash1.OcxState = CType(resources.GetObject("AxShockwaveFlash1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxShockwaveFlash1.Size = New System.Drawing.Size(700, 460)
        Me.AxShockwaveFlash1.TabIndex = 0
        '
        'lbindex
        '
        Me.lbindex.BackColor = System.Drawing.Color.Black
        Me.lbindex.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbindex.Font = New System.Drawing.Font("Saysettha Unicode", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lbindex.ForeColor = System.Drawing.Color.White
        Me.lbindex.Location = New System.Drawing.Point(2, 504)
        Me.lbindex.Name = "lbindex"
        Me.lbindex.Size = New System.Drawing.Size(130, 28)
        Me.lbindex.TabIndex = 9
        Me.lbindex.Text = "ກັບໄປໜ້າທຳອິດ"
        '
        'lbintro
        '
        Me.lbintro.BackColor = System.Drawing.Color.Black
        Me.lbintro.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbintro.Font = New System.Drawing.Font("Saysettha Unicode", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lbintro.ForeColor = System.Drawing.Color.White
        Me.lbintro.Location = New System.Drawing.Point(476, 504)
        Me.lbintro.Name = "lbintro"
        Me.lbintro.Size = New System.Drawing.Size(87, 28)
        Me.lbintro.TabIndex = 10
        Me.lbintro.Text = "ຄຳແນະນຳ"
        '
        'lblesson
        '
        Me.lblesson.BackColor = System.Drawing.Color.Black
        Me.lblesson.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblesson.Font = New System.Drawing.Font("Saysettha Unicode", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lblesson.ForeColor = System.Drawing.Color.White
        Me.lblesson.Location = New System.Drawing.Point(189, 504)
        Me.lblesson.Name = "lblesson"
        Me.lblesson.Size = New System.Drawing.Size(81, 28)
        Me.lblesson.TabIndex = 8
        Me.lblesson.Text = "ເຝິກພິມ"
        '
        'Lbtypingtext
        '
        Me.Lbtypingtext.BackColor = System.Drawing.Color.Black
        Me.Lbtypingtext.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbtypingtext.Font = New System.Drawing.Font("Saysettha Unicode", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Lbtypingtext.ForeColor = System.Drawing.Color.White
        Me.Lbtypingtext.Location = New System.Drawing.Point(335, 504)
        Me.Lbtypingtext.Name = "Lbtypingtext"
        Me.Lbtypingtext.Size = New System.Drawing.Size(86, 28)
        Me.Lbtypingtext.TabIndex = 6
        Me.Lbtypingtext.Text = "ບົດທົດສອບ"
        '
        'lbexit
        '
        Me.lbexit.BackColor = System.Drawing.Color.Black
        Me.lbexit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbexit.Font = New System.Drawing.Font("Saysettha Unicode", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lbexit.ForeColor = System.Drawing.Color.White
        Me.lbexit.Location = New System.Drawing.Point(645, 504)
        Me.lbexit.Name = "lbexit"
        Me.lbexit.Size = New System.Drawing.Size(43, 28)
        Me.lbexit.TabIndex = 7
        Me.lbexit.Text = "ອອກ"
        '
        'myteam
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.MenuGame
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(700, 540)
        Me.Controls.Add(Me.lbindex)
        Me.Controls.Add(Me.lbintro)
        Me.Controls.Add(Me.lblesson)
        Me.Controls.Add(Me.Lbtypingtext)
        Me.Controls.Add(Me.lbexit)
        Me.Controls.Add(Me.Panel1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximumSize = New System.Drawing.Size(700, 540)
        Me.MinimumSize = New System.Drawing.Size(700, 540)
        Me.Name = "myteam"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "myteam"
        Me.Panel1.ResumeLayout(False)
        CType(Me.AxShockwaveFlash1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents AxShockwaveFlash1 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents lbindex As System.Windows.Forms.Label
    Friend WithEvents lbintro As System.Windows.Forms.Label
    Friend WithEvents lblesson As System.Windows.Forms.Label
    Friend WithEvents Lbtypingtext As System.Windows.Forms.Label
    Friend WithEvents lbexit As System.Windows.Forms.Label
End Class
