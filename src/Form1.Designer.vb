Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.WebPanel = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.UpdatesBut = New System.Windows.Forms.Button()
        Me.EmailBWBut = New System.Windows.Forms.Button()
        Me.BWNewsBut = New System.Windows.Forms.Button()
        Me.BWHomeBut = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BackPanel = New System.Windows.Forms.Panel()
        Me.UtilityPanel = New System.Windows.Forms.Panel()
        Me.pdaBut = New System.Windows.Forms.Button()
        Me.swapBut = New System.Windows.Forms.Button()
        Me.UninstallBut = New System.Windows.Forms.Button()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.LoadOldVersionDataBut = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.DesignerBut = New System.Windows.Forms.Button()
        Me.UnlockBut = New System.Windows.Forms.Button()
        Me.Backup = New System.Windows.Forms.Button()
        Me.SendPanel = New System.Windows.Forms.Panel()
        Me.SendLabel = New System.Windows.Forms.Label()
        Me.ToolPanel = New System.Windows.Forms.Panel()
        Me.ImportStockBut = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.MainPanel = New System.Windows.Forms.Panel()
        Me.addCompanyBut = New System.Windows.Forms.Button()
        Me.BuzCombo = New System.Windows.Forms.ComboBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.computerBox = New System.Windows.Forms.TextBox()
        Me.ToolbarChange = New System.Windows.Forms.CheckBox()
        Me.ToolbarCheck = New System.Windows.Forms.CheckBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.WindowsXPCheck = New System.Windows.Forms.CheckBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.pathlabel = New System.Windows.Forms.Label()
        Me.ProgramPanel = New System.Windows.Forms.Panel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.DocumentsBut = New System.Windows.Forms.Button()
        Me.CalculatorBut = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.POSaleBut = New System.Windows.Forms.Button()
        Me.DiaryBut = New System.Windows.Forms.Button()
        Me.Creditors = New System.Windows.Forms.Button()
        Me.PhoneBut = New System.Windows.Forms.Button()
        Me.InvoiceBut = New System.Windows.Forms.Button()
        Me.StockBut = New System.Windows.Forms.Button()
        Me.LedgerBut = New System.Windows.Forms.Button()
        Me.OrdersBut = New System.Windows.Forms.Button()
        Me.MainBut = New System.Windows.Forms.Button()
        Me.ProgramBut = New System.Windows.Forms.Button()
        Me.WebBut = New System.Windows.Forms.Button()
        Me.UtilityBut = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Spare2Label = New System.Windows.Forms.Label()
        Me.Spare1Label = New System.Windows.Forms.Label()
        Me.EmailLabel = New System.Windows.Forms.Label()
        Me.ABNLabel = New System.Windows.Forms.Label()
        Me.PhoneLabel = New System.Windows.Forms.Label()
        Me.CityPostLabel = New System.Windows.Forms.Label()
        Me.AddressLabel = New System.Windows.Forms.Label()
        Me.NameLabel = New System.Windows.Forms.Label()
        Me.BizPic = New System.Windows.Forms.PictureBox()
        Me.toolBut = New System.Windows.Forms.Button()
        Me.dateLabel = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TopPanel = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.verLabel = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.topbutpanel = New System.Windows.Forms.Panel()
        Me.HelpBut = New System.Windows.Forms.Button()
        Me.texitbut = New System.Windows.Forms.Button()
        Me.Tminbut = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.VersionLabel = New System.Windows.Forms.Label()
        Me.HelpBox = New System.Windows.Forms.Label()
        Me.WebPanel.SuspendLayout()
        Me.BackPanel.SuspendLayout()
        Me.UtilityPanel.SuspendLayout()
        Me.SendPanel.SuspendLayout()
        Me.ToolPanel.SuspendLayout()
        Me.MainPanel.SuspendLayout()
        Me.ProgramPanel.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.BizPic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TopPanel.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.topbutpanel.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'WebPanel
        '
        Me.WebPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.WebPanel.BackgroundImage = CType(resources.GetObject("WebPanel.BackgroundImage"), System.Drawing.Image)
        Me.WebPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.WebPanel.Controls.Add(Me.Label3)
        Me.WebPanel.Controls.Add(Me.UpdatesBut)
        Me.WebPanel.Controls.Add(Me.EmailBWBut)
        Me.WebPanel.Controls.Add(Me.BWNewsBut)
        Me.WebPanel.Controls.Add(Me.BWHomeBut)
        Me.WebPanel.Controls.Add(Me.Label5)
        Me.WebPanel.Controls.Add(Me.Label4)
        Me.WebPanel.Controls.Add(Me.Label2)
        Me.WebPanel.Controls.Add(Me.Label1)
        Me.WebPanel.Location = New System.Drawing.Point(443, 64)
        Me.WebPanel.Name = "WebPanel"
        Me.WebPanel.Size = New System.Drawing.Size(343, 81)
        Me.WebPanel.TabIndex = 2
        Me.WebPanel.Visible = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(248, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(107, 2)
        Me.Label3.TabIndex = 15
        '
        'UpdatesBut
        '
        Me.UpdatesBut.BackColor = System.Drawing.Color.Transparent
        Me.UpdatesBut.FlatAppearance.BorderColor = System.Drawing.Color.DarkOliveGreen
        Me.UpdatesBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.UpdatesBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.UpdatesBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UpdatesBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpdatesBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UpdatesBut.Image = CType(resources.GetObject("UpdatesBut.Image"), System.Drawing.Image)
        Me.UpdatesBut.Location = New System.Drawing.Point(257, 9)
        Me.UpdatesBut.Name = "UpdatesBut"
        Me.UpdatesBut.Size = New System.Drawing.Size(77, 64)
        Me.UpdatesBut.TabIndex = 3
        Me.UpdatesBut.Tag = "Download the latest GarroNex updates from the web"
        Me.UpdatesBut.Text = "Up&dates"
        Me.UpdatesBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.UpdatesBut.UseVisualStyleBackColor = False
        '
        'EmailBWBut
        '
        Me.EmailBWBut.BackColor = System.Drawing.Color.Transparent
        Me.EmailBWBut.FlatAppearance.BorderColor = System.Drawing.Color.DarkOliveGreen
        Me.EmailBWBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.EmailBWBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.EmailBWBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EmailBWBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmailBWBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.EmailBWBut.Image = CType(resources.GetObject("EmailBWBut.Image"), System.Drawing.Image)
        Me.EmailBWBut.Location = New System.Drawing.Point(174, 9)
        Me.EmailBWBut.Name = "EmailBWBut"
        Me.EmailBWBut.Size = New System.Drawing.Size(77, 64)
        Me.EmailBWBut.TabIndex = 2
        Me.EmailBWBut.Tag = "Email GarroNex"
        Me.EmailBWBut.Text = "Email &BW"
        Me.EmailBWBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.EmailBWBut.UseVisualStyleBackColor = False
        '
        'BWNewsBut
        '
        Me.BWNewsBut.BackColor = System.Drawing.Color.Transparent
        Me.BWNewsBut.FlatAppearance.BorderColor = System.Drawing.Color.DarkOliveGreen
        Me.BWNewsBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.BWNewsBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.BWNewsBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BWNewsBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BWNewsBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BWNewsBut.Image = CType(resources.GetObject("BWNewsBut.Image"), System.Drawing.Image)
        Me.BWNewsBut.Location = New System.Drawing.Point(91, 9)
        Me.BWNewsBut.Name = "BWNewsBut"
        Me.BWNewsBut.Size = New System.Drawing.Size(77, 64)
        Me.BWNewsBut.TabIndex = 1
        Me.BWNewsBut.Tag = "See the latest News or Notes from GarroNex."
        Me.BWNewsBut.Text = "BW &News"
        Me.BWNewsBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BWNewsBut.UseVisualStyleBackColor = False
        '
        'BWHomeBut
        '
        Me.BWHomeBut.BackColor = System.Drawing.Color.Transparent
        Me.BWHomeBut.FlatAppearance.BorderColor = System.Drawing.Color.DarkOliveGreen
        Me.BWHomeBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.BWHomeBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.BWHomeBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BWHomeBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BWHomeBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BWHomeBut.Image = CType(resources.GetObject("BWHomeBut.Image"), System.Drawing.Image)
        Me.BWHomeBut.Location = New System.Drawing.Point(8, 9)
        Me.BWHomeBut.Name = "BWHomeBut"
        Me.BWHomeBut.Size = New System.Drawing.Size(77, 64)
        Me.BWHomeBut.TabIndex = 0
        Me.BWHomeBut.Tag = "Open the GarroNex Home Page"
        Me.BWHomeBut.Text = "BW &Home"
        Me.BWHomeBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BWHomeBut.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.OliveDrab
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label5.Location = New System.Drawing.Point(2, 79)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(339, 2)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "Label5"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.OliveDrab
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label4.Location = New System.Drawing.Point(341, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(2, 81)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "Label4"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(-5, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(102, 2)
        Me.Label2.TabIndex = 14
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Honeydew
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(2, 81)
        Me.Label1.TabIndex = 13
        '
        'BackPanel
        '
        Me.BackPanel.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BackPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BackPanel.Controls.Add(Me.UtilityPanel)
        Me.BackPanel.Controls.Add(Me.SendPanel)
        Me.BackPanel.Controls.Add(Me.WebPanel)
        Me.BackPanel.Controls.Add(Me.ToolPanel)
        Me.BackPanel.Controls.Add(Me.MainPanel)
        Me.BackPanel.Controls.Add(Me.ProgramPanel)
        Me.BackPanel.Controls.Add(Me.MainBut)
        Me.BackPanel.Controls.Add(Me.ProgramBut)
        Me.BackPanel.Controls.Add(Me.WebBut)
        Me.BackPanel.Controls.Add(Me.UtilityBut)
        Me.BackPanel.Controls.Add(Me.Panel1)
        Me.BackPanel.Controls.Add(Me.toolBut)
        Me.BackPanel.Controls.Add(Me.dateLabel)
        Me.BackPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BackPanel.Location = New System.Drawing.Point(0, 53)
        Me.BackPanel.Name = "BackPanel"
        Me.BackPanel.Size = New System.Drawing.Size(794, 237)
        Me.BackPanel.TabIndex = 3
        '
        'UtilityPanel
        '
        Me.UtilityPanel.BackColor = System.Drawing.Color.Transparent
        Me.UtilityPanel.BackgroundImage = CType(resources.GetObject("UtilityPanel.BackgroundImage"), System.Drawing.Image)
        Me.UtilityPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.UtilityPanel.Controls.Add(Me.pdaBut)
        Me.UtilityPanel.Controls.Add(Me.swapBut)
        Me.UtilityPanel.Controls.Add(Me.UninstallBut)
        Me.UtilityPanel.Controls.Add(Me.Label21)
        Me.UtilityPanel.Controls.Add(Me.Label19)
        Me.UtilityPanel.Controls.Add(Me.LoadOldVersionDataBut)
        Me.UtilityPanel.Controls.Add(Me.Label18)
        Me.UtilityPanel.Controls.Add(Me.Label17)
        Me.UtilityPanel.Controls.Add(Me.Label16)
        Me.UtilityPanel.Controls.Add(Me.DesignerBut)
        Me.UtilityPanel.Controls.Add(Me.UnlockBut)
        Me.UtilityPanel.Controls.Add(Me.Backup)
        Me.UtilityPanel.Location = New System.Drawing.Point(199, 146)
        Me.UtilityPanel.Name = "UtilityPanel"
        Me.UtilityPanel.Size = New System.Drawing.Size(591, 81)
        Me.UtilityPanel.TabIndex = 7
        Me.UtilityPanel.Visible = False
        '
        'pdaBut
        '
        Me.pdaBut.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pdaBut.BackColor = System.Drawing.Color.Transparent
        Me.pdaBut.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.pdaBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.pdaBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.pdaBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.pdaBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pdaBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.pdaBut.Image = CType(resources.GetObject("pdaBut.Image"), System.Drawing.Image)
        Me.pdaBut.Location = New System.Drawing.Point(8, 10)
        Me.pdaBut.Name = "pdaBut"
        Me.pdaBut.Size = New System.Drawing.Size(75, 64)
        Me.pdaBut.TabIndex = 0
        Me.pdaBut.Tag = "Loads the data from the PDA when a Sync is done."
        Me.pdaBut.Text = "Sync PDA"
        Me.pdaBut.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.pdaBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.pdaBut.UseVisualStyleBackColor = False
        '
        'swapBut
        '
        Me.swapBut.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.swapBut.BackColor = System.Drawing.Color.Transparent
        Me.swapBut.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.swapBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.swapBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.swapBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.swapBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.swapBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.swapBut.Image = CType(resources.GetObject("swapBut.Image"), System.Drawing.Image)
        Me.swapBut.Location = New System.Drawing.Point(89, 10)
        Me.swapBut.Name = "swapBut"
        Me.swapBut.Size = New System.Drawing.Size(75, 64)
        Me.swapBut.TabIndex = 1
        Me.swapBut.Tag = "Swap Letter head to the second for this company."
        Me.swapBut.Text = "Swap Header"
        Me.swapBut.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.swapBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.swapBut.UseVisualStyleBackColor = False
        '
        'UninstallBut
        '
        Me.UninstallBut.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UninstallBut.BackColor = System.Drawing.Color.Transparent
        Me.UninstallBut.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UninstallBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.UninstallBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.UninstallBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UninstallBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UninstallBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UninstallBut.Image = CType(resources.GetObject("UninstallBut.Image"), System.Drawing.Image)
        Me.UninstallBut.Location = New System.Drawing.Point(508, 10)
        Me.UninstallBut.Name = "UninstallBut"
        Me.UninstallBut.Size = New System.Drawing.Size(75, 64)
        Me.UninstallBut.TabIndex = 6
        Me.UninstallBut.Tag = "Uninstall GarroNex"
        Me.UninstallBut.Text = "Uninstall"
        Me.UninstallBut.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.UninstallBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.UninstallBut.UseVisualStyleBackColor = False
        '
        'Label21
        '
        Me.Label21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label21.BackColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(456, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(135, 2)
        Me.Label21.TabIndex = 29
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.AntiqueWhite
        Me.Label19.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label19.Location = New System.Drawing.Point(0, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(2, 79)
        Me.Label19.TabIndex = 28
        '
        'LoadOldVersionDataBut
        '
        Me.LoadOldVersionDataBut.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LoadOldVersionDataBut.BackColor = System.Drawing.Color.Transparent
        Me.LoadOldVersionDataBut.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LoadOldVersionDataBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.LoadOldVersionDataBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.LoadOldVersionDataBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LoadOldVersionDataBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadOldVersionDataBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LoadOldVersionDataBut.Image = CType(resources.GetObject("LoadOldVersionDataBut.Image"), System.Drawing.Image)
        Me.LoadOldVersionDataBut.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LoadOldVersionDataBut.Location = New System.Drawing.Point(417, 10)
        Me.LoadOldVersionDataBut.Name = "LoadOldVersionDataBut"
        Me.LoadOldVersionDataBut.Size = New System.Drawing.Size(85, 64)
        Me.LoadOldVersionDataBut.TabIndex = 5
        Me.LoadOldVersionDataBut.Tag = "Update data from old GarroNex versions."
        Me.LoadOldVersionDataBut.Text = "Load old version data"
        Me.LoadOldVersionDataBut.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.LoadOldVersionDataBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.LoadOldVersionDataBut.UseVisualStyleBackColor = False
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label18.BackColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(-18, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(323, 2)
        Me.Label18.TabIndex = 27
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label17.Location = New System.Drawing.Point(589, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(2, 79)
        Me.Label17.TabIndex = 26
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label16.Location = New System.Drawing.Point(0, 79)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(591, 2)
        Me.Label16.TabIndex = 25
        Me.Label16.Text = "Label16"
        '
        'DesignerBut
        '
        Me.DesignerBut.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DesignerBut.BackColor = System.Drawing.Color.Transparent
        Me.DesignerBut.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DesignerBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.DesignerBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.DesignerBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DesignerBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesignerBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DesignerBut.Image = CType(resources.GetObject("DesignerBut.Image"), System.Drawing.Image)
        Me.DesignerBut.Location = New System.Drawing.Point(171, 10)
        Me.DesignerBut.Name = "DesignerBut"
        Me.DesignerBut.Size = New System.Drawing.Size(75, 64)
        Me.DesignerBut.TabIndex = 2
        Me.DesignerBut.Tag = "Open the Business Letterhead Designer"
        Me.DesignerBut.Text = "Desi&gner"
        Me.DesignerBut.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.DesignerBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.DesignerBut.UseVisualStyleBackColor = False
        '
        'UnlockBut
        '
        Me.UnlockBut.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UnlockBut.BackColor = System.Drawing.Color.Transparent
        Me.UnlockBut.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UnlockBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.UnlockBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.UnlockBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UnlockBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnlockBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UnlockBut.Image = CType(resources.GetObject("UnlockBut.Image"), System.Drawing.Image)
        Me.UnlockBut.Location = New System.Drawing.Point(335, 10)
        Me.UnlockBut.Name = "UnlockBut"
        Me.UnlockBut.Size = New System.Drawing.Size(75, 64)
        Me.UnlockBut.TabIndex = 4
        Me.UnlockBut.Tag = "Unlock GarroNex"
        Me.UnlockBut.Text = "Unloc&k"
        Me.UnlockBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.UnlockBut.UseVisualStyleBackColor = False
        '
        'Backup
        '
        Me.Backup.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Backup.BackColor = System.Drawing.Color.Transparent
        Me.Backup.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Backup.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.Backup.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.Backup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Backup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Backup.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Backup.Image = CType(resources.GetObject("Backup.Image"), System.Drawing.Image)
        Me.Backup.Location = New System.Drawing.Point(253, 10)
        Me.Backup.Name = "Backup"
        Me.Backup.Size = New System.Drawing.Size(75, 64)
        Me.Backup.TabIndex = 3
        Me.Backup.Tag = "Backup GarroNex"
        Me.Backup.Text = "&Backup"
        Me.Backup.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Backup.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Backup.UseVisualStyleBackColor = False
        '
        'SendPanel
        '
        Me.SendPanel.BackColor = System.Drawing.Color.Orange
        Me.SendPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SendPanel.Controls.Add(Me.SendLabel)
        Me.SendPanel.Location = New System.Drawing.Point(-48, 50)
        Me.SendPanel.Name = "SendPanel"
        Me.SendPanel.Size = New System.Drawing.Size(308, 58)
        Me.SendPanel.TabIndex = 18
        Me.SendPanel.UseWaitCursor = True
        Me.SendPanel.Visible = False
        '
        'SendLabel
        '
        Me.SendLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SendLabel.Location = New System.Drawing.Point(11, 16)
        Me.SendLabel.Name = "SendLabel"
        Me.SendLabel.Size = New System.Drawing.Size(283, 24)
        Me.SendLabel.TabIndex = 0
        Me.SendLabel.Text = "Sending Mail, Please Wait....."
        Me.SendLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SendLabel.UseWaitCursor = True
        '
        'ToolPanel
        '
        Me.ToolPanel.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ToolPanel.BackgroundImage = CType(resources.GetObject("ToolPanel.BackgroundImage"), System.Drawing.Image)
        Me.ToolPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolPanel.Controls.Add(Me.ImportStockBut)
        Me.ToolPanel.Controls.Add(Me.Label11)
        Me.ToolPanel.Controls.Add(Me.Label10)
        Me.ToolPanel.Controls.Add(Me.Label9)
        Me.ToolPanel.Controls.Add(Me.Label8)
        Me.ToolPanel.Controls.Add(Me.Label7)
        Me.ToolPanel.Controls.Add(Me.Label6)
        Me.ToolPanel.Location = New System.Drawing.Point(501, 45)
        Me.ToolPanel.Name = "ToolPanel"
        Me.ToolPanel.Size = New System.Drawing.Size(285, 81)
        Me.ToolPanel.TabIndex = 4
        Me.ToolPanel.Visible = False
        '
        'ImportStockBut
        '
        Me.ImportStockBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ImportStockBut.Enabled = False
        Me.ImportStockBut.FlatAppearance.BorderColor = System.Drawing.Color.Goldenrod
        Me.ImportStockBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.ImportStockBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.ImportStockBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ImportStockBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImportStockBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ImportStockBut.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ImportStockBut.Location = New System.Drawing.Point(101, 10)
        Me.ImportStockBut.Name = "ImportStockBut"
        Me.ImportStockBut.Size = New System.Drawing.Size(87, 64)
        Me.ImportStockBut.TabIndex = 1
        Me.ImportStockBut.Tag = "Imports data files into the Price Book stock"
        Me.ImportStockBut.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ImportStockBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Goldenrod
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label11.Location = New System.Drawing.Point(2, 79)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(281, 2)
        Me.Label11.TabIndex = 19
        Me.Label11.Text = "Label11"
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(-21, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(154, 2)
        Me.Label10.TabIndex = 18
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(495, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(500, 2)
        Me.Label9.TabIndex = 17
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label8.Location = New System.Drawing.Point(0, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(2, 81)
        Me.Label8.TabIndex = 16
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Goldenrod
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label7.Location = New System.Drawing.Point(283, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(2, 81)
        Me.Label7.TabIndex = 15
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(499, -7)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(336, 2)
        Me.Label6.TabIndex = 14
        '
        'MainPanel
        '
        Me.MainPanel.BackColor = System.Drawing.Color.LightBlue
        Me.MainPanel.BackgroundImage = CType(resources.GetObject("MainPanel.BackgroundImage"), System.Drawing.Image)
        Me.MainPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MainPanel.Controls.Add(Me.addCompanyBut)
        Me.MainPanel.Controls.Add(Me.BuzCombo)
        Me.MainPanel.Controls.Add(Me.Label28)
        Me.MainPanel.Controls.Add(Me.computerBox)
        Me.MainPanel.Controls.Add(Me.ToolbarChange)
        Me.MainPanel.Controls.Add(Me.ToolbarCheck)
        Me.MainPanel.Controls.Add(Me.Label25)
        Me.MainPanel.Controls.Add(Me.Label24)
        Me.MainPanel.Controls.Add(Me.Label23)
        Me.MainPanel.Controls.Add(Me.Label22)
        Me.MainPanel.Controls.Add(Me.WindowsXPCheck)
        Me.MainPanel.Controls.Add(Me.Label20)
        Me.MainPanel.Controls.Add(Me.pathlabel)
        Me.MainPanel.Location = New System.Drawing.Point(-8, 56)
        Me.MainPanel.Name = "MainPanel"
        Me.MainPanel.Size = New System.Drawing.Size(520, 114)
        Me.MainPanel.TabIndex = 8
        Me.MainPanel.Visible = False
        '
        'addCompanyBut
        '
        Me.addCompanyBut.BackColor = System.Drawing.Color.Transparent
        Me.addCompanyBut.FlatAppearance.BorderColor = System.Drawing.Color.SteelBlue
        Me.addCompanyBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.addCompanyBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.addCompanyBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addCompanyBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addCompanyBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.addCompanyBut.Image = CType(resources.GetObject("addCompanyBut.Image"), System.Drawing.Image)
        Me.addCompanyBut.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.addCompanyBut.Location = New System.Drawing.Point(426, 12)
        Me.addCompanyBut.Name = "addCompanyBut"
        Me.addCompanyBut.Size = New System.Drawing.Size(80, 72)
        Me.addCompanyBut.TabIndex = 32
        Me.addCompanyBut.Tag = "Click to Add or Edit Companies"
        Me.addCompanyBut.Text = "Company Wizard"
        Me.addCompanyBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.addCompanyBut.UseVisualStyleBackColor = False
        '
        'BuzCombo
        '
        Me.BuzCombo.BackColor = System.Drawing.Color.LightCyan
        Me.BuzCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BuzCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuzCombo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BuzCombo.FormattingEnabled = True
        Me.BuzCombo.Location = New System.Drawing.Point(90, 12)
        Me.BuzCombo.Name = "BuzCombo"
        Me.BuzCombo.Size = New System.Drawing.Size(330, 26)
        Me.BuzCombo.TabIndex = 30
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label28.Location = New System.Drawing.Point(285, 64)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(127, 16)
        Me.Label28.TabIndex = 28
        Me.Label28.Text = "= Computer Number"
        '
        'computerBox
        '
        Me.computerBox.BackColor = System.Drawing.Color.LightBlue
        Me.computerBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.computerBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.computerBox.Location = New System.Drawing.Point(259, 64)
        Me.computerBox.MaxLength = 2
        Me.computerBox.Name = "computerBox"
        Me.computerBox.ReadOnly = True
        Me.computerBox.Size = New System.Drawing.Size(25, 15)
        Me.computerBox.TabIndex = 27
        Me.computerBox.TabStop = False
        Me.computerBox.Tag = "Enter a Number for this computer it must not be the same as any other computer."
        Me.computerBox.Text = "1"
        Me.computerBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ToolbarChange
        '
        Me.ToolbarChange.AutoSize = True
        Me.ToolbarChange.BackColor = System.Drawing.Color.Transparent
        Me.ToolbarChange.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolbarChange.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ToolbarChange.Location = New System.Drawing.Point(19, 85)
        Me.ToolbarChange.Name = "ToolbarChange"
        Me.ToolbarChange.Size = New System.Drawing.Size(258, 20)
        Me.ToolbarChange.TabIndex = 26
        Me.ToolbarChange.Tag = "When checked, menu will change to the toolbar once you make your selection"
        Me.ToolbarChange.Text = "&2 Change to Toolbar after first selection"
        Me.ToolbarChange.UseVisualStyleBackColor = False
        '
        'ToolbarCheck
        '
        Me.ToolbarCheck.AutoSize = True
        Me.ToolbarCheck.BackColor = System.Drawing.Color.Transparent
        Me.ToolbarCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolbarCheck.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ToolbarCheck.Location = New System.Drawing.Point(19, 63)
        Me.ToolbarCheck.Name = "ToolbarCheck"
        Me.ToolbarCheck.Size = New System.Drawing.Size(211, 20)
        Me.ToolbarCheck.TabIndex = 25
        Me.ToolbarCheck.Tag = "Menu will start up in toolbar mode when checked."
        Me.ToolbarCheck.Text = "&1 Always run as Toolbar mode "
        Me.ToolbarCheck.UseVisualStyleBackColor = False
        '
        'Label25
        '
        Me.Label25.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label25.BackColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(153, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(409, 2)
        Me.Label25.TabIndex = 20
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.DimGray
        Me.Label24.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label24.Location = New System.Drawing.Point(518, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(2, 112)
        Me.Label24.TabIndex = 19
        Me.Label24.Text = "Label24"
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.DimGray
        Me.Label23.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label23.Location = New System.Drawing.Point(2, 112)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(518, 2)
        Me.Label23.TabIndex = 18
        Me.Label23.Text = "Label23"
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Lavender
        Me.Label22.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label22.Location = New System.Drawing.Point(0, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(2, 114)
        Me.Label22.TabIndex = 14
        '
        'WindowsXPCheck
        '
        Me.WindowsXPCheck.AutoSize = True
        Me.WindowsXPCheck.BackColor = System.Drawing.Color.Transparent
        Me.WindowsXPCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WindowsXPCheck.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.WindowsXPCheck.Location = New System.Drawing.Point(279, 85)
        Me.WindowsXPCheck.Name = "WindowsXPCheck"
        Me.WindowsXPCheck.Size = New System.Drawing.Size(185, 20)
        Me.WindowsXPCheck.TabIndex = 29
        Me.WindowsXPCheck.Text = "&3 Tick if using Windows XP"
        Me.WindowsXPCheck.UseVisualStyleBackColor = False
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(14, 8)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(82, 36)
        Me.Label20.TabIndex = 31
        Me.Label20.Text = " Company " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Loaded"
        Me.Label20.UseCompatibleTextRendering = True
        '
        'pathlabel
        '
        Me.pathlabel.AutoSize = True
        Me.pathlabel.BackColor = System.Drawing.Color.Transparent
        Me.pathlabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pathlabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.pathlabel.Location = New System.Drawing.Point(18, 43)
        Me.pathlabel.Name = "pathlabel"
        Me.pathlabel.Size = New System.Drawing.Size(31, 17)
        Me.pathlabel.TabIndex = 33
        Me.pathlabel.Text = "Path:"
        Me.pathlabel.UseCompatibleTextRendering = True
        '
        'ProgramPanel
        '
        Me.ProgramPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.ProgramPanel.BackgroundImage = CType(resources.GetObject("ProgramPanel.BackgroundImage"), System.Drawing.Image)
        Me.ProgramPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ProgramPanel.Controls.Add(Me.Label15)
        Me.ProgramPanel.Controls.Add(Me.Label14)
        Me.ProgramPanel.Controls.Add(Me.Label13)
        Me.ProgramPanel.Controls.Add(Me.DocumentsBut)
        Me.ProgramPanel.Controls.Add(Me.CalculatorBut)
        Me.ProgramPanel.Controls.Add(Me.Label12)
        Me.ProgramPanel.Controls.Add(Me.POSaleBut)
        Me.ProgramPanel.Controls.Add(Me.DiaryBut)
        Me.ProgramPanel.Controls.Add(Me.Creditors)
        Me.ProgramPanel.Controls.Add(Me.PhoneBut)
        Me.ProgramPanel.Controls.Add(Me.InvoiceBut)
        Me.ProgramPanel.Controls.Add(Me.StockBut)
        Me.ProgramPanel.Controls.Add(Me.LedgerBut)
        Me.ProgramPanel.Controls.Add(Me.OrdersBut)
        Me.ProgramPanel.Location = New System.Drawing.Point(2, 175)
        Me.ProgramPanel.Name = "ProgramPanel"
        Me.ProgramPanel.Size = New System.Drawing.Size(781, 81)
        Me.ProgramPanel.TabIndex = 5
        Me.ProgramPanel.Visible = False
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.White
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label15.Location = New System.Drawing.Point(0, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(2, 79)
        Me.Label15.TabIndex = 22
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label14.Location = New System.Drawing.Point(779, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(2, 79)
        Me.Label14.TabIndex = 21
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label13.Location = New System.Drawing.Point(0, 79)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(781, 2)
        Me.Label13.TabIndex = 20
        '
        'DocumentsBut
        '
        Me.DocumentsBut.BackColor = System.Drawing.Color.Transparent
        Me.DocumentsBut.FlatAppearance.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.DocumentsBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.DocumentsBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.DocumentsBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DocumentsBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DocumentsBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DocumentsBut.Image = CType(resources.GetObject("DocumentsBut.Image"), System.Drawing.Image)
        Me.DocumentsBut.Location = New System.Drawing.Point(693, 10)
        Me.DocumentsBut.Margin = New System.Windows.Forms.Padding(1)
        Me.DocumentsBut.Name = "DocumentsBut"
        Me.DocumentsBut.Size = New System.Drawing.Size(81, 63)
        Me.DocumentsBut.TabIndex = 9
        Me.DocumentsBut.Tag = "Open your Personal Documents Manager"
        Me.DocumentsBut.Text = "&Documents"
        Me.DocumentsBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.DocumentsBut.UseVisualStyleBackColor = False
        '
        'CalculatorBut
        '
        Me.CalculatorBut.BackColor = System.Drawing.Color.Transparent
        Me.CalculatorBut.FlatAppearance.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.CalculatorBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.CalculatorBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.CalculatorBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CalculatorBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalculatorBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CalculatorBut.Image = CType(resources.GetObject("CalculatorBut.Image"), System.Drawing.Image)
        Me.CalculatorBut.Location = New System.Drawing.Point(615, 10)
        Me.CalculatorBut.Name = "CalculatorBut"
        Me.CalculatorBut.Size = New System.Drawing.Size(72, 63)
        Me.CalculatorBut.TabIndex = 8
        Me.CalculatorBut.Tag = "Calculator"
        Me.CalculatorBut.Text = "Calculato&r"
        Me.CalculatorBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.CalculatorBut.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(154, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(800, 2)
        Me.Label12.TabIndex = 19
        '
        'POSaleBut
        '
        Me.POSaleBut.BackColor = System.Drawing.Color.Transparent
        Me.POSaleBut.FlatAppearance.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.POSaleBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.POSaleBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.POSaleBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.POSaleBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POSaleBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.POSaleBut.Image = CType(resources.GetObject("POSaleBut.Image"), System.Drawing.Image)
        Me.POSaleBut.Location = New System.Drawing.Point(463, 10)
        Me.POSaleBut.Name = "POSaleBut"
        Me.POSaleBut.Size = New System.Drawing.Size(70, 63)
        Me.POSaleBut.TabIndex = 6
        Me.POSaleBut.Tag = "Point of Sale"
        Me.POSaleBut.Text = "P.O.S&ale"
        Me.POSaleBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.POSaleBut.UseVisualStyleBackColor = False
        '
        'DiaryBut
        '
        Me.DiaryBut.BackColor = System.Drawing.Color.Transparent
        Me.DiaryBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.DiaryBut.FlatAppearance.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.DiaryBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.DiaryBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.DiaryBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DiaryBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiaryBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DiaryBut.Image = CType(resources.GetObject("DiaryBut.Image"), System.Drawing.Image)
        Me.DiaryBut.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DiaryBut.Location = New System.Drawing.Point(7, 10)
        Me.DiaryBut.Name = "DiaryBut"
        Me.DiaryBut.Size = New System.Drawing.Size(70, 63)
        Me.DiaryBut.TabIndex = 0
        Me.DiaryBut.Tag = "Diary"
        Me.DiaryBut.Text = "Diar&y"
        Me.DiaryBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.DiaryBut.UseVisualStyleBackColor = False
        '
        'Creditors
        '
        Me.Creditors.BackColor = System.Drawing.Color.Transparent
        Me.Creditors.FlatAppearance.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.Creditors.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Creditors.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Creditors.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Creditors.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Creditors.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Creditors.Image = CType(resources.GetObject("Creditors.Image"), System.Drawing.Image)
        Me.Creditors.Location = New System.Drawing.Point(539, 10)
        Me.Creditors.Name = "Creditors"
        Me.Creditors.Size = New System.Drawing.Size(70, 63)
        Me.Creditors.TabIndex = 7
        Me.Creditors.Tag = "Purchase Creditors"
        Me.Creditors.Text = "&Creditors"
        Me.Creditors.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Creditors.UseVisualStyleBackColor = False
        '
        'PhoneBut
        '
        Me.PhoneBut.BackColor = System.Drawing.Color.Transparent
        Me.PhoneBut.FlatAppearance.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.PhoneBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.PhoneBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.PhoneBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PhoneBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhoneBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PhoneBut.Image = CType(resources.GetObject("PhoneBut.Image"), System.Drawing.Image)
        Me.PhoneBut.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.PhoneBut.Location = New System.Drawing.Point(83, 10)
        Me.PhoneBut.Name = "PhoneBut"
        Me.PhoneBut.Size = New System.Drawing.Size(70, 63)
        Me.PhoneBut.TabIndex = 1
        Me.PhoneBut.Tag = "Phone Book"
        Me.PhoneBut.Text = "P&hone"
        Me.PhoneBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.PhoneBut.UseVisualStyleBackColor = False
        '
        'InvoiceBut
        '
        Me.InvoiceBut.BackColor = System.Drawing.Color.Transparent
        Me.InvoiceBut.FlatAppearance.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.InvoiceBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.InvoiceBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.InvoiceBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.InvoiceBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvoiceBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.InvoiceBut.Image = CType(resources.GetObject("InvoiceBut.Image"), System.Drawing.Image)
        Me.InvoiceBut.Location = New System.Drawing.Point(159, 10)
        Me.InvoiceBut.Name = "InvoiceBut"
        Me.InvoiceBut.Size = New System.Drawing.Size(70, 63)
        Me.InvoiceBut.TabIndex = 2
        Me.InvoiceBut.Tag = "Invoice Book"
        Me.InvoiceBut.Text = "&Invoice"
        Me.InvoiceBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.InvoiceBut.UseVisualStyleBackColor = False
        '
        'StockBut
        '
        Me.StockBut.BackColor = System.Drawing.Color.Transparent
        Me.StockBut.FlatAppearance.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.StockBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.StockBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.StockBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StockBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StockBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.StockBut.Image = CType(resources.GetObject("StockBut.Image"), System.Drawing.Image)
        Me.StockBut.Location = New System.Drawing.Point(235, 10)
        Me.StockBut.Name = "StockBut"
        Me.StockBut.Size = New System.Drawing.Size(70, 63)
        Me.StockBut.TabIndex = 3
        Me.StockBut.Tag = "Stock and Price Book"
        Me.StockBut.Text = "&Stock"
        Me.StockBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.StockBut.UseVisualStyleBackColor = False
        '
        'LedgerBut
        '
        Me.LedgerBut.BackColor = System.Drawing.Color.Transparent
        Me.LedgerBut.FlatAppearance.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.LedgerBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.LedgerBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.LedgerBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LedgerBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LedgerBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LedgerBut.Image = CType(resources.GetObject("LedgerBut.Image"), System.Drawing.Image)
        Me.LedgerBut.Location = New System.Drawing.Point(387, 10)
        Me.LedgerBut.Name = "LedgerBut"
        Me.LedgerBut.Size = New System.Drawing.Size(70, 63)
        Me.LedgerBut.TabIndex = 5
        Me.LedgerBut.Tag = "Book Keeping Ledger"
        Me.LedgerBut.Text = "&Ledger"
        Me.LedgerBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.LedgerBut.UseVisualStyleBackColor = False
        '
        'OrdersBut
        '
        Me.OrdersBut.BackColor = System.Drawing.Color.Transparent
        Me.OrdersBut.FlatAppearance.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.OrdersBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.OrdersBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.OrdersBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OrdersBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OrdersBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.OrdersBut.Image = CType(resources.GetObject("OrdersBut.Image"), System.Drawing.Image)
        Me.OrdersBut.Location = New System.Drawing.Point(311, 10)
        Me.OrdersBut.Name = "OrdersBut"
        Me.OrdersBut.Size = New System.Drawing.Size(70, 63)
        Me.OrdersBut.TabIndex = 4
        Me.OrdersBut.Tag = "Order Book"
        Me.OrdersBut.Text = "&Orders"
        Me.OrdersBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.OrdersBut.UseVisualStyleBackColor = False
        '
        'MainBut
        '
        Me.MainBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MainBut.BackgroundImage = CType(resources.GetObject("MainBut.BackgroundImage"), System.Drawing.Image)
        Me.MainBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.MainBut.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.MainBut.FlatAppearance.BorderSize = 2
        Me.MainBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MainBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MainBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MainBut.Location = New System.Drawing.Point(158, 3)
        Me.MainBut.Name = "MainBut"
        Me.MainBut.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.MainBut.Size = New System.Drawing.Size(155, 40)
        Me.MainBut.TabIndex = 1
        Me.MainBut.Tag = "Select Company and settings"
        Me.MainBut.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&Company"
        Me.MainBut.UseVisualStyleBackColor = False
        '
        'ProgramBut
        '
        Me.ProgramBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.ProgramBut.BackgroundImage = CType(resources.GetObject("ProgramBut.BackgroundImage"), System.Drawing.Image)
        Me.ProgramBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ProgramBut.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ProgramBut.FlatAppearance.BorderSize = 2
        Me.ProgramBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.ProgramBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.ProgramBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ProgramBut.Location = New System.Drawing.Point(2, 3)
        Me.ProgramBut.Name = "ProgramBut"
        Me.ProgramBut.Size = New System.Drawing.Size(155, 40)
        Me.ProgramBut.TabIndex = 0
        Me.ProgramBut.Tag = "Programs"
        Me.ProgramBut.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&Program"
        Me.ProgramBut.UseVisualStyleBackColor = False
        '
        'WebBut
        '
        Me.WebBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.WebBut.BackgroundImage = CType(resources.GetObject("WebBut.BackgroundImage"), System.Drawing.Image)
        Me.WebBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.WebBut.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.WebBut.FlatAppearance.BorderSize = 2
        Me.WebBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.WebBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.WebBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WebBut.Location = New System.Drawing.Point(314, 3)
        Me.WebBut.Name = "WebBut"
        Me.WebBut.Size = New System.Drawing.Size(155, 40)
        Me.WebBut.TabIndex = 2
        Me.WebBut.Tag = "Web"
        Me.WebBut.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&Web"
        Me.WebBut.UseVisualStyleBackColor = False
        '
        'UtilityBut
        '
        Me.UtilityBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(193, Byte), Integer))
        Me.UtilityBut.BackgroundImage = CType(resources.GetObject("UtilityBut.BackgroundImage"), System.Drawing.Image)
        Me.UtilityBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.UtilityBut.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.UtilityBut.FlatAppearance.BorderSize = 2
        Me.UtilityBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(193, Byte), Integer))
        Me.UtilityBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(193, Byte), Integer))
        Me.UtilityBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UtilityBut.Location = New System.Drawing.Point(470, 3)
        Me.UtilityBut.Name = "UtilityBut"
        Me.UtilityBut.Size = New System.Drawing.Size(155, 40)
        Me.UtilityBut.TabIndex = 3
        Me.UtilityBut.Tag = "Utilities"
        Me.UtilityBut.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&Utility"
        Me.UtilityBut.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Spare2Label)
        Me.Panel1.Controls.Add(Me.Spare1Label)
        Me.Panel1.Controls.Add(Me.EmailLabel)
        Me.Panel1.Controls.Add(Me.ABNLabel)
        Me.Panel1.Controls.Add(Me.PhoneLabel)
        Me.Panel1.Controls.Add(Me.CityPostLabel)
        Me.Panel1.Controls.Add(Me.AddressLabel)
        Me.Panel1.Controls.Add(Me.NameLabel)
        Me.Panel1.Controls.Add(Me.BizPic)
        Me.Panel1.Location = New System.Drawing.Point(2, 45)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(788, 192)
        Me.Panel1.TabIndex = 18
        '
        'Spare2Label
        '
        Me.Spare2Label.AutoSize = True
        Me.Spare2Label.BackColor = System.Drawing.Color.White
        Me.Spare2Label.Location = New System.Drawing.Point(213, 214)
        Me.Spare2Label.Name = "Spare2Label"
        Me.Spare2Label.Size = New System.Drawing.Size(44, 13)
        Me.Spare2Label.TabIndex = 16
        Me.Spare2Label.Text = "Spare 2"
        '
        'Spare1Label
        '
        Me.Spare1Label.AutoSize = True
        Me.Spare1Label.Location = New System.Drawing.Point(213, 191)
        Me.Spare1Label.Name = "Spare1Label"
        Me.Spare1Label.Size = New System.Drawing.Size(44, 13)
        Me.Spare1Label.TabIndex = 15
        Me.Spare1Label.Text = "Spare 1"
        '
        'EmailLabel
        '
        Me.EmailLabel.AutoSize = True
        Me.EmailLabel.Location = New System.Drawing.Point(226, 167)
        Me.EmailLabel.Name = "EmailLabel"
        Me.EmailLabel.Size = New System.Drawing.Size(32, 13)
        Me.EmailLabel.TabIndex = 14
        Me.EmailLabel.Text = "Email"
        '
        'ABNLabel
        '
        Me.ABNLabel.AutoSize = True
        Me.ABNLabel.Location = New System.Drawing.Point(226, 140)
        Me.ABNLabel.Name = "ABNLabel"
        Me.ABNLabel.Size = New System.Drawing.Size(29, 13)
        Me.ABNLabel.TabIndex = 13
        Me.ABNLabel.Text = "ABN"
        '
        'PhoneLabel
        '
        Me.PhoneLabel.AutoSize = True
        Me.PhoneLabel.Location = New System.Drawing.Point(226, 114)
        Me.PhoneLabel.Name = "PhoneLabel"
        Me.PhoneLabel.Size = New System.Drawing.Size(48, 13)
        Me.PhoneLabel.TabIndex = 12
        Me.PhoneLabel.Text = "Phone #"
        '
        'CityPostLabel
        '
        Me.CityPostLabel.AutoSize = True
        Me.CityPostLabel.Location = New System.Drawing.Point(226, 89)
        Me.CityPostLabel.Name = "CityPostLabel"
        Me.CityPostLabel.Size = New System.Drawing.Size(74, 13)
        Me.CityPostLabel.TabIndex = 11
        Me.CityPostLabel.Text = "City/Postcode"
        '
        'AddressLabel
        '
        Me.AddressLabel.AutoSize = True
        Me.AddressLabel.Location = New System.Drawing.Point(226, 64)
        Me.AddressLabel.Name = "AddressLabel"
        Me.AddressLabel.Size = New System.Drawing.Size(45, 13)
        Me.AddressLabel.TabIndex = 10
        Me.AddressLabel.Text = "Address"
        '
        'NameLabel
        '
        Me.NameLabel.AutoSize = True
        Me.NameLabel.BackColor = System.Drawing.Color.Transparent
        Me.NameLabel.Location = New System.Drawing.Point(226, 38)
        Me.NameLabel.Name = "NameLabel"
        Me.NameLabel.Size = New System.Drawing.Size(80, 13)
        Me.NameLabel.TabIndex = 9
        Me.NameLabel.Text = "Business Name"
        '
        'BizPic
        '
        Me.BizPic.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BizPic.Location = New System.Drawing.Point(18, 62)
        Me.BizPic.Name = "BizPic"
        Me.BizPic.Size = New System.Drawing.Size(139, 105)
        Me.BizPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.BizPic.TabIndex = 17
        Me.BizPic.TabStop = False
        '
        'toolBut
        '
        Me.toolBut.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.toolBut.BackgroundImage = CType(resources.GetObject("toolBut.BackgroundImage"), System.Drawing.Image)
        Me.toolBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.toolBut.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.toolBut.FlatAppearance.BorderSize = 2
        Me.toolBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.PaleGoldenrod
        Me.toolBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.PaleGoldenrod
        Me.toolBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.toolBut.Location = New System.Drawing.Point(626, 3)
        Me.toolBut.Name = "toolBut"
        Me.toolBut.Size = New System.Drawing.Size(155, 40)
        Me.toolBut.TabIndex = 4
        Me.toolBut.Tag = "Tools"
        Me.toolBut.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&Tools"
        Me.toolBut.UseVisualStyleBackColor = False
        Me.toolBut.Visible = False
        '
        'dateLabel
        '
        Me.dateLabel.Location = New System.Drawing.Point(630, 6)
        Me.dateLabel.Name = "dateLabel"
        Me.dateLabel.Size = New System.Drawing.Size(156, 34)
        Me.dateLabel.TabIndex = 19
        Me.dateLabel.Text = "Label20"
        Me.dateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Timer1
        '
        Me.Timer1.Interval = 60000
        '
        'TopPanel
        '
        Me.TopPanel.BackgroundImage = CType(resources.GetObject("TopPanel.BackgroundImage"), System.Drawing.Image)
        Me.TopPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TopPanel.Controls.Add(Me.Panel2)
        Me.TopPanel.Controls.Add(Me.verLabel)
        Me.TopPanel.Controls.Add(Me.PictureBox1)
        Me.TopPanel.Controls.Add(Me.topbutpanel)
        Me.TopPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.TopPanel.Location = New System.Drawing.Point(0, 0)
        Me.TopPanel.Name = "TopPanel"
        Me.TopPanel.Size = New System.Drawing.Size(794, 53)
        Me.TopPanel.TabIndex = 1
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.BackgroundImage = CType(resources.GetObject("Panel2.BackgroundImage"), System.Drawing.Image)
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel2.Location = New System.Drawing.Point(6, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(82, 72)
        Me.Panel2.TabIndex = 60
        '
        'verLabel
        '
        Me.verLabel.AutoSize = True
        Me.verLabel.BackColor = System.Drawing.Color.Transparent
        Me.verLabel.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.verLabel.Location = New System.Drawing.Point(362, 27)
        Me.verLabel.Name = "verLabel"
        Me.verLabel.Size = New System.Drawing.Size(279, 19)
        Me.verLabel.TabIndex = 59
        Me.verLabel.Text = "Advanced Office Edition Version    14.16"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox1.Location = New System.Drawing.Point(77, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(283, 53)
        Me.PictureBox1.TabIndex = 58
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Tag = "1 Sample Street Exampletown WA 0000    08 55501234     www.officesuite.example   "
        '
        'topbutpanel
        '
        Me.topbutpanel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.topbutpanel.BackColor = System.Drawing.Color.LightGray
        Me.topbutpanel.Controls.Add(Me.HelpBut)
        Me.topbutpanel.Controls.Add(Me.texitbut)
        Me.topbutpanel.Controls.Add(Me.Tminbut)
        Me.topbutpanel.Location = New System.Drawing.Point(702, 12)
        Me.topbutpanel.Name = "topbutpanel"
        Me.topbutpanel.Size = New System.Drawing.Size(84, 28)
        Me.topbutpanel.TabIndex = 57
        '
        'HelpBut
        '
        Me.HelpBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.HelpBut.BackgroundImage = CType(resources.GetObject("HelpBut.BackgroundImage"), System.Drawing.Image)
        Me.HelpBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HelpBut.Cursor = System.Windows.Forms.Cursors.Help
        Me.HelpBut.Dock = System.Windows.Forms.DockStyle.Left
        Me.HelpBut.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.HelpBut.FlatAppearance.BorderSize = 0
        Me.HelpBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Green
        Me.HelpBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HelpBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpBut.ForeColor = System.Drawing.Color.White
        Me.HelpBut.Location = New System.Drawing.Point(0, 0)
        Me.HelpBut.Margin = New System.Windows.Forms.Padding(0)
        Me.HelpBut.Name = "HelpBut"
        Me.HelpBut.Size = New System.Drawing.Size(28, 28)
        Me.HelpBut.TabIndex = 21
        Me.HelpBut.TabStop = False
        Me.HelpBut.Tag = "Click to Show the GarroNex Help Pages ."
        Me.HelpBut.UseVisualStyleBackColor = False
        '
        'texitbut
        '
        Me.texitbut.BackColor = System.Drawing.Color.Red
        Me.texitbut.BackgroundImage = CType(resources.GetObject("texitbut.BackgroundImage"), System.Drawing.Image)
        Me.texitbut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.texitbut.Dock = System.Windows.Forms.DockStyle.Right
        Me.texitbut.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.texitbut.FlatAppearance.BorderSize = 0
        Me.texitbut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Maroon
        Me.texitbut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.texitbut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.texitbut.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texitbut.ForeColor = System.Drawing.Color.White
        Me.texitbut.Location = New System.Drawing.Point(56, 0)
        Me.texitbut.Margin = New System.Windows.Forms.Padding(0)
        Me.texitbut.Name = "texitbut"
        Me.texitbut.Size = New System.Drawing.Size(28, 28)
        Me.texitbut.TabIndex = 19
        Me.texitbut.TabStop = False
        Me.texitbut.Tag = "Close the GarroNex Main Menu."
        Me.texitbut.Text = "      X"
        Me.texitbut.UseVisualStyleBackColor = False
        '
        'Tminbut
        '
        Me.Tminbut.BackColor = System.Drawing.Color.Blue
        Me.Tminbut.BackgroundImage = CType(resources.GetObject("Tminbut.BackgroundImage"), System.Drawing.Image)
        Me.Tminbut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Tminbut.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Tminbut.FlatAppearance.BorderSize = 0
        Me.Tminbut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Navy
        Me.Tminbut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Tminbut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tminbut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tminbut.ForeColor = System.Drawing.Color.White
        Me.Tminbut.Location = New System.Drawing.Point(28, 0)
        Me.Tminbut.Margin = New System.Windows.Forms.Padding(0)
        Me.Tminbut.Name = "Tminbut"
        Me.Tminbut.Size = New System.Drawing.Size(28, 28)
        Me.Tminbut.TabIndex = 20
        Me.Tminbut.TabStop = False
        Me.Tminbut.Tag = "Minimise this window."
        Me.Tminbut.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.BackgroundImage = CType(resources.GetObject("Panel3.BackgroundImage"), System.Drawing.Image)
        Me.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel3.Controls.Add(Me.VersionLabel)
        Me.Panel3.Controls.Add(Me.HelpBox)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 290)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(794, 34)
        Me.Panel3.TabIndex = 0
        '
        'VersionLabel
        '
        Me.VersionLabel.BackColor = System.Drawing.Color.Silver
        Me.VersionLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VersionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VersionLabel.Location = New System.Drawing.Point(528, 9)
        Me.VersionLabel.Name = "VersionLabel"
        Me.VersionLabel.Size = New System.Drawing.Size(248, 18)
        Me.VersionLabel.TabIndex = 1
        Me.VersionLabel.Text = "Serial No. = 000000000000000   XX Days Left"
        '
        'HelpBox
        '
        Me.HelpBox.BackColor = System.Drawing.Color.Silver
        Me.HelpBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HelpBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpBox.Location = New System.Drawing.Point(8, 9)
        Me.HelpBox.Name = "HelpBox"
        Me.HelpBox.Size = New System.Drawing.Size(514, 18)
        Me.HelpBox.TabIndex = 0
        Me.HelpBox.Text = " "
        Me.HelpBox.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(794, 324)
        Me.ControlBox = False
        Me.Controls.Add(Me.BackPanel)
        Me.Controls.Add(Me.TopPanel)
        Me.Controls.Add(Me.Panel3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.WebPanel.ResumeLayout(False)
        Me.BackPanel.ResumeLayout(False)
        Me.UtilityPanel.ResumeLayout(False)
        Me.SendPanel.ResumeLayout(False)
        Me.ToolPanel.ResumeLayout(False)
        Me.MainPanel.ResumeLayout(False)
        Me.MainPanel.PerformLayout()
        Me.ProgramPanel.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.BizPic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TopPanel.ResumeLayout(False)
        Me.TopPanel.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.topbutpanel.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
