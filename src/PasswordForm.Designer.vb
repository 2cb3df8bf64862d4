<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PasswordForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PasswordForm))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.unlockck = New System.Windows.Forms.CheckBox
        Me.PinLabel = New System.Windows.Forms.Label
        Me.PasswordBox = New System.Windows.Forms.MaskedTextBox
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Exit_Button = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Silver
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.unlockck)
        Me.Panel1.Controls.Add(Me.PinLabel)
        Me.Panel1.Controls.Add(Me.PasswordBox)
        Me.Panel1.Controls.Add(Me.OK_Button)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Exit_Button)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(230, 160)
        Me.Panel1.TabIndex = 17
        '
        'unlockck
        '
        Me.unlockck.AutoSize = True
        Me.unlockck.BackColor = System.Drawing.Color.Transparent
        Me.unlockck.Location = New System.Drawing.Point(17, 73)
        Me.unlockck.Name = "unlockck"
        Me.unlockck.Size = New System.Drawing.Size(208, 17)
        Me.unlockck.TabIndex = 5
        Me.unlockck.Text = "&Keep unlocked until program is closed "
        Me.unlockck.UseVisualStyleBackColor = False
        '
        'PinLabel
        '
        Me.PinLabel.BackColor = System.Drawing.Color.Gainsboro
        Me.PinLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PinLabel.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PinLabel.Location = New System.Drawing.Point(17, 14)
        Me.PinLabel.Name = "PinLabel"
        Me.PinLabel.Size = New System.Drawing.Size(195, 21)
        Me.PinLabel.TabIndex = 4
        Me.PinLabel.Text = "Bizz Wizz Change Pin"
        Me.PinLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PasswordBox
        '
        Me.PasswordBox.BackColor = System.Drawing.Color.White
        Me.PasswordBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PasswordBox.Location = New System.Drawing.Point(121, 44)
        Me.PasswordBox.Name = "PasswordBox"
        Me.PasswordBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.PasswordBox.Size = New System.Drawing.Size(83, 22)
        Me.PasswordBox.TabIndex = 0
        Me.PasswordBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OK_Button.BackColor = System.Drawing.Color.Transparent
        Me.OK_Button.BackgroundImage = CType(resources.GetObject("OK_Button.BackgroundImage"), System.Drawing.Image)
        Me.OK_Button.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.OK_Button.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.OK_Button.FlatAppearance.BorderSize = 0
        Me.OK_Button.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.OK_Button.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.OK_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OK_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OK_Button.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.OK_Button.Location = New System.Drawing.Point(131, 98)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(75, 44)
        Me.OK_Button.TabIndex = 1
        Me.OK_Button.Tag = "Save changes and exit."
        Me.OK_Button.Text = "&OK"
        Me.OK_Button.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(29, 47)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Enter PIN:"
        '
        'Exit_Button
        '
        Me.Exit_Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Exit_Button.BackColor = System.Drawing.Color.Transparent
        Me.Exit_Button.BackgroundImage = CType(resources.GetObject("Exit_Button.BackgroundImage"), System.Drawing.Image)
        Me.Exit_Button.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Exit_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Exit_Button.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.Exit_Button.FlatAppearance.BorderSize = 0
        Me.Exit_Button.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.Exit_Button.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Exit_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Exit_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Exit_Button.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Exit_Button.Location = New System.Drawing.Point(23, 98)
        Me.Exit_Button.Name = "Exit_Button"
        Me.Exit_Button.Size = New System.Drawing.Size(75, 44)
        Me.Exit_Button.TabIndex = 2
        Me.Exit_Button.Tag = "Exit without saving changes."
        Me.Exit_Button.Text = "E&XIT"
        Me.Exit_Button.UseVisualStyleBackColor = False
        '
        'PasswordForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(230, 160)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PasswordForm"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pin "
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PasswordBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Exit_Button As System.Windows.Forms.Button
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PinLabel As System.Windows.Forms.Label
    Friend WithEvents unlockck As System.Windows.Forms.CheckBox

End Class
