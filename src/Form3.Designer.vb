<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
        Me.AllDocsBut = New System.Windows.Forms.Button
        Me.LettersBut = New System.Windows.Forms.Button
        Me.TemplatesBut = New System.Windows.Forms.Button
        Me.PicturesBut = New System.Windows.Forms.Button
        Me.WebSitesBut = New System.Windows.Forms.Button
        Me.ExitBut = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'AllDocsBut
        '
        Me.AllDocsBut.BackColor = System.Drawing.Color.Lime
        Me.AllDocsBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AllDocsBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AllDocsBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AllDocsBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllDocsBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.AllDocsBut.Location = New System.Drawing.Point(65, 38)
        Me.AllDocsBut.Name = "AllDocsBut"
        Me.AllDocsBut.Size = New System.Drawing.Size(166, 34)
        Me.AllDocsBut.TabIndex = 0
        Me.AllDocsBut.Text = "&All Documents"
        Me.AllDocsBut.UseVisualStyleBackColor = False
        '
        'LettersBut
        '
        Me.LettersBut.BackColor = System.Drawing.Color.Transparent
        Me.LettersBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightCyan
        Me.LettersBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LettersBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LettersBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LettersBut.Location = New System.Drawing.Point(65, 78)
        Me.LettersBut.Name = "LettersBut"
        Me.LettersBut.Size = New System.Drawing.Size(166, 34)
        Me.LettersBut.TabIndex = 1
        Me.LettersBut.Text = "&Letters"
        Me.LettersBut.UseVisualStyleBackColor = False
        '
        'TemplatesBut
        '
        Me.TemplatesBut.BackColor = System.Drawing.Color.Transparent
        Me.TemplatesBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightCyan
        Me.TemplatesBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TemplatesBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TemplatesBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TemplatesBut.Location = New System.Drawing.Point(65, 118)
        Me.TemplatesBut.Name = "TemplatesBut"
        Me.TemplatesBut.Size = New System.Drawing.Size(166, 34)
        Me.TemplatesBut.TabIndex = 2
        Me.TemplatesBut.Text = "&Templates"
        Me.TemplatesBut.UseVisualStyleBackColor = False
        '
        'PicturesBut
        '
        Me.PicturesBut.BackColor = System.Drawing.Color.Transparent
        Me.PicturesBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightCyan
        Me.PicturesBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicturesBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicturesBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PicturesBut.Location = New System.Drawing.Point(65, 158)
        Me.PicturesBut.Name = "PicturesBut"
        Me.PicturesBut.Size = New System.Drawing.Size(166, 34)
        Me.PicturesBut.TabIndex = 3
        Me.PicturesBut.Text = "&Pictures"
        Me.PicturesBut.UseVisualStyleBackColor = False
        '
        'WebSitesBut
        '
        Me.WebSitesBut.BackColor = System.Drawing.Color.Transparent
        Me.WebSitesBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightCyan
        Me.WebSitesBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WebSitesBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WebSitesBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.WebSitesBut.Location = New System.Drawing.Point(65, 198)
        Me.WebSitesBut.Name = "WebSitesBut"
        Me.WebSitesBut.Size = New System.Drawing.Size(166, 34)
        Me.WebSitesBut.TabIndex = 4
        Me.WebSitesBut.Text = "&Web Sites"
        Me.WebSitesBut.UseVisualStyleBackColor = False
        '
        'ExitBut
        '
        Me.ExitBut.BackColor = System.Drawing.Color.Red
        Me.ExitBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ExitBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ExitBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExitBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitBut.ForeColor = System.Drawing.Color.White
        Me.ExitBut.Location = New System.Drawing.Point(65, 238)
        Me.ExitBut.Name = "ExitBut"
        Me.ExitBut.Size = New System.Drawing.Size(166, 34)
        Me.ExitBut.TabIndex = 6
        Me.ExitBut.Text = "E&xit"
        Me.ExitBut.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = Global.mainmenu.My.Resources.Resources.butbar1
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(293, 32)
        Me.Panel1.TabIndex = 7
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(34, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(238, 17)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Select the required document type:"
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(292, 287)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ExitBut)
        Me.Controls.Add(Me.WebSitesBut)
        Me.Controls.Add(Me.PicturesBut)
        Me.Controls.Add(Me.TemplatesBut)
        Me.Controls.Add(Me.LettersBut)
        Me.Controls.Add(Me.AllDocsBut)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "Form3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TopMost = True
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents AllDocsBut As System.Windows.Forms.Button
    Friend WithEvents LettersBut As System.Windows.Forms.Button
    Friend WithEvents TemplatesBut As System.Windows.Forms.Button
    Friend WithEvents PicturesBut As System.Windows.Forms.Button
    Friend WithEvents WebSitesBut As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ExitBut As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
