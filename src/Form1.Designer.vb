<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.BandiereToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuizToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GuidaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EsciToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "Afghanistan,.bmp")
        Me.ImageList1.Images.SetKeyName(1, "Arabia Saudita,.bmp")
        Me.ImageList1.Images.SetKeyName(2, "Armenia,.bmp")
        Me.ImageList1.Images.SetKeyName(3, "Azerbaijan.bmp")
        Me.ImageList1.Images.SetKeyName(4, "Bahrain,.bmp")
        Me.ImageList1.Images.SetKeyName(5, "Bangladesh,.bmp")
        Me.ImageList1.Images.SetKeyName(6, "Bhutan,.bmp")
        Me.ImageList1.Images.SetKeyName(7, "Brunei,.bmp")
        Me.ImageList1.Images.SetKeyName(8, "Cambogia,.bmp")
        Me.ImageList1.Images.SetKeyName(9, "Cina,.bmp")
        Me.ImageList1.Images.SetKeyName(10, "Cipro.bmp")
        Me.ImageList1.Images.SetKeyName(11, "Corea del Sud,.bmp")
        Me.ImageList1.Images.SetKeyName(12, "Emirati Arabi Uniti,.bmp")
        Me.ImageList1.Images.SetKeyName(13, "Filippine,.bmp")
        Me.ImageList1.Images.SetKeyName(14, "Georgia.bmp")
        Me.ImageList1.Images.SetKeyName(15, "Giappone,.bmp")
        Me.ImageList1.Images.SetKeyName(16, "Giordania,.bmp")
        Me.ImageList1.Images.SetKeyName(17, "Hong Kong.bmp")
        Me.ImageList1.Images.SetKeyName(18, "India.bmp")
        Me.ImageList1.Images.SetKeyName(19, "Indonesia,.bmp")
        Me.ImageList1.Images.SetKeyName(20, "Iran,.bmp")
        Me.ImageList1.Images.SetKeyName(21, "Iraq,.bmp")
        Me.ImageList1.Images.SetKeyName(22, "Israele,.bmp")
        Me.ImageList1.Images.SetKeyName(23, "Kazakistan,.bmp")
        Me.ImageList1.Images.SetKeyName(24, "Kirghizistan,.bmp")
        Me.ImageList1.Images.SetKeyName(25, "Korea del nord.bmp")
        Me.ImageList1.Images.SetKeyName(26, "Kuwait,.bmp")
        Me.ImageList1.Images.SetKeyName(27, "Laos,.bmp")
        Me.ImageList1.Images.SetKeyName(28, "Libano,.bmp")
        Me.ImageList1.Images.SetKeyName(29, "Macao.bmp")
        Me.ImageList1.Images.SetKeyName(30, "Malaysia,.bmp")
        Me.ImageList1.Images.SetKeyName(31, "Maldive,.bmp")
        Me.ImageList1.Images.SetKeyName(32, "Mongolia,.bmp")
        Me.ImageList1.Images.SetKeyName(33, "Myanmar,.bmp")
        Me.ImageList1.Images.SetKeyName(34, "Nepal,.bmp")
        Me.ImageList1.Images.SetKeyName(35, "Oman,.bmp")
        Me.ImageList1.Images.SetKeyName(36, "Pakistan,.bmp")
        Me.ImageList1.Images.SetKeyName(37, "Qatar,.bmp")
        Me.ImageList1.Images.SetKeyName(38, "Singapore,.bmp")
        Me.ImageList1.Images.SetKeyName(39, "Siria,.bmp")
        Me.ImageList1.Images.SetKeyName(40, "Sri Lanka,.bmp")
        Me.ImageList1.Images.SetKeyName(41, "Tagikistan,.bmp")
        Me.ImageList1.Images.SetKeyName(42, "Taiwan,.bmp")
        Me.ImageList1.Images.SetKeyName(43, "Terr.Palestinesi,.bmp")
        Me.ImageList1.Images.SetKeyName(44, "Thailandia,.bmp")
        Me.ImageList1.Images.SetKeyName(45, "Timor Est,.bmp")
        Me.ImageList1.Images.SetKeyName(46, "Turchia.bmp")
        Me.ImageList1.Images.SetKeyName(47, "Turkmenistan,.bmp")
        Me.ImageList1.Images.SetKeyName(48, "Uzbekistan,.bmp")
        Me.ImageList1.Images.SetKeyName(49, "Vietnam,.bmp")
        Me.ImageList1.Images.SetKeyName(50, "Yemen.bmp")
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BandiereToolStripMenuItem, Me.QuizToolStripMenuItem, Me.GuidaToolStripMenuItem, Me.EsciToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 547)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(9, 3, 0, 3)
        Me.MenuStrip1.Size = New System.Drawing.Size(1100, 26)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'BandiereToolStripMenuItem
        '
        Me.BandiereToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BandiereToolStripMenuItem.Image = CType(resources.GetObject("BandiereToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BandiereToolStripMenuItem.Name = "BandiereToolStripMenuItem"
        Me.BandiereToolStripMenuItem.Size = New System.Drawing.Size(86, 20)
        Me.BandiereToolStripMenuItem.Text = "Bandiere"
        '
        'QuizToolStripMenuItem
        '
        Me.QuizToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QuizToolStripMenuItem.Name = "QuizToolStripMenuItem"
        Me.QuizToolStripMenuItem.Size = New System.Drawing.Size(45, 20)
        Me.QuizToolStripMenuItem.Text = "Quiz"
        '
        'GuidaToolStripMenuItem
        '
        Me.GuidaToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GuidaToolStripMenuItem.Name = "GuidaToolStripMenuItem"
        Me.GuidaToolStripMenuItem.Size = New System.Drawing.Size(52, 20)
        Me.GuidaToolStripMenuItem.Text = "Guida"
        '
        'EsciToolStripMenuItem
        '
        Me.EsciToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EsciToolStripMenuItem.Name = "EsciToolStripMenuItem"
        Me.EsciToolStripMenuItem.Size = New System.Drawing.Size(42, 20)
        Me.EsciToolStripMenuItem.Text = "Esci"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(18, 64)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(200, 140)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Red
        Me.Button1.Location = New System.Drawing.Point(13, 464)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(180, 36)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Nuova Bandiera"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(15, 310)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 20)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Label1"
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.SystemColors.Control
        Me.ListBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.ForeColor = System.Drawing.Color.Navy
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 20
        Me.ListBox1.Items.AddRange(New Object() {"Afghanistan, ", "Arabia Saudita, ", "Armenia,", "Azerbaijan ", "Bahrain, ", "Bangladesh, ", "Bhutan,", "Brunei, ", "Cambogia, ", "Cina,  ", "Cipro ", "Corea del Sud,", "Emirati Arabi Uniti,", "Filippine,", "Georgia, ", "Giappone, ", "Giordania,", "Hon Kong, ", "India, ", "Indonesia, ", "Iran, ", "Iraq, ", "Israele,", "Kazakistan, ", "Kirghizistan,", "Korea del nord ", "Kuwait, ", "Laos, ", "Libano,", "Macao, ", "Malaysia,", "Maldive, ", "Mongolia, ", "Myanmar, ", "Nepal, ", "Oman, ", "Pakistan, ", "Qatar, ", "Singapore, ", "Siria, ", "Sri Lanka, ", "Tagikistan,  ", "Taiwan,", "Terr. Palestinesi,", "Thailandia,", "Timor Est,", "Turchia  ", "Turkmenistan, ", "Uzbekistan, ", "Vietnam, ", "Yemen"})
        Me.ListBox1.Location = New System.Drawing.Point(265, 116)
        Me.ListBox1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(160, 384)
        Me.ListBox1.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Location = New System.Drawing.Point(318, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(44, 20)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Asia"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(15, 394)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 20)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Label3"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(1100, 573)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MaximumSize = New System.Drawing.Size(1108, 607)
        Me.Name = "Form1"
        Me.Text = "Asia"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents BandiereToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuizToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GuidaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EsciToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
