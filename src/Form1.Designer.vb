Partial Class Form1
    Inherits System.Windows.Forms.Form

    'POZNÁMKA: Následující procedura je pro Návrháře formulářů jednou správný způsob, 
    'Může se upravit pomocí nástroje Návrhář formulářů.  
    'Neupravovat pomocí editoru kódu.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.vyslU = New System.Windows.Forms.Label()
        Me.grpPWU = New System.Windows.Forms.GroupBox()
        Me.H26u = New System.Windows.Forms.TextBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.H22u = New System.Windows.Forms.TextBox()
        Me.H23u = New System.Windows.Forms.TextBox()
        Me.H24u = New System.Windows.Forms.TextBox()
        Me.H25u = New System.Windows.Forms.TextBox()
        Me.DBU = New System.Windows.Forms.RichTextBox()
        Me.BmaxU = New System.Windows.Forms.RichTextBox()
        Me.BminU = New System.Windows.Forms.RichTextBox()
        Me.HmaxU = New System.Windows.Forms.RichTextBox()
        Me.HminU = New System.Windows.Forms.RichTextBox()
        Me.podkladyU = New System.Windows.Forms.RichTextBox()
        Me.grpPCUU = New System.Windows.Forms.GroupBox()
        Me.L22u = New System.Windows.Forms.TextBox()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.vypocet_pcuU = New System.Windows.Forms.RichTextBox()
        Me.PCUU = New System.Windows.Forms.RichTextBox()
        Me.parametryU = New System.Windows.Forms.GroupBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.H14u = New System.Windows.Forms.TextBox()
        Me.H15u = New System.Windows.Forms.TextBox()
        Me.H16u = New System.Windows.Forms.TextBox()
        Me.H17u = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.RDCU = New System.Windows.Forms.RichTextBox()
        Me.leU = New System.Windows.Forms.RichTextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.vysledkyU = New System.Windows.Forms.GroupBox()
        Me.mHUa = New System.Windows.Forms.RichTextBox()
        Me.mJU = New System.Windows.Forms.RichTextBox()
        Me.mHU = New System.Windows.Forms.RichTextBox()
        Me.ILminUvstmaxU = New System.Windows.Forms.RichTextBox()
        Me.ILmaxUvstmaxU = New System.Windows.Forms.RichTextBox()
        Me.ILminUvstminU = New System.Windows.Forms.RichTextBox()
        Me.ILmaxUvstminU = New System.Windows.Forms.RichTextBox()
        Me.DIvystminU = New System.Windows.Forms.RichTextBox()
        Me.LminU = New System.Windows.Forms.RichTextBox()
        Me.ILefmaxU = New System.Windows.Forms.RichTextBox()
        Me.WLU = New System.Windows.Forms.RichTextBox()
        Me.LmaxU = New System.Windows.Forms.RichTextBox()
        Me.DminU = New System.Windows.Forms.RichTextBox()
        Me.DmaxU = New System.Windows.Forms.RichTextBox()
        Me.C24u = New System.Windows.Forms.TextBox()
        Me.C23u = New System.Windows.Forms.TextBox()
        Me.C22u = New System.Windows.Forms.TextBox()
        Me.C21u = New System.Windows.Forms.TextBox()
        Me.C20u = New System.Windows.Forms.TextBox()
        Me.C19u = New System.Windows.Forms.TextBox()
        Me.C18u = New System.Windows.Forms.TextBox()
        Me.C17u = New System.Windows.Forms.TextBox()
        Me.C16u = New System.Windows.Forms.TextBox()
        Me.C15u = New System.Windows.Forms.TextBox()
        Me.C14u = New System.Windows.Forms.TextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.zadaniU = New System.Windows.Forms.GroupBox()
        Me.UztrataDU = New System.Windows.Forms.RichTextBox()
        Me.UztrataTU = New System.Windows.Forms.RichTextBox()
        Me.DIvystmaxU = New System.Windows.Forms.RichTextBox()
        Me.IvystU = New System.Windows.Forms.RichTextBox()
        Me.UvystU = New System.Windows.Forms.RichTextBox()
        Me.UvstmaxU = New System.Windows.Forms.RichTextBox()
        Me.UvstU = New System.Windows.Forms.RichTextBox()
        Me.UvstminU = New System.Windows.Forms.RichTextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.C11u = New System.Windows.Forms.TextBox()
        Me.C10u = New System.Windows.Forms.TextBox()
        Me.C9u = New System.Windows.Forms.TextBox()
        Me.C8u = New System.Windows.Forms.TextBox()
        Me.C7u = New System.Windows.Forms.TextBox()
        Me.C6u = New System.Windows.Forms.TextBox()
        Me.C5u = New System.Windows.Forms.TextBox()
        Me.C4u = New System.Windows.Forms.TextBox()
        Me.C3u = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.grpPCUD = New System.Windows.Forms.GroupBox()
        Me.PCUD = New System.Windows.Forms.RichTextBox()
        Me.vypocet_pcuD = New System.Windows.Forms.RichTextBox()
        Me.L22d = New System.Windows.Forms.TextBox()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.grpPWD = New System.Windows.Forms.GroupBox()
        Me.DBD = New System.Windows.Forms.RichTextBox()
        Me.BmaxD = New System.Windows.Forms.RichTextBox()
        Me.BminD = New System.Windows.Forms.RichTextBox()
        Me.HmaxD = New System.Windows.Forms.RichTextBox()
        Me.HminD = New System.Windows.Forms.RichTextBox()
        Me.podkladyD = New System.Windows.Forms.RichTextBox()
        Me.H26d = New System.Windows.Forms.TextBox()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.H22d = New System.Windows.Forms.TextBox()
        Me.H23d = New System.Windows.Forms.TextBox()
        Me.H24d = New System.Windows.Forms.TextBox()
        Me.H25d = New System.Windows.Forms.TextBox()
        Me.parametryD = New System.Windows.Forms.GroupBox()
        Me.RDCD = New System.Windows.Forms.RichTextBox()
        Me.leD = New System.Windows.Forms.RichTextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.H14d = New System.Windows.Forms.TextBox()
        Me.H15d = New System.Windows.Forms.TextBox()
        Me.H16d = New System.Windows.Forms.TextBox()
        Me.H17d = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.vyslD = New System.Windows.Forms.Label()
        Me.vysledkyD = New System.Windows.Forms.GroupBox()
        Me.mHDa = New System.Windows.Forms.RichTextBox()
        Me.mJD = New System.Windows.Forms.RichTextBox()
        Me.mHD = New System.Windows.Forms.RichTextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.ILminUvstmaxD = New System.Windows.Forms.RichTextBox()
        Me.ILmaxUvstmaxD = New System.Windows.Forms.RichTextBox()
        Me.ILminUvstminD = New System.Windows.Forms.RichTextBox()
        Me.ILmaxUvstminD = New System.Windows.Forms.RichTextBox()
        Me.DIvystminD = New System.Windows.Forms.RichTextBox()
        Me.LminD = New System.Windows.Forms.RichTextBox()
        Me.ILefmaxD = New System.Windows.Forms.RichTextBox()
        Me.WLD = New System.Windows.Forms.RichTextBox()
        Me.LmaxD = New System.Windows.Forms.RichTextBox()
        Me.DminD = New System.Windows.Forms.RichTextBox()
        Me.DmaxD = New System.Windows.Forms.RichTextBox()
        Me.C24d = New System.Windows.Forms.TextBox()
        Me.C23d = New System.Windows.Forms.TextBox()
        Me.C22d = New System.Windows.Forms.TextBox()
        Me.C21d = New System.Windows.Forms.TextBox()
        Me.C20d = New System.Windows.Forms.TextBox()
        Me.C19d = New System.Windows.Forms.TextBox()
        Me.C18d = New System.Windows.Forms.TextBox()
        Me.C17d = New System.Windows.Forms.TextBox()
        Me.C16d = New System.Windows.Forms.TextBox()
        Me.C15d = New System.Windows.Forms.TextBox()
        Me.C14d = New System.Windows.Forms.TextBox()
        Me.zadaniD = New System.Windows.Forms.GroupBox()
        Me.UztrataDD = New System.Windows.Forms.RichTextBox()
        Me.UztrataTD = New System.Windows.Forms.RichTextBox()
        Me.DIvystmaxD = New System.Windows.Forms.RichTextBox()
        Me.IvystD = New System.Windows.Forms.RichTextBox()
        Me.UvystD = New System.Windows.Forms.RichTextBox()
        Me.UvstmaxD = New System.Windows.Forms.RichTextBox()
        Me.UvstD = New System.Windows.Forms.RichTextBox()
        Me.UvstminD = New System.Windows.Forms.RichTextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.C11d = New System.Windows.Forms.TextBox()
        Me.C10d = New System.Windows.Forms.TextBox()
        Me.C9d = New System.Windows.Forms.TextBox()
        Me.C8d = New System.Windows.Forms.TextBox()
        Me.C7d = New System.Windows.Forms.TextBox()
        Me.C6d = New System.Windows.Forms.TextBox()
        Me.C5d = New System.Windows.Forms.TextBox()
        Me.C4d = New System.Windows.Forms.TextBox()
        Me.C3d = New System.Windows.Forms.TextBox()
        Me.web = New System.Windows.Forms.Label()
        Me.email = New System.Windows.Forms.Label()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Cesky = New System.Windows.Forms.ToolStripMenuItem()
        Me.English = New System.Windows.Forms.ToolStripMenuItem()
        Me.OProgramu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpPWU.SuspendLayout()
        Me.grpPCUU.SuspendLayout()
        Me.parametryU.SuspendLayout()
        Me.vysledkyU.SuspendLayout()
        Me.zadaniU.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpPCUD.SuspendLayout()
        Me.grpPWD.SuspendLayout()
        Me.parametryD.SuspendLayout()
        Me.vysledkyD.SuspendLayout()
        Me.zadaniD.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(3, 3)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(887, 478)
        Me.TabControl1.TabIndex = 0
        Me.TabControl1.TabStop = False
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Transparent
        Me.TabPage1.Controls.Add(Me.PictureBox1)
        Me.TabPage1.Controls.Add(Me.vyslU)
        Me.TabPage1.Controls.Add(Me.grpPWU)
        Me.TabPage1.Controls.Add(Me.grpPCUU)
        Me.TabPage1.Controls.Add(Me.parametryU)
        Me.TabPage1.Controls.Add(Me.vysledkyU)
        Me.TabPage1.Controls.Add(Me.zadaniU)
        Me.TabPage1.Location = New System.Drawing.Point(4, 32)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(879, 442)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(720, 92)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(130, 147)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 7
        Me.PictureBox1.TabStop = False
        '
        'vyslU
        '
        Me.vyslU.AutoSize = True
        Me.vyslU.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.vyslU.Location = New System.Drawing.Point(2, 415)
        Me.vyslU.Name = "vyslU"
        Me.vyslU.Size = New System.Drawing.Size(83, 24)
        Me.vyslU.TabIndex = 6
        Me.vyslU.Text = "Label21"
        '
        'grpPWU
        '
        Me.grpPWU.BackColor = System.Drawing.Color.Transparent
        Me.grpPWU.Controls.Add(Me.H26u)
        Me.grpPWU.Controls.Add(Me.Label82)
        Me.grpPWU.Controls.Add(Me.Label81)
        Me.grpPWU.Controls.Add(Me.Label90)
        Me.grpPWU.Controls.Add(Me.Label89)
        Me.grpPWU.Controls.Add(Me.Label83)
        Me.grpPWU.Controls.Add(Me.H22u)
        Me.grpPWU.Controls.Add(Me.H23u)
        Me.grpPWU.Controls.Add(Me.H24u)
        Me.grpPWU.Controls.Add(Me.H25u)
        Me.grpPWU.Controls.Add(Me.DBU)
        Me.grpPWU.Controls.Add(Me.BmaxU)
        Me.grpPWU.Controls.Add(Me.BminU)
        Me.grpPWU.Controls.Add(Me.HmaxU)
        Me.grpPWU.Controls.Add(Me.HminU)
        Me.grpPWU.Controls.Add(Me.podkladyU)
        Me.grpPWU.Location = New System.Drawing.Point(510, 184)
        Me.grpPWU.Name = "grpPWU"
        Me.grpPWU.Size = New System.Drawing.Size(185, 223)
        Me.grpPWU.TabIndex = 5
        Me.grpPWU.TabStop = False
        '
        'H26u
        '
        Me.H26u.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.H26u.Location = New System.Drawing.Point(65, 154)
        Me.H26u.Name = "H26u"
        Me.H26u.ReadOnly = True
        Me.H26u.Size = New System.Drawing.Size(70, 26)
        Me.H26u.TabIndex = 0
        Me.H26u.TabStop = False
        Me.H26u.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label82.Location = New System.Drawing.Point(143, 125)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(33, 20)
        Me.Label82.TabIndex = 1
        Me.Label82.Text = "mT"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label81.Location = New System.Drawing.Point(142, 93)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(31, 20)
        Me.Label81.TabIndex = 1
        Me.Label81.Text = "mT"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label90.Location = New System.Drawing.Point(142, 61)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(37, 20)
        Me.Label90.TabIndex = 1
        Me.Label90.Text = "A/m"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label89.Location = New System.Drawing.Point(143, 29)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(37, 20)
        Me.Label89.TabIndex = 1
        Me.Label89.Text = "A/m"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label83.Location = New System.Drawing.Point(143, 157)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(33, 20)
        Me.Label83.TabIndex = 1
        Me.Label83.Text = "mT"
        '
        'H22u
        '
        Me.H22u.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.H22u.Location = New System.Drawing.Point(65, 26)
        Me.H22u.Name = "H22u"
        Me.H22u.ReadOnly = True
        Me.H22u.Size = New System.Drawing.Size(70, 26)
        Me.H22u.TabIndex = 0
        Me.H22u.TabStop = False
        Me.H22u.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'H23u
        '
        Me.H23u.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.H23u.Location = New System.Drawing.Point(65, 58)
        Me.H23u.Name = "H23u"
        Me.H23u.ReadOnly = True
        Me.H23u.Size = New System.Drawing.Size(70, 26)
        Me.H23u.TabIndex = 0
        Me.H23u.TabStop = False
        Me.H23u.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'H24u
        '
        Me.H24u.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.H24u.ForeColor = System.Drawing.Color.Red
        Me.H24u.Location = New System.Drawing.Point(65, 90)
        Me.H24u.Name = "H24u"
        Me.H24u.ReadOnly = True
        Me.H24u.Size = New System.Drawing.Size(70, 26)
        Me.H24u.TabIndex = 0
        Me.H24u.TabStop = False
        Me.H24u.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'H25u
        '
        Me.H25u.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.H25u.Location = New System.Drawing.Point(65, 122)
        Me.H25u.Name = "H25u"
        Me.H25u.ReadOnly = True
        Me.H25u.Size = New System.Drawing.Size(70, 26)
        Me.H25u.TabIndex = 0
        Me.H25u.TabStop = False
        Me.H25u.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DBU
        '
        Me.DBU.BackColor = System.Drawing.Color.Silver
        Me.DBU.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DBU.DetectUrls = False
        Me.DBU.Enabled = False
        Me.DBU.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DBU.ForeColor = System.Drawing.Color.Black
        Me.DBU.Location = New System.Drawing.Point(10, 157)
        Me.DBU.Multiline = False
        Me.DBU.Name = "DBU"
        Me.DBU.ReadOnly = True
        Me.DBU.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.DBU.ShortcutsEnabled = False
        Me.DBU.Size = New System.Drawing.Size(55, 26)
        Me.DBU.TabIndex = 9
        Me.DBU.TabStop = False
        Me.DBU.Text = "DB"
        '
        'BmaxU
        '
        Me.BmaxU.BackColor = System.Drawing.Color.Silver
        Me.BmaxU.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BmaxU.DetectUrls = False
        Me.BmaxU.Enabled = False
        Me.BmaxU.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BmaxU.ForeColor = System.Drawing.Color.Black
        Me.BmaxU.Location = New System.Drawing.Point(10, 122)
        Me.BmaxU.Multiline = False
        Me.BmaxU.Name = "BmaxU"
        Me.BmaxU.ReadOnly = True
        Me.BmaxU.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.BmaxU.ShortcutsEnabled = False
        Me.BmaxU.Size = New System.Drawing.Size(55, 26)
        Me.BmaxU.TabIndex = 9
        Me.BmaxU.TabStop = False
        Me.BmaxU.Text = "Bmax"
        '
        'BminU
        '
        Me.BminU.BackColor = System.Drawing.Color.Silver
        Me.BminU.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BminU.DetectUrls = False
        Me.BminU.Enabled = False
        Me.BminU.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BminU.ForeColor = System.Drawing.Color.Black
        Me.BminU.Location = New System.Drawing.Point(10, 90)
        Me.BminU.Multiline = False
        Me.BminU.Name = "BminU"
        Me.BminU.ReadOnly = True
        Me.BminU.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.BminU.ShortcutsEnabled = False
        Me.BminU.Size = New System.Drawing.Size(55, 26)
        Me.BminU.TabIndex = 9
        Me.BminU.TabStop = False
        Me.BminU.Text = "Bmin"
        '
        'HmaxU
        '
        Me.HmaxU.BackColor = System.Drawing.Color.Silver
        Me.HmaxU.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HmaxU.DetectUrls = False
        Me.HmaxU.Enabled = False
        Me.HmaxU.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.HmaxU.ForeColor = System.Drawing.Color.Black
        Me.HmaxU.Location = New System.Drawing.Point(10, 58)
        Me.HmaxU.Multiline = False
        Me.HmaxU.Name = "HmaxU"
        Me.HmaxU.ReadOnly = True
        Me.HmaxU.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.HmaxU.ShortcutsEnabled = False
        Me.HmaxU.Size = New System.Drawing.Size(55, 26)
        Me.HmaxU.TabIndex = 9
        Me.HmaxU.TabStop = False
        Me.HmaxU.Text = "Hmax"
        '
        'HminU
        '
        Me.HminU.BackColor = System.Drawing.Color.Silver
        Me.HminU.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HminU.DetectUrls = False
        Me.HminU.Enabled = False
        Me.HminU.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.HminU.ForeColor = System.Drawing.Color.Black
        Me.HminU.Location = New System.Drawing.Point(9, 26)
        Me.HminU.Multiline = False
        Me.HminU.Name = "HminU"
        Me.HminU.ReadOnly = True
        Me.HminU.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.HminU.ShortcutsEnabled = False
        Me.HminU.Size = New System.Drawing.Size(55, 26)
        Me.HminU.TabIndex = 9
        Me.HminU.TabStop = False
        Me.HminU.Text = "Hmin"
        '
        'podkladyU
        '
        Me.podkladyU.BackColor = System.Drawing.Color.Silver
        Me.podkladyU.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.podkladyU.DetectUrls = False
        Me.podkladyU.Enabled = False
        Me.podkladyU.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.podkladyU.ForeColor = System.Drawing.Color.Black
        Me.podkladyU.Location = New System.Drawing.Point(10, 0)
        Me.podkladyU.Multiline = False
        Me.podkladyU.Name = "podkladyU"
        Me.podkladyU.ReadOnly = True
        Me.podkladyU.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.podkladyU.ShortcutsEnabled = False
        Me.podkladyU.Size = New System.Drawing.Size(126, 20)
        Me.podkladyU.TabIndex = 9
        Me.podkladyU.TabStop = False
        Me.podkladyU.Text = "Podklady pro výpočet PW"
        '
        'grpPCUU
        '
        Me.grpPCUU.BackColor = System.Drawing.Color.Transparent
        Me.grpPCUU.Controls.Add(Me.L22u)
        Me.grpPCUU.Controls.Add(Me.Label102)
        Me.grpPCUU.Controls.Add(Me.vypocet_pcuU)
        Me.grpPCUU.Controls.Add(Me.PCUU)
        Me.grpPCUU.Location = New System.Drawing.Point(701, 22)
        Me.grpPCUU.Name = "grpPCUU"
        Me.grpPCUU.Size = New System.Drawing.Size(172, 64)
        Me.grpPCUU.TabIndex = 4
        Me.grpPCUU.TabStop = False
        '
        'L22u
        '
        Me.L22u.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.L22u.Location = New System.Drawing.Point(61, 22)
        Me.L22u.Name = "L22u"
        Me.L22u.ReadOnly = True
        Me.L22u.Size = New System.Drawing.Size(70, 26)
        Me.L22u.TabIndex = 0
        Me.L22u.TabStop = False
        Me.L22u.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label102.Location = New System.Drawing.Point(139, 25)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(25, 20)
        Me.Label102.TabIndex = 1
        Me.Label102.Text = "W"
        '
        'vypocet_pcuU
        '
        Me.vypocet_pcuU.BackColor = System.Drawing.Color.Silver
        Me.vypocet_pcuU.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.vypocet_pcuU.DetectUrls = False
        Me.vypocet_pcuU.Enabled = False
        Me.vypocet_pcuU.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.vypocet_pcuU.ForeColor = System.Drawing.Color.Black
        Me.vypocet_pcuU.Location = New System.Drawing.Point(6, 0)
        Me.vypocet_pcuU.Multiline = False
        Me.vypocet_pcuU.Name = "vypocet_pcuU"
        Me.vypocet_pcuU.ReadOnly = True
        Me.vypocet_pcuU.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.vypocet_pcuU.ShortcutsEnabled = False
        Me.vypocet_pcuU.Size = New System.Drawing.Size(71, 20)
        Me.vypocet_pcuU.TabIndex = 9
        Me.vypocet_pcuU.TabStop = False
        Me.vypocet_pcuU.Text = "Výpočet PCU"
        '
        'PCUU
        '
        Me.PCUU.BackColor = System.Drawing.Color.Silver
        Me.PCUU.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PCUU.DetectUrls = False
        Me.PCUU.Enabled = False
        Me.PCUU.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PCUU.ForeColor = System.Drawing.Color.Black
        Me.PCUU.Location = New System.Drawing.Point(6, 22)
        Me.PCUU.Multiline = False
        Me.PCUU.Name = "PCUU"
        Me.PCUU.ReadOnly = True
        Me.PCUU.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.PCUU.ShortcutsEnabled = False
        Me.PCUU.Size = New System.Drawing.Size(39, 26)
        Me.PCUU.TabIndex = 9
        Me.PCUU.TabStop = False
        Me.PCUU.Text = "Pcu"
        '
        'parametryU
        '
        Me.parametryU.BackColor = System.Drawing.Color.Transparent
        Me.parametryU.Controls.Add(Me.Label30)
        Me.parametryU.Controls.Add(Me.H14u)
        Me.parametryU.Controls.Add(Me.H15u)
        Me.parametryU.Controls.Add(Me.H16u)
        Me.parametryU.Controls.Add(Me.H17u)
        Me.parametryU.Controls.Add(Me.Label32)
        Me.parametryU.Controls.Add(Me.Label34)
        Me.parametryU.Controls.Add(Me.RDCU)
        Me.parametryU.Controls.Add(Me.leU)
        Me.parametryU.Controls.Add(Me.Label74)
        Me.parametryU.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.parametryU.Location = New System.Drawing.Point(510, 22)
        Me.parametryU.Name = "parametryU"
        Me.parametryU.Size = New System.Drawing.Size(185, 156)
        Me.parametryU.TabIndex = 3
        Me.parametryU.TabStop = False
        Me.parametryU.Text = "GroupBox2"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Symbol", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Red
        Me.Label30.Location = New System.Drawing.Point(6, 23)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(18, 20)
        Me.Label30.TabIndex = 1
        Me.Label30.Text = "m"
        '
        'H14u
        '
        Me.H14u.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.H14u.ForeColor = System.Drawing.Color.Red
        Me.H14u.Location = New System.Drawing.Point(65, 22)
        Me.H14u.Name = "H14u"
        Me.H14u.Size = New System.Drawing.Size(70, 26)
        Me.H14u.TabIndex = 9
        Me.H14u.Text = "75"
        Me.H14u.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'H15u
        '
        Me.H15u.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.H15u.ForeColor = System.Drawing.Color.Red
        Me.H15u.Location = New System.Drawing.Point(65, 54)
        Me.H15u.Name = "H15u"
        Me.H15u.Size = New System.Drawing.Size(70, 26)
        Me.H15u.TabIndex = 10
        Me.H15u.Text = "88"
        Me.H15u.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'H16u
        '
        Me.H16u.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.H16u.ForeColor = System.Drawing.Color.Red
        Me.H16u.Location = New System.Drawing.Point(65, 86)
        Me.H16u.Name = "H16u"
        Me.H16u.Size = New System.Drawing.Size(70, 26)
        Me.H16u.TabIndex = 11
        Me.H16u.Text = "51,4"
        Me.H16u.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'H17u
        '
        Me.H17u.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.H17u.ForeColor = System.Drawing.Color.Red
        Me.H17u.Location = New System.Drawing.Point(65, 118)
        Me.H17u.Name = "H17u"
        Me.H17u.Size = New System.Drawing.Size(70, 26)
        Me.H17u.TabIndex = 12
        Me.H17u.Text = "0,29"
        Me.H17u.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Red
        Me.Label32.Location = New System.Drawing.Point(141, 89)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(35, 20)
        Me.Label32.TabIndex = 1
        Me.Label32.Text = "mm"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Red
        Me.Label34.Location = New System.Drawing.Point(5, 55)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(20, 20)
        Me.Label34.TabIndex = 1
        Me.Label34.Text = "N"
        '
        'RDCU
        '
        Me.RDCU.BackColor = System.Drawing.Color.Silver
        Me.RDCU.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RDCU.DetectUrls = False
        Me.RDCU.Enabled = False
        Me.RDCU.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RDCU.ForeColor = System.Drawing.Color.Red
        Me.RDCU.Location = New System.Drawing.Point(9, 120)
        Me.RDCU.Multiline = False
        Me.RDCU.Name = "RDCU"
        Me.RDCU.ReadOnly = True
        Me.RDCU.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RDCU.ShortcutsEnabled = False
        Me.RDCU.Size = New System.Drawing.Size(40, 26)
        Me.RDCU.TabIndex = 9
        Me.RDCU.TabStop = False
        Me.RDCU.Text = "RDC"
        '
        'leU
        '
        Me.leU.BackColor = System.Drawing.Color.Silver
        Me.leU.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.leU.DetectUrls = False
        Me.leU.Enabled = False
        Me.leU.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.leU.ForeColor = System.Drawing.Color.Red
        Me.leU.Location = New System.Drawing.Point(10, 88)
        Me.leU.Multiline = False
        Me.leU.Name = "leU"
        Me.leU.ReadOnly = True
        Me.leU.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.leU.ShortcutsEnabled = False
        Me.leU.Size = New System.Drawing.Size(40, 26)
        Me.leU.TabIndex = 9
        Me.leU.TabStop = False
        Me.leU.Text = "le"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Symbol", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.Red
        Me.Label74.Location = New System.Drawing.Point(141, 121)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(22, 20)
        Me.Label74.TabIndex = 1
        Me.Label74.Text = "W"
        '
        'vysledkyU
        '
        Me.vysledkyU.BackColor = System.Drawing.Color.Transparent
        Me.vysledkyU.Controls.Add(Me.mHUa)
        Me.vysledkyU.Controls.Add(Me.mJU)
        Me.vysledkyU.Controls.Add(Me.mHU)
        Me.vysledkyU.Controls.Add(Me.ILminUvstmaxU)
        Me.vysledkyU.Controls.Add(Me.ILmaxUvstmaxU)
        Me.vysledkyU.Controls.Add(Me.ILminUvstminU)
        Me.vysledkyU.Controls.Add(Me.ILmaxUvstminU)
        Me.vysledkyU.Controls.Add(Me.DIvystminU)
        Me.vysledkyU.Controls.Add(Me.LminU)
        Me.vysledkyU.Controls.Add(Me.ILefmaxU)
        Me.vysledkyU.Controls.Add(Me.WLU)
        Me.vysledkyU.Controls.Add(Me.LmaxU)
        Me.vysledkyU.Controls.Add(Me.DminU)
        Me.vysledkyU.Controls.Add(Me.DmaxU)
        Me.vysledkyU.Controls.Add(Me.C24u)
        Me.vysledkyU.Controls.Add(Me.C23u)
        Me.vysledkyU.Controls.Add(Me.C22u)
        Me.vysledkyU.Controls.Add(Me.C21u)
        Me.vysledkyU.Controls.Add(Me.C20u)
        Me.vysledkyU.Controls.Add(Me.C19u)
        Me.vysledkyU.Controls.Add(Me.C18u)
        Me.vysledkyU.Controls.Add(Me.C17u)
        Me.vysledkyU.Controls.Add(Me.C16u)
        Me.vysledkyU.Controls.Add(Me.C15u)
        Me.vysledkyU.Controls.Add(Me.C14u)
        Me.vysledkyU.Controls.Add(Me.Label66)
        Me.vysledkyU.Controls.Add(Me.Label64)
        Me.vysledkyU.Controls.Add(Me.Label63)
        Me.vysledkyU.Controls.Add(Me.Label62)
        Me.vysledkyU.Controls.Add(Me.Label51)
        Me.vysledkyU.Controls.Add(Me.Label39)
        Me.vysledkyU.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.vysledkyU.Location = New System.Drawing.Point(234, 22)
        Me.vysledkyU.Name = "vysledkyU"
        Me.vysledkyU.Size = New System.Drawing.Size(270, 385)
        Me.vysledkyU.TabIndex = 2
        Me.vysledkyU.TabStop = False
        Me.vysledkyU.Text = "GroupBox1"
        '
        'mHUa
        '
        Me.mHUa.BackColor = System.Drawing.Color.Silver
        Me.mHUa.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.mHUa.DetectUrls = False
        Me.mHUa.Enabled = False
        Me.mHUa.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.mHUa.ForeColor = System.Drawing.Color.Black
        Me.mHUa.Location = New System.Drawing.Point(230, 118)
        Me.mHUa.Multiline = False
        Me.mHUa.Name = "mHUa"
        Me.mHUa.ReadOnly = True
        Me.mHUa.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.mHUa.ShortcutsEnabled = False
        Me.mHUa.Size = New System.Drawing.Size(28, 26)
        Me.mHUa.TabIndex = 9
        Me.mHUa.TabStop = False
        Me.mHUa.Text = "mH"
        '
        'mJU
        '
        Me.mJU.BackColor = System.Drawing.Color.Silver
        Me.mJU.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.mJU.DetectUrls = False
        Me.mJU.Enabled = False
        Me.mJU.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.mJU.ForeColor = System.Drawing.Color.Black
        Me.mJU.Location = New System.Drawing.Point(230, 310)
        Me.mJU.Multiline = False
        Me.mJU.Name = "mJU"
        Me.mJU.ReadOnly = True
        Me.mJU.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.mJU.ShortcutsEnabled = False
        Me.mJU.Size = New System.Drawing.Size(28, 26)
        Me.mJU.TabIndex = 9
        Me.mJU.TabStop = False
        Me.mJU.Text = "mJ"
        '
        'mHU
        '
        Me.mHU.BackColor = System.Drawing.Color.Silver
        Me.mHU.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.mHU.DetectUrls = False
        Me.mHU.Enabled = False
        Me.mHU.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.mHU.ForeColor = System.Drawing.Color.Black
        Me.mHU.Location = New System.Drawing.Point(230, 86)
        Me.mHU.Multiline = False
        Me.mHU.Name = "mHU"
        Me.mHU.ReadOnly = True
        Me.mHU.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.mHU.ShortcutsEnabled = False
        Me.mHU.Size = New System.Drawing.Size(28, 26)
        Me.mHU.TabIndex = 9
        Me.mHU.TabStop = False
        Me.mHU.Text = "mH"
        '
        'ILminUvstmaxU
        '
        Me.ILminUvstmaxU.BackColor = System.Drawing.Color.Silver
        Me.ILminUvstmaxU.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ILminUvstmaxU.DetectUrls = False
        Me.ILminUvstmaxU.Enabled = False
        Me.ILminUvstmaxU.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ILminUvstmaxU.ForeColor = System.Drawing.Color.Black
        Me.ILminUvstmaxU.Location = New System.Drawing.Point(12, 275)
        Me.ILminUvstmaxU.Multiline = False
        Me.ILminUvstmaxU.Name = "ILminUvstmaxU"
        Me.ILminUvstmaxU.ReadOnly = True
        Me.ILminUvstmaxU.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.ILminUvstmaxU.ShortcutsEnabled = False
        Me.ILminUvstmaxU.Size = New System.Drawing.Size(132, 26)
        Me.ILminUvstmaxU.TabIndex = 9
        Me.ILminUvstmaxU.TabStop = False
        Me.ILminUvstmaxU.Text = "I Lmin (Uvstmax)"
        '
        'ILmaxUvstmaxU
        '
        Me.ILmaxUvstmaxU.BackColor = System.Drawing.Color.Silver
        Me.ILmaxUvstmaxU.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ILmaxUvstmaxU.DetectUrls = False
        Me.ILmaxUvstmaxU.Enabled = False
        Me.ILmaxUvstmaxU.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ILmaxUvstmaxU.ForeColor = System.Drawing.Color.Black
        Me.ILmaxUvstmaxU.Location = New System.Drawing.Point(12, 243)
        Me.ILmaxUvstmaxU.Multiline = False
        Me.ILmaxUvstmaxU.Name = "ILmaxUvstmaxU"
        Me.ILmaxUvstmaxU.ReadOnly = True
        Me.ILmaxUvstmaxU.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.ILmaxUvstmaxU.ShortcutsEnabled = False
        Me.ILmaxUvstmaxU.Size = New System.Drawing.Size(132, 26)
        Me.ILmaxUvstmaxU.TabIndex = 9
        Me.ILmaxUvstmaxU.TabStop = False
        Me.ILmaxUvstmaxU.Text = "I Lmax (Uvstmax)"
        '
        'ILminUvstminU
        '
        Me.ILminUvstminU.BackColor = System.Drawing.Color.Silver
        Me.ILminUvstminU.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ILminUvstminU.DetectUrls = False
        Me.ILminUvstminU.Enabled = False
        Me.ILminUvstminU.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ILminUvstminU.ForeColor = System.Drawing.Color.Black
        Me.ILminUvstminU.Location = New System.Drawing.Point(12, 211)
        Me.ILminUvstminU.Multiline = False
        Me.ILminUvstminU.Name = "ILminUvstminU"
        Me.ILminUvstminU.ReadOnly = True
        Me.ILminUvstminU.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.ILminUvstminU.ShortcutsEnabled = False
        Me.ILminUvstminU.Size = New System.Drawing.Size(132, 26)
        Me.ILminUvstminU.TabIndex = 9
        Me.ILminUvstminU.TabStop = False
        Me.ILminUvstminU.Text = "I Lmin (Uvstmin)"
        '
        'ILmaxUvstminU
        '
        Me.ILmaxUvstminU.BackColor = System.Drawing.Color.Silver
        Me.ILmaxUvstminU.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ILmaxUvstminU.DetectUrls = False
        Me.ILmaxUvstminU.Enabled = False
        Me.ILmaxUvstminU.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ILmaxUvstminU.ForeColor = System.Drawing.Color.Black
        Me.ILmaxUvstminU.Location = New System.Drawing.Point(12, 179)
        Me.ILmaxUvstminU.Multiline = False
        Me.ILmaxUvstminU.Name = "ILmaxUvstminU"
        Me.ILmaxUvstminU.ReadOnly = True
        Me.ILmaxUvstminU.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.ILmaxUvstminU.ShortcutsEnabled = False
        Me.ILmaxUvstminU.Size = New System.Drawing.Size(132, 26)
        Me.ILmaxUvstminU.TabIndex = 9
        Me.ILmaxUvstminU.TabStop = False
        Me.ILmaxUvstminU.Text = "I Lmax (Uvstmin)"
        '
        'DIvystminU
        '
        Me.DIvystminU.BackColor = System.Drawing.Color.Silver
        Me.DIvystminU.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DIvystminU.DetectUrls = False
        Me.DIvystminU.Enabled = False
        Me.DIvystminU.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DIvystminU.ForeColor = System.Drawing.Color.Black
        Me.DIvystminU.Location = New System.Drawing.Point(12, 147)
        Me.DIvystminU.Multiline = False
        Me.DIvystminU.Name = "DIvystminU"
        Me.DIvystminU.ReadOnly = True
        Me.DIvystminU.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.DIvystminU.ShortcutsEnabled = False
        Me.DIvystminU.Size = New System.Drawing.Size(85, 26)
        Me.DIvystminU.TabIndex = 9
        Me.DIvystminU.TabStop = False
        Me.DIvystminU.Text = "DIvýstmin"
        '
        'LminU
        '
        Me.LminU.BackColor = System.Drawing.Color.Silver
        Me.LminU.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LminU.DetectUrls = False
        Me.LminU.Enabled = False
        Me.LminU.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LminU.ForeColor = System.Drawing.Color.Black
        Me.LminU.Location = New System.Drawing.Point(12, 115)
        Me.LminU.Multiline = False
        Me.LminU.Name = "LminU"
        Me.LminU.ReadOnly = True
        Me.LminU.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.LminU.ShortcutsEnabled = False
        Me.LminU.Size = New System.Drawing.Size(85, 26)
        Me.LminU.TabIndex = 9
        Me.LminU.TabStop = False
        Me.LminU.Text = "Lmin"
        '
        'ILefmaxU
        '
        Me.ILefmaxU.BackColor = System.Drawing.Color.Silver
        Me.ILefmaxU.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ILefmaxU.DetectUrls = False
        Me.ILefmaxU.Enabled = False
        Me.ILefmaxU.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ILefmaxU.ForeColor = System.Drawing.Color.Black
        Me.ILefmaxU.Location = New System.Drawing.Point(12, 339)
        Me.ILefmaxU.Multiline = False
        Me.ILefmaxU.Name = "ILefmaxU"
        Me.ILefmaxU.ReadOnly = True
        Me.ILefmaxU.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.ILefmaxU.ShortcutsEnabled = False
        Me.ILefmaxU.Size = New System.Drawing.Size(85, 26)
        Me.ILefmaxU.TabIndex = 9
        Me.ILefmaxU.TabStop = False
        Me.ILefmaxU.Text = "ILefmax"
        '
        'WLU
        '
        Me.WLU.BackColor = System.Drawing.Color.Silver
        Me.WLU.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.WLU.DetectUrls = False
        Me.WLU.Enabled = False
        Me.WLU.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.WLU.ForeColor = System.Drawing.Color.Black
        Me.WLU.Location = New System.Drawing.Point(12, 307)
        Me.WLU.Multiline = False
        Me.WLU.Name = "WLU"
        Me.WLU.ReadOnly = True
        Me.WLU.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.WLU.ShortcutsEnabled = False
        Me.WLU.Size = New System.Drawing.Size(85, 26)
        Me.WLU.TabIndex = 9
        Me.WLU.TabStop = False
        Me.WLU.Text = "WL"
        '
        'LmaxU
        '
        Me.LmaxU.BackColor = System.Drawing.Color.Silver
        Me.LmaxU.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LmaxU.DetectUrls = False
        Me.LmaxU.Enabled = False
        Me.LmaxU.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LmaxU.ForeColor = System.Drawing.Color.Black
        Me.LmaxU.Location = New System.Drawing.Point(12, 83)
        Me.LmaxU.Multiline = False
        Me.LmaxU.Name = "LmaxU"
        Me.LmaxU.ReadOnly = True
        Me.LmaxU.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.LmaxU.ShortcutsEnabled = False
        Me.LmaxU.Size = New System.Drawing.Size(85, 26)
        Me.LmaxU.TabIndex = 9
        Me.LmaxU.TabStop = False
        Me.LmaxU.Text = "Lmax"
        '
        'DminU
        '
        Me.DminU.BackColor = System.Drawing.Color.Silver
        Me.DminU.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DminU.DetectUrls = False
        Me.DminU.Enabled = False
        Me.DminU.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DminU.ForeColor = System.Drawing.Color.Black
        Me.DminU.Location = New System.Drawing.Point(12, 51)
        Me.DminU.Multiline = False
        Me.DminU.Name = "DminU"
        Me.DminU.ReadOnly = True
        Me.DminU.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.DminU.ShortcutsEnabled = False
        Me.DminU.Size = New System.Drawing.Size(85, 26)
        Me.DminU.TabIndex = 9
        Me.DminU.TabStop = False
        Me.DminU.Text = "dmin"
        '
        'DmaxU
        '
        Me.DmaxU.BackColor = System.Drawing.Color.Silver
        Me.DmaxU.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DmaxU.DetectUrls = False
        Me.DmaxU.Enabled = False
        Me.DmaxU.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DmaxU.ForeColor = System.Drawing.Color.Black
        Me.DmaxU.Location = New System.Drawing.Point(12, 19)
        Me.DmaxU.Multiline = False
        Me.DmaxU.Name = "DmaxU"
        Me.DmaxU.ReadOnly = True
        Me.DmaxU.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.DmaxU.ShortcutsEnabled = False
        Me.DmaxU.Size = New System.Drawing.Size(85, 26)
        Me.DmaxU.TabIndex = 9
        Me.DmaxU.TabStop = False
        Me.DmaxU.Text = "dmax"
        '
        'C24u
        '
        Me.C24u.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.C24u.ForeColor = System.Drawing.Color.Red
        Me.C24u.Location = New System.Drawing.Point(150, 339)
        Me.C24u.Name = "C24u"
        Me.C24u.ReadOnly = True
        Me.C24u.Size = New System.Drawing.Size(70, 26)
        Me.C24u.TabIndex = 0
        Me.C24u.TabStop = False
        Me.C24u.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C23u
        '
        Me.C23u.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.C23u.ForeColor = System.Drawing.Color.Red
        Me.C23u.Location = New System.Drawing.Point(150, 307)
        Me.C23u.Name = "C23u"
        Me.C23u.ReadOnly = True
        Me.C23u.Size = New System.Drawing.Size(70, 26)
        Me.C23u.TabIndex = 0
        Me.C23u.TabStop = False
        Me.C23u.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C22u
        '
        Me.C22u.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.C22u.Location = New System.Drawing.Point(150, 275)
        Me.C22u.Name = "C22u"
        Me.C22u.ReadOnly = True
        Me.C22u.Size = New System.Drawing.Size(70, 26)
        Me.C22u.TabIndex = 0
        Me.C22u.TabStop = False
        Me.C22u.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C21u
        '
        Me.C21u.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.C21u.Location = New System.Drawing.Point(150, 243)
        Me.C21u.Name = "C21u"
        Me.C21u.ReadOnly = True
        Me.C21u.Size = New System.Drawing.Size(70, 26)
        Me.C21u.TabIndex = 0
        Me.C21u.TabStop = False
        Me.C21u.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C20u
        '
        Me.C20u.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.C20u.Location = New System.Drawing.Point(150, 211)
        Me.C20u.Name = "C20u"
        Me.C20u.ReadOnly = True
        Me.C20u.Size = New System.Drawing.Size(70, 26)
        Me.C20u.TabIndex = 0
        Me.C20u.TabStop = False
        Me.C20u.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C19u
        '
        Me.C19u.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.C19u.Location = New System.Drawing.Point(150, 179)
        Me.C19u.Name = "C19u"
        Me.C19u.ReadOnly = True
        Me.C19u.Size = New System.Drawing.Size(70, 26)
        Me.C19u.TabIndex = 0
        Me.C19u.TabStop = False
        Me.C19u.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C18u
        '
        Me.C18u.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.C18u.Location = New System.Drawing.Point(150, 147)
        Me.C18u.Name = "C18u"
        Me.C18u.ReadOnly = True
        Me.C18u.Size = New System.Drawing.Size(70, 26)
        Me.C18u.TabIndex = 0
        Me.C18u.TabStop = False
        Me.C18u.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C17u
        '
        Me.C17u.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.C17u.Location = New System.Drawing.Point(150, 115)
        Me.C17u.Name = "C17u"
        Me.C17u.ReadOnly = True
        Me.C17u.Size = New System.Drawing.Size(70, 26)
        Me.C17u.TabIndex = 0
        Me.C17u.TabStop = False
        Me.C17u.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C16u
        '
        Me.C16u.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.C16u.ForeColor = System.Drawing.Color.Red
        Me.C16u.Location = New System.Drawing.Point(150, 83)
        Me.C16u.Name = "C16u"
        Me.C16u.ReadOnly = True
        Me.C16u.Size = New System.Drawing.Size(70, 26)
        Me.C16u.TabIndex = 0
        Me.C16u.TabStop = False
        Me.C16u.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C15u
        '
        Me.C15u.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.C15u.Location = New System.Drawing.Point(150, 51)
        Me.C15u.Name = "C15u"
        Me.C15u.ReadOnly = True
        Me.C15u.Size = New System.Drawing.Size(70, 26)
        Me.C15u.TabIndex = 0
        Me.C15u.TabStop = False
        Me.C15u.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C14u
        '
        Me.C14u.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.C14u.Location = New System.Drawing.Point(150, 19)
        Me.C14u.Name = "C14u"
        Me.C14u.ReadOnly = True
        Me.C14u.Size = New System.Drawing.Size(70, 26)
        Me.C14u.TabIndex = 0
        Me.C14u.TabStop = False
        Me.C14u.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label66.Location = New System.Drawing.Point(226, 342)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(20, 20)
        Me.Label66.TabIndex = 1
        Me.Label66.Text = "A"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label64.Location = New System.Drawing.Point(226, 278)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(20, 20)
        Me.Label64.TabIndex = 1
        Me.Label64.Text = "A"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label63.Location = New System.Drawing.Point(226, 246)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(21, 20)
        Me.Label63.TabIndex = 1
        Me.Label63.Text = "A"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label62.Location = New System.Drawing.Point(226, 214)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(20, 20)
        Me.Label62.TabIndex = 1
        Me.Label62.Text = "A"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label51.Location = New System.Drawing.Point(226, 182)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(20, 20)
        Me.Label51.TabIndex = 1
        Me.Label51.Text = "A"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label39.Location = New System.Drawing.Point(226, 150)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(20, 20)
        Me.Label39.TabIndex = 1
        Me.Label39.Text = "A"
        '
        'zadaniU
        '
        Me.zadaniU.BackColor = System.Drawing.Color.Transparent
        Me.zadaniU.Controls.Add(Me.UztrataDU)
        Me.zadaniU.Controls.Add(Me.UztrataTU)
        Me.zadaniU.Controls.Add(Me.DIvystmaxU)
        Me.zadaniU.Controls.Add(Me.IvystU)
        Me.zadaniU.Controls.Add(Me.UvystU)
        Me.zadaniU.Controls.Add(Me.UvstmaxU)
        Me.zadaniU.Controls.Add(Me.UvstU)
        Me.zadaniU.Controls.Add(Me.UvstminU)
        Me.zadaniU.Controls.Add(Me.Label18)
        Me.zadaniU.Controls.Add(Me.Label9)
        Me.zadaniU.Controls.Add(Me.Label8)
        Me.zadaniU.Controls.Add(Me.Label7)
        Me.zadaniU.Controls.Add(Me.Label6)
        Me.zadaniU.Controls.Add(Me.Label5)
        Me.zadaniU.Controls.Add(Me.Label4)
        Me.zadaniU.Controls.Add(Me.Label3)
        Me.zadaniU.Controls.Add(Me.Label2)
        Me.zadaniU.Controls.Add(Me.Label1)
        Me.zadaniU.Controls.Add(Me.C11u)
        Me.zadaniU.Controls.Add(Me.C10u)
        Me.zadaniU.Controls.Add(Me.C9u)
        Me.zadaniU.Controls.Add(Me.C8u)
        Me.zadaniU.Controls.Add(Me.C7u)
        Me.zadaniU.Controls.Add(Me.C6u)
        Me.zadaniU.Controls.Add(Me.C5u)
        Me.zadaniU.Controls.Add(Me.C4u)
        Me.zadaniU.Controls.Add(Me.C3u)
        Me.zadaniU.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.zadaniU.Location = New System.Drawing.Point(6, 22)
        Me.zadaniU.Name = "zadaniU"
        Me.zadaniU.Size = New System.Drawing.Size(222, 385)
        Me.zadaniU.TabIndex = 1
        Me.zadaniU.TabStop = False
        Me.zadaniU.Text = "GroupBox1"
        '
        'UztrataDU
        '
        Me.UztrataDU.BackColor = System.Drawing.Color.Silver
        Me.UztrataDU.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.UztrataDU.DetectUrls = False
        Me.UztrataDU.Enabled = False
        Me.UztrataDU.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.UztrataDU.ForeColor = System.Drawing.Color.Green
        Me.UztrataDU.Location = New System.Drawing.Point(8, 243)
        Me.UztrataDU.Multiline = False
        Me.UztrataDU.Name = "UztrataDU"
        Me.UztrataDU.ReadOnly = True
        Me.UztrataDU.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.UztrataDU.ShortcutsEnabled = False
        Me.UztrataDU.Size = New System.Drawing.Size(85, 26)
        Me.UztrataDU.TabIndex = 9
        Me.UztrataDU.TabStop = False
        Me.UztrataDU.Text = "UztrátaD"
        '
        'UztrataTU
        '
        Me.UztrataTU.BackColor = System.Drawing.Color.Silver
        Me.UztrataTU.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.UztrataTU.DetectUrls = False
        Me.UztrataTU.Enabled = False
        Me.UztrataTU.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.UztrataTU.ForeColor = System.Drawing.Color.Green
        Me.UztrataTU.Location = New System.Drawing.Point(8, 211)
        Me.UztrataTU.Multiline = False
        Me.UztrataTU.Name = "UztrataTU"
        Me.UztrataTU.ReadOnly = True
        Me.UztrataTU.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.UztrataTU.ShortcutsEnabled = False
        Me.UztrataTU.Size = New System.Drawing.Size(85, 26)
        Me.UztrataTU.TabIndex = 9
        Me.UztrataTU.TabStop = False
        Me.UztrataTU.Text = "UztrátaT"
        '
        'DIvystmaxU
        '
        Me.DIvystmaxU.BackColor = System.Drawing.Color.Silver
        Me.DIvystmaxU.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DIvystmaxU.DetectUrls = False
        Me.DIvystmaxU.Enabled = False
        Me.DIvystmaxU.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DIvystmaxU.ForeColor = System.Drawing.Color.Blue
        Me.DIvystmaxU.Location = New System.Drawing.Point(8, 179)
        Me.DIvystmaxU.Multiline = False
        Me.DIvystmaxU.Name = "DIvystmaxU"
        Me.DIvystmaxU.ReadOnly = True
        Me.DIvystmaxU.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.DIvystmaxU.ShortcutsEnabled = False
        Me.DIvystmaxU.Size = New System.Drawing.Size(85, 26)
        Me.DIvystmaxU.TabIndex = 9
        Me.DIvystmaxU.TabStop = False
        Me.DIvystmaxU.Text = "DIvýstmax"
        '
        'IvystU
        '
        Me.IvystU.BackColor = System.Drawing.Color.Silver
        Me.IvystU.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.IvystU.DetectUrls = False
        Me.IvystU.Enabled = False
        Me.IvystU.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.IvystU.ForeColor = System.Drawing.Color.Blue
        Me.IvystU.Location = New System.Drawing.Point(8, 147)
        Me.IvystU.Multiline = False
        Me.IvystU.Name = "IvystU"
        Me.IvystU.ReadOnly = True
        Me.IvystU.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.IvystU.ShortcutsEnabled = False
        Me.IvystU.Size = New System.Drawing.Size(85, 26)
        Me.IvystU.TabIndex = 9
        Me.IvystU.TabStop = False
        Me.IvystU.Text = "Ivýst"
        '
        'UvystU
        '
        Me.UvystU.BackColor = System.Drawing.Color.Silver
        Me.UvystU.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.UvystU.DetectUrls = False
        Me.UvystU.Enabled = False
        Me.UvystU.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.UvystU.ForeColor = System.Drawing.Color.Blue
        Me.UvystU.Location = New System.Drawing.Point(8, 115)
        Me.UvystU.Multiline = False
        Me.UvystU.Name = "UvystU"
        Me.UvystU.ReadOnly = True
        Me.UvystU.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.UvystU.ShortcutsEnabled = False
        Me.UvystU.Size = New System.Drawing.Size(85, 26)
        Me.UvystU.TabIndex = 9
        Me.UvystU.TabStop = False
        Me.UvystU.Text = "Uvýst"
        '
        'UvstmaxU
        '
        Me.UvstmaxU.BackColor = System.Drawing.Color.Silver
        Me.UvstmaxU.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.UvstmaxU.DetectUrls = False
        Me.UvstmaxU.Enabled = False
        Me.UvstmaxU.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.UvstmaxU.ForeColor = System.Drawing.Color.Red
        Me.UvstmaxU.Location = New System.Drawing.Point(8, 83)
        Me.UvstmaxU.Multiline = False
        Me.UvstmaxU.Name = "UvstmaxU"
        Me.UvstmaxU.ReadOnly = True
        Me.UvstmaxU.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.UvstmaxU.ShortcutsEnabled = False
        Me.UvstmaxU.Size = New System.Drawing.Size(85, 26)
        Me.UvstmaxU.TabIndex = 9
        Me.UvstmaxU.TabStop = False
        Me.UvstmaxU.Text = "Uvstmax"
        '
        'UvstU
        '
        Me.UvstU.BackColor = System.Drawing.Color.Silver
        Me.UvstU.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.UvstU.DetectUrls = False
        Me.UvstU.Enabled = False
        Me.UvstU.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.UvstU.ForeColor = System.Drawing.Color.Red
        Me.UvstU.Location = New System.Drawing.Point(8, 19)
        Me.UvstU.Multiline = False
        Me.UvstU.Name = "UvstU"
        Me.UvstU.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.UvstU.ShortcutsEnabled = False
        Me.UvstU.Size = New System.Drawing.Size(85, 26)
        Me.UvstU.TabIndex = 9
        Me.UvstU.TabStop = False
        Me.UvstU.Text = "Uvst"
        '
        'UvstminU
        '
        Me.UvstminU.BackColor = System.Drawing.Color.Silver
        Me.UvstminU.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.UvstminU.DetectUrls = False
        Me.UvstminU.Enabled = False
        Me.UvstminU.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.UvstminU.ForeColor = System.Drawing.Color.Red
        Me.UvstminU.Location = New System.Drawing.Point(8, 51)
        Me.UvstminU.Multiline = False
        Me.UvstminU.Name = "UvstminU"
        Me.UvstminU.ReadOnly = True
        Me.UvstminU.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.UvstminU.ShortcutsEnabled = False
        Me.UvstminU.Size = New System.Drawing.Size(85, 26)
        Me.UvstminU.TabIndex = 9
        Me.UvstminU.TabStop = False
        Me.UvstminU.Text = "Uvstmin"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Fuchsia
        Me.Label18.Location = New System.Drawing.Point(6, 278)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(14, 20)
        Me.Label18.TabIndex = 1
        Me.Label18.Text = "f"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Fuchsia
        Me.Label9.Location = New System.Drawing.Point(175, 278)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(37, 20)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "kHz"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Green
        Me.Label8.Location = New System.Drawing.Point(175, 246)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(20, 20)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "V"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Green
        Me.Label7.Location = New System.Drawing.Point(175, 214)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(20, 20)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "V"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.Location = New System.Drawing.Point(175, 182)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(20, 20)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "A"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.Location = New System.Drawing.Point(175, 150)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(21, 20)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "A"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.Location = New System.Drawing.Point(175, 118)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(21, 20)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "V"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(175, 86)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(20, 20)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "V"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(175, 54)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(20, 20)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "V"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(175, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(21, 20)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "V"
        '
        'C11u
        '
        Me.C11u.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.C11u.ForeColor = System.Drawing.Color.Fuchsia
        Me.C11u.Location = New System.Drawing.Point(99, 275)
        Me.C11u.Name = "C11u"
        Me.C11u.Size = New System.Drawing.Size(70, 26)
        Me.C11u.TabIndex = 8
        Me.C11u.Text = "70"
        Me.C11u.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C10u
        '
        Me.C10u.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.C10u.ForeColor = System.Drawing.Color.Green
        Me.C10u.Location = New System.Drawing.Point(99, 243)
        Me.C10u.Name = "C10u"
        Me.C10u.Size = New System.Drawing.Size(70, 26)
        Me.C10u.TabIndex = 7
        Me.C10u.Text = "0,5"
        Me.C10u.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C9u
        '
        Me.C9u.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.C9u.ForeColor = System.Drawing.Color.Green
        Me.C9u.Location = New System.Drawing.Point(99, 211)
        Me.C9u.Name = "C9u"
        Me.C9u.Size = New System.Drawing.Size(70, 26)
        Me.C9u.TabIndex = 6
        Me.C9u.Text = "1"
        Me.C9u.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C8u
        '
        Me.C8u.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.C8u.ForeColor = System.Drawing.Color.Blue
        Me.C8u.Location = New System.Drawing.Point(99, 179)
        Me.C8u.Name = "C8u"
        Me.C8u.Size = New System.Drawing.Size(70, 26)
        Me.C8u.TabIndex = 5
        Me.C8u.Text = "0,3"
        Me.C8u.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C7u
        '
        Me.C7u.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.C7u.ForeColor = System.Drawing.Color.Blue
        Me.C7u.Location = New System.Drawing.Point(99, 147)
        Me.C7u.Name = "C7u"
        Me.C7u.Size = New System.Drawing.Size(70, 26)
        Me.C7u.TabIndex = 4
        Me.C7u.Text = "0,6"
        Me.C7u.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C6u
        '
        Me.C6u.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.C6u.ForeColor = System.Drawing.Color.Blue
        Me.C6u.Location = New System.Drawing.Point(99, 115)
        Me.C6u.Name = "C6u"
        Me.C6u.Size = New System.Drawing.Size(70, 26)
        Me.C6u.TabIndex = 3
        Me.C6u.Text = "30"
        Me.C6u.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C5u
        '
        Me.C5u.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.C5u.ForeColor = System.Drawing.Color.Red
        Me.C5u.Location = New System.Drawing.Point(99, 83)
        Me.C5u.Name = "C5u"
        Me.C5u.Size = New System.Drawing.Size(70, 26)
        Me.C5u.TabIndex = 2
        Me.C5u.Text = "12"
        Me.C5u.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C4u
        '
        Me.C4u.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.C4u.ForeColor = System.Drawing.Color.Red
        Me.C4u.Location = New System.Drawing.Point(99, 51)
        Me.C4u.Name = "C4u"
        Me.C4u.Size = New System.Drawing.Size(70, 26)
        Me.C4u.TabIndex = 1
        Me.C4u.Text = "12"
        Me.C4u.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C3u
        '
        Me.C3u.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.C3u.ForeColor = System.Drawing.Color.Red
        Me.C3u.Location = New System.Drawing.Point(99, 19)
        Me.C3u.Name = "C3u"
        Me.C3u.Size = New System.Drawing.Size(70, 26)
        Me.C3u.TabIndex = 0
        Me.C3u.Text = "12"
        Me.C3u.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Transparent
        Me.TabPage2.Controls.Add(Me.PictureBox2)
        Me.TabPage2.Controls.Add(Me.grpPCUD)
        Me.TabPage2.Controls.Add(Me.grpPWD)
        Me.TabPage2.Controls.Add(Me.parametryD)
        Me.TabPage2.Controls.Add(Me.vyslD)
        Me.TabPage2.Controls.Add(Me.vysledkyD)
        Me.TabPage2.Controls.Add(Me.zadaniD)
        Me.TabPage2.Location = New System.Drawing.Point(4, 32)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(879, 442)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "TabPage2"
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(720, 92)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(130, 147)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 11
        Me.PictureBox2.TabStop = False
        '
        'grpPCUD
        '
        Me.grpPCUD.BackColor = System.Drawing.Color.Transparent
        Me.grpPCUD.Controls.Add(Me.PCUD)
        Me.grpPCUD.Controls.Add(Me.vypocet_pcuD)
        Me.grpPCUD.Controls.Add(Me.L22d)
        Me.grpPCUD.Controls.Add(Me.Label104)
        Me.grpPCUD.Location = New System.Drawing.Point(701, 22)
        Me.grpPCUD.Name = "grpPCUD"
        Me.grpPCUD.Size = New System.Drawing.Size(172, 64)
        Me.grpPCUD.TabIndex = 10
        Me.grpPCUD.TabStop = False
        '
        'PCUD
        '
        Me.PCUD.BackColor = System.Drawing.Color.Silver
        Me.PCUD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PCUD.DetectUrls = False
        Me.PCUD.Enabled = False
        Me.PCUD.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PCUD.ForeColor = System.Drawing.Color.Black
        Me.PCUD.Location = New System.Drawing.Point(6, 22)
        Me.PCUD.Multiline = False
        Me.PCUD.Name = "PCUD"
        Me.PCUD.ReadOnly = True
        Me.PCUD.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.PCUD.ShortcutsEnabled = False
        Me.PCUD.Size = New System.Drawing.Size(39, 26)
        Me.PCUD.TabIndex = 11
        Me.PCUD.TabStop = False
        Me.PCUD.Text = "Pcu"
        '
        'vypocet_pcuD
        '
        Me.vypocet_pcuD.BackColor = System.Drawing.Color.Silver
        Me.vypocet_pcuD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.vypocet_pcuD.DetectUrls = False
        Me.vypocet_pcuD.Enabled = False
        Me.vypocet_pcuD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.vypocet_pcuD.ForeColor = System.Drawing.Color.Black
        Me.vypocet_pcuD.Location = New System.Drawing.Point(6, 0)
        Me.vypocet_pcuD.Multiline = False
        Me.vypocet_pcuD.Name = "vypocet_pcuD"
        Me.vypocet_pcuD.ReadOnly = True
        Me.vypocet_pcuD.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.vypocet_pcuD.ShortcutsEnabled = False
        Me.vypocet_pcuD.Size = New System.Drawing.Size(71, 20)
        Me.vypocet_pcuD.TabIndex = 10
        Me.vypocet_pcuD.TabStop = False
        Me.vypocet_pcuD.Text = "Výpočet PCU"
        '
        'L22d
        '
        Me.L22d.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.L22d.Location = New System.Drawing.Point(61, 22)
        Me.L22d.Name = "L22d"
        Me.L22d.ReadOnly = True
        Me.L22d.Size = New System.Drawing.Size(70, 26)
        Me.L22d.TabIndex = 0
        Me.L22d.TabStop = False
        Me.L22d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label104.Location = New System.Drawing.Point(139, 25)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(25, 20)
        Me.Label104.TabIndex = 1
        Me.Label104.Text = "W"
        '
        'grpPWD
        '
        Me.grpPWD.BackColor = System.Drawing.Color.Transparent
        Me.grpPWD.Controls.Add(Me.DBD)
        Me.grpPWD.Controls.Add(Me.BmaxD)
        Me.grpPWD.Controls.Add(Me.BminD)
        Me.grpPWD.Controls.Add(Me.HmaxD)
        Me.grpPWD.Controls.Add(Me.HminD)
        Me.grpPWD.Controls.Add(Me.podkladyD)
        Me.grpPWD.Controls.Add(Me.H26d)
        Me.grpPWD.Controls.Add(Me.Label91)
        Me.grpPWD.Controls.Add(Me.Label92)
        Me.grpPWD.Controls.Add(Me.Label93)
        Me.grpPWD.Controls.Add(Me.Label94)
        Me.grpPWD.Controls.Add(Me.Label95)
        Me.grpPWD.Controls.Add(Me.H22d)
        Me.grpPWD.Controls.Add(Me.H23d)
        Me.grpPWD.Controls.Add(Me.H24d)
        Me.grpPWD.Controls.Add(Me.H25d)
        Me.grpPWD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.grpPWD.Location = New System.Drawing.Point(510, 184)
        Me.grpPWD.Name = "grpPWD"
        Me.grpPWD.Size = New System.Drawing.Size(185, 223)
        Me.grpPWD.TabIndex = 9
        Me.grpPWD.TabStop = False
        '
        'DBD
        '
        Me.DBD.BackColor = System.Drawing.Color.Silver
        Me.DBD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DBD.DetectUrls = False
        Me.DBD.Enabled = False
        Me.DBD.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DBD.ForeColor = System.Drawing.Color.Black
        Me.DBD.Location = New System.Drawing.Point(10, 157)
        Me.DBD.Multiline = False
        Me.DBD.Name = "DBD"
        Me.DBD.ReadOnly = True
        Me.DBD.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.DBD.ShortcutsEnabled = False
        Me.DBD.Size = New System.Drawing.Size(55, 26)
        Me.DBD.TabIndex = 14
        Me.DBD.TabStop = False
        Me.DBD.Text = "DB"
        '
        'BmaxD
        '
        Me.BmaxD.BackColor = System.Drawing.Color.Silver
        Me.BmaxD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BmaxD.DetectUrls = False
        Me.BmaxD.Enabled = False
        Me.BmaxD.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BmaxD.ForeColor = System.Drawing.Color.Black
        Me.BmaxD.Location = New System.Drawing.Point(10, 122)
        Me.BmaxD.Multiline = False
        Me.BmaxD.Name = "BmaxD"
        Me.BmaxD.ReadOnly = True
        Me.BmaxD.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.BmaxD.ShortcutsEnabled = False
        Me.BmaxD.Size = New System.Drawing.Size(55, 26)
        Me.BmaxD.TabIndex = 15
        Me.BmaxD.TabStop = False
        Me.BmaxD.Text = "Bmax"
        '
        'BminD
        '
        Me.BminD.BackColor = System.Drawing.Color.Silver
        Me.BminD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BminD.DetectUrls = False
        Me.BminD.Enabled = False
        Me.BminD.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BminD.ForeColor = System.Drawing.Color.Black
        Me.BminD.Location = New System.Drawing.Point(10, 90)
        Me.BminD.Multiline = False
        Me.BminD.Name = "BminD"
        Me.BminD.ReadOnly = True
        Me.BminD.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.BminD.ShortcutsEnabled = False
        Me.BminD.Size = New System.Drawing.Size(55, 26)
        Me.BminD.TabIndex = 13
        Me.BminD.TabStop = False
        Me.BminD.Text = "Bmin"
        '
        'HmaxD
        '
        Me.HmaxD.BackColor = System.Drawing.Color.Silver
        Me.HmaxD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HmaxD.DetectUrls = False
        Me.HmaxD.Enabled = False
        Me.HmaxD.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.HmaxD.ForeColor = System.Drawing.Color.Black
        Me.HmaxD.Location = New System.Drawing.Point(10, 58)
        Me.HmaxD.Multiline = False
        Me.HmaxD.Name = "HmaxD"
        Me.HmaxD.ReadOnly = True
        Me.HmaxD.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.HmaxD.ShortcutsEnabled = False
        Me.HmaxD.Size = New System.Drawing.Size(55, 26)
        Me.HmaxD.TabIndex = 11
        Me.HmaxD.TabStop = False
        Me.HmaxD.Text = "Hmax"
        '
        'HminD
        '
        Me.HminD.BackColor = System.Drawing.Color.Silver
        Me.HminD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HminD.DetectUrls = False
        Me.HminD.Enabled = False
        Me.HminD.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.HminD.ForeColor = System.Drawing.Color.Black
        Me.HminD.Location = New System.Drawing.Point(9, 26)
        Me.HminD.Multiline = False
        Me.HminD.Name = "HminD"
        Me.HminD.ReadOnly = True
        Me.HminD.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.HminD.ShortcutsEnabled = False
        Me.HminD.Size = New System.Drawing.Size(55, 26)
        Me.HminD.TabIndex = 12
        Me.HminD.TabStop = False
        Me.HminD.Text = "Hmin"
        '
        'podkladyD
        '
        Me.podkladyD.BackColor = System.Drawing.Color.Silver
        Me.podkladyD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.podkladyD.DetectUrls = False
        Me.podkladyD.Enabled = False
        Me.podkladyD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.podkladyD.ForeColor = System.Drawing.Color.Black
        Me.podkladyD.Location = New System.Drawing.Point(10, 0)
        Me.podkladyD.Multiline = False
        Me.podkladyD.Name = "podkladyD"
        Me.podkladyD.ReadOnly = True
        Me.podkladyD.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.podkladyD.ShortcutsEnabled = False
        Me.podkladyD.Size = New System.Drawing.Size(126, 20)
        Me.podkladyD.TabIndex = 10
        Me.podkladyD.TabStop = False
        Me.podkladyD.Text = "Podklady pro výpočet PW"
        '
        'H26d
        '
        Me.H26d.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.H26d.Location = New System.Drawing.Point(65, 154)
        Me.H26d.Name = "H26d"
        Me.H26d.ReadOnly = True
        Me.H26d.Size = New System.Drawing.Size(70, 26)
        Me.H26d.TabIndex = 0
        Me.H26d.TabStop = False
        Me.H26d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label91.Location = New System.Drawing.Point(143, 125)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(33, 20)
        Me.Label91.TabIndex = 1
        Me.Label91.Text = "mT"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label92.Location = New System.Drawing.Point(142, 93)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(31, 20)
        Me.Label92.TabIndex = 1
        Me.Label92.Text = "mT"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label93.Location = New System.Drawing.Point(142, 61)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(37, 20)
        Me.Label93.TabIndex = 1
        Me.Label93.Text = "A/m"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label94.Location = New System.Drawing.Point(143, 29)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(37, 20)
        Me.Label94.TabIndex = 1
        Me.Label94.Text = "A/m"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label95.Location = New System.Drawing.Point(143, 157)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(33, 20)
        Me.Label95.TabIndex = 1
        Me.Label95.Text = "mT"
        '
        'H22d
        '
        Me.H22d.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.H22d.Location = New System.Drawing.Point(65, 26)
        Me.H22d.Name = "H22d"
        Me.H22d.ReadOnly = True
        Me.H22d.Size = New System.Drawing.Size(70, 26)
        Me.H22d.TabIndex = 0
        Me.H22d.TabStop = False
        Me.H22d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'H23d
        '
        Me.H23d.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.H23d.Location = New System.Drawing.Point(65, 58)
        Me.H23d.Name = "H23d"
        Me.H23d.ReadOnly = True
        Me.H23d.Size = New System.Drawing.Size(70, 26)
        Me.H23d.TabIndex = 0
        Me.H23d.TabStop = False
        Me.H23d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'H24d
        '
        Me.H24d.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.H24d.ForeColor = System.Drawing.Color.Red
        Me.H24d.Location = New System.Drawing.Point(65, 90)
        Me.H24d.Name = "H24d"
        Me.H24d.ReadOnly = True
        Me.H24d.Size = New System.Drawing.Size(70, 26)
        Me.H24d.TabIndex = 0
        Me.H24d.TabStop = False
        Me.H24d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'H25d
        '
        Me.H25d.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.H25d.Location = New System.Drawing.Point(65, 122)
        Me.H25d.Name = "H25d"
        Me.H25d.ReadOnly = True
        Me.H25d.Size = New System.Drawing.Size(70, 26)
        Me.H25d.TabIndex = 0
        Me.H25d.TabStop = False
        Me.H25d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'parametryD
        '
        Me.parametryD.BackColor = System.Drawing.Color.Transparent
        Me.parametryD.Controls.Add(Me.RDCD)
        Me.parametryD.Controls.Add(Me.leD)
        Me.parametryD.Controls.Add(Me.Label25)
        Me.parametryD.Controls.Add(Me.H14d)
        Me.parametryD.Controls.Add(Me.H15d)
        Me.parametryD.Controls.Add(Me.H16d)
        Me.parametryD.Controls.Add(Me.H17d)
        Me.parametryD.Controls.Add(Me.Label28)
        Me.parametryD.Controls.Add(Me.Label77)
        Me.parametryD.Controls.Add(Me.Label78)
        Me.parametryD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.parametryD.Location = New System.Drawing.Point(510, 22)
        Me.parametryD.Name = "parametryD"
        Me.parametryD.Size = New System.Drawing.Size(185, 156)
        Me.parametryD.TabIndex = 8
        Me.parametryD.TabStop = False
        Me.parametryD.Text = "GroupBox2"
        '
        'RDCD
        '
        Me.RDCD.BackColor = System.Drawing.Color.Silver
        Me.RDCD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RDCD.DetectUrls = False
        Me.RDCD.Enabled = False
        Me.RDCD.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RDCD.ForeColor = System.Drawing.Color.Red
        Me.RDCD.Location = New System.Drawing.Point(9, 120)
        Me.RDCD.Multiline = False
        Me.RDCD.Name = "RDCD"
        Me.RDCD.ReadOnly = True
        Me.RDCD.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RDCD.ShortcutsEnabled = False
        Me.RDCD.Size = New System.Drawing.Size(40, 26)
        Me.RDCD.TabIndex = 27
        Me.RDCD.TabStop = False
        Me.RDCD.Text = "RDC"
        '
        'leD
        '
        Me.leD.BackColor = System.Drawing.Color.Silver
        Me.leD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.leD.DetectUrls = False
        Me.leD.Enabled = False
        Me.leD.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.leD.ForeColor = System.Drawing.Color.Red
        Me.leD.Location = New System.Drawing.Point(10, 88)
        Me.leD.Multiline = False
        Me.leD.Name = "leD"
        Me.leD.ReadOnly = True
        Me.leD.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.leD.ShortcutsEnabled = False
        Me.leD.Size = New System.Drawing.Size(40, 26)
        Me.leD.TabIndex = 26
        Me.leD.TabStop = False
        Me.leD.Text = "le"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Symbol", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Red
        Me.Label25.Location = New System.Drawing.Point(6, 23)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(18, 20)
        Me.Label25.TabIndex = 1
        Me.Label25.Text = "m"
        '
        'H14d
        '
        Me.H14d.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.H14d.ForeColor = System.Drawing.Color.Red
        Me.H14d.Location = New System.Drawing.Point(65, 22)
        Me.H14d.Name = "H14d"
        Me.H14d.Size = New System.Drawing.Size(70, 26)
        Me.H14d.TabIndex = 22
        Me.H14d.Text = "75"
        Me.H14d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'H15d
        '
        Me.H15d.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.H15d.ForeColor = System.Drawing.Color.Red
        Me.H15d.Location = New System.Drawing.Point(65, 54)
        Me.H15d.Name = "H15d"
        Me.H15d.Size = New System.Drawing.Size(70, 26)
        Me.H15d.TabIndex = 23
        Me.H15d.Text = "88"
        Me.H15d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'H16d
        '
        Me.H16d.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.H16d.ForeColor = System.Drawing.Color.Red
        Me.H16d.Location = New System.Drawing.Point(65, 86)
        Me.H16d.Name = "H16d"
        Me.H16d.Size = New System.Drawing.Size(70, 26)
        Me.H16d.TabIndex = 24
        Me.H16d.Text = "51,4"
        Me.H16d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'H17d
        '
        Me.H17d.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.H17d.ForeColor = System.Drawing.Color.Red
        Me.H17d.Location = New System.Drawing.Point(65, 118)
        Me.H17d.Name = "H17d"
        Me.H17d.Size = New System.Drawing.Size(70, 26)
        Me.H17d.TabIndex = 25
        Me.H17d.Text = "0,29"
        Me.H17d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Red
        Me.Label28.Location = New System.Drawing.Point(141, 89)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(35, 20)
        Me.Label28.TabIndex = 1
        Me.Label28.Text = "mm"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.Red
        Me.Label77.Location = New System.Drawing.Point(5, 55)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(20, 20)
        Me.Label77.TabIndex = 1
        Me.Label77.Text = "N"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Symbol", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.Red
        Me.Label78.Location = New System.Drawing.Point(141, 121)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(22, 20)
        Me.Label78.TabIndex = 1
        Me.Label78.Text = "W"
        '
        'vyslD
        '
        Me.vyslD.AutoSize = True
        Me.vyslD.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.vyslD.Location = New System.Drawing.Point(2, 415)
        Me.vyslD.Name = "vyslD"
        Me.vyslD.Size = New System.Drawing.Size(83, 24)
        Me.vyslD.TabIndex = 7
        Me.vyslD.Text = "Label23"
        '
        'vysledkyD
        '
        Me.vysledkyD.BackColor = System.Drawing.Color.Transparent
        Me.vysledkyD.Controls.Add(Me.mHDa)
        Me.vysledkyD.Controls.Add(Me.mJD)
        Me.vysledkyD.Controls.Add(Me.mHD)
        Me.vysledkyD.Controls.Add(Me.Label11)
        Me.vysledkyD.Controls.Add(Me.Label12)
        Me.vysledkyD.Controls.Add(Me.Label13)
        Me.vysledkyD.Controls.Add(Me.Label14)
        Me.vysledkyD.Controls.Add(Me.Label15)
        Me.vysledkyD.Controls.Add(Me.Label16)
        Me.vysledkyD.Controls.Add(Me.ILminUvstmaxD)
        Me.vysledkyD.Controls.Add(Me.ILmaxUvstmaxD)
        Me.vysledkyD.Controls.Add(Me.ILminUvstminD)
        Me.vysledkyD.Controls.Add(Me.ILmaxUvstminD)
        Me.vysledkyD.Controls.Add(Me.DIvystminD)
        Me.vysledkyD.Controls.Add(Me.LminD)
        Me.vysledkyD.Controls.Add(Me.ILefmaxD)
        Me.vysledkyD.Controls.Add(Me.WLD)
        Me.vysledkyD.Controls.Add(Me.LmaxD)
        Me.vysledkyD.Controls.Add(Me.DminD)
        Me.vysledkyD.Controls.Add(Me.DmaxD)
        Me.vysledkyD.Controls.Add(Me.C24d)
        Me.vysledkyD.Controls.Add(Me.C23d)
        Me.vysledkyD.Controls.Add(Me.C22d)
        Me.vysledkyD.Controls.Add(Me.C21d)
        Me.vysledkyD.Controls.Add(Me.C20d)
        Me.vysledkyD.Controls.Add(Me.C19d)
        Me.vysledkyD.Controls.Add(Me.C18d)
        Me.vysledkyD.Controls.Add(Me.C17d)
        Me.vysledkyD.Controls.Add(Me.C16d)
        Me.vysledkyD.Controls.Add(Me.C15d)
        Me.vysledkyD.Controls.Add(Me.C14d)
        Me.vysledkyD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.vysledkyD.Location = New System.Drawing.Point(234, 22)
        Me.vysledkyD.Name = "vysledkyD"
        Me.vysledkyD.Size = New System.Drawing.Size(270, 385)
        Me.vysledkyD.TabIndex = 3
        Me.vysledkyD.TabStop = False
        Me.vysledkyD.Text = "GroupBox1"
        '
        'mHDa
        '
        Me.mHDa.BackColor = System.Drawing.Color.Silver
        Me.mHDa.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.mHDa.DetectUrls = False
        Me.mHDa.Enabled = False
        Me.mHDa.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.mHDa.ForeColor = System.Drawing.Color.Black
        Me.mHDa.Location = New System.Drawing.Point(230, 118)
        Me.mHDa.Multiline = False
        Me.mHDa.Name = "mHDa"
        Me.mHDa.ReadOnly = True
        Me.mHDa.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.mHDa.ShortcutsEnabled = False
        Me.mHDa.Size = New System.Drawing.Size(28, 26)
        Me.mHDa.TabIndex = 27
        Me.mHDa.TabStop = False
        Me.mHDa.Text = "mH"
        '
        'mJD
        '
        Me.mJD.BackColor = System.Drawing.Color.Silver
        Me.mJD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.mJD.DetectUrls = False
        Me.mJD.Enabled = False
        Me.mJD.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.mJD.ForeColor = System.Drawing.Color.Black
        Me.mJD.Location = New System.Drawing.Point(230, 310)
        Me.mJD.Multiline = False
        Me.mJD.Name = "mJD"
        Me.mJD.ReadOnly = True
        Me.mJD.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.mJD.ShortcutsEnabled = False
        Me.mJD.Size = New System.Drawing.Size(28, 26)
        Me.mJD.TabIndex = 29
        Me.mJD.TabStop = False
        Me.mJD.Text = "mJ"
        '
        'mHD
        '
        Me.mHD.BackColor = System.Drawing.Color.Silver
        Me.mHD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.mHD.DetectUrls = False
        Me.mHD.Enabled = False
        Me.mHD.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.mHD.ForeColor = System.Drawing.Color.Black
        Me.mHD.Location = New System.Drawing.Point(230, 86)
        Me.mHD.Multiline = False
        Me.mHD.Name = "mHD"
        Me.mHD.ReadOnly = True
        Me.mHD.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.mHD.ShortcutsEnabled = False
        Me.mHD.Size = New System.Drawing.Size(28, 26)
        Me.mHD.TabIndex = 28
        Me.mHD.TabStop = False
        Me.mHD.Text = "mH"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label11.Location = New System.Drawing.Point(226, 342)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(20, 20)
        Me.Label11.TabIndex = 26
        Me.Label11.Text = "A"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label12.Location = New System.Drawing.Point(226, 278)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(20, 20)
        Me.Label12.TabIndex = 25
        Me.Label12.Text = "A"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label13.Location = New System.Drawing.Point(226, 246)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(21, 20)
        Me.Label13.TabIndex = 21
        Me.Label13.Text = "A"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label14.Location = New System.Drawing.Point(226, 214)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(20, 20)
        Me.Label14.TabIndex = 24
        Me.Label14.Text = "A"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label15.Location = New System.Drawing.Point(226, 182)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(20, 20)
        Me.Label15.TabIndex = 23
        Me.Label15.Text = "A"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label16.Location = New System.Drawing.Point(226, 150)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(20, 20)
        Me.Label16.TabIndex = 22
        Me.Label16.Text = "A"
        '
        'ILminUvstmaxD
        '
        Me.ILminUvstmaxD.BackColor = System.Drawing.Color.Silver
        Me.ILminUvstmaxD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ILminUvstmaxD.DetectUrls = False
        Me.ILminUvstmaxD.Enabled = False
        Me.ILminUvstmaxD.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ILminUvstmaxD.ForeColor = System.Drawing.Color.Black
        Me.ILminUvstmaxD.Location = New System.Drawing.Point(12, 275)
        Me.ILminUvstmaxD.Multiline = False
        Me.ILminUvstmaxD.Name = "ILminUvstmaxD"
        Me.ILminUvstmaxD.ReadOnly = True
        Me.ILminUvstmaxD.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.ILminUvstmaxD.ShortcutsEnabled = False
        Me.ILminUvstmaxD.Size = New System.Drawing.Size(132, 26)
        Me.ILminUvstmaxD.TabIndex = 17
        Me.ILminUvstmaxD.TabStop = False
        Me.ILminUvstmaxD.Text = "I Lmin (Uvstmax)"
        '
        'ILmaxUvstmaxD
        '
        Me.ILmaxUvstmaxD.BackColor = System.Drawing.Color.Silver
        Me.ILmaxUvstmaxD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ILmaxUvstmaxD.DetectUrls = False
        Me.ILmaxUvstmaxD.Enabled = False
        Me.ILmaxUvstmaxD.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ILmaxUvstmaxD.ForeColor = System.Drawing.Color.Black
        Me.ILmaxUvstmaxD.Location = New System.Drawing.Point(12, 243)
        Me.ILmaxUvstmaxD.Multiline = False
        Me.ILmaxUvstmaxD.Name = "ILmaxUvstmaxD"
        Me.ILmaxUvstmaxD.ReadOnly = True
        Me.ILmaxUvstmaxD.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.ILmaxUvstmaxD.ShortcutsEnabled = False
        Me.ILmaxUvstmaxD.Size = New System.Drawing.Size(132, 26)
        Me.ILmaxUvstmaxD.TabIndex = 16
        Me.ILmaxUvstmaxD.TabStop = False
        Me.ILmaxUvstmaxD.Text = "I Lmax (Uvstmax)"
        '
        'ILminUvstminD
        '
        Me.ILminUvstminD.BackColor = System.Drawing.Color.Silver
        Me.ILminUvstminD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ILminUvstminD.DetectUrls = False
        Me.ILminUvstminD.Enabled = False
        Me.ILminUvstminD.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ILminUvstminD.ForeColor = System.Drawing.Color.Black
        Me.ILminUvstminD.Location = New System.Drawing.Point(12, 211)
        Me.ILminUvstminD.Multiline = False
        Me.ILminUvstminD.Name = "ILminUvstminD"
        Me.ILminUvstminD.ReadOnly = True
        Me.ILminUvstminD.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.ILminUvstminD.ShortcutsEnabled = False
        Me.ILminUvstminD.Size = New System.Drawing.Size(132, 26)
        Me.ILminUvstminD.TabIndex = 18
        Me.ILminUvstminD.TabStop = False
        Me.ILminUvstminD.Text = "I Lmin (Uvstmin)"
        '
        'ILmaxUvstminD
        '
        Me.ILmaxUvstminD.BackColor = System.Drawing.Color.Silver
        Me.ILmaxUvstminD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ILmaxUvstminD.DetectUrls = False
        Me.ILmaxUvstminD.Enabled = False
        Me.ILmaxUvstminD.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ILmaxUvstminD.ForeColor = System.Drawing.Color.Black
        Me.ILmaxUvstminD.Location = New System.Drawing.Point(12, 179)
        Me.ILmaxUvstminD.Multiline = False
        Me.ILmaxUvstminD.Name = "ILmaxUvstminD"
        Me.ILmaxUvstminD.ReadOnly = True
        Me.ILmaxUvstminD.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.ILmaxUvstminD.ShortcutsEnabled = False
        Me.ILmaxUvstminD.Size = New System.Drawing.Size(132, 26)
        Me.ILmaxUvstminD.TabIndex = 20
        Me.ILmaxUvstminD.TabStop = False
        Me.ILmaxUvstminD.Text = "I Lmax (Uvstmin)"
        '
        'DIvystminD
        '
        Me.DIvystminD.BackColor = System.Drawing.Color.Silver
        Me.DIvystminD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DIvystminD.DetectUrls = False
        Me.DIvystminD.Enabled = False
        Me.DIvystminD.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DIvystminD.ForeColor = System.Drawing.Color.Black
        Me.DIvystminD.Location = New System.Drawing.Point(12, 147)
        Me.DIvystminD.Multiline = False
        Me.DIvystminD.Name = "DIvystminD"
        Me.DIvystminD.ReadOnly = True
        Me.DIvystminD.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.DIvystminD.ShortcutsEnabled = False
        Me.DIvystminD.Size = New System.Drawing.Size(85, 26)
        Me.DIvystminD.TabIndex = 19
        Me.DIvystminD.TabStop = False
        Me.DIvystminD.Text = "DIvýstmin"
        '
        'LminD
        '
        Me.LminD.BackColor = System.Drawing.Color.Silver
        Me.LminD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LminD.DetectUrls = False
        Me.LminD.Enabled = False
        Me.LminD.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LminD.ForeColor = System.Drawing.Color.Black
        Me.LminD.Location = New System.Drawing.Point(12, 115)
        Me.LminD.Multiline = False
        Me.LminD.Name = "LminD"
        Me.LminD.ReadOnly = True
        Me.LminD.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.LminD.ShortcutsEnabled = False
        Me.LminD.Size = New System.Drawing.Size(85, 26)
        Me.LminD.TabIndex = 15
        Me.LminD.TabStop = False
        Me.LminD.Text = "Lmin"
        '
        'ILefmaxD
        '
        Me.ILefmaxD.BackColor = System.Drawing.Color.Silver
        Me.ILefmaxD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ILefmaxD.DetectUrls = False
        Me.ILefmaxD.Enabled = False
        Me.ILefmaxD.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ILefmaxD.ForeColor = System.Drawing.Color.Black
        Me.ILefmaxD.Location = New System.Drawing.Point(12, 339)
        Me.ILefmaxD.Multiline = False
        Me.ILefmaxD.Name = "ILefmaxD"
        Me.ILefmaxD.ReadOnly = True
        Me.ILefmaxD.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.ILefmaxD.ShortcutsEnabled = False
        Me.ILefmaxD.Size = New System.Drawing.Size(85, 26)
        Me.ILefmaxD.TabIndex = 11
        Me.ILefmaxD.TabStop = False
        Me.ILefmaxD.Text = "ILefmax"
        '
        'WLD
        '
        Me.WLD.BackColor = System.Drawing.Color.Silver
        Me.WLD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.WLD.DetectUrls = False
        Me.WLD.Enabled = False
        Me.WLD.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.WLD.ForeColor = System.Drawing.Color.Black
        Me.WLD.Location = New System.Drawing.Point(12, 307)
        Me.WLD.Multiline = False
        Me.WLD.Name = "WLD"
        Me.WLD.ReadOnly = True
        Me.WLD.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.WLD.ShortcutsEnabled = False
        Me.WLD.Size = New System.Drawing.Size(85, 26)
        Me.WLD.TabIndex = 10
        Me.WLD.TabStop = False
        Me.WLD.Text = "WL"
        '
        'LmaxD
        '
        Me.LmaxD.BackColor = System.Drawing.Color.Silver
        Me.LmaxD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LmaxD.DetectUrls = False
        Me.LmaxD.Enabled = False
        Me.LmaxD.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LmaxD.ForeColor = System.Drawing.Color.Black
        Me.LmaxD.Location = New System.Drawing.Point(12, 83)
        Me.LmaxD.Multiline = False
        Me.LmaxD.Name = "LmaxD"
        Me.LmaxD.ReadOnly = True
        Me.LmaxD.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.LmaxD.ShortcutsEnabled = False
        Me.LmaxD.Size = New System.Drawing.Size(85, 26)
        Me.LmaxD.TabIndex = 12
        Me.LmaxD.TabStop = False
        Me.LmaxD.Text = "Lmax"
        '
        'DminD
        '
        Me.DminD.BackColor = System.Drawing.Color.Silver
        Me.DminD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DminD.DetectUrls = False
        Me.DminD.Enabled = False
        Me.DminD.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DminD.ForeColor = System.Drawing.Color.Black
        Me.DminD.Location = New System.Drawing.Point(12, 51)
        Me.DminD.Multiline = False
        Me.DminD.Name = "DminD"
        Me.DminD.ReadOnly = True
        Me.DminD.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.DminD.ShortcutsEnabled = False
        Me.DminD.Size = New System.Drawing.Size(85, 26)
        Me.DminD.TabIndex = 14
        Me.DminD.TabStop = False
        Me.DminD.Text = "dmin"
        '
        'DmaxD
        '
        Me.DmaxD.BackColor = System.Drawing.Color.Silver
        Me.DmaxD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DmaxD.DetectUrls = False
        Me.DmaxD.Enabled = False
        Me.DmaxD.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DmaxD.ForeColor = System.Drawing.Color.Black
        Me.DmaxD.Location = New System.Drawing.Point(12, 19)
        Me.DmaxD.Multiline = False
        Me.DmaxD.Name = "DmaxD"
        Me.DmaxD.ReadOnly = True
        Me.DmaxD.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.DmaxD.ShortcutsEnabled = False
        Me.DmaxD.Size = New System.Drawing.Size(85, 26)
        Me.DmaxD.TabIndex = 13
        Me.DmaxD.TabStop = False
        Me.DmaxD.Text = "dmax"
        '
        'C24d
        '
        Me.C24d.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.C24d.ForeColor = System.Drawing.Color.Red
        Me.C24d.Location = New System.Drawing.Point(150, 339)
        Me.C24d.Name = "C24d"
        Me.C24d.ReadOnly = True
        Me.C24d.Size = New System.Drawing.Size(70, 26)
        Me.C24d.TabIndex = 0
        Me.C24d.TabStop = False
        Me.C24d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C23d
        '
        Me.C23d.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.C23d.ForeColor = System.Drawing.Color.Red
        Me.C23d.Location = New System.Drawing.Point(150, 307)
        Me.C23d.Name = "C23d"
        Me.C23d.ReadOnly = True
        Me.C23d.Size = New System.Drawing.Size(70, 26)
        Me.C23d.TabIndex = 0
        Me.C23d.TabStop = False
        Me.C23d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C22d
        '
        Me.C22d.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.C22d.Location = New System.Drawing.Point(150, 275)
        Me.C22d.Name = "C22d"
        Me.C22d.ReadOnly = True
        Me.C22d.Size = New System.Drawing.Size(70, 26)
        Me.C22d.TabIndex = 0
        Me.C22d.TabStop = False
        Me.C22d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C21d
        '
        Me.C21d.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.C21d.Location = New System.Drawing.Point(150, 243)
        Me.C21d.Name = "C21d"
        Me.C21d.ReadOnly = True
        Me.C21d.Size = New System.Drawing.Size(70, 26)
        Me.C21d.TabIndex = 0
        Me.C21d.TabStop = False
        Me.C21d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C20d
        '
        Me.C20d.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.C20d.Location = New System.Drawing.Point(150, 211)
        Me.C20d.Name = "C20d"
        Me.C20d.ReadOnly = True
        Me.C20d.Size = New System.Drawing.Size(70, 26)
        Me.C20d.TabIndex = 0
        Me.C20d.TabStop = False
        Me.C20d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C19d
        '
        Me.C19d.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.C19d.Location = New System.Drawing.Point(150, 179)
        Me.C19d.Name = "C19d"
        Me.C19d.ReadOnly = True
        Me.C19d.Size = New System.Drawing.Size(70, 26)
        Me.C19d.TabIndex = 0
        Me.C19d.TabStop = False
        Me.C19d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C18d
        '
        Me.C18d.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.C18d.Location = New System.Drawing.Point(150, 147)
        Me.C18d.Name = "C18d"
        Me.C18d.ReadOnly = True
        Me.C18d.Size = New System.Drawing.Size(70, 26)
        Me.C18d.TabIndex = 0
        Me.C18d.TabStop = False
        Me.C18d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C17d
        '
        Me.C17d.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.C17d.Location = New System.Drawing.Point(150, 115)
        Me.C17d.Name = "C17d"
        Me.C17d.ReadOnly = True
        Me.C17d.Size = New System.Drawing.Size(70, 26)
        Me.C17d.TabIndex = 0
        Me.C17d.TabStop = False
        Me.C17d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C16d
        '
        Me.C16d.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.C16d.ForeColor = System.Drawing.Color.Red
        Me.C16d.Location = New System.Drawing.Point(150, 83)
        Me.C16d.Name = "C16d"
        Me.C16d.ReadOnly = True
        Me.C16d.Size = New System.Drawing.Size(70, 26)
        Me.C16d.TabIndex = 0
        Me.C16d.TabStop = False
        Me.C16d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C15d
        '
        Me.C15d.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.C15d.Location = New System.Drawing.Point(150, 51)
        Me.C15d.Name = "C15d"
        Me.C15d.ReadOnly = True
        Me.C15d.Size = New System.Drawing.Size(70, 26)
        Me.C15d.TabIndex = 0
        Me.C15d.TabStop = False
        Me.C15d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C14d
        '
        Me.C14d.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.C14d.Location = New System.Drawing.Point(150, 19)
        Me.C14d.Name = "C14d"
        Me.C14d.ReadOnly = True
        Me.C14d.Size = New System.Drawing.Size(70, 26)
        Me.C14d.TabIndex = 0
        Me.C14d.TabStop = False
        Me.C14d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'zadaniD
        '
        Me.zadaniD.BackColor = System.Drawing.Color.Transparent
        Me.zadaniD.Controls.Add(Me.UztrataDD)
        Me.zadaniD.Controls.Add(Me.UztrataTD)
        Me.zadaniD.Controls.Add(Me.DIvystmaxD)
        Me.zadaniD.Controls.Add(Me.IvystD)
        Me.zadaniD.Controls.Add(Me.UvystD)
        Me.zadaniD.Controls.Add(Me.UvstmaxD)
        Me.zadaniD.Controls.Add(Me.UvstD)
        Me.zadaniD.Controls.Add(Me.UvstminD)
        Me.zadaniD.Controls.Add(Me.Label10)
        Me.zadaniD.Controls.Add(Me.Label20)
        Me.zadaniD.Controls.Add(Me.Label22)
        Me.zadaniD.Controls.Add(Me.Label24)
        Me.zadaniD.Controls.Add(Me.Label27)
        Me.zadaniD.Controls.Add(Me.Label29)
        Me.zadaniD.Controls.Add(Me.Label31)
        Me.zadaniD.Controls.Add(Me.Label33)
        Me.zadaniD.Controls.Add(Me.Label35)
        Me.zadaniD.Controls.Add(Me.Label37)
        Me.zadaniD.Controls.Add(Me.Label38)
        Me.zadaniD.Controls.Add(Me.C11d)
        Me.zadaniD.Controls.Add(Me.C10d)
        Me.zadaniD.Controls.Add(Me.C9d)
        Me.zadaniD.Controls.Add(Me.C8d)
        Me.zadaniD.Controls.Add(Me.C7d)
        Me.zadaniD.Controls.Add(Me.C6d)
        Me.zadaniD.Controls.Add(Me.C5d)
        Me.zadaniD.Controls.Add(Me.C4d)
        Me.zadaniD.Controls.Add(Me.C3d)
        Me.zadaniD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.zadaniD.Location = New System.Drawing.Point(6, 22)
        Me.zadaniD.Name = "zadaniD"
        Me.zadaniD.Size = New System.Drawing.Size(222, 385)
        Me.zadaniD.TabIndex = 2
        Me.zadaniD.TabStop = False
        Me.zadaniD.Text = "GroupBox1"
        '
        'UztrataDD
        '
        Me.UztrataDD.BackColor = System.Drawing.Color.Silver
        Me.UztrataDD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.UztrataDD.DetectUrls = False
        Me.UztrataDD.Enabled = False
        Me.UztrataDD.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.UztrataDD.ForeColor = System.Drawing.Color.Green
        Me.UztrataDD.Location = New System.Drawing.Point(8, 243)
        Me.UztrataDD.Multiline = False
        Me.UztrataDD.Name = "UztrataDD"
        Me.UztrataDD.ReadOnly = True
        Me.UztrataDD.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.UztrataDD.ShortcutsEnabled = False
        Me.UztrataDD.Size = New System.Drawing.Size(85, 26)
        Me.UztrataDD.TabIndex = 25
        Me.UztrataDD.TabStop = False
        Me.UztrataDD.Text = "UztrátaD"
        '
        'UztrataTD
        '
        Me.UztrataTD.BackColor = System.Drawing.Color.Silver
        Me.UztrataTD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.UztrataTD.DetectUrls = False
        Me.UztrataTD.Enabled = False
        Me.UztrataTD.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.UztrataTD.ForeColor = System.Drawing.Color.Green
        Me.UztrataTD.Location = New System.Drawing.Point(8, 211)
        Me.UztrataTD.Multiline = False
        Me.UztrataTD.Name = "UztrataTD"
        Me.UztrataTD.ReadOnly = True
        Me.UztrataTD.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.UztrataTD.ShortcutsEnabled = False
        Me.UztrataTD.Size = New System.Drawing.Size(85, 26)
        Me.UztrataTD.TabIndex = 28
        Me.UztrataTD.TabStop = False
        Me.UztrataTD.Text = "UztrátaT"
        '
        'DIvystmaxD
        '
        Me.DIvystmaxD.BackColor = System.Drawing.Color.Silver
        Me.DIvystmaxD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DIvystmaxD.DetectUrls = False
        Me.DIvystmaxD.Enabled = False
        Me.DIvystmaxD.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DIvystmaxD.ForeColor = System.Drawing.Color.Blue
        Me.DIvystmaxD.Location = New System.Drawing.Point(8, 179)
        Me.DIvystmaxD.Multiline = False
        Me.DIvystmaxD.Name = "DIvystmaxD"
        Me.DIvystmaxD.ReadOnly = True
        Me.DIvystmaxD.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.DIvystmaxD.ShortcutsEnabled = False
        Me.DIvystmaxD.Size = New System.Drawing.Size(85, 26)
        Me.DIvystmaxD.TabIndex = 27
        Me.DIvystmaxD.TabStop = False
        Me.DIvystmaxD.Text = "DIvýstmax"
        '
        'IvystD
        '
        Me.IvystD.BackColor = System.Drawing.Color.Silver
        Me.IvystD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.IvystD.DetectUrls = False
        Me.IvystD.Enabled = False
        Me.IvystD.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.IvystD.ForeColor = System.Drawing.Color.Blue
        Me.IvystD.Location = New System.Drawing.Point(8, 147)
        Me.IvystD.Multiline = False
        Me.IvystD.Name = "IvystD"
        Me.IvystD.ReadOnly = True
        Me.IvystD.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.IvystD.ShortcutsEnabled = False
        Me.IvystD.Size = New System.Drawing.Size(85, 26)
        Me.IvystD.TabIndex = 30
        Me.IvystD.TabStop = False
        Me.IvystD.Text = "Ivýst"
        '
        'UvystD
        '
        Me.UvystD.BackColor = System.Drawing.Color.Silver
        Me.UvystD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.UvystD.DetectUrls = False
        Me.UvystD.Enabled = False
        Me.UvystD.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.UvystD.ForeColor = System.Drawing.Color.Blue
        Me.UvystD.Location = New System.Drawing.Point(8, 115)
        Me.UvystD.Multiline = False
        Me.UvystD.Name = "UvystD"
        Me.UvystD.ReadOnly = True
        Me.UvystD.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.UvystD.ShortcutsEnabled = False
        Me.UvystD.Size = New System.Drawing.Size(85, 26)
        Me.UvystD.TabIndex = 29
        Me.UvystD.TabStop = False
        Me.UvystD.Text = "Uvýst"
        '
        'UvstmaxD
        '
        Me.UvstmaxD.BackColor = System.Drawing.Color.Silver
        Me.UvstmaxD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.UvstmaxD.DetectUrls = False
        Me.UvstmaxD.Enabled = False
        Me.UvstmaxD.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.UvstmaxD.ForeColor = System.Drawing.Color.Red
        Me.UvstmaxD.Location = New System.Drawing.Point(8, 83)
        Me.UvstmaxD.Multiline = False
        Me.UvstmaxD.Name = "UvstmaxD"
        Me.UvstmaxD.ReadOnly = True
        Me.UvstmaxD.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.UvstmaxD.ShortcutsEnabled = False
        Me.UvstmaxD.Size = New System.Drawing.Size(85, 26)
        Me.UvstmaxD.TabIndex = 24
        Me.UvstmaxD.TabStop = False
        Me.UvstmaxD.Text = "Uvstmax"
        '
        'UvstD
        '
        Me.UvstD.BackColor = System.Drawing.Color.Silver
        Me.UvstD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.UvstD.DetectUrls = False
        Me.UvstD.Enabled = False
        Me.UvstD.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.UvstD.ForeColor = System.Drawing.Color.Red
        Me.UvstD.Location = New System.Drawing.Point(8, 19)
        Me.UvstD.Multiline = False
        Me.UvstD.Name = "UvstD"
        Me.UvstD.ReadOnly = True
        Me.UvstD.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.UvstD.ShortcutsEnabled = False
        Me.UvstD.Size = New System.Drawing.Size(85, 26)
        Me.UvstD.TabIndex = 23
        Me.UvstD.TabStop = False
        Me.UvstD.Text = "Uvst"
        '
        'UvstminD
        '
        Me.UvstminD.BackColor = System.Drawing.Color.Silver
        Me.UvstminD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.UvstminD.DetectUrls = False
        Me.UvstminD.Enabled = False
        Me.UvstminD.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.UvstminD.ForeColor = System.Drawing.Color.Red
        Me.UvstminD.Location = New System.Drawing.Point(8, 51)
        Me.UvstminD.Multiline = False
        Me.UvstminD.Name = "UvstminD"
        Me.UvstminD.ReadOnly = True
        Me.UvstminD.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.UvstminD.ShortcutsEnabled = False
        Me.UvstminD.Size = New System.Drawing.Size(85, 26)
        Me.UvstminD.TabIndex = 26
        Me.UvstminD.TabStop = False
        Me.UvstminD.Text = "Uvstmin"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Fuchsia
        Me.Label10.Location = New System.Drawing.Point(6, 278)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(14, 20)
        Me.Label10.TabIndex = 22
        Me.Label10.Text = "f"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Fuchsia
        Me.Label20.Location = New System.Drawing.Point(5, 278)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(14, 20)
        Me.Label20.TabIndex = 1
        Me.Label20.Text = "f"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Fuchsia
        Me.Label22.Location = New System.Drawing.Point(175, 278)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(37, 20)
        Me.Label22.TabIndex = 1
        Me.Label22.Text = "kHz"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Green
        Me.Label24.Location = New System.Drawing.Point(175, 246)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(20, 20)
        Me.Label24.TabIndex = 1
        Me.Label24.Text = "V"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Green
        Me.Label27.Location = New System.Drawing.Point(175, 214)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(20, 20)
        Me.Label27.TabIndex = 1
        Me.Label27.Text = "V"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Blue
        Me.Label29.Location = New System.Drawing.Point(175, 182)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(20, 20)
        Me.Label29.TabIndex = 1
        Me.Label29.Text = "A"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Blue
        Me.Label31.Location = New System.Drawing.Point(175, 150)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(21, 20)
        Me.Label31.TabIndex = 1
        Me.Label31.Text = "A"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Blue
        Me.Label33.Location = New System.Drawing.Point(175, 118)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(21, 20)
        Me.Label33.TabIndex = 1
        Me.Label33.Text = "V"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Red
        Me.Label35.Location = New System.Drawing.Point(175, 86)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(20, 20)
        Me.Label35.TabIndex = 1
        Me.Label35.Text = "V"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Red
        Me.Label37.Location = New System.Drawing.Point(175, 54)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(20, 20)
        Me.Label37.TabIndex = 1
        Me.Label37.Text = "V"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Red
        Me.Label38.Location = New System.Drawing.Point(175, 22)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(21, 20)
        Me.Label38.TabIndex = 1
        Me.Label38.Text = "V"
        '
        'C11d
        '
        Me.C11d.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.C11d.ForeColor = System.Drawing.Color.Fuchsia
        Me.C11d.Location = New System.Drawing.Point(99, 275)
        Me.C11d.Name = "C11d"
        Me.C11d.Size = New System.Drawing.Size(70, 26)
        Me.C11d.TabIndex = 21
        Me.C11d.Text = "100"
        Me.C11d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C10d
        '
        Me.C10d.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.C10d.ForeColor = System.Drawing.Color.Green
        Me.C10d.Location = New System.Drawing.Point(99, 243)
        Me.C10d.Name = "C10d"
        Me.C10d.Size = New System.Drawing.Size(70, 26)
        Me.C10d.TabIndex = 20
        Me.C10d.Text = "0,5"
        Me.C10d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C9d
        '
        Me.C9d.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.C9d.ForeColor = System.Drawing.Color.Green
        Me.C9d.Location = New System.Drawing.Point(99, 211)
        Me.C9d.Name = "C9d"
        Me.C9d.Size = New System.Drawing.Size(70, 26)
        Me.C9d.TabIndex = 19
        Me.C9d.Text = "1"
        Me.C9d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C8d
        '
        Me.C8d.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.C8d.ForeColor = System.Drawing.Color.Blue
        Me.C8d.Location = New System.Drawing.Point(99, 179)
        Me.C8d.Name = "C8d"
        Me.C8d.Size = New System.Drawing.Size(70, 26)
        Me.C8d.TabIndex = 18
        Me.C8d.Text = "0,6"
        Me.C8d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C7d
        '
        Me.C7d.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.C7d.ForeColor = System.Drawing.Color.Blue
        Me.C7d.Location = New System.Drawing.Point(99, 147)
        Me.C7d.Name = "C7d"
        Me.C7d.Size = New System.Drawing.Size(70, 26)
        Me.C7d.TabIndex = 17
        Me.C7d.Text = "6"
        Me.C7d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C6d
        '
        Me.C6d.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.C6d.ForeColor = System.Drawing.Color.Blue
        Me.C6d.Location = New System.Drawing.Point(99, 115)
        Me.C6d.Name = "C6d"
        Me.C6d.Size = New System.Drawing.Size(70, 26)
        Me.C6d.TabIndex = 16
        Me.C6d.Text = "5"
        Me.C6d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C5d
        '
        Me.C5d.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.C5d.ForeColor = System.Drawing.Color.Red
        Me.C5d.Location = New System.Drawing.Point(99, 83)
        Me.C5d.Name = "C5d"
        Me.C5d.Size = New System.Drawing.Size(70, 26)
        Me.C5d.TabIndex = 15
        Me.C5d.Text = "24"
        Me.C5d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C4d
        '
        Me.C4d.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.C4d.ForeColor = System.Drawing.Color.Red
        Me.C4d.Location = New System.Drawing.Point(99, 51)
        Me.C4d.Name = "C4d"
        Me.C4d.Size = New System.Drawing.Size(70, 26)
        Me.C4d.TabIndex = 14
        Me.C4d.Text = "24"
        Me.C4d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C3d
        '
        Me.C3d.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.C3d.ForeColor = System.Drawing.Color.Red
        Me.C3d.Location = New System.Drawing.Point(99, 19)
        Me.C3d.Name = "C3d"
        Me.C3d.Size = New System.Drawing.Size(70, 26)
        Me.C3d.TabIndex = 13
        Me.C3d.Text = "24"
        Me.C3d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'web
        '
        Me.web.AutoSize = True
        Me.web.ForeColor = System.Drawing.Color.Blue
        Me.web.Location = New System.Drawing.Point(661, 496)
        Me.web.Name = "web"
        Me.web.Size = New System.Drawing.Size(74, 13)
        Me.web.TabIndex = 8
        Me.web.Text = "www.company.example"
        '
        'email
        '
        Me.email.AutoSize = True
        Me.email.ForeColor = System.Drawing.Color.Blue
        Me.email.Location = New System.Drawing.Point(569, 496)
        Me.email.Name = "email"
        Me.email.Size = New System.Drawing.Size(75, 13)
        Me.email.TabIndex = 8
        Me.email.Text = "info@company.example"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Cesky, Me.English, Me.OProgramu})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(132, 70)
        '
        'Cesky
        '
        Me.Cesky.CheckOnClick = True
        Me.Cesky.Name = "Cesky"
        Me.Cesky.Size = New System.Drawing.Size(131, 22)
        Me.Cesky.Text = "Česky"
        '
        'English
        '
        Me.English.CheckOnClick = True
        Me.English.Name = "English"
        Me.English.Size = New System.Drawing.Size(131, 22)
        Me.English.Text = "English"
        '
        'OProgramu
        '
        Me.OProgramu.Name = "OProgramu"
        Me.OProgramu.Size = New System.Drawing.Size(131, 22)
        Me.OProgramu.Text = "O programu"
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 100
        Me.ToolTip1.AutoPopDelay = 4000
        Me.ToolTip1.InitialDelay = 50
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 20
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(782, 486)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(107, 33)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "Exit"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(890, 522)
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.web)
        Me.Controls.Add(Me.email)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpPWU.ResumeLayout(False)
        Me.grpPWU.PerformLayout()
        Me.grpPCUU.ResumeLayout(False)
        Me.grpPCUU.PerformLayout()
        Me.parametryU.ResumeLayout(False)
        Me.parametryU.PerformLayout()
        Me.vysledkyU.ResumeLayout(False)
        Me.vysledkyU.PerformLayout()
        Me.zadaniU.ResumeLayout(False)
        Me.zadaniU.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpPCUD.ResumeLayout(False)
        Me.grpPCUD.PerformLayout()
        Me.grpPWD.ResumeLayout(False)
        Me.grpPWD.PerformLayout()
        Me.parametryD.ResumeLayout(False)
        Me.parametryD.PerformLayout()
        Me.vysledkyD.ResumeLayout(False)
        Me.vysledkyD.PerformLayout()
        Me.zadaniD.ResumeLayout(False)
        Me.zadaniD.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents zadaniU As System.Windows.Forms.GroupBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents grpPCUU As System.Windows.Forms.GroupBox
    Friend WithEvents parametryU As System.Windows.Forms.GroupBox
    Friend WithEvents vysledkyU As System.Windows.Forms.GroupBox
    Friend WithEvents grpPWU As System.Windows.Forms.GroupBox

    Friend WithEvents C3u As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents C11u As System.Windows.Forms.TextBox
    Friend WithEvents C10u As System.Windows.Forms.TextBox
    Friend WithEvents C9u As System.Windows.Forms.TextBox
    Friend WithEvents C8u As System.Windows.Forms.TextBox
    Friend WithEvents C7u As System.Windows.Forms.TextBox
    Friend WithEvents C6u As System.Windows.Forms.TextBox
    Friend WithEvents C5u As System.Windows.Forms.TextBox
    Friend WithEvents C4u As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents zadaniD As System.Windows.Forms.GroupBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents C11d As System.Windows.Forms.TextBox
    Friend WithEvents C10d As System.Windows.Forms.TextBox
    Friend WithEvents C9d As System.Windows.Forms.TextBox
    Friend WithEvents C8d As System.Windows.Forms.TextBox
    Friend WithEvents C7d As System.Windows.Forms.TextBox
    Friend WithEvents C6d As System.Windows.Forms.TextBox
    Friend WithEvents C5d As System.Windows.Forms.TextBox
    Friend WithEvents C4d As System.Windows.Forms.TextBox
    Friend WithEvents C3d As System.Windows.Forms.TextBox

    Friend WithEvents C14u As System.Windows.Forms.TextBox

    Friend WithEvents C24u As System.Windows.Forms.TextBox

    Friend WithEvents C23u As System.Windows.Forms.TextBox

    Friend WithEvents C22u As System.Windows.Forms.TextBox

    Friend WithEvents C21u As System.Windows.Forms.TextBox

    Friend WithEvents C20u As System.Windows.Forms.TextBox

    Friend WithEvents C19u As System.Windows.Forms.TextBox

    Friend WithEvents C18u As System.Windows.Forms.TextBox

    Friend WithEvents C17u As System.Windows.Forms.TextBox

    Friend WithEvents C16u As System.Windows.Forms.TextBox

    Friend WithEvents C15u As System.Windows.Forms.TextBox
    Friend WithEvents vysledkyD As System.Windows.Forms.GroupBox
    Friend WithEvents C24d As System.Windows.Forms.TextBox
    Friend WithEvents C23d As System.Windows.Forms.TextBox
    Friend WithEvents C22d As System.Windows.Forms.TextBox
    Friend WithEvents C21d As System.Windows.Forms.TextBox
    Friend WithEvents C20d As System.Windows.Forms.TextBox
    Friend WithEvents C19d As System.Windows.Forms.TextBox

    Friend WithEvents C18d As TextBox
    Friend WithEvents C17d As TextBox
    Friend WithEvents C16d As TextBox
    Friend WithEvents C15d As TextBox
    Friend WithEvents C14d As TextBox
    Friend WithEvents Label66 As Label
    Friend WithEvents Label64 As Label
    Friend WithEvents Label63 As Label
    Friend WithEvents Label62 As Label
    Friend WithEvents Label51 As Label
    Friend WithEvents Label39 As Label
    Friend WithEvents vyslU As Label
    Friend WithEvents vyslD As Label
    Friend WithEvents Label30 As Label
    Friend WithEvents H14u As TextBox
    Friend WithEvents H15u As TextBox
    Friend WithEvents H16u As TextBox
    Friend WithEvents H17u As TextBox
    Friend WithEvents Label32 As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents Label74 As Label
    Friend WithEvents parametryD As GroupBox
    Friend WithEvents Label25 As Label
    Friend WithEvents H14d As TextBox
    Friend WithEvents H15d As TextBox
    Friend WithEvents H16d As TextBox
    Friend WithEvents H17d As TextBox
    Friend WithEvents Label28 As Label
    Friend WithEvents Label77 As Label
    Friend WithEvents Label78 As Label
    Friend WithEvents H26u As TextBox
    Friend WithEvents Label82 As Label
    Friend WithEvents Label81 As Label
    Friend WithEvents Label90 As Label
    Friend WithEvents Label89 As Label
    Friend WithEvents Label83 As Label
    Friend WithEvents H22u As TextBox
    Friend WithEvents H23u As TextBox
    Friend WithEvents H24u As TextBox
    Friend WithEvents H25u As TextBox
    Friend WithEvents grpPWD As GroupBox
    Friend WithEvents H26d As TextBox
    Friend WithEvents Label91 As Label
    Friend WithEvents Label92 As Label
    Friend WithEvents Label93 As Label
    Friend WithEvents Label94 As Label
    Friend WithEvents Label95 As Label
    Friend WithEvents H22d As TextBox
    Friend WithEvents H23d As TextBox
    Friend WithEvents H24d As TextBox
    Friend WithEvents H25d As TextBox
    Friend WithEvents L22u As TextBox
    Friend WithEvents Label102 As Label
    Friend WithEvents grpPCUD As GroupBox
    Friend WithEvents L22d As TextBox
    Friend WithEvents Label104 As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents web As Label
    Friend WithEvents email As Label
    Friend WithEvents Cesky As ToolStripMenuItem
    Friend WithEvents English As ToolStripMenuItem
    Friend WithEvents OProgramu As ToolStripMenuItem
    Friend WithEvents Button1 As Button
    Friend WithEvents UvstminU As RichTextBox
    Friend WithEvents UvstmaxU As RichTextBox
    Friend WithEvents UvystU As RichTextBox
    Friend WithEvents IvystU As RichTextBox
    Friend WithEvents DIvystmaxU As RichTextBox
    Friend WithEvents UvstU As RichTextBox
    Friend WithEvents UztrataTU As RichTextBox

    Friend WithEvents UztrataDU As RichTextBox
    Friend WithEvents DmaxU As RichTextBox
    Friend WithEvents DminU As RichTextBox
    Friend WithEvents LmaxU As RichTextBox
    Friend WithEvents mHU As RichTextBox
    Friend WithEvents mHUa As RichTextBox
    Friend WithEvents LminU As RichTextBox
    Friend WithEvents DIvystminU As RichTextBox
    Friend WithEvents ILmaxUvstminU As RichTextBox
    Friend WithEvents ILminUvstminU As RichTextBox
    Friend WithEvents ILmaxUvstmaxU As RichTextBox
    Friend WithEvents ILminUvstmaxU As RichTextBox
    Friend WithEvents WLU As RichTextBox
    Friend WithEvents mJU As RichTextBox
    Friend WithEvents ILefmaxU As RichTextBox
    Friend WithEvents leU As RichTextBox
    Friend WithEvents RDCU As RichTextBox
    Friend WithEvents podkladyU As RichTextBox
    Friend WithEvents HminU As RichTextBox
    Friend WithEvents HmaxU As RichTextBox
    Friend WithEvents BmaxU As RichTextBox
    Friend WithEvents BminU As RichTextBox
    Friend WithEvents DBU As RichTextBox
    Friend WithEvents vypocet_pcuU As RichTextBox
    Friend WithEvents PCUU As RichTextBox
    Friend WithEvents UztrataDD As RichTextBox
    Friend WithEvents UztrataTD As RichTextBox
    Friend WithEvents DIvystmaxD As RichTextBox
    Friend WithEvents IvystD As RichTextBox
    Friend WithEvents UvystD As RichTextBox
    Friend WithEvents UvstmaxD As RichTextBox
    Friend WithEvents UvstD As RichTextBox
    Friend WithEvents UvstminD As RichTextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents ILminUvstmaxD As RichTextBox
    Friend WithEvents ILmaxUvstmaxD As RichTextBox
    Friend WithEvents ILminUvstminD As RichTextBox
    Friend WithEvents ILmaxUvstminD As RichTextBox
    Friend WithEvents DIvystminD As RichTextBox
    Friend WithEvents LminD As RichTextBox
    Friend WithEvents ILefmaxD As RichTextBox
    Friend WithEvents WLD As RichTextBox
    Friend WithEvents LmaxD As RichTextBox
    Friend WithEvents DminD As RichTextBox
    Friend WithEvents DmaxD As RichTextBox
    Friend WithEvents RDCD As RichTextBox
    Friend WithEvents leD As RichTextBox
    Friend WithEvents mHDa As RichTextBox
    Friend WithEvents mJD As RichTextBox
    Friend WithEvents mHD As RichTextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents PCUD As RichTextBox
    Friend WithEvents vypocet_pcuD As RichTextBox
    Friend WithEvents DBD As RichTextBox
    Friend WithEvents BmaxD As RichTextBox
    Friend WithEvents BminD As RichTextBox
    Friend WithEvents HmaxD As RichTextBox
    Friend WithEvents HminD As RichTextBox
    Friend WithEvents podkladyD As RichTextBox
End Class
