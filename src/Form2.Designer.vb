<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.BackPanel = New System.Windows.Forms.Panel
        Me.PathPanel = New System.Windows.Forms.Panel
        Me.PathLabel = New System.Windows.Forms.Label
        Me.DiaryBut = New System.Windows.Forms.Button
        Me.PhoneBut = New System.Windows.Forms.Button
        Me.LeftEnd = New System.Windows.Forms.PictureBox
        Me.DocBut = New System.Windows.Forms.Button
        Me.RightEnd = New System.Windows.Forms.PictureBox
        Me.CreditBut = New System.Windows.Forms.Button
        Me.SaleBut = New System.Windows.Forms.Button
        Me.LedgerBut = New System.Windows.Forms.Button
        Me.UnlockBut = New System.Windows.Forms.Button
        Me.CalcBut = New System.Windows.Forms.Button
        Me.BackupBut = New System.Windows.Forms.Button
        Me.DesignBut = New System.Windows.Forms.Button
        Me.OrderBut = New System.Windows.Forms.Button
        Me.StockBut = New System.Windows.Forms.Button
        Me.InvoiceBut = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.GhostBut = New System.Windows.Forms.Button
        Me.HelpBut = New System.Windows.Forms.Button
        Me.XBut = New System.Windows.Forms.Button
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.MaxBut = New System.Windows.Forms.Button
        Me.ButPanel = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.helpbox = New System.Windows.Forms.Label
        Me.BackPanel.SuspendLayout()
        Me.PathPanel.SuspendLayout()
        CType(Me.LeftEnd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RightEnd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ButPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'BackPanel
        '
        Me.BackPanel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackPanel.BackColor = System.Drawing.Color.Transparent
        Me.BackPanel.BackgroundImage = CType(resources.GetObject("BackPanel.BackgroundImage"), System.Drawing.Image)
        Me.BackPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BackPanel.Controls.Add(Me.PathPanel)
        Me.BackPanel.Controls.Add(Me.DiaryBut)
        Me.BackPanel.Controls.Add(Me.PhoneBut)
        Me.BackPanel.Controls.Add(Me.LeftEnd)
        Me.BackPanel.Controls.Add(Me.DocBut)
        Me.BackPanel.Controls.Add(Me.RightEnd)
        Me.BackPanel.Controls.Add(Me.CreditBut)
        Me.BackPanel.Controls.Add(Me.SaleBut)
        Me.BackPanel.Controls.Add(Me.LedgerBut)
        Me.BackPanel.Controls.Add(Me.UnlockBut)
        Me.BackPanel.Controls.Add(Me.CalcBut)
        Me.BackPanel.Controls.Add(Me.BackupBut)
        Me.BackPanel.Controls.Add(Me.DesignBut)
        Me.BackPanel.Controls.Add(Me.OrderBut)
        Me.BackPanel.Controls.Add(Me.StockBut)
        Me.BackPanel.Controls.Add(Me.InvoiceBut)
        Me.BackPanel.Location = New System.Drawing.Point(0, 3)
        Me.BackPanel.Name = "BackPanel"
        Me.BackPanel.Size = New System.Drawing.Size(455, 39)
        Me.BackPanel.TabIndex = 0
        '
        'PathPanel
        '
        Me.PathPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PathPanel.Controls.Add(Me.PathLabel)
        Me.PathPanel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PathPanel.Location = New System.Drawing.Point(364, 7)
        Me.PathPanel.Name = "PathPanel"
        Me.PathPanel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PathPanel.Size = New System.Drawing.Size(82, 16)
        Me.PathPanel.TabIndex = 14
        '
        'PathLabel
        '
        Me.PathLabel.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.PathLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PathLabel.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.PathLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PathLabel.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PathLabel.Location = New System.Drawing.Point(0, -1)
        Me.PathLabel.Name = "PathLabel"
        Me.PathLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PathLabel.Size = New System.Drawing.Size(80, 15)
        Me.PathLabel.TabIndex = 0
        Me.PathLabel.Tag = "Click hold on here to move Tool Bar "
        '
        'DiaryBut
        '
        Me.DiaryBut.BackgroundImage = My.Resources.Resources.DIARY
        Me.DiaryBut.FlatAppearance.BorderSize = 0
        Me.DiaryBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.DiaryBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Cornsilk
        Me.DiaryBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DiaryBut.Location = New System.Drawing.Point(12, 9)
        Me.DiaryBut.Name = "DiaryBut"
        Me.DiaryBut.Size = New System.Drawing.Size(24, 22)
        Me.DiaryBut.TabIndex = 0
        Me.DiaryBut.Tag = "Click to load Diary "
        Me.DiaryBut.UseVisualStyleBackColor = True
        '
        'PhoneBut
        '
        Me.PhoneBut.BackgroundImage = CType(resources.GetObject("PhoneBut.BackgroundImage"), System.Drawing.Image)
        Me.PhoneBut.FlatAppearance.BorderSize = 0
        Me.PhoneBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.PhoneBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Cornsilk
        Me.PhoneBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PhoneBut.Location = New System.Drawing.Point(39, 9)
        Me.PhoneBut.Name = "PhoneBut"
        Me.PhoneBut.Size = New System.Drawing.Size(24, 22)
        Me.PhoneBut.TabIndex = 1
        Me.PhoneBut.Tag = "Click to load Phone Book"
        Me.PhoneBut.UseVisualStyleBackColor = True
        '
        'LeftEnd
        '
        Me.LeftEnd.Dock = System.Windows.Forms.DockStyle.Left
        Me.LeftEnd.Image = My.Resources.Resources.leftend
        Me.LeftEnd.Location = New System.Drawing.Point(0, 0)
        Me.LeftEnd.Name = "LeftEnd"
        Me.LeftEnd.Size = New System.Drawing.Size(47, 39)
        Me.LeftEnd.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LeftEnd.TabIndex = 3
        Me.LeftEnd.TabStop = False
        '
        'DocBut
        '
        Me.DocBut.BackgroundImage = CType(resources.GetObject("DocBut.BackgroundImage"), System.Drawing.Image)
        Me.DocBut.FlatAppearance.BorderSize = 0
        Me.DocBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.DocBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Cornsilk
        Me.DocBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DocBut.Location = New System.Drawing.Point(336, 9)
        Me.DocBut.Name = "DocBut"
        Me.DocBut.Size = New System.Drawing.Size(24, 22)
        Me.DocBut.TabIndex = 10
        Me.DocBut.Tag = "Click to load Document Manager"
        Me.DocBut.UseVisualStyleBackColor = True
        '
        'RightEnd
        '
        Me.RightEnd.Dock = System.Windows.Forms.DockStyle.Right
        Me.RightEnd.Image = My.Resources.Resources.rightend
        Me.RightEnd.InitialImage = My.Resources.Resources.rightend
        Me.RightEnd.Location = New System.Drawing.Point(413, 0)
        Me.RightEnd.Name = "RightEnd"
        Me.RightEnd.Size = New System.Drawing.Size(42, 39)
        Me.RightEnd.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RightEnd.TabIndex = 2
        Me.RightEnd.TabStop = False
        '
        'CreditBut
        '
        Me.CreditBut.BackgroundImage = CType(resources.GetObject("CreditBut.BackgroundImage"), System.Drawing.Image)
        Me.CreditBut.FlatAppearance.BorderSize = 0
        Me.CreditBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.CreditBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Cornsilk
        Me.CreditBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CreditBut.Location = New System.Drawing.Point(201, 9)
        Me.CreditBut.Name = "CreditBut"
        Me.CreditBut.Size = New System.Drawing.Size(24, 22)
        Me.CreditBut.TabIndex = 13
        Me.CreditBut.Tag = "Click to load Creditors"
        Me.CreditBut.Text = " "
        Me.CreditBut.UseVisualStyleBackColor = True
        '
        'SaleBut
        '
        Me.SaleBut.BackgroundImage = CType(resources.GetObject("SaleBut.BackgroundImage"), System.Drawing.Image)
        Me.SaleBut.FlatAppearance.BorderSize = 0
        Me.SaleBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.SaleBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Cornsilk
        Me.SaleBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaleBut.Location = New System.Drawing.Point(174, 9)
        Me.SaleBut.Name = "SaleBut"
        Me.SaleBut.Size = New System.Drawing.Size(24, 22)
        Me.SaleBut.TabIndex = 12
        Me.SaleBut.Tag = "Click to load POS"
        Me.SaleBut.Text = " "
        Me.SaleBut.UseVisualStyleBackColor = True
        '
        'LedgerBut
        '
        Me.LedgerBut.BackgroundImage = CType(resources.GetObject("LedgerBut.BackgroundImage"), System.Drawing.Image)
        Me.LedgerBut.FlatAppearance.BorderSize = 0
        Me.LedgerBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.LedgerBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Cornsilk
        Me.LedgerBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LedgerBut.Location = New System.Drawing.Point(147, 9)
        Me.LedgerBut.Name = "LedgerBut"
        Me.LedgerBut.Size = New System.Drawing.Size(24, 22)
        Me.LedgerBut.TabIndex = 11
        Me.LedgerBut.Tag = "Click to load Ledger"
        Me.LedgerBut.Text = " "
        Me.LedgerBut.UseVisualStyleBackColor = True
        '
        'UnlockBut
        '
        Me.UnlockBut.BackgroundImage = CType(resources.GetObject("UnlockBut.BackgroundImage"), System.Drawing.Image)
        Me.UnlockBut.FlatAppearance.BorderSize = 0
        Me.UnlockBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.UnlockBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Cornsilk
        Me.UnlockBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UnlockBut.Location = New System.Drawing.Point(309, 9)
        Me.UnlockBut.Name = "UnlockBut"
        Me.UnlockBut.Size = New System.Drawing.Size(24, 22)
        Me.UnlockBut.TabIndex = 9
        Me.UnlockBut.Tag = "Click to load Unlock Form"
        Me.UnlockBut.UseVisualStyleBackColor = True
        '
        'CalcBut
        '
        Me.CalcBut.BackgroundImage = CType(resources.GetObject("CalcBut.BackgroundImage"), System.Drawing.Image)
        Me.CalcBut.FlatAppearance.BorderSize = 0
        Me.CalcBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.CalcBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Cornsilk
        Me.CalcBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CalcBut.Location = New System.Drawing.Point(282, 9)
        Me.CalcBut.Name = "CalcBut"
        Me.CalcBut.Size = New System.Drawing.Size(24, 22)
        Me.CalcBut.TabIndex = 8
        Me.CalcBut.Tag = "Click to load Calculator"
        Me.CalcBut.UseVisualStyleBackColor = True
        '
        'BackupBut
        '
        Me.BackupBut.BackgroundImage = CType(resources.GetObject("BackupBut.BackgroundImage"), System.Drawing.Image)
        Me.BackupBut.FlatAppearance.BorderSize = 0
        Me.BackupBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.BackupBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Cornsilk
        Me.BackupBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BackupBut.Location = New System.Drawing.Point(255, 9)
        Me.BackupBut.Name = "BackupBut"
        Me.BackupBut.Size = New System.Drawing.Size(24, 22)
        Me.BackupBut.TabIndex = 7
        Me.BackupBut.Tag = "Click to load Backup"
        Me.BackupBut.UseVisualStyleBackColor = True
        '
        'DesignBut
        '
        Me.DesignBut.BackgroundImage = CType(resources.GetObject("DesignBut.BackgroundImage"), System.Drawing.Image)
        Me.DesignBut.FlatAppearance.BorderSize = 0
        Me.DesignBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.DesignBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Cornsilk
        Me.DesignBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DesignBut.Location = New System.Drawing.Point(227, 9)
        Me.DesignBut.Name = "DesignBut"
        Me.DesignBut.Size = New System.Drawing.Size(24, 22)
        Me.DesignBut.TabIndex = 6
        Me.DesignBut.Tag = "Click to load Letter Head Designer"
        Me.DesignBut.UseVisualStyleBackColor = True
        '
        'OrderBut
        '
        Me.OrderBut.BackgroundImage = CType(resources.GetObject("OrderBut.BackgroundImage"), System.Drawing.Image)
        Me.OrderBut.FlatAppearance.BorderSize = 0
        Me.OrderBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.OrderBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Cornsilk
        Me.OrderBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OrderBut.Location = New System.Drawing.Point(120, 9)
        Me.OrderBut.Name = "OrderBut"
        Me.OrderBut.Size = New System.Drawing.Size(24, 22)
        Me.OrderBut.TabIndex = 4
        Me.OrderBut.Tag = "Click to load Orders"
        Me.OrderBut.UseVisualStyleBackColor = True
        '
        'StockBut
        '
        Me.StockBut.BackgroundImage = CType(resources.GetObject("StockBut.BackgroundImage"), System.Drawing.Image)
        Me.StockBut.FlatAppearance.BorderSize = 0
        Me.StockBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.StockBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Cornsilk
        Me.StockBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StockBut.Location = New System.Drawing.Point(93, 9)
        Me.StockBut.Name = "StockBut"
        Me.StockBut.Size = New System.Drawing.Size(24, 22)
        Me.StockBut.TabIndex = 3
        Me.StockBut.Tag = "Click to load Stock"
        Me.StockBut.UseVisualStyleBackColor = True
        '
        'InvoiceBut
        '
        Me.InvoiceBut.BackgroundImage = CType(resources.GetObject("InvoiceBut.BackgroundImage"), System.Drawing.Image)
        Me.InvoiceBut.FlatAppearance.BorderSize = 0
        Me.InvoiceBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.InvoiceBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Cornsilk
        Me.InvoiceBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.InvoiceBut.Location = New System.Drawing.Point(66, 9)
        Me.InvoiceBut.Name = "InvoiceBut"
        Me.InvoiceBut.Size = New System.Drawing.Size(24, 22)
        Me.InvoiceBut.TabIndex = 2
        Me.InvoiceBut.Tag = "Click to load Invoicing"
        Me.InvoiceBut.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 300
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(455, 6)
        Me.Panel2.TabIndex = 1
        '
        'GhostBut
        '
        Me.GhostBut.BackColor = System.Drawing.Color.Blue
        Me.GhostBut.BackgroundImage = CType(resources.GetObject("GhostBut.BackgroundImage"), System.Drawing.Image)
        Me.GhostBut.FlatAppearance.BorderSize = 0
        Me.GhostBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GhostBut.Location = New System.Drawing.Point(21, 0)
        Me.GhostBut.Name = "GhostBut"
        Me.GhostBut.Size = New System.Drawing.Size(19, 19)
        Me.GhostBut.TabIndex = 15
        Me.GhostBut.Tag = "Click to Ghost out Menu "
        Me.GhostBut.Text = " "
        Me.GhostBut.UseVisualStyleBackColor = False
        '
        'HelpBut
        '
        Me.HelpBut.BackColor = System.Drawing.Color.Green
        Me.HelpBut.BackgroundImage = CType(resources.GetObject("HelpBut.BackgroundImage"), System.Drawing.Image)
        Me.HelpBut.Cursor = System.Windows.Forms.Cursors.Help
        Me.HelpBut.FlatAppearance.BorderSize = 0
        Me.HelpBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HelpBut.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.HelpBut.Location = New System.Drawing.Point(0, 0)
        Me.HelpBut.Name = "HelpBut"
        Me.HelpBut.Size = New System.Drawing.Size(19, 19)
        Me.HelpBut.TabIndex = 16
        Me.HelpBut.Tag = "Click to Show Help "
        Me.HelpBut.Text = " "
        Me.HelpBut.UseVisualStyleBackColor = False
        '
        'XBut
        '
        Me.XBut.BackColor = System.Drawing.Color.Red
        Me.XBut.BackgroundImage = CType(resources.GetObject("XBut.BackgroundImage"), System.Drawing.Image)
        Me.XBut.FlatAppearance.BorderSize = 0
        Me.XBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.XBut.Location = New System.Drawing.Point(63, 0)
        Me.XBut.Name = "XBut"
        Me.XBut.Size = New System.Drawing.Size(19, 19)
        Me.XBut.TabIndex = 17
        Me.XBut.Tag = "Click to Exit Bizz Wizz "
        Me.XBut.Text = " "
        Me.XBut.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.BackgroundImage = CType(resources.GetObject("Panel3.BackgroundImage"), System.Drawing.Image)
        Me.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel3.Location = New System.Drawing.Point(353, 32)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(102, 22)
        Me.Panel3.TabIndex = 2
        '
        'MaxBut
        '
        Me.MaxBut.BackColor = System.Drawing.Color.Blue
        Me.MaxBut.BackgroundImage = CType(resources.GetObject("MaxBut.BackgroundImage"), System.Drawing.Image)
        Me.MaxBut.FlatAppearance.BorderSize = 0
        Me.MaxBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MaxBut.Location = New System.Drawing.Point(42, 0)
        Me.MaxBut.Name = "MaxBut"
        Me.MaxBut.Size = New System.Drawing.Size(19, 19)
        Me.MaxBut.TabIndex = 18
        Me.MaxBut.Tag = "Click to show full size Menu. "
        Me.MaxBut.UseVisualStyleBackColor = False
        '
        'ButPanel
        '
        Me.ButPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.ButPanel.Controls.Add(Me.XBut)
        Me.ButPanel.Controls.Add(Me.GhostBut)
        Me.ButPanel.Controls.Add(Me.MaxBut)
        Me.ButPanel.Controls.Add(Me.HelpBut)
        Me.ButPanel.Location = New System.Drawing.Point(364, 28)
        Me.ButPanel.Name = "ButPanel"
        Me.ButPanel.Size = New System.Drawing.Size(82, 19)
        Me.ButPanel.TabIndex = 19
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(185, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 13)
        Me.Label1.TabIndex = 20
        '
        'helpbox
        '
        Me.helpbox.AutoSize = True
        Me.helpbox.BackColor = System.Drawing.Color.PapayaWhip
        Me.helpbox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.helpbox.Location = New System.Drawing.Point(132, 41)
        Me.helpbox.Name = "helpbox"
        Me.helpbox.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.helpbox.Size = New System.Drawing.Size(120, 16)
        Me.helpbox.TabIndex = 21
        Me.helpbox.Text = "Bizz Wizz Tool Bar"
        Me.helpbox.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.LightSlateGray
        Me.ClientSize = New System.Drawing.Size(455, 57)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ButPanel)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.BackPanel)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.helpbox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.TransparencyKey = System.Drawing.Color.LightSlateGray
        Me.BackPanel.ResumeLayout(False)
        Me.PathPanel.ResumeLayout(False)
        CType(Me.LeftEnd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RightEnd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ButPanel.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BackPanel As System.Windows.Forms.Panel
    Friend WithEvents RightEnd As System.Windows.Forms.PictureBox
    Friend WithEvents LeftEnd As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents PathPanel As System.Windows.Forms.Panel
    Friend WithEvents XBut As System.Windows.Forms.Button
    Friend WithEvents HelpBut As System.Windows.Forms.Button
    Friend WithEvents GhostBut As System.Windows.Forms.Button
    Friend WithEvents PathLabel As System.Windows.Forms.Label
    Friend WithEvents DiaryBut As System.Windows.Forms.Button
    Friend WithEvents PhoneBut As System.Windows.Forms.Button
    Friend WithEvents DocBut As System.Windows.Forms.Button
    Friend WithEvents CreditBut As System.Windows.Forms.Button
    Friend WithEvents SaleBut As System.Windows.Forms.Button
    Friend WithEvents LedgerBut As System.Windows.Forms.Button
    Friend WithEvents UnlockBut As System.Windows.Forms.Button
    Friend WithEvents CalcBut As System.Windows.Forms.Button
    Friend WithEvents BackupBut As System.Windows.Forms.Button
    Friend WithEvents DesignBut As System.Windows.Forms.Button
    Friend WithEvents OrderBut As System.Windows.Forms.Button
    Friend WithEvents StockBut As System.Windows.Forms.Button
    Friend WithEvents InvoiceBut As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents MaxBut As System.Windows.Forms.Button
    Friend WithEvents ButPanel As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents helpbox As System.Windows.Forms.Label
End Class
