<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EmailForm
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
      Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EmailForm))
      Me.SendMessageBut = New System.Windows.Forms.Button
      Me.Cancelbut = New System.Windows.Forms.Button
      Me.Label3 = New System.Windows.Forms.Label
      Me.Label2 = New System.Windows.Forms.Label
      Me.Label1 = New System.Windows.Forms.Label
      Me.SubjectTxt = New System.Windows.Forms.TextBox
      Me.ToTxt = New System.Windows.Forms.TextBox
      Me.FromTxt = New System.Windows.Forms.TextBox
      Me.Label4 = New System.Windows.Forms.Label
      Me.MessageTxt = New System.Windows.Forms.TextBox
      Me.SaveSettingsbut = New System.Windows.Forms.Button
      Me.Label5 = New System.Windows.Forms.Label
      Me.HostnameTxt = New System.Windows.Forms.TextBox
      Me.Attachlst = New System.Windows.Forms.ListBox
      Me.Label6 = New System.Windows.Forms.Label
      Me.AttachBut = New System.Windows.Forms.Button
      Me.OpenFileDlg = New System.Windows.Forms.OpenFileDialog
      Me.delbut = New System.Windows.Forms.Button
      Me.outlookbut = New System.Windows.Forms.Button
      Me.topbutpanel = New System.Windows.Forms.Panel
      Me.helpBut = New System.Windows.Forms.Button
      Me.tmaxbut = New System.Windows.Forms.Button
      Me.texitbut = New System.Windows.Forms.Button
      Me.Tminbut = New System.Windows.Forms.Button
      Me.helpbox = New System.Windows.Forms.Label
      Me.Label7 = New System.Windows.Forms.Label
      Me.C1Spell1 = New C1.Win.C1Spell.C1Spell
      Me.savePanel = New System.Windows.Forms.Panel
      Me.credOkBut = New System.Windows.Forms.Button
      Me.Label10 = New System.Windows.Forms.Label
      Me.PassWordBox = New System.Windows.Forms.TextBox
      Me.UserNameBox = New System.Windows.Forms.TextBox
      Me.Label8 = New System.Windows.Forms.Label
      Me.Label9 = New System.Windows.Forms.Label
      Me.topbutpanel.SuspendLayout()
      Me.savePanel.SuspendLayout()
      Me.SuspendLayout()
      '
      'SendMessageBut
      '
      Me.SendMessageBut.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me.SendMessageBut.BackColor = System.Drawing.Color.Transparent
      Me.SendMessageBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.SendMessageBut.Location = New System.Drawing.Point(598, 548)
      Me.SendMessageBut.Name = "SendMessageBut"
      Me.SendMessageBut.Size = New System.Drawing.Size(112, 35)
      Me.SendMessageBut.TabIndex = 6
      Me.SendMessageBut.Tag = "Click to send email message"
      Me.SendMessageBut.Text = "Send Message"
      Me.SendMessageBut.UseVisualStyleBackColor = False
      '
      'Cancelbut
      '
      Me.Cancelbut.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me.Cancelbut.BackColor = System.Drawing.Color.Transparent
      Me.Cancelbut.DialogResult = System.Windows.Forms.DialogResult.Cancel
      Me.Cancelbut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Cancelbut.Location = New System.Drawing.Point(513, 548)
      Me.Cancelbut.Name = "Cancelbut"
      Me.Cancelbut.Size = New System.Drawing.Size(67, 35)
      Me.Cancelbut.TabIndex = 8
      Me.Cancelbut.Tag = "Click to cancel this email"
      Me.Cancelbut.Text = "Cancel"
      Me.Cancelbut.UseVisualStyleBackColor = False
      '
      'Label3
      '
      Me.Label3.AutoSize = True
      Me.Label3.BackColor = System.Drawing.Color.Transparent
      Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
      Me.Label3.Location = New System.Drawing.Point(7, 99)
      Me.Label3.Name = "Label3"
      Me.Label3.Size = New System.Drawing.Size(56, 16)
      Me.Label3.TabIndex = 12
      Me.Label3.Text = "Subject:"
      '
      'Label2
      '
      Me.Label2.AutoSize = True
      Me.Label2.BackColor = System.Drawing.Color.Transparent
      Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
      Me.Label2.Location = New System.Drawing.Point(5, 71)
      Me.Label2.Name = "Label2"
      Me.Label2.Size = New System.Drawing.Size(28, 16)
      Me.Label2.TabIndex = 11
      Me.Label2.Text = "To:"
      '
      'Label1
      '
      Me.Label1.AutoSize = True
      Me.Label1.BackColor = System.Drawing.Color.Transparent
      Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
      Me.Label1.Location = New System.Drawing.Point(7, 43)
      Me.Label1.Name = "Label1"
      Me.Label1.Size = New System.Drawing.Size(42, 16)
      Me.Label1.TabIndex = 10
      Me.Label1.Text = "From:"
      '
      'SubjectTxt
      '
      Me.SubjectTxt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                  Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me.SubjectTxt.BackColor = System.Drawing.Color.WhiteSmoke
      Me.SubjectTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.SubjectTxt.Location = New System.Drawing.Point(61, 96)
      Me.SubjectTxt.Name = "SubjectTxt"
      Me.SubjectTxt.Size = New System.Drawing.Size(284, 22)
      Me.SubjectTxt.TabIndex = 4
      Me.SubjectTxt.Tag = "Enter a short note about this email."
      Me.SubjectTxt.WordWrap = False
      '
      'ToTxt
      '
      Me.ToTxt.BackColor = System.Drawing.Color.WhiteSmoke
      Me.ToTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.ToTxt.Location = New System.Drawing.Point(62, 68)
      Me.ToTxt.Name = "ToTxt"
      Me.ToTxt.Size = New System.Drawing.Size(283, 22)
      Me.ToTxt.TabIndex = 3
      Me.ToTxt.Tag = "Enter the email address for the person you are sending to. eg( someone@company.ex" & _
          "ample )"
      Me.ToTxt.WordWrap = False
      '
      'FromTxt
      '
      Me.FromTxt.BackColor = System.Drawing.Color.WhiteSmoke
      Me.FromTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.FromTxt.Location = New System.Drawing.Point(61, 40)
      Me.FromTxt.Name = "FromTxt"
      Me.FromTxt.Size = New System.Drawing.Size(284, 22)
      Me.FromTxt.TabIndex = 2
      Me.FromTxt.Tag = "Enter your email address eg( YOU@internet.com.au )"
      Me.FromTxt.WordWrap = False
      '
      'Label4
      '
      Me.Label4.AutoSize = True
      Me.Label4.BackColor = System.Drawing.Color.Transparent
      Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
      Me.Label4.Location = New System.Drawing.Point(6, 124)
      Me.Label4.Name = "Label4"
      Me.Label4.Size = New System.Drawing.Size(68, 16)
      Me.Label4.TabIndex = 14
      Me.Label4.Text = "Message:"
      '
      'MessageTxt
      '
      Me.MessageTxt.AcceptsReturn = True
      Me.MessageTxt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                  Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me.MessageTxt.BackColor = System.Drawing.Color.WhiteSmoke
      Me.MessageTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.MessageTxt.Location = New System.Drawing.Point(9, 143)
      Me.MessageTxt.Multiline = True
      Me.MessageTxt.Name = "MessageTxt"
      Me.MessageTxt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
      Me.MessageTxt.Size = New System.Drawing.Size(701, 81)
      Me.MessageTxt.TabIndex = 5
      Me.MessageTxt.Tag = "Enter your message."
      '
      'SaveSettingsbut
      '
      Me.SaveSettingsbut.BackColor = System.Drawing.Color.Transparent
      Me.SaveSettingsbut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.SaveSettingsbut.Location = New System.Drawing.Point(293, 6)
      Me.SaveSettingsbut.Name = "SaveSettingsbut"
      Me.SaveSettingsbut.Size = New System.Drawing.Size(52, 28)
      Me.SaveSettingsbut.TabIndex = 1
      Me.SaveSettingsbut.Tag = "Click to save the SMTP  and From addresses."
      Me.SaveSettingsbut.Text = "Save "
      Me.SaveSettingsbut.UseVisualStyleBackColor = False
      '
      'Label5
      '
      Me.Label5.AutoSize = True
      Me.Label5.BackColor = System.Drawing.Color.Transparent
      Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
      Me.Label5.Location = New System.Drawing.Point(6, 15)
      Me.Label5.Name = "Label5"
      Me.Label5.Size = New System.Drawing.Size(49, 16)
      Me.Label5.TabIndex = 18
      Me.Label5.Text = "SMTP "
      '
      'HostnameTxt
      '
      Me.HostnameTxt.BackColor = System.Drawing.Color.WhiteSmoke
      Me.HostnameTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.HostnameTxt.Location = New System.Drawing.Point(61, 12)
      Me.HostnameTxt.Name = "HostnameTxt"
      Me.HostnameTxt.Size = New System.Drawing.Size(226, 22)
      Me.HostnameTxt.TabIndex = 0
      Me.HostnameTxt.Tag = "Enter your SMTP address eg( mail.internet.com.au )"
      Me.HostnameTxt.WordWrap = False
      '
      'Attachlst
      '
      Me.Attachlst.AllowDrop = True
      Me.Attachlst.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                  Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me.Attachlst.BackColor = System.Drawing.Color.WhiteSmoke
      Me.Attachlst.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Attachlst.FormattingEnabled = True
      Me.Attachlst.HorizontalScrollbar = True
      Me.Attachlst.IntegralHeight = False
      Me.Attachlst.ItemHeight = 16
      Me.Attachlst.Location = New System.Drawing.Point(363, 40)
      Me.Attachlst.Name = "Attachlst"
      Me.Attachlst.Size = New System.Drawing.Size(347, 78)
      Me.Attachlst.TabIndex = 9
      Me.Attachlst.Tag = "Your attached documents"
      '
      'Label6
      '
      Me.Label6.AutoSize = True
      Me.Label6.BackColor = System.Drawing.Color.Transparent
      Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
      Me.Label6.Location = New System.Drawing.Point(363, 18)
      Me.Label6.Name = "Label6"
      Me.Label6.Size = New System.Drawing.Size(84, 16)
      Me.Label6.TabIndex = 21
      Me.Label6.Text = "Attachments:"
      '
      'AttachBut
      '
      Me.AttachBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.AttachBut.Location = New System.Drawing.Point(453, 6)
      Me.AttachBut.Name = "AttachBut"
      Me.AttachBut.Size = New System.Drawing.Size(52, 28)
      Me.AttachBut.TabIndex = 10
      Me.AttachBut.Tag = "Click to add attachments to tis email message."
      Me.AttachBut.Text = "Add"
      Me.AttachBut.UseVisualStyleBackColor = True
      '
      'OpenFileDlg
      '
      Me.OpenFileDlg.Filter = "All files (*.*)|*.*"
      Me.OpenFileDlg.FilterIndex = 0
      Me.OpenFileDlg.Multiselect = True
      '
      'delbut
      '
      Me.delbut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.delbut.Location = New System.Drawing.Point(509, 6)
      Me.delbut.Name = "delbut"
      Me.delbut.Size = New System.Drawing.Size(52, 28)
      Me.delbut.TabIndex = 11
      Me.delbut.Tag = "Click to delete the highlighted attachment."
      Me.delbut.Text = "Delete"
      Me.delbut.UseVisualStyleBackColor = True
      '
      'outlookbut
      '
      Me.outlookbut.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me.outlookbut.BackColor = System.Drawing.Color.Transparent
      Me.outlookbut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.outlookbut.Location = New System.Drawing.Point(12, 548)
      Me.outlookbut.Name = "outlookbut"
      Me.outlookbut.Size = New System.Drawing.Size(112, 35)
      Me.outlookbut.TabIndex = 7
      Me.outlookbut.Tag = "Click to use outlook to send this email. "
      Me.outlookbut.Text = "Use Outlook"
      Me.outlookbut.UseVisualStyleBackColor = False
      '
      'topbutpanel
      '
      Me.topbutpanel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me.topbutpanel.BackColor = System.Drawing.Color.Transparent
      Me.topbutpanel.Controls.Add(Me.helpBut)
      Me.topbutpanel.Controls.Add(Me.tmaxbut)
      Me.topbutpanel.Controls.Add(Me.texitbut)
      Me.topbutpanel.Controls.Add(Me.Tminbut)
      Me.topbutpanel.Location = New System.Drawing.Point(598, 6)
      Me.topbutpanel.Name = "topbutpanel"
      Me.topbutpanel.Size = New System.Drawing.Size(113, 28)
      Me.topbutpanel.TabIndex = 61
      '
      'helpBut
      '
      Me.helpBut.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me.helpBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
      Me.helpBut.BackgroundImage = My.Resources.Resources.buthelp
      Me.helpBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
      Me.helpBut.FlatAppearance.BorderColor = System.Drawing.Color.White
      Me.helpBut.FlatAppearance.BorderSize = 0
      Me.helpBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Green
      Me.helpBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
      Me.helpBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
      Me.helpBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.helpBut.ForeColor = System.Drawing.Color.White
      Me.helpBut.Location = New System.Drawing.Point(1, 0)
      Me.helpBut.Margin = New System.Windows.Forms.Padding(0)
      Me.helpBut.Name = "helpBut"
      Me.helpBut.Size = New System.Drawing.Size(28, 28)
      Me.helpBut.TabIndex = 0
      Me.helpBut.TabStop = False
      Me.helpBut.Tag = "Click to bring up help files"
      Me.helpBut.UseVisualStyleBackColor = False
      '
      'tmaxbut
      '
      Me.tmaxbut.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me.tmaxbut.BackColor = System.Drawing.Color.Blue
      Me.tmaxbut.BackgroundImage = CType(resources.GetObject("tmaxbut.BackgroundImage"), System.Drawing.Image)
      Me.tmaxbut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
      Me.tmaxbut.FlatAppearance.BorderSize = 0
      Me.tmaxbut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Navy
      Me.tmaxbut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.tmaxbut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
      Me.tmaxbut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.tmaxbut.ForeColor = System.Drawing.Color.White
      Me.tmaxbut.Location = New System.Drawing.Point(57, 0)
      Me.tmaxbut.Margin = New System.Windows.Forms.Padding(0)
      Me.tmaxbut.Name = "tmaxbut"
      Me.tmaxbut.Size = New System.Drawing.Size(28, 28)
      Me.tmaxbut.TabIndex = 2
      Me.tmaxbut.TabStop = False
      Me.tmaxbut.Tag = "Click to re size screen"
      Me.tmaxbut.UseVisualStyleBackColor = False
      '
      'texitbut
      '
      Me.texitbut.BackColor = System.Drawing.Color.Red
      Me.texitbut.BackgroundImage = My.Resources.Resources.butexit
      Me.texitbut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
      Me.texitbut.Dock = System.Windows.Forms.DockStyle.Right
      Me.texitbut.FlatAppearance.BorderSize = 0
      Me.texitbut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Maroon
      Me.texitbut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
      Me.texitbut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
      Me.texitbut.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.texitbut.ForeColor = System.Drawing.Color.White
      Me.texitbut.Location = New System.Drawing.Point(85, 0)
      Me.texitbut.Margin = New System.Windows.Forms.Padding(0)
      Me.texitbut.Name = "texitbut"
      Me.texitbut.Size = New System.Drawing.Size(28, 28)
      Me.texitbut.TabIndex = 3
      Me.texitbut.TabStop = False
      Me.texitbut.Tag = "Click to exit screen"
      Me.texitbut.Text = "    X"
      Me.texitbut.UseVisualStyleBackColor = False
      '
      'Tminbut
      '
      Me.Tminbut.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me.Tminbut.BackColor = System.Drawing.Color.Blue
      Me.Tminbut.BackgroundImage = My.Resources.Resources.butmin1
      Me.Tminbut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
      Me.Tminbut.FlatAppearance.BorderSize = 0
      Me.Tminbut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Navy
      Me.Tminbut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.Tminbut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
      Me.Tminbut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Tminbut.ForeColor = System.Drawing.Color.White
      Me.Tminbut.Location = New System.Drawing.Point(29, 0)
      Me.Tminbut.Margin = New System.Windows.Forms.Padding(0)
      Me.Tminbut.Name = "Tminbut"
      Me.Tminbut.Size = New System.Drawing.Size(28, 28)
      Me.Tminbut.TabIndex = 1
      Me.Tminbut.TabStop = False
      Me.Tminbut.Tag = "Click to minimze to windows toolbar"
      Me.Tminbut.UseVisualStyleBackColor = False
      '
      'helpbox
      '
      Me.helpbox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
      Me.helpbox.BackColor = System.Drawing.Color.Honeydew
      Me.helpbox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
      Me.helpbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.helpbox.Location = New System.Drawing.Point(141, 549)
      Me.helpbox.Name = "helpbox"
      Me.helpbox.Size = New System.Drawing.Size(346, 32)
      Me.helpbox.TabIndex = 62
      Me.helpbox.Text = "Label7"
      Me.helpbox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
      '
      'Label7
      '
      Me.Label7.AutoSize = True
      Me.Label7.BackColor = System.Drawing.Color.Transparent
      Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
      Me.Label7.Location = New System.Drawing.Point(393, 119)
      Me.Label7.Name = "Label7"
      Me.Label7.Size = New System.Drawing.Size(255, 13)
      Me.Label7.TabIndex = 63
      Me.Label7.Text = "Attachments List can be added to by drag and drop !"
      '
      'C1Spell1
      '
      Me.C1Spell1.CustomDictFiles = New String() {"custom.txt"}
      Me.C1Spell1.DialogChangedWord = ""
      Me.C1Spell1.DialogProp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
      Me.C1Spell1.DialogProp.Location = New System.Drawing.Point(0, 0)
      Me.C1Spell1.DialogProp.Title = "Spelling Check"
      Me.C1Spell1.HelpBtnVisible = True
      Me.C1Spell1.IgnoreWithNumbers = True
      Me.C1Spell1.IntegerTag = 0
      Me.C1Spell1.MainDictFile = ""
      Me.C1Spell1.OptionBtnVisible = True
      Me.C1Spell1.Tag = ""
      Me.C1Spell1.UnderlineColor = System.Drawing.Color.Red
      '
      'savePanel
      '
      Me.savePanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.savePanel.Controls.Add(Me.credOkBut)
      Me.savePanel.Controls.Add(Me.Label10)
      Me.savePanel.Controls.Add(Me.PassWordBox)
      Me.savePanel.Controls.Add(Me.UserNameBox)
      Me.savePanel.Controls.Add(Me.Label8)
      Me.savePanel.Controls.Add(Me.Label9)
      Me.savePanel.Location = New System.Drawing.Point(81, 19)
      Me.savePanel.Name = "savePanel"
      Me.savePanel.Size = New System.Drawing.Size(499, 163)
      Me.savePanel.TabIndex = 66
      Me.savePanel.Visible = False
      '
      'credOkBut
      '
      Me.credOkBut.BackColor = System.Drawing.Color.Transparent
      Me.credOkBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.credOkBut.Location = New System.Drawing.Point(412, 88)
      Me.credOkBut.Name = "credOkBut"
      Me.credOkBut.Size = New System.Drawing.Size(67, 50)
      Me.credOkBut.TabIndex = 20
      Me.credOkBut.Tag = "Click to save  "
      Me.credOkBut.Text = "Ok"
      Me.credOkBut.UseVisualStyleBackColor = False
      '
      'Label10
      '
      Me.Label10.BackColor = System.Drawing.Color.LightGreen
      Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
      Me.Label10.Location = New System.Drawing.Point(18, 20)
      Me.Label10.Name = "Label10"
      Me.Label10.Size = New System.Drawing.Size(459, 53)
      Me.Label10.TabIndex = 19
      Me.Label10.Text = "If you need Credentials to send an email fill in the boxes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If not leave boxes blank (mos" & _
          "t SMTP's do not need Credentials"
      Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
      '
      'PassWordBox
      '
      Me.PassWordBox.BackColor = System.Drawing.Color.WhiteSmoke
      Me.PassWordBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.PassWordBox.Location = New System.Drawing.Point(109, 116)
      Me.PassWordBox.MaxLength = 10
      Me.PassWordBox.Name = "PassWordBox"
      Me.PassWordBox.Size = New System.Drawing.Size(283, 22)
      Me.PassWordBox.TabIndex = 13
      Me.PassWordBox.Tag = "Enter the Password"
      Me.PassWordBox.WordWrap = False
      '
      'UserNameBox
      '
      Me.UserNameBox.AcceptsReturn = True
      Me.UserNameBox.BackColor = System.Drawing.Color.WhiteSmoke
      Me.UserNameBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.UserNameBox.Location = New System.Drawing.Point(108, 88)
      Me.UserNameBox.MaxLength = 20
      Me.UserNameBox.Name = "UserNameBox"
      Me.UserNameBox.Size = New System.Drawing.Size(284, 22)
      Me.UserNameBox.TabIndex = 12
      Me.UserNameBox.Tag = "Enter your Password User Name "
      Me.UserNameBox.WordWrap = False
      '
      'Label8
      '
      Me.Label8.AutoSize = True
      Me.Label8.BackColor = System.Drawing.Color.Transparent
      Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label8.ForeColor = System.Drawing.Color.White
      Me.Label8.Location = New System.Drawing.Point(23, 119)
      Me.Label8.Name = "Label8"
      Me.Label8.Size = New System.Drawing.Size(75, 15)
      Me.Label8.TabIndex = 15
      Me.Label8.Text = "Pass Word"
      '
      'Label9
      '
      Me.Label9.AutoSize = True
      Me.Label9.BackColor = System.Drawing.Color.Transparent
      Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label9.ForeColor = System.Drawing.Color.White
      Me.Label9.Location = New System.Drawing.Point(23, 91)
      Me.Label9.Name = "Label9"
      Me.Label9.Size = New System.Drawing.Size(79, 15)
      Me.Label9.TabIndex = 14
      Me.Label9.Text = "User Name"
      '
      'EmailForm
      '
      Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
      Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
      Me.BackColor = System.Drawing.Color.DarkSeaGreen
      Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
      Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
      Me.ClientSize = New System.Drawing.Size(719, 591)
      Me.ControlBox = False
      Me.Controls.Add(Me.savePanel)
      Me.Controls.Add(Me.Label7)
      Me.Controls.Add(Me.helpbox)
      Me.Controls.Add(Me.topbutpanel)
      Me.Controls.Add(Me.outlookbut)
      Me.Controls.Add(Me.SubjectTxt)
      Me.Controls.Add(Me.ToTxt)
      Me.Controls.Add(Me.FromTxt)
      Me.Controls.Add(Me.HostnameTxt)
      Me.Controls.Add(Me.delbut)
      Me.Controls.Add(Me.AttachBut)
      Me.Controls.Add(Me.Label6)
      Me.Controls.Add(Me.Attachlst)
      Me.Controls.Add(Me.Cancelbut)
      Me.Controls.Add(Me.SendMessageBut)
      Me.Controls.Add(Me.Label5)
      Me.Controls.Add(Me.SaveSettingsbut)
      Me.Controls.Add(Me.MessageTxt)
      Me.Controls.Add(Me.Label4)
      Me.Controls.Add(Me.Label3)
      Me.Controls.Add(Me.Label2)
      Me.Controls.Add(Me.Label1)
      Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
      Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
      Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
      Me.KeyPreview = True
      Me.MaximumSize = New System.Drawing.Size(735, 1000)
      Me.MinimumSize = New System.Drawing.Size(735, 360)
      Me.Name = "EmailForm"
      Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
      Me.Tag = "731, 617"
      Me.Text = "Email"
      Me.topbutpanel.ResumeLayout(False)
      Me.savePanel.ResumeLayout(False)
      Me.savePanel.PerformLayout()
      Me.ResumeLayout(False)
      Me.PerformLayout()

   End Sub
   Friend WithEvents SendMessageBut As System.Windows.Forms.Button
   Friend WithEvents Cancelbut As System.Windows.Forms.Button
   Friend WithEvents Label3 As System.Windows.Forms.Label
   Friend WithEvents Label2 As System.Windows.Forms.Label
   Friend WithEvents Label1 As System.Windows.Forms.Label
   Friend WithEvents SubjectTxt As System.Windows.Forms.TextBox
   Friend WithEvents ToTxt As System.Windows.Forms.TextBox
   Friend WithEvents FromTxt As System.Windows.Forms.TextBox
   Friend WithEvents Label4 As System.Windows.Forms.Label
   Friend WithEvents MessageTxt As System.Windows.Forms.TextBox
   Friend WithEvents SaveSettingsbut As System.Windows.Forms.Button
   Friend WithEvents Label5 As System.Windows.Forms.Label
   Friend WithEvents HostnameTxt As System.Windows.Forms.TextBox
   Friend WithEvents Attachlst As System.Windows.Forms.ListBox
   Friend WithEvents Label6 As System.Windows.Forms.Label
   Friend WithEvents AttachBut As System.Windows.Forms.Button
   Friend WithEvents OpenFileDlg As System.Windows.Forms.OpenFileDialog
   Friend WithEvents delbut As System.Windows.Forms.Button
   Friend WithEvents outlookbut As System.Windows.Forms.Button
   Friend WithEvents topbutpanel As System.Windows.Forms.Panel
   Friend WithEvents helpBut As System.Windows.Forms.Button
   Friend WithEvents tmaxbut As System.Windows.Forms.Button
   Friend WithEvents texitbut As System.Windows.Forms.Button
   Friend WithEvents Tminbut As System.Windows.Forms.Button
   Friend WithEvents helpbox As System.Windows.Forms.Label
   Friend WithEvents Label7 As System.Windows.Forms.Label
   Friend WithEvents C1Spell1 As C1.Win.C1Spell.C1Spell
   Friend WithEvents savePanel As System.Windows.Forms.Panel
   Friend WithEvents credOkBut As System.Windows.Forms.Button
   Friend WithEvents Label10 As System.Windows.Forms.Label
   Friend WithEvents PassWordBox As System.Windows.Forms.TextBox
   Friend WithEvents UserNameBox As System.Windows.Forms.TextBox
   Friend WithEvents Label8 As System.Windows.Forms.Label
   Friend WithEvents Label9 As System.Windows.Forms.Label
End Class
