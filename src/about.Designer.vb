<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class about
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(about))
        Me.about_description_gestibulles = New System.Windows.Forms.Label
        Me.exit_about = New System.Windows.Forms.Button
        Me.license_panel = New System.Windows.Forms.Panel
        Me.license = New System.Windows.Forms.Label
        Me.copyright = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.mail = New System.Windows.Forms.PictureBox
        Me.support = New System.Windows.Forms.PictureBox
        Me.web = New System.Windows.Forms.PictureBox
        Me.logo_2 = New System.Windows.Forms.PictureBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.license_panel.SuspendLayout()
        CType(Me.mail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.support, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.web, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.logo_2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'about_description_gestibulles
        '
        Me.about_description_gestibulles.AutoSize = True
        Me.about_description_gestibulles.BackColor = System.Drawing.Color.Transparent
        Me.about_description_gestibulles.Font = New System.Drawing.Font("Trebuchet MS", 10.0!, System.Drawing.FontStyle.Italic)
        Me.about_description_gestibulles.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.about_description_gestibulles.Location = New System.Drawing.Point(123, 132)
        Me.about_description_gestibulles.Name = "about_description_gestibulles"
        Me.about_description_gestibulles.Size = New System.Drawing.Size(171, 18)
        Me.about_description_gestibulles.TabIndex = 28
        Me.about_description_gestibulles.Text = "Gérer sa Collection de BD"
        '
        'exit_about
        '
        Me.exit_about.Cursor = System.Windows.Forms.Cursors.Hand
        Me.exit_about.Location = New System.Drawing.Point(283, 155)
        Me.exit_about.Name = "exit_about"
        Me.exit_about.Size = New System.Drawing.Size(123, 23)
        Me.exit_about.TabIndex = 30
        Me.exit_about.Text = "Fermer cette fenêtre"
        Me.exit_about.UseVisualStyleBackColor = True
        '
        'license_panel
        '
        Me.license_panel.BackColor = System.Drawing.Color.Transparent
        Me.license_panel.BackgroundImage = My.Resources.Resources.left
        Me.license_panel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.license_panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.license_panel.Controls.Add(Me.license)
        Me.license_panel.Location = New System.Drawing.Point(127, 183)
        Me.license_panel.Name = "license_panel"
        Me.license_panel.Size = New System.Drawing.Size(279, 48)
        Me.license_panel.TabIndex = 31
        '
        'license
        '
        Me.license.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.license.BackColor = System.Drawing.Color.Transparent
        Me.license.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.license.ForeColor = System.Drawing.Color.Moccasin
        Me.license.Location = New System.Drawing.Point(2, 0)
        Me.license.Name = "license"
        Me.license.Size = New System.Drawing.Size(271, 48)
        Me.license.TabIndex = 0
        Me.license.Text = "Version Démo"
        Me.license.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'copyright
        '
        Me.copyright.AutoSize = True
        Me.copyright.BackColor = System.Drawing.Color.Transparent
        Me.copyright.Enabled = False
        Me.copyright.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.copyright.ForeColor = System.Drawing.Color.DodgerBlue
        Me.copyright.Location = New System.Drawing.Point(126, 152)
        Me.copyright.Name = "copyright"
        Me.copyright.Size = New System.Drawing.Size(107, 26)
        Me.copyright.TabIndex = 32
        Me.copyright.Text = "© Renralix 2007 - 2009 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "All Rights reserved" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.DarkOrange
        Me.TextBox1.Location = New System.Drawing.Point(81, 242)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(336, 71)
        Me.TextBox1.TabIndex = 38
        Me.TextBox1.Text = resources.GetString("TextBox1.Text")
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'mail
        '
        Me.mail.BackColor = System.Drawing.Color.Transparent
        Me.mail.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.mail.Cursor = System.Windows.Forms.Cursors.Hand
        Me.mail.Image = My.Resources.Resources.email
        Me.mail.Location = New System.Drawing.Point(84, 132)
        Me.mail.Name = "mail"
        Me.mail.Size = New System.Drawing.Size(36, 35)
        Me.mail.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.mail.TabIndex = 35
        Me.mail.TabStop = False
        Me.mail.Tag = "Nous contacter"
        '
        'support
        '
        Me.support.BackColor = System.Drawing.Color.Transparent
        Me.support.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.support.Cursor = System.Windows.Forms.Cursors.Hand
        Me.support.Image = My.Resources.Resources.Chat
        Me.support.Location = New System.Drawing.Point(84, 203)
        Me.support.Name = "support"
        Me.support.Size = New System.Drawing.Size(36, 35)
        Me.support.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.support.TabIndex = 34
        Me.support.TabStop = False
        Me.support.Tag = "Obtenez du support sur le Forum Officiel"
        '
        'web
        '
        Me.web.BackColor = System.Drawing.Color.Transparent
        Me.web.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.web.Cursor = System.Windows.Forms.Cursors.Hand
        Me.web.Image = My.Resources.Resources.Globe
        Me.web.Location = New System.Drawing.Point(84, 169)
        Me.web.Name = "web"
        Me.web.Size = New System.Drawing.Size(36, 35)
        Me.web.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.web.TabIndex = 33
        Me.web.TabStop = False
        Me.web.Tag = "TelneTec sur le Web"
        '
        'logo_2
        '
        Me.logo_2.BackColor = System.Drawing.Color.Transparent
        Me.logo_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.logo_2.Image = My.Resources.Resources.logo
        Me.logo_2.Location = New System.Drawing.Point(127, 56)
        Me.logo_2.Name = "logo_2"
        Me.logo_2.Size = New System.Drawing.Size(238, 85)
        Me.logo_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.logo_2.TabIndex = 27
        Me.logo_2.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.SlateGray
        Me.Label2.Location = New System.Drawing.Point(325, 134)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(89, 13)
        Me.Label2.TabIndex = 39
        Me.Label2.Text = "Version 2.3.2a"
        '
        'about
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = My.Resources.Resources.splash
        Me.ClientSize = New System.Drawing.Size(481, 332)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.mail)
        Me.Controls.Add(Me.support)
        Me.Controls.Add(Me.web)
        Me.Controls.Add(Me.copyright)
        Me.Controls.Add(Me.license_panel)
        Me.Controls.Add(Me.exit_about)
        Me.Controls.Add(Me.about_description_gestibulles)
        Me.Controls.Add(Me.logo_2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "about"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "A Propos de GestiBulles - Version 2.3.1"
        Me.TransparencyKey = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(28, Byte), Integer), CType(CType(36, Byte), Integer))
        Me.license_panel.ResumeLayout(False)
        CType(Me.mail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.support, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.web, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.logo_2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents logo_2 As System.Windows.Forms.PictureBox
    Friend WithEvents about_description_gestibulles As System.Windows.Forms.Label
    Friend WithEvents exit_about As System.Windows.Forms.Button
    Friend WithEvents license_panel As System.Windows.Forms.Panel
    Friend WithEvents license As System.Windows.Forms.Label
    Friend WithEvents copyright As System.Windows.Forms.Label
    Friend WithEvents web As System.Windows.Forms.PictureBox
    Friend WithEvents support As System.Windows.Forms.PictureBox
    Friend WithEvents mail As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
