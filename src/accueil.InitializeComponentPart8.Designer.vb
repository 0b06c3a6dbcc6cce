Partial Class accueil
	Inherits System.Windows.Forms.Form
	
    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(accueil))
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.cumuannee10_label)
        Me.GroupBox5.Controls.Add(Me.cumuannee13_label)
        Me.GroupBox5.Controls.Add(Me.cumuannee9_label)
        Me.GroupBox5.Controls.Add(Me.cumuannee8_label)
        Me.GroupBox5.Controls.Add(Me.cumuannee7_label)
        Me.GroupBox5.Controls.Add(Me.cumuannee6_label)
        Me.GroupBox5.Controls.Add(Me.cumuannee5_label)
        Me.GroupBox5.Controls.Add(Me.cumuannee4_label)
        Me.GroupBox5.Controls.Add(Me.cumuannee3_label)
        Me.GroupBox5.Controls.Add(Me.cumuannee2_label)
        Me.GroupBox5.Controls.Add(Me.cumuannee1_label)
        Me.GroupBox5.Controls.Add(Me.Panel25)
        Me.GroupBox5.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.GroupBox5.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.GroupBox5.Location = New System.Drawing.Point(3, 18)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(824, 428)
        Me.GroupBox5.TabIndex = 14
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Evolution du nombre d'albums (Cumulatif)"
        '
        'choose_echelle_cumu
        '
        Me.choose_echelle_cumu.BackColor = System.Drawing.Color.AliceBlue
        Me.choose_echelle_cumu.Cursor = System.Windows.Forms.Cursors.Hand
        Me.choose_echelle_cumu.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.choose_echelle_cumu.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.choose_echelle_cumu.FormattingEnabled = True
        Me.choose_echelle_cumu.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.choose_echelle_cumu.ItemHeight = 13
        Me.choose_echelle_cumu.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.choose_echelle_cumu.Location = New System.Drawing.Point(129, 18)
        Me.choose_echelle_cumu.Name = "choose_echelle_cumu"
        Me.choose_echelle_cumu.Size = New System.Drawing.Size(121, 21)
        Me.choose_echelle_cumu.TabIndex = 24
        Me.choose_echelle_cumu.Text = "2"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label53.Location = New System.Drawing.Point(11, 22)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(112, 13)
        Me.Label53.TabIndex = 22
        Me.Label53.Text = "Changer l'echelle : "
        '
        'cumuannee20_label
        '
        Me.cumuannee20_label.BackColor = System.Drawing.Color.Transparent
        Me.cumuannee20_label.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.cumuannee20_label.ForeColor = System.Drawing.Color.DodgerBlue
        Me.cumuannee20_label.Location = New System.Drawing.Point(25, 393)
        Me.cumuannee20_label.Name = "cumuannee20_label"
        Me.cumuannee20_label.Size = New System.Drawing.Size(98, 18)
        Me.cumuannee20_label.TabIndex = 21
        Me.cumuannee20_label.Text = "2007 - (XXXX)"
        Me.cumuannee20_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cumuannee19_label
        '
        Me.cumuannee19_label.BackColor = System.Drawing.Color.Transparent
        Me.cumuannee19_label.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.cumuannee19_label.ForeColor = System.Drawing.Color.DodgerBlue
        Me.cumuannee19_label.Location = New System.Drawing.Point(34, 375)
        Me.cumuannee19_label.Name = "cumuannee19_label"
        Me.cumuannee19_label.Size = New System.Drawing.Size(89, 18)
        Me.cumuannee19_label.TabIndex = 20
        Me.cumuannee19_label.Text = "2007 - (XXXX)"
        Me.cumuannee19_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cumuannee18_label
        '
        Me.cumuannee18_label.BackColor = System.Drawing.Color.Transparent
        Me.cumuannee18_label.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.cumuannee18_label.ForeColor = System.Drawing.Color.DodgerBlue
        Me.cumuannee18_label.Location = New System.Drawing.Point(25, 357)
        Me.cumuannee18_label.Name = "cumuannee18_label"
        Me.cumuannee18_label.Size = New System.Drawing.Size(98, 18)
        Me.cumuannee18_label.TabIndex = 19
        Me.cumuannee18_label.Text = "2007 - (XXXX)"
        Me.cumuannee18_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cumuannee17_label
        '
        Me.cumuannee17_label.BackColor = System.Drawing.Color.Transparent
        Me.cumuannee17_label.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.cumuannee17_label.ForeColor = System.Drawing.Color.DodgerBlue
        Me.cumuannee17_label.Location = New System.Drawing.Point(34, 339)
        Me.cumuannee17_label.Name = "cumuannee17_label"
        Me.cumuannee17_label.Size = New System.Drawing.Size(89, 18)
        Me.cumuannee17_label.TabIndex = 18
        Me.cumuannee17_label.Text = "2007 - (XXXX)"
        Me.cumuannee17_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cumuannee16_label
        '
        Me.cumuannee16_label.BackColor = System.Drawing.Color.Transparent
        Me.cumuannee16_label.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.cumuannee16_label.ForeColor = System.Drawing.Color.DodgerBlue
        Me.cumuannee16_label.Location = New System.Drawing.Point(25, 321)
        Me.cumuannee16_label.Name = "cumuannee16_label"
        Me.cumuannee16_label.Size = New System.Drawing.Size(98, 18)
        Me.cumuannee16_label.TabIndex = 14
        Me.cumuannee16_label.Text = "2007 - (XXXX)"
        Me.cumuannee16_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cumuannee12_label
        '
        Me.cumuannee12_label.BackColor = System.Drawing.Color.Transparent
        Me.cumuannee12_label.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.cumuannee12_label.ForeColor = System.Drawing.Color.DodgerBlue
        Me.cumuannee12_label.Location = New System.Drawing.Point(25, 249)
        Me.cumuannee12_label.Name = "cumuannee12_label"
        Me.cumuannee12_label.Size = New System.Drawing.Size(98, 18)
        Me.cumuannee12_label.TabIndex = 17
        Me.cumuannee12_label.Text = "2007 - (XXXX)"
        Me.cumuannee12_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cumuannee15_label
        '
        Me.cumuannee15_label.BackColor = System.Drawing.Color.Transparent
        Me.cumuannee15_label.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.cumuannee15_label.ForeColor = System.Drawing.Color.DodgerBlue
        Me.cumuannee15_label.Location = New System.Drawing.Point(34, 303)
        Me.cumuannee15_label.Name = "cumuannee15_label"
        Me.cumuannee15_label.Size = New System.Drawing.Size(89, 18)
        Me.cumuannee15_label.TabIndex = 13
        Me.cumuannee15_label.Text = "2007 - (XXXX)"
        Me.cumuannee15_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cumuannee11_label
        '
        Me.cumuannee11_label.BackColor = System.Drawing.Color.Transparent
        Me.cumuannee11_label.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.cumuannee11_label.ForeColor = System.Drawing.Color.DodgerBlue
        Me.cumuannee11_label.Location = New System.Drawing.Point(34, 231)
        Me.cumuannee11_label.Name = "cumuannee11_label"
        Me.cumuannee11_label.Size = New System.Drawing.Size(89, 18)
        Me.cumuannee11_label.TabIndex = 16
        Me.cumuannee11_label.Text = "2007 - (XXXX)"
        Me.cumuannee11_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cumuannee14_label
        '
        Me.cumuannee14_label.BackColor = System.Drawing.Color.Transparent
        Me.cumuannee14_label.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.cumuannee14_label.ForeColor = System.Drawing.Color.DodgerBlue
        Me.cumuannee14_label.Location = New System.Drawing.Point(25, 285)
        Me.cumuannee14_label.Name = "cumuannee14_label"
        Me.cumuannee14_label.Size = New System.Drawing.Size(98, 18)
        Me.cumuannee14_label.TabIndex = 12
        Me.cumuannee14_label.Text = "2007 - (XXXX)"
        Me.cumuannee14_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cumuannee10_label
        '
        Me.cumuannee10_label.BackColor = System.Drawing.Color.Transparent
        Me.cumuannee10_label.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.cumuannee10_label.ForeColor = System.Drawing.Color.DodgerBlue
        Me.cumuannee10_label.Location = New System.Drawing.Point(25, 212)
        Me.cumuannee10_label.Name = "cumuannee10_label"
        Me.cumuannee10_label.Size = New System.Drawing.Size(98, 18)
        Me.cumuannee10_label.TabIndex = 15
        Me.cumuannee10_label.Text = "2007 - (XXXX)"
        Me.cumuannee10_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cumuannee13_label
        '
        Me.cumuannee13_label.BackColor = System.Drawing.Color.Transparent
        Me.cumuannee13_label.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.cumuannee13_label.ForeColor = System.Drawing.Color.DodgerBlue
        Me.cumuannee13_label.Location = New System.Drawing.Point(34, 267)
        Me.cumuannee13_label.Name = "cumuannee13_label"
        Me.cumuannee13_label.Size = New System.Drawing.Size(89, 18)
        Me.cumuannee13_label.TabIndex = 11
        Me.cumuannee13_label.Text = "2007 - (XXXX)"
        Me.cumuannee13_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cumuannee9_label
        '
        Me.cumuannee9_label.BackColor = System.Drawing.Color.Transparent
        Me.cumuannee9_label.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.cumuannee9_label.ForeColor = System.Drawing.Color.DodgerBlue
        Me.cumuannee9_label.Location = New System.Drawing.Point(34, 194)
        Me.cumuannee9_label.Name = "cumuannee9_label"
        Me.cumuannee9_label.Size = New System.Drawing.Size(89, 18)
        Me.cumuannee9_label.TabIndex = 14
        Me.cumuannee9_label.Text = "2007 - (XXXX)"
        Me.cumuannee9_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cumuannee8_label
        '
        Me.cumuannee8_label.BackColor = System.Drawing.Color.Transparent
        Me.cumuannee8_label.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.cumuannee8_label.ForeColor = System.Drawing.Color.DodgerBlue
        Me.cumuannee8_label.Location = New System.Drawing.Point(25, 175)
        Me.cumuannee8_label.Name = "cumuannee8_label"
        Me.cumuannee8_label.Size = New System.Drawing.Size(98, 18)
        Me.cumuannee8_label.TabIndex = 13
        Me.cumuannee8_label.Text = "2007 - (XXXX)"
        Me.cumuannee8_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cumuannee7_label
        '
        Me.cumuannee7_label.BackColor = System.Drawing.Color.Transparent
        Me.cumuannee7_label.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.cumuannee7_label.ForeColor = System.Drawing.Color.DodgerBlue
        Me.cumuannee7_label.Location = New System.Drawing.Point(34, 157)
        Me.cumuannee7_label.Name = "cumuannee7_label"
        Me.cumuannee7_label.Size = New System.Drawing.Size(89, 18)
        Me.cumuannee7_label.TabIndex = 12
        Me.cumuannee7_label.Text = "2007 - (XXXX)"
        Me.cumuannee7_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cumuannee6_label
        '
        Me.cumuannee6_label.BackColor = System.Drawing.Color.Transparent
        Me.cumuannee6_label.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.cumuannee6_label.ForeColor = System.Drawing.Color.DodgerBlue
        Me.cumuannee6_label.Location = New System.Drawing.Point(25, 138)
        Me.cumuannee6_label.Name = "cumuannee6_label"
        Me.cumuannee6_label.Size = New System.Drawing.Size(98, 18)
        Me.cumuannee6_label.TabIndex = 11
        Me.cumuannee6_label.Text = "2007 - (XXXX)"
        Me.cumuannee6_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cumuannee5_label
        '
        Me.cumuannee5_label.BackColor = System.Drawing.Color.Transparent
        Me.cumuannee5_label.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.cumuannee5_label.ForeColor = System.Drawing.Color.DodgerBlue
        Me.cumuannee5_label.Location = New System.Drawing.Point(34, 120)
        Me.cumuannee5_label.Name = "cumuannee5_label"
        Me.cumuannee5_label.Size = New System.Drawing.Size(89, 18)
        Me.cumuannee5_label.TabIndex = 10
        Me.cumuannee5_label.Text = "2007 - (XXXX)"
        Me.cumuannee5_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cumuannee4_label
        '
        Me.cumuannee4_label.BackColor = System.Drawing.Color.Transparent
        Me.cumuannee4_label.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.cumuannee4_label.ForeColor = System.Drawing.Color.DodgerBlue
        Me.cumuannee4_label.Location = New System.Drawing.Point(25, 102)
        Me.cumuannee4_label.Name = "cumuannee4_label"
        Me.cumuannee4_label.Size = New System.Drawing.Size(98, 18)
        Me.cumuannee4_label.TabIndex = 9
        Me.cumuannee4_label.Text = "2007 - (XXXX)"
        Me.cumuannee4_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cumuannee3_label
        '
        Me.cumuannee3_label.BackColor = System.Drawing.Color.Transparent
        Me.cumuannee3_label.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.cumuannee3_label.ForeColor = System.Drawing.Color.DodgerBlue
        Me.cumuannee3_label.Location = New System.Drawing.Point(34, 84)
        Me.cumuannee3_label.Name = "cumuannee3_label"
        Me.cumuannee3_label.Size = New System.Drawing.Size(89, 18)
        Me.cumuannee3_label.TabIndex = 8
        Me.cumuannee3_label.Text = "2007 - (XXXX)"
        Me.cumuannee3_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cumuannee2_label
        '
        Me.cumuannee2_label.BackColor = System.Drawing.Color.Transparent
        Me.cumuannee2_label.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.cumuannee2_label.ForeColor = System.Drawing.Color.DodgerBlue
        Me.cumuannee2_label.Location = New System.Drawing.Point(23, 66)
        Me.cumuannee2_label.Name = "cumuannee2_label"
        Me.cumuannee2_label.Size = New System.Drawing.Size(100, 18)
        Me.cumuannee2_label.TabIndex = 7
        Me.cumuannee2_label.Text = "2007 - (XXXX)"
        Me.cumuannee2_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cumuannee1_label
        '
        Me.cumuannee1_label.BackColor = System.Drawing.Color.Transparent
        Me.cumuannee1_label.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.cumuannee1_label.ForeColor = System.Drawing.Color.DodgerBlue
        Me.cumuannee1_label.Location = New System.Drawing.Point(34, 48)
        Me.cumuannee1_label.Name = "cumuannee1_label"
        Me.cumuannee1_label.Size = New System.Drawing.Size(89, 18)
        Me.cumuannee1_label.TabIndex = 6
        Me.cumuannee1_label.Text = "2007 - (XXXX)"
        Me.cumuannee1_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel25
        '
        Me.Panel25.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel25.BackColor = System.Drawing.Color.Linen
        Me.Panel25.BackgroundImage = CType(resources.GetObject("Panel25.BackgroundImage"), System.Drawing.Image)
        Me.Panel25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel25.Controls.Add(Me.cumuannee20_barre)
        Me.Panel25.Controls.Add(Me.cumuannee19_barre)
        Me.Panel25.Controls.Add(Me.cumuannee18_barre)
        Me.Panel25.Controls.Add(Me.cumuannee17_barre)
        Me.Panel25.Controls.Add(Me.cumuannee16_barre)
        Me.Panel25.Controls.Add(Me.cumuannee15_barre)
        Me.Panel25.Controls.Add(Me.cumuannee14_barre)
        Me.Panel25.Controls.Add(Me.cumuannee13_barre)
        Me.Panel25.Controls.Add(Me.cumuannee12_barre)
        Me.Panel25.Controls.Add(Me.cumuannee11_barre)
        Me.Panel25.Controls.Add(Me.cumuannee10_barre)
        Me.Panel25.Controls.Add(Me.cumuannee9_barre)
        Me.Panel25.Controls.Add(Me.cumuannee8_barre)
        Me.Panel25.Controls.Add(Me.cumuannee7_barre)
        Me.Panel25.Controls.Add(Me.cumuannee6_barre)
        Me.Panel25.Controls.Add(Me.cumuannee5_barre)
        Me.Panel25.Controls.Add(Me.cumuannee4_barre)
        Me.Panel25.Controls.Add(Me.cumuannee3_barre)
        Me.Panel25.Controls.Add(Me.cumuannee2_barre)
        Me.Panel25.Controls.Add(Me.cumuannee1_barre)
        Me.Panel25.Location = New System.Drawing.Point(129, 45)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(689, 375)
        Me.Panel25.TabIndex = 0
        '
        'cumuannee20_barre
        '
        Me.cumuannee20_barre.BackColor = System.Drawing.Color.DodgerBlue
        Me.cumuannee20_barre.BackgroundImage = CType(resources.GetObject("cumuannee20_barre.BackgroundImage"), System.Drawing.Image)
        Me.cumuannee20_barre.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cumuannee20_barre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cumuannee20_barre.Location = New System.Drawing.Point(9, 354)
        Me.cumuannee20_barre.Name = "cumuannee20_barre"
        Me.cumuannee20_barre.Size = New System.Drawing.Size(240, 6)
        Me.cumuannee20_barre.TabIndex = 7
        '
        'cumuannee19_barre
        '
        Me.cumuannee19_barre.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.cumuannee19_barre.BackgroundImage = CType(resources.GetObject("cumuannee19_barre.BackgroundImage"), System.Drawing.Image)
        Me.cumuannee19_barre.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cumuannee19_barre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cumuannee19_barre.Location = New System.Drawing.Point(9, 337)
        Me.cumuannee19_barre.Name = "cumuannee19_barre"
        Me.cumuannee19_barre.Size = New System.Drawing.Size(240, 6)
        Me.cumuannee19_barre.TabIndex = 8
        '
        'cumuannee18_barre
        '
        Me.cumuannee18_barre.BackColor = System.Drawing.Color.DodgerBlue
        Me.cumuannee18_barre.BackgroundImage = CType(resources.GetObject("cumuannee18_barre.BackgroundImage"), System.Drawing.Image)
        Me.cumuannee18_barre.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cumuannee18_barre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cumuannee18_barre.Location = New System.Drawing.Point(9, 319)
        Me.cumuannee18_barre.Name = "cumuannee18_barre"
        Me.cumuannee18_barre.Size = New System.Drawing.Size(240, 6)
        Me.cumuannee18_barre.TabIndex = 9
        '
        'cumuannee17_barre
        '
        Me.cumuannee17_barre.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.cumuannee17_barre.BackgroundImage = CType(resources.GetObject("cumuannee17_barre.BackgroundImage"), System.Drawing.Image)
        Me.cumuannee17_barre.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cumuannee17_barre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cumuannee17_barre.Location = New System.Drawing.Point(9, 301)
        Me.cumuannee17_barre.Name = "cumuannee17_barre"
        Me.cumuannee17_barre.Size = New System.Drawing.Size(240, 6)
        Me.cumuannee17_barre.TabIndex = 4
        '
        'cumuannee16_barre
        '
        Me.cumuannee16_barre.BackColor = System.Drawing.Color.DodgerBlue
        Me.cumuannee16_barre.BackgroundImage = CType(resources.GetObject("cumuannee16_barre.BackgroundImage"), System.Drawing.Image)
        Me.cumuannee16_barre.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cumuannee16_barre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cumuannee16_barre.Location = New System.Drawing.Point(9, 282)
        Me.cumuannee16_barre.Name = "cumuannee16_barre"
        Me.cumuannee16_barre.Size = New System.Drawing.Size(240, 6)
        Me.cumuannee16_barre.TabIndex = 5
        '
        'cumuannee15_barre
        '
        Me.cumuannee15_barre.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.cumuannee15_barre.BackgroundImage = CType(resources.GetObject("cumuannee15_barre.BackgroundImage"), System.Drawing.Image)
        Me.cumuannee15_barre.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cumuannee15_barre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cumuannee15_barre.Location = New System.Drawing.Point(9, 264)
        Me.cumuannee15_barre.Name = "cumuannee15_barre"
        Me.cumuannee15_barre.Size = New System.Drawing.Size(240, 6)
        Me.cumuannee15_barre.TabIndex = 10
        '
        'cumuannee14_barre
        '
        Me.cumuannee14_barre.BackColor = System.Drawing.Color.DodgerBlue
        Me.cumuannee14_barre.BackgroundImage = CType(resources.GetObject("cumuannee14_barre.BackgroundImage"), System.Drawing.Image)
        Me.cumuannee14_barre.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cumuannee14_barre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cumuannee14_barre.Location = New System.Drawing.Point(9, 246)
        Me.cumuannee14_barre.Name = "cumuannee14_barre"
        Me.cumuannee14_barre.Size = New System.Drawing.Size(240, 6)
        Me.cumuannee14_barre.TabIndex = 6
        '
        'cumuannee13_barre
        '
        Me.cumuannee13_barre.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.cumuannee13_barre.BackgroundImage = CType(resources.GetObject("cumuannee13_barre.BackgroundImage"), System.Drawing.Image)
        Me.cumuannee13_barre.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cumuannee13_barre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cumuannee13_barre.Location = New System.Drawing.Point(9, 228)
        Me.cumuannee13_barre.Name = "cumuannee13_barre"
        Me.cumuannee13_barre.Size = New System.Drawing.Size(240, 6)
        Me.cumuannee13_barre.TabIndex = 2
        '
        'cumuannee12_barre
        '
        Me.cumuannee12_barre.BackColor = System.Drawing.Color.DodgerBlue
        Me.cumuannee12_barre.BackgroundImage = CType(resources.GetObject("cumuannee12_barre.BackgroundImage"), System.Drawing.Image)
        Me.cumuannee12_barre.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cumuannee12_barre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cumuannee12_barre.Location = New System.Drawing.Point(9, 211)
        Me.cumuannee12_barre.Name = "cumuannee12_barre"
        Me.cumuannee12_barre.Size = New System.Drawing.Size(240, 6)
        Me.cumuannee12_barre.TabIndex = 2
        '
        'cumuannee11_barre
        '
        Me.cumuannee11_barre.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.cumuannee11_barre.BackgroundImage = CType(resources.GetObject("cumuannee11_barre.BackgroundImage"), System.Drawing.Image)
        Me.cumuannee11_barre.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cumuannee11_barre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cumuannee11_barre.Location = New System.Drawing.Point(9, 193)
        Me.cumuannee11_barre.Name = "cumuannee11_barre"
        Me.cumuannee11_barre.Size = New System.Drawing.Size(240, 6)
        Me.cumuannee11_barre.TabIndex = 2
        '
        'cumuannee10_barre
        '
        Me.cumuannee10_barre.BackColor = System.Drawing.Color.DodgerBlue
        Me.cumuannee10_barre.BackgroundImage = CType(resources.GetObject("cumuannee10_barre.BackgroundImage"), System.Drawing.Image)
        Me.cumuannee10_barre.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cumuannee10_barre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cumuannee10_barre.Location = New System.Drawing.Point(9, 174)
        Me.cumuannee10_barre.Name = "cumuannee10_barre"
        Me.cumuannee10_barre.Size = New System.Drawing.Size(240, 6)
        Me.cumuannee10_barre.TabIndex = 2
        '
        'cumuannee9_barre
        '
        Me.cumuannee9_barre.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.cumuannee9_barre.BackgroundImage = CType(resources.GetObject("cumuannee9_barre.BackgroundImage"), System.Drawing.Image)
        Me.cumuannee9_barre.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cumuannee9_barre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cumuannee9_barre.Location = New System.Drawing.Point(9, 156)
        Me.cumuannee9_barre.Name = "cumuannee9_barre"
        Me.cumuannee9_barre.Size = New System.Drawing.Size(240, 6)
        Me.cumuannee9_barre.TabIndex = 2
        '
        'cumuannee8_barre
        '
        Me.cumuannee8_barre.BackColor = System.Drawing.Color.DodgerBlue
        Me.cumuannee8_barre.BackgroundImage = CType(resources.GetObject("cumuannee8_barre.BackgroundImage"), System.Drawing.Image)
        Me.cumuannee8_barre.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cumuannee8_barre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cumuannee8_barre.Location = New System.Drawing.Point(9, 136)
        Me.cumuannee8_barre.Name = "cumuannee8_barre"
        Me.cumuannee8_barre.Size = New System.Drawing.Size(240, 6)
        Me.cumuannee8_barre.TabIndex = 3
        '
        'cumuannee7_barre
        '
        Me.cumuannee7_barre.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.cumuannee7_barre.BackgroundImage = CType(resources.GetObject("cumuannee7_barre.BackgroundImage"), System.Drawing.Image)
        Me.cumuannee7_barre.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cumuannee7_barre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cumuannee7_barre.Location = New System.Drawing.Point(9, 119)
        Me.cumuannee7_barre.Name = "cumuannee7_barre"
        Me.cumuannee7_barre.Size = New System.Drawing.Size(240, 6)
        Me.cumuannee7_barre.TabIndex = 2
        '
        'cumuannee6_barre
        '
        Me.cumuannee6_barre.BackColor = System.Drawing.Color.DodgerBlue
        Me.cumuannee6_barre.BackgroundImage = CType(resources.GetObject("cumuannee6_barre.BackgroundImage"), System.Drawing.Image)
        Me.cumuannee6_barre.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cumuannee6_barre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cumuannee6_barre.Location = New System.Drawing.Point(9, 100)
        Me.cumuannee6_barre.Name = "cumuannee6_barre"
        Me.cumuannee6_barre.Size = New System.Drawing.Size(240, 6)
        Me.cumuannee6_barre.TabIndex = 2
        '
        'cumuannee5_barre
        '
        Me.cumuannee5_barre.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.cumuannee5_barre.BackgroundImage = CType(resources.GetObject("cumuannee5_barre.BackgroundImage"), System.Drawing.Image)
        Me.cumuannee5_barre.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cumuannee5_barre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cumuannee5_barre.Location = New System.Drawing.Point(9, 81)
        Me.cumuannee5_barre.Name = "cumuannee5_barre"
        Me.cumuannee5_barre.Size = New System.Drawing.Size(240, 6)
        Me.cumuannee5_barre.TabIndex = 2
        '
        'cumuannee4_barre
        '
        Me.cumuannee4_barre.BackColor = System.Drawing.Color.DodgerBlue
        Me.cumuannee4_barre.BackgroundImage = CType(resources.GetObject("cumuannee4_barre.BackgroundImage"), System.Drawing.Image)
        Me.cumuannee4_barre.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cumuannee4_barre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cumuannee4_barre.Location = New System.Drawing.Point(9, 63)
        Me.cumuannee4_barre.Name = "cumuannee4_barre"
        Me.cumuannee4_barre.Size = New System.Drawing.Size(240, 6)
        Me.cumuannee4_barre.TabIndex = 2
        '
        'cumuannee3_barre
        '
        Me.cumuannee3_barre.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.cumuannee3_barre.BackgroundImage = CType(resources.GetObject("cumuannee3_barre.BackgroundImage"), System.Drawing.Image)
        Me.cumuannee3_barre.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cumuannee3_barre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cumuannee3_barre.Location = New System.Drawing.Point(9, 45)
        Me.cumuannee3_barre.Name = "cumuannee3_barre"
        Me.cumuannee3_barre.Size = New System.Drawing.Size(240, 6)
        Me.cumuannee3_barre.TabIndex = 2
        '
        'cumuannee2_barre
        '
        Me.cumuannee2_barre.BackColor = System.Drawing.Color.DodgerBlue
        Me.cumuannee2_barre.BackgroundImage = CType(resources.GetObject("cumuannee2_barre.BackgroundImage"), System.Drawing.Image)
        Me.cumuannee2_barre.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cumuannee2_barre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cumuannee2_barre.ForeColor = System.Drawing.Color.DodgerBlue
        Me.cumuannee2_barre.Location = New System.Drawing.Point(9, 27)
        Me.cumuannee2_barre.Name = "cumuannee2_barre"
        Me.cumuannee2_barre.Size = New System.Drawing.Size(240, 6)
        Me.cumuannee2_barre.TabIndex = 2
        '
        'cumuannee1_barre
        '
        Me.cumuannee1_barre.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.cumuannee1_barre.BackgroundImage = CType(resources.GetObject("cumuannee1_barre.BackgroundImage"), System.Drawing.Image)
        Me.cumuannee1_barre.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cumuannee1_barre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cumuannee1_barre.Location = New System.Drawing.Point(9, 8)
        Me.cumuannee1_barre.Name = "cumuannee1_barre"
        Me.cumuannee1_barre.Size = New System.Drawing.Size(240, 6)
        Me.cumuannee1_barre.TabIndex = 1
        '
        'cumu_title
        '
        Me.cumu_title.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cumu_title.BackColor = System.Drawing.Color.Tan
        Me.cumu_title.BackgroundImage = CType(resources.GetObject("cumu_title.BackgroundImage"), System.Drawing.Image)
        Me.cumu_title.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cumu_title.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cumu_title.Controls.Add(Me.Label76)
        Me.cumu_title.Location = New System.Drawing.Point(-1, -1)
        Me.cumu_title.Name = "cumu_title"
        Me.cumu_title.Size = New System.Drawing.Size(832, 19)
        Me.cumu_title.TabIndex = 13
        Me.cumu_title.Visible = False
        '
        'Label76
        '
        Me.Label76.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label76.BackColor = System.Drawing.Color.Transparent
        Me.Label76.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.White
        Me.Label76.Location = New System.Drawing.Point(3, 2)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(824, 13)
        Me.Label76.TabIndex = 0
        Me.Label76.Text = "PAR ANNEE (CUMULATIF)"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel9
        '
        Me.Panel9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel9.BackColor = System.Drawing.Color.Transparent
        Me.Panel9.BackgroundImage = CType(resources.GetObject("Panel9.BackgroundImage"), System.Drawing.Image)
        Me.Panel9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel9.Controls.Add(Me.Calc_stats)
        Me.Panel9.Controls.Add(Me.stats_title)
        Me.Panel9.Controls.Add(Me.head_title_stats)
        Me.Panel9.Location = New System.Drawing.Point(0, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(852, 63)
        Me.Panel9.TabIndex = 16
        '
        'Calc_stats
        '
        Me.Calc_stats.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Calc_stats.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Calc_stats.Image = CType(resources.GetObject("Calc_stats.Image"), System.Drawing.Image)
        Me.Calc_stats.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Calc_stats.Location = New System.Drawing.Point(442, 7)
        Me.Calc_stats.Name = "Calc_stats"
        Me.Calc_stats.Size = New System.Drawing.Size(143, 44)
        Me.Calc_stats.TabIndex = 11
        Me.Calc_stats.Text = "Recalculer les stats"
        Me.Calc_stats.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Calc_stats.UseVisualStyleBackColor = True
        '
        'stats_title
        '
        Me.stats_title.AutoSize = True
        Me.stats_title.BackColor = System.Drawing.Color.Transparent
        Me.stats_title.Font = New System.Drawing.Font("Trebuchet MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stats_title.ForeColor = System.Drawing.Color.Indigo
        Me.stats_title.Location = New System.Drawing.Point(10, 7)
        Me.stats_title.Name = "stats_title"
        Me.stats_title.Size = New System.Drawing.Size(263, 24)
        Me.stats_title.TabIndex = 9
        Me.stats_title.Text = "Statistiques de la Collection"
        '
        'head_title_stats
        '
        Me.head_title_stats.AutoSize = True
        Me.head_title_stats.BackColor = System.Drawing.Color.Transparent
        Me.head_title_stats.Font = New System.Drawing.Font("Trebuchet MS", 11.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.head_title_stats.ForeColor = System.Drawing.Color.Indigo
        Me.head_title_stats.Location = New System.Drawing.Point(10, 31)
        Me.head_title_stats.Name = "head_title_stats"
        Me.head_title_stats.Size = New System.Drawing.Size(371, 20)
        Me.head_title_stats.TabIndex = 10
        Me.head_title_stats.Text = "Chiffres et calculs sur l'ensemble de votre Collection"
        '
        'TabBase
        '
        Me.TabBase.BackColor = System.Drawing.Color.Transparent
        Me.TabBase.BackgroundImage = CType(resources.GetObject("TabBase.BackgroundImage"), System.Drawing.Image)
        Me.TabBase.Controls.Add(Me.PictureBox12)
        Me.TabBase.Controls.Add(Me.db_result)
        Me.TabBase.Controls.Add(Me.refresh_bdd)
        Me.TabBase.Controls.Add(Me.db_y)
        Me.TabBase.Controls.Add(Me.db_z)
        Me.TabBase.Controls.Add(Me.db_s)
        Me.TabBase.Controls.Add(Me.db_t)
        Me.TabBase.Controls.Add(Me.db_u)
        Me.TabBase.Controls.Add(Me.db_v)
        Me.TabBase.Controls.Add(Me.db_w)
        Me.TabBase.Controls.Add(Me.db_x)
        Me.TabBase.Controls.Add(Me.db_q)
        Me.TabBase.Controls.Add(Me.db_r)
        Me.TabBase.Controls.Add(Me.db_k)
        Me.TabBase.Controls.Add(Me.db_l)
        Me.TabBase.Controls.Add(Me.db_m)
        Me.TabBase.Controls.Add(Me.db_n)
        Me.TabBase.Controls.Add(Me.db_o)
        Me.TabBase.Controls.Add(Me.db_p)
        Me.TabBase.Controls.Add(Me.db_i)
        Me.TabBase.Controls.Add(Me.db_j)
        Me.TabBase.Controls.Add(Me.db_c)
        Me.TabBase.Controls.Add(Me.db_d)
        Me.TabBase.Controls.Add(Me.db_e)
        Me.TabBase.Controls.Add(Me.db_f)
        Me.TabBase.Controls.Add(Me.db_g)
        Me.TabBase.Controls.Add(Me.db_h)
        Me.TabBase.Controls.Add(Me.search_all)
        Me.TabBase.Controls.Add(Me.db_a)
        Me.TabBase.Controls.Add(Me.db_b)
        Me.TabBase.Controls.Add(Me.db_0)
        Me.TabBase.Controls.Add(Me.base_webbrowser)
        Me.TabBase.Controls.Add(Me.Label35)
        Me.TabBase.Controls.Add(Me.resultats_box)
        Me.TabBase.Controls.Add(Me.Label32)
        Me.TabBase.Controls.Add(Me.Label33)
        Me.TabBase.Controls.Add(Me.Label34)
        Me.TabBase.Controls.Add(Me.base_entete)
        Me.TabBase.Controls.Add(Me.series_listbox)
        Me.TabBase.Location = New System.Drawing.Point(4, 4)
        Me.TabBase.Name = "TabBase"
        Me.TabBase.Padding = New System.Windows.Forms.Padding(3)
        Me.TabBase.Size = New System.Drawing.Size(852, 697)
        Me.TabBase.TabIndex = 6
        Me.TabBase.Text = "Base Commune"
        Me.TabBase.ToolTipText = "Connectez vous à la Base Commune"
        '
        'PictureBox12
        '
        Me.PictureBox12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        Me.PictureBox12.Location = New System.Drawing.Point(793, 10)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(45, 39)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox12.TabIndex = 44
        Me.PictureBox12.TabStop = False
        '
        'db_result
        '
        Me.db_result.AllowWebBrowserDrop = False
        Me.db_result.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.db_result.IsWebBrowserContextMenuEnabled = False
        Me.db_result.Location = New System.Drawing.Point(461, 123)
        Me.db_result.MinimumSize = New System.Drawing.Size(20, 20)
        Me.db_result.Name = "db_result"
        Me.db_result.Size = New System.Drawing.Size(391, 361)
        Me.db_result.TabIndex = 43
        Me.db_result.WebBrowserShortcutsEnabled = False
        '
        'refresh_bdd
        '
        Me.refresh_bdd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.refresh_bdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.refresh_bdd.Image = CType(resources.GetObject("refresh_bdd.Image"), System.Drawing.Image)
        Me.refresh_bdd.Location = New System.Drawing.Point(363, 6)
        Me.refresh_bdd.Name = "refresh_bdd"
        Me.refresh_bdd.Size = New System.Drawing.Size(111, 47)
        Me.refresh_bdd.TabIndex = 2
        Me.refresh_bdd.Text = "Rafraichir la Base"
        Me.refresh_bdd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.refresh_bdd.UseVisualStyleBackColor = True
        '
        'db_y
        '
        Me.db_y.Cursor = System.Windows.Forms.Cursors.Hand
        Me.db_y.Location = New System.Drawing.Point(181, 575)
        Me.db_y.Name = "db_y"
        Me.db_y.Size = New System.Drawing.Size(20, 20)
        Me.db_y.TabIndex = 42
        Me.db_y.Text = "Y"
        Me.db_y.UseVisualStyleBackColor = True
        '
        'db_z
        '
        Me.db_z.Cursor = System.Windows.Forms.Cursors.Hand
        Me.db_z.Location = New System.Drawing.Point(181, 593)
        Me.db_z.Name = "db_z"
        Me.db_z.Size = New System.Drawing.Size(20, 20)
        Me.db_z.TabIndex = 41
        Me.db_z.Text = "Z"
        Me.db_z.UseVisualStyleBackColor = True
        '
        'db_s
        '
        Me.db_s.Cursor = System.Windows.Forms.Cursors.Hand
        Me.db_s.Location = New System.Drawing.Point(181, 466)
        Me.db_s.Name = "db_s"
        Me.db_s.Size = New System.Drawing.Size(20, 20)
        Me.db_s.TabIndex = 40
        Me.db_s.Text = "S"
        Me.db_s.UseVisualStyleBackColor = True
        '
        'db_t
        '
        Me.db_t.Cursor = System.Windows.Forms.Cursors.Hand
        Me.db_t.Location = New System.Drawing.Point(181, 484)
        Me.db_t.Name = "db_t"
        Me.db_t.Size = New System.Drawing.Size(20, 20)
        Me.db_t.TabIndex = 39
        Me.db_t.Text = "T"
        Me.db_t.UseVisualStyleBackColor = True
        '
        'db_u
        '
        Me.db_u.Cursor = System.Windows.Forms.Cursors.Hand
        Me.db_u.Location = New System.Drawing.Point(181, 502)
        Me.db_u.Name = "db_u"
        Me.db_u.Size = New System.Drawing.Size(20, 20)
        Me.db_u.TabIndex = 38
        Me.db_u.Text = "U"
        Me.db_u.UseVisualStyleBackColor = True
        '
        'db_v
        '
        Me.db_v.Cursor = System.Windows.Forms.Cursors.Hand
        Me.db_v.Location = New System.Drawing.Point(181, 520)
        Me.db_v.Name = "db_v"
        Me.db_v.Size = New System.Drawing.Size(20, 20)
        Me.db_v.TabIndex = 37
        Me.db_v.Text = "V"
        Me.db_v.UseVisualStyleBackColor = True
        '
        'db_w
        '
        Me.db_w.Cursor = System.Windows.Forms.Cursors.Hand
        Me.db_w.Location = New System.Drawing.Point(181, 538)
        Me.db_w.Name = "db_w"
        Me.db_w.Size = New System.Drawing.Size(20, 20)
        Me.db_w.TabIndex = 36
        Me.db_w.Text = "W"
        Me.db_w.UseVisualStyleBackColor = True
        '
        'db_x
        '
        Me.db_x.Cursor = System.Windows.Forms.Cursors.Hand
        Me.db_x.Location = New System.Drawing.Point(181, 556)
        Me.db_x.Name = "db_x"
        Me.db_x.Size = New System.Drawing.Size(20, 20)
        Me.db_x.TabIndex = 35
        Me.db_x.Text = "X"
        Me.db_x.UseVisualStyleBackColor = True
        '
        'db_q
        '
        Me.db_q.Cursor = System.Windows.Forms.Cursors.Hand
        Me.db_q.Location = New System.Drawing.Point(181, 430)
        Me.db_q.Name = "db_q"
        Me.db_q.Size = New System.Drawing.Size(20, 20)
        Me.db_q.TabIndex = 34
        Me.db_q.Text = "Q"
        Me.db_q.UseVisualStyleBackColor = True
        '
        'db_r
        '
        Me.db_r.Cursor = System.Windows.Forms.Cursors.Hand
        Me.db_r.Location = New System.Drawing.Point(181, 448)
        Me.db_r.Name = "db_r"
        Me.db_r.Size = New System.Drawing.Size(20, 20)
        Me.db_r.TabIndex = 33
        Me.db_r.Text = "R"
        Me.db_r.UseVisualStyleBackColor = True
        '
        'db_k
        '
        Me.db_k.Cursor = System.Windows.Forms.Cursors.Hand
        Me.db_k.Location = New System.Drawing.Point(181, 320)
        Me.db_k.Name = "db_k"
        Me.db_k.Size = New System.Drawing.Size(20, 20)
        Me.db_k.TabIndex = 32
        Me.db_k.Text = "K"
        Me.db_k.UseVisualStyleBackColor = True
        '
        'db_l
        '
        Me.db_l.Cursor = System.Windows.Forms.Cursors.Hand
        Me.db_l.Location = New System.Drawing.Point(181, 338)
        Me.db_l.Name = "db_l"
        Me.db_l.Size = New System.Drawing.Size(20, 20)
        Me.db_l.TabIndex = 31
        Me.db_l.Text = "L"
        Me.db_l.UseVisualStyleBackColor = True
        '
        'db_m
        '
        Me.db_m.Cursor = System.Windows.Forms.Cursors.Hand
        Me.db_m.Location = New System.Drawing.Point(181, 356)
        Me.db_m.Name = "db_m"
        Me.db_m.Size = New System.Drawing.Size(20, 20)
        Me.db_m.TabIndex = 30
        Me.db_m.Text = "M"
        Me.db_m.UseVisualStyleBackColor = True
        '
        'db_n
        '
        Me.db_n.Cursor = System.Windows.Forms.Cursors.Hand
        Me.db_n.Location = New System.Drawing.Point(181, 374)
        Me.db_n.Name = "db_n"
        Me.db_n.Size = New System.Drawing.Size(20, 20)
        Me.db_n.TabIndex = 29
        Me.db_n.Text = "N"
        Me.db_n.UseVisualStyleBackColor = True
        '
        'db_o
        '
        Me.db_o.Cursor = System.Windows.Forms.Cursors.Hand
        Me.db_o.Location = New System.Drawing.Point(181, 392)
        Me.db_o.Name = "db_o"
        Me.db_o.Size = New System.Drawing.Size(20, 20)
        Me.db_o.TabIndex = 28
        Me.db_o.Text = "O"
        Me.db_o.UseVisualStyleBackColor = True
        '
        'db_p
        '
        Me.db_p.Cursor = System.Windows.Forms.Cursors.Hand
        Me.db_p.Location = New System.Drawing.Point(181, 411)
        Me.db_p.Name = "db_p"
        Me.db_p.Size = New System.Drawing.Size(20, 20)
        Me.db_p.TabIndex = 27
        Me.db_p.Text = "P"
        Me.db_p.UseVisualStyleBackColor = True
        '
        'db_i
        '
        Me.db_i.Cursor = System.Windows.Forms.Cursors.Hand
        Me.db_i.Location = New System.Drawing.Point(181, 284)
        Me.db_i.Name = "db_i"
        Me.db_i.Size = New System.Drawing.Size(20, 20)
        Me.db_i.TabIndex = 26
        Me.db_i.Text = "I"
        Me.db_i.UseVisualStyleBackColor = True
        '
        'db_j
        '
        Me.db_j.Cursor = System.Windows.Forms.Cursors.Hand
        Me.db_j.Location = New System.Drawing.Point(181, 302)
        Me.db_j.Name = "db_j"
        Me.db_j.Size = New System.Drawing.Size(20, 20)
        Me.db_j.TabIndex = 25
        Me.db_j.Text = "J"
        Me.db_j.UseVisualStyleBackColor = True
        '
        'db_c
        '
        Me.db_c.Cursor = System.Windows.Forms.Cursors.Hand
        Me.db_c.Location = New System.Drawing.Point(181, 175)
        Me.db_c.Name = "db_c"
        Me.db_c.Size = New System.Drawing.Size(20, 20)
        Me.db_c.TabIndex = 24
        Me.db_c.Text = "C"
        Me.db_c.UseVisualStyleBackColor = True
        '
        'db_d
        '
        Me.db_d.Cursor = System.Windows.Forms.Cursors.Hand
        Me.db_d.Location = New System.Drawing.Point(181, 193)
        Me.db_d.Name = "db_d"
        Me.db_d.Size = New System.Drawing.Size(20, 20)
        Me.db_d.TabIndex = 23
        Me.db_d.Text = "D"
        Me.db_d.UseVisualStyleBackColor = True
        '
        'db_e
        '
        Me.db_e.Cursor = System.Windows.Forms.Cursors.Hand
        Me.db_e.Location = New System.Drawing.Point(181, 211)
        Me.db_e.Name = "db_e"
        Me.db_e.Size = New System.Drawing.Size(20, 20)
        Me.db_e.TabIndex = 22
        Me.db_e.Text = "E"
        Me.db_e.UseVisualStyleBackColor = True
        '
        'db_f
        '
        Me.db_f.Cursor = System.Windows.Forms.Cursors.Hand
        Me.db_f.Location = New System.Drawing.Point(181, 229)
        Me.db_f.Name = "db_f"
        Me.db_f.Size = New System.Drawing.Size(20, 20)
        Me.db_f.TabIndex = 21
        Me.db_f.Text = "F"
        Me.db_f.UseVisualStyleBackColor = True
        '
        'db_g
        '
        Me.db_g.Cursor = System.Windows.Forms.Cursors.Hand
        Me.db_g.Location = New System.Drawing.Point(181, 247)
        Me.db_g.Name = "db_g"
        Me.db_g.Size = New System.Drawing.Size(20, 20)
        Me.db_g.TabIndex = 20
        Me.db_g.Text = "G"
        Me.db_g.UseVisualStyleBackColor = True
        '
        'db_h
        '
        Me.db_h.Cursor = System.Windows.Forms.Cursors.Hand
        Me.db_h.Location = New System.Drawing.Point(181, 265)
        Me.db_h.Name = "db_h"
        Me.db_h.Size = New System.Drawing.Size(20, 20)
        Me.db_h.TabIndex = 19
        Me.db_h.Text = "H"
        Me.db_h.UseVisualStyleBackColor = True
        '
        'search_all
        '
        Me.search_all.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.search_all.Cursor = System.Windows.Forms.Cursors.Hand
        Me.search_all.Location = New System.Drawing.Point(181, 612)
        Me.search_all.Name = "search_all"
        Me.search_all.Size = New System.Drawing.Size(20, 85)
        Me.search_all.TabIndex = 18
        Me.search_all.Text = "T" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "O" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "U" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "T"
        Me.search_all.UseVisualStyleBackColor = True
        '
        'db_a
        '
        Me.db_a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.db_a.Location = New System.Drawing.Point(181, 140)
        Me.db_a.Name = "db_a"
        Me.db_a.Size = New System.Drawing.Size(20, 20)
        Me.db_a.TabIndex = 17
        Me.db_a.Text = "A"
        Me.db_a.UseVisualStyleBackColor = True
        '
        'db_b
        '
        Me.db_b.Cursor = System.Windows.Forms.Cursors.Hand
        Me.db_b.Location = New System.Drawing.Point(181, 157)
        Me.db_b.Name = "db_b"
        Me.db_b.Size = New System.Drawing.Size(20, 20)
        Me.db_b.TabIndex = 16
        Me.db_b.Text = "B"
        Me.db_b.UseVisualStyleBackColor = True
        '
        'db_0
        '
        Me.db_0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.db_0.Location = New System.Drawing.Point(181, 122)
        Me.db_0.Name = "db_0"
        Me.db_0.Size = New System.Drawing.Size(20, 20)
        Me.db_0.TabIndex = 2
        Me.db_0.Text = "0"
        Me.db_0.UseVisualStyleBackColor = True
        '
        'base_webbrowser
        '
        Me.base_webbrowser.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.base_webbrowser.Location = New System.Drawing.Point(201, 490)
        Me.base_webbrowser.MinimumSize = New System.Drawing.Size(20, 20)
        Me.base_webbrowser.Name = "base_webbrowser"
        Me.base_webbrowser.Size = New System.Drawing.Size(651, 207)
        Me.base_webbrowser.TabIndex = 15
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.Teal
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.ForeColor = System.Drawing.Color.White
        Me.Label35.Image = CType(resources.GetObject("Label35.Image"), System.Drawing.Image)
        Me.Label35.Location = New System.Drawing.Point(201, 122)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(258, 32)
        Me.Label35.TabIndex = 14
        Me.Label35.Text = "RESULTAT(S)"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'resultats_box
        '
        Me.resultats_box.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.resultats_box.BackColor = System.Drawing.Color.Azure
        Me.resultats_box.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.resultats_box.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.resultats_box.ForeColor = System.Drawing.Color.DarkGreen
        Me.resultats_box.FormattingEnabled = True
        Me.resultats_box.ItemHeight = 15
        Me.resultats_box.Location = New System.Drawing.Point(201, 154)
        Me.resultats_box.MaximumSize = New System.Drawing.Size(700, 700)
        Me.resultats_box.Name = "resultats_box"
        Me.resultats_box.Size = New System.Drawing.Size(258, 330)
        Me.resultats_box.TabIndex = 13
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Trebuchet MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label32.Location = New System.Drawing.Point(10, 7)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(144, 24)
    End Sub
End Class
