<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class unlockForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(unlockForm))
        Me.codeLabel = New System.Windows.Forms.Label
        Me.unlockBox = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.ulPanel = New System.Windows.Forms.Panel
        Me.Label10 = New System.Windows.Forms.Label
        Me.regoBut = New System.Windows.Forms.Button
        Me.okBut = New System.Windows.Forms.Button
        Me.EmgBut = New System.Windows.Forms.Button
        Me.emailBut = New System.Windows.Forms.Button
        Me.ExitBut = New System.Windows.Forms.Button
        Me.snPanel = New System.Windows.Forms.Panel
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.oksnBut = New System.Windows.Forms.Button
        Me.snBox = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.dateLabel = New System.Windows.Forms.Label
        Me.HelpBox = New System.Windows.Forms.Label
        Me.TopPanel = New System.Windows.Forms.Panel
        Me.verLabel = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label20 = New System.Windows.Forms.Label
        Me.topbutpanel = New System.Windows.Forms.Panel
        Me.HelpBut = New System.Windows.Forms.Button
        Me.texitbut = New System.Windows.Forms.Button
        Me.ulPanel.SuspendLayout()
        Me.snPanel.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.TopPanel.SuspendLayout()
        Me.topbutpanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'codeLabel
        '
        Me.codeLabel.BackColor = System.Drawing.Color.White
        Me.codeLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.codeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.codeLabel.ForeColor = System.Drawing.Color.DimGray
        Me.codeLabel.Location = New System.Drawing.Point(291, 185)
        Me.codeLabel.Name = "codeLabel"
        Me.codeLabel.Size = New System.Drawing.Size(209, 26)
        Me.codeLabel.TabIndex = 4
        Me.codeLabel.Tag = "Quote this code to BW to get your unlock number."
        Me.codeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'unlockBox
        '
        Me.unlockBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.unlockBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.unlockBox.ForeColor = System.Drawing.Color.Black
        Me.unlockBox.Location = New System.Drawing.Point(291, 231)
        Me.unlockBox.Name = "unlockBox"
        Me.unlockBox.Size = New System.Drawing.Size(209, 26)
        Me.unlockBox.TabIndex = 5
        Me.unlockBox.Tag = "Type in the Unlock No. Supplied. Note code changes each time."
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(20, 185)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(265, 26)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Quote This  Key Code To Us "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(13, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(480, 164)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = resources.GetString("Label2.Text")
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(20, 230)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(265, 26)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Enter Your  Un-Lock Number "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ulPanel
        '
        Me.ulPanel.BackgroundImage = CType(resources.GetObject("ulPanel.BackgroundImage"), System.Drawing.Image)
        Me.ulPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ulPanel.Controls.Add(Me.Label10)
        Me.ulPanel.Controls.Add(Me.regoBut)
        Me.ulPanel.Controls.Add(Me.Label3)
        Me.ulPanel.Controls.Add(Me.Label2)
        Me.ulPanel.Controls.Add(Me.Label1)
        Me.ulPanel.Controls.Add(Me.unlockBox)
        Me.ulPanel.Controls.Add(Me.codeLabel)
        Me.ulPanel.Controls.Add(Me.okBut)
        Me.ulPanel.Controls.Add(Me.EmgBut)
        Me.ulPanel.Controls.Add(Me.emailBut)
        Me.ulPanel.Controls.Add(Me.ExitBut)
        Me.ulPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ulPanel.Location = New System.Drawing.Point(0, 53)
        Me.ulPanel.Name = "ulPanel"
        Me.ulPanel.Size = New System.Drawing.Size(520, 371)
        Me.ulPanel.TabIndex = 12
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(40, 265)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(463, 13)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "NOTE: If POINT OF SALE does not unlock check your license and serial number and r" & _
            "e-unlock. "
        '
        'regoBut
        '
        Me.regoBut.BackColor = System.Drawing.Color.Transparent
        Me.regoBut.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.regoBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.regoBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.regoBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.regoBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.regoBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.regoBut.Image = CType(resources.GetObject("regoBut.Image"), System.Drawing.Image)
        Me.regoBut.Location = New System.Drawing.Point(118, 286)
        Me.regoBut.Name = "regoBut"
        Me.regoBut.Size = New System.Drawing.Size(89, 72)
        Me.regoBut.TabIndex = 8
        Me.regoBut.Tag = "Click to Print your Rego Form."
        Me.regoBut.Text = "Print &Rego"
        Me.regoBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.regoBut.UseVisualStyleBackColor = False
        '
        'okBut
        '
        Me.okBut.BackColor = System.Drawing.Color.Transparent
        Me.okBut.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.okBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.okBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.okBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.okBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.okBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.okBut.Image = CType(resources.GetObject("okBut.Image"), System.Drawing.Image)
        Me.okBut.Location = New System.Drawing.Point(411, 286)
        Me.okBut.Name = "okBut"
        Me.okBut.Size = New System.Drawing.Size(89, 72)
        Me.okBut.TabIndex = 3
        Me.okBut.Tag = "Click to Ok the Unlock number entered."
        Me.okBut.Text = "&Ok Unlock"
        Me.okBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.okBut.UseVisualStyleBackColor = False
        '
        'EmgBut
        '
        Me.EmgBut.BackColor = System.Drawing.Color.Transparent
        Me.EmgBut.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.EmgBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.EmgBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EmgBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EmgBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmgBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.EmgBut.Image = CType(resources.GetObject("EmgBut.Image"), System.Drawing.Image)
        Me.EmgBut.Location = New System.Drawing.Point(308, 286)
        Me.EmgBut.Name = "EmgBut"
        Me.EmgBut.Size = New System.Drawing.Size(97, 72)
        Me.EmgBut.TabIndex = 2
        Me.EmgBut.Tag = "Click to unlock for 7 days to have time to get your Unlock."
        Me.EmgBut.Text = "Emergency Unlock &7 days"
        Me.EmgBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.EmgBut.UseVisualStyleBackColor = False
        '
        'emailBut
        '
        Me.emailBut.BackColor = System.Drawing.Color.Transparent
        Me.emailBut.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.emailBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.emailBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.emailBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.emailBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.emailBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.emailBut.Image = CType(resources.GetObject("emailBut.Image"), System.Drawing.Image)
        Me.emailBut.Location = New System.Drawing.Point(213, 286)
        Me.emailBut.Name = "emailBut"
        Me.emailBut.Size = New System.Drawing.Size(89, 72)
        Me.emailBut.TabIndex = 1
        Me.emailBut.Tag = "Click to Email GarroNex For a Unlock Number"
        Me.emailBut.Text = "&Email For Unlock"
        Me.emailBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.emailBut.UseVisualStyleBackColor = False
        '
        'ExitBut
        '
        Me.ExitBut.BackColor = System.Drawing.Color.Transparent
        Me.ExitBut.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ExitBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ExitBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ExitBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExitBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ExitBut.Image = My.Resources.Resources._EXIT
        Me.ExitBut.Location = New System.Drawing.Point(20, 286)
        Me.ExitBut.Name = "ExitBut"
        Me.ExitBut.Size = New System.Drawing.Size(89, 72)
        Me.ExitBut.TabIndex = 0
        Me.ExitBut.Tag = "Click to Close the GarroNex Unlock."
        Me.ExitBut.Text = "E&xit"
        Me.ExitBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ExitBut.UseVisualStyleBackColor = False
        '
        'snPanel
        '
        Me.snPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.snPanel.BackgroundImage = CType(resources.GetObject("snPanel.BackgroundImage"), System.Drawing.Image)
        Me.snPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.snPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.snPanel.Controls.Add(Me.Label11)
        Me.snPanel.Controls.Add(Me.Label9)
        Me.snPanel.Controls.Add(Me.Label8)
        Me.snPanel.Controls.Add(Me.oksnBut)
        Me.snPanel.Controls.Add(Me.snBox)
        Me.snPanel.Controls.Add(Me.Label7)
        Me.snPanel.Controls.Add(Me.Label6)
        Me.snPanel.Controls.Add(Me.Label5)
        Me.snPanel.Controls.Add(Me.Label4)
        Me.snPanel.Location = New System.Drawing.Point(1, 55)
        Me.snPanel.Name = "snPanel"
        Me.snPanel.Size = New System.Drawing.Size(261, 236)
        Me.snPanel.TabIndex = 13
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.ForeColor = System.Drawing.Color.Firebrick
        Me.Label11.Location = New System.Drawing.Point(22, 184)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(153, 34)
        Me.Label11.TabIndex = 8
        Me.Label11.Text = "DO NOT put your unlock code in this box just press Ok"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Sienna
        Me.Label9.Location = New System.Drawing.Point(20, 21)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(219, 26)
        Me.Label9.TabIndex = 7
        Me.Label9.Text = "SERIAL NUMBER"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(27, 67)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(212, 76)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "Please Enter Your" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Seria" & _
            "l Number From C.D." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "OR " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Leave Blank Fo" & _
            "r Trial"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'oksnBut
        '
        Me.oksnBut.Location = New System.Drawing.Point(181, 189)
        Me.oksnBut.Name = "oksnBut"
        Me.oksnBut.Size = New System.Drawing.Size(58, 30)
        Me.oksnBut.TabIndex = 5
        Me.oksnBut.Tag = "Click to ok Serial number."
        Me.oksnBut.Text = "&Ok"
        Me.oksnBut.UseVisualStyleBackColor = True
        '
        'snBox
        '
        Me.snBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.snBox.Location = New System.Drawing.Point(20, 146)
        Me.snBox.Name = "snBox"
        Me.snBox.Size = New System.Drawing.Size(219, 26)
        Me.snBox.TabIndex = 4
        Me.snBox.Tag = "Enter Your Serial Number from your C.D.  "
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label7.Location = New System.Drawing.Point(2, 232)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(255, 2)
        Me.Label7.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label6.Location = New System.Drawing.Point(257, 2)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(2, 232)
        Me.Label6.TabIndex = 2
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label5.Location = New System.Drawing.Point(0, 2)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(2, 232)
        Me.Label5.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label4.Location = New System.Drawing.Point(0, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(259, 2)
        Me.Label4.TabIndex = 0
        '
        'Panel3
        '
        Me.Panel3.BackgroundImage = CType(resources.GetObject("Panel3.BackgroundImage"), System.Drawing.Image)
        Me.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel3.Controls.Add(Me.dateLabel)
        Me.Panel3.Controls.Add(Me.HelpBox)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 424)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(520, 34)
        Me.Panel3.TabIndex = 11
        '
        'dateLabel
        '
        Me.dateLabel.BackColor = System.Drawing.Color.Silver
        Me.dateLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dateLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateLabel.Location = New System.Drawing.Point(374, 9)
        Me.dateLabel.Name = "dateLabel"
        Me.dateLabel.Size = New System.Drawing.Size(138, 18)
        Me.dateLabel.TabIndex = 1
        Me.dateLabel.Text = "Date"
        '
        'HelpBox
        '
        Me.HelpBox.BackColor = System.Drawing.Color.Silver
        Me.HelpBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HelpBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpBox.Location = New System.Drawing.Point(13, 9)
        Me.HelpBox.Name = "HelpBox"
        Me.HelpBox.Size = New System.Drawing.Size(355, 18)
        Me.HelpBox.TabIndex = 0
        Me.HelpBox.Text = " "
        Me.HelpBox.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TopPanel
        '
        Me.TopPanel.BackgroundImage = CType(resources.GetObject("TopPanel.BackgroundImage"), System.Drawing.Image)
        Me.TopPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TopPanel.Controls.Add(Me.verLabel)
        Me.TopPanel.Controls.Add(Me.Panel2)
        Me.TopPanel.Controls.Add(Me.Label20)
        Me.TopPanel.Controls.Add(Me.topbutpanel)
        Me.TopPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.TopPanel.Location = New System.Drawing.Point(0, 0)
        Me.TopPanel.Name = "TopPanel"
        Me.TopPanel.Size = New System.Drawing.Size(520, 53)
        Me.TopPanel.TabIndex = 10
        '
        'verLabel
        '
        Me.verLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.verLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.verLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.verLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.verLabel.ForeColor = System.Drawing.Color.Black
        Me.verLabel.Location = New System.Drawing.Point(369, 12)
        Me.verLabel.Name = "verLabel"
        Me.verLabel.Size = New System.Drawing.Size(84, 28)
        Me.verLabel.TabIndex = 8
        Me.verLabel.Text = "14.12"
        Me.verLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(99, 14)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(272, 24)
        Me.Label20.TabIndex = 59
        Me.Label20.Text = "GarroNex Unlock        Version "
        '
        'topbutpanel
        '
        Me.topbutpanel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.topbutpanel.BackColor = System.Drawing.Color.LightGray
        Me.topbutpanel.Controls.Add(Me.HelpBut)
        Me.topbutpanel.Controls.Add(Me.texitbut)
        Me.topbutpanel.Location = New System.Drawing.Point(456, 12)
        Me.topbutpanel.Name = "topbutpanel"
        Me.topbutpanel.Size = New System.Drawing.Size(56, 28)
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
        Me.texitbut.Location = New System.Drawing.Point(28, 0)
        Me.texitbut.Margin = New System.Windows.Forms.Padding(0)
        Me.texitbut.Name = "texitbut"
        Me.texitbut.Size = New System.Drawing.Size(28, 28)
        Me.texitbut.TabIndex = 19
        Me.texitbut.TabStop = False
        Me.texitbut.Tag = "Click to Close the GarroNex Unlock."
        Me.texitbut.Text = "      X"
        Me.texitbut.UseVisualStyleBackColor = False
        '
        'unlockForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(520, 458)
        Me.ControlBox = False
        Me.Controls.Add(Me.snPanel)
        Me.Controls.Add(Me.ulPanel)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.TopPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "unlockForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Tag = "0"
        Me.Text = "Form4"
        Me.ulPanel.ResumeLayout(False)
        Me.ulPanel.PerformLayout()
        Me.snPanel.ResumeLayout(False)
        Me.snPanel.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.TopPanel.ResumeLayout(False)
        Me.TopPanel.PerformLayout()
        Me.topbutpanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ExitBut As System.Windows.Forms.Button
    Friend WithEvents emailBut As System.Windows.Forms.Button
    Friend WithEvents EmgBut As System.Windows.Forms.Button
    Friend WithEvents okBut As System.Windows.Forms.Button
    Friend WithEvents codeLabel As System.Windows.Forms.Label
    Friend WithEvents unlockBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents verLabel As System.Windows.Forms.Label
    Friend WithEvents TopPanel As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents topbutpanel As System.Windows.Forms.Panel
    Friend WithEvents HelpBut As System.Windows.Forms.Button
    Friend WithEvents texitbut As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents dateLabel As System.Windows.Forms.Label
    Friend WithEvents HelpBox As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ulPanel As System.Windows.Forms.Panel
    Friend WithEvents snPanel As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents oksnBut As System.Windows.Forms.Button
    Friend WithEvents snBox As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents regoBut As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
End Class
