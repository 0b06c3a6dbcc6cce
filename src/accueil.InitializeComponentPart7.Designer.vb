Partial Class accueil
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(accueil))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        humourbarre.Location = New System.Drawing.Point(3, 16)
        humourbarre.Name = "humourbarre"
        humourbarre.Size = New System.Drawing.Size(240, 12)
        humourbarre.TabIndex = 7
        '
        'autresgenresbarre
        '
        autresgenresbarre.BackColor = System.Drawing.Color.Plum
        autresgenresbarre.Location = New System.Drawing.Point(3, 86)
        autresgenresbarre.Name = "autresgenresbarre"
        autresgenresbarre.Size = New System.Drawing.Size(240, 12)
        autresgenresbarre.TabIndex = 8
        '
        'aventurebarre
        '
        aventurebarre.BackColor = System.Drawing.Color.Yellow
        aventurebarre.Location = New System.Drawing.Point(3, 2)
        aventurebarre.Name = "aventurebarre"
        aventurebarre.Size = New System.Drawing.Size(240, 12)
        aventurebarre.TabIndex = 1
        '
        'genres_title
        '
        genres_title.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        genres_title.BackColor = System.Drawing.Color.Tan
        genres_title.BackgroundImage = CType(resources.GetObject("genres_title.BackgroundImage"), System.Drawing.Image)
        genres_title.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        genres_title.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        genres_title.Controls.Add(genr_title)
        genres_title.Location = New System.Drawing.Point(-1, -1)
        genres_title.Name = "genres_title"
        genres_title.Size = New System.Drawing.Size(832, 19)
        genres_title.TabIndex = 13
        genres_title.Visible = False
        '
        'genr_title
        '
        genr_title.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        genr_title.BackColor = System.Drawing.Color.Transparent
        genr_title.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        genr_title.ForeColor = System.Drawing.Color.White
        genr_title.Location = New System.Drawing.Point(3, 2)
        genr_title.Name = "genr_title"
        genr_title.Size = New System.Drawing.Size(824, 13)
        genr_title.TabIndex = 0
        genr_title.Text = "EN FONCTION DES GENRES"
        genr_title.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox3
        '
        GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupBox3.BackColor = System.Drawing.Color.Transparent
        GroupBox3.Controls.Add(genreperso2pc)
        GroupBox3.Controls.Add(genreperso1pc)
        GroupBox3.Controls.Add(autresgenrespc)
        GroupBox3.Controls.Add(sciencefictionpc)
        GroupBox3.Controls.Add(policierpc)
        GroupBox3.Controls.Add(humourpc)
        GroupBox3.Controls.Add(aventurepc)
        GroupBox3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        GroupBox3.ForeColor = System.Drawing.Color.DarkSlateBlue
        GroupBox3.Location = New System.Drawing.Point(3, 18)
        GroupBox3.Name = "GroupBox3"
        GroupBox3.Size = New System.Drawing.Size(824, 130)
        GroupBox3.TabIndex = 12
        GroupBox3.TabStop = False
        GroupBox3.Text = "Chiffres et Pourcentages"
        '
        'genreperso2pc
        '
        genreperso2pc.AutoSize = True
        genreperso2pc.Font = New System.Drawing.Font("Tahoma", 8.0!)
        genreperso2pc.Location = New System.Drawing.Point(10, 95)
        genreperso2pc.Name = "genreperso2pc"
        genreperso2pc.Size = New System.Drawing.Size(68, 13)
        genreperso2pc.TabIndex = 6
        genreperso2pc.Text = "genreperso2"
        '
        'genreperso1pc
        '
        genreperso1pc.AutoSize = True
        genreperso1pc.Font = New System.Drawing.Font("Tahoma", 8.0!)
        genreperso1pc.Location = New System.Drawing.Point(10, 80)
        genreperso1pc.Name = "genreperso1pc"
        genreperso1pc.Size = New System.Drawing.Size(68, 13)
        genreperso1pc.TabIndex = 5
        genreperso1pc.Text = "genreperso1"
        '
        'autresgenrespc
        '
        autresgenrespc.AutoSize = True
        autresgenrespc.Font = New System.Drawing.Font("Tahoma", 8.0!)
        autresgenrespc.Location = New System.Drawing.Point(10, 109)
        autresgenrespc.Name = "autresgenrespc"
        autresgenrespc.Size = New System.Drawing.Size(71, 13)
        autresgenrespc.TabIndex = 4
        autresgenrespc.Text = "autresgenres"
        '
        'sciencefictionpc
        '
        sciencefictionpc.AutoSize = True
        sciencefictionpc.Font = New System.Drawing.Font("Tahoma", 8.0!)
        sciencefictionpc.Location = New System.Drawing.Point(10, 65)
        sciencefictionpc.Name = "sciencefictionpc"
        sciencefictionpc.Size = New System.Drawing.Size(71, 13)
        sciencefictionpc.TabIndex = 3
        sciencefictionpc.Text = "sciencefiction"
        '
        'policierpc
        '
        policierpc.AutoSize = True
        policierpc.Font = New System.Drawing.Font("Tahoma", 8.0!)
        policierpc.Location = New System.Drawing.Point(10, 50)
        policierpc.Name = "policierpc"
        policierpc.Size = New System.Drawing.Size(40, 13)
        policierpc.TabIndex = 2
        policierpc.Text = "policier"
        '
        'humourpc
        '
        humourpc.AutoSize = True
        humourpc.Font = New System.Drawing.Font("Tahoma", 8.0!)
        humourpc.Location = New System.Drawing.Point(10, 36)
        humourpc.Name = "humourpc"
        humourpc.Size = New System.Drawing.Size(43, 13)
        humourpc.TabIndex = 1
        humourpc.Text = "humour"
        '
        'aventurepc
        '
        aventurepc.AutoSize = True
        aventurepc.Font = New System.Drawing.Font("Tahoma", 8.0!)
        aventurepc.Location = New System.Drawing.Point(10, 22)
        aventurepc.Name = "aventurepc"
        aventurepc.Size = New System.Drawing.Size(51, 13)
        aventurepc.TabIndex = 0
        aventurepc.Text = "aventure"
        '
        'TabStats_annees
        '
        TabStats_annees.AutoScroll = True
        TabStats_annees.BackColor = System.Drawing.Color.Teal
        TabStats_annees.Controls.Add(annee_window)
        TabStats_annees.Location = New System.Drawing.Point(4, 22)
        TabStats_annees.Name = "TabStats_annees"
        TabStats_annees.Size = New System.Drawing.Size(838, 603)
        TabStats_annees.TabIndex = 4
        TabStats_annees.Text = "Achats par années"
        '
        'annee_window
        '
        annee_window.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        annee_window.BackColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(89, Byte), Integer))
        annee_window.BackgroundImage = CType(resources.GetObject("annee_window.BackgroundImage"), System.Drawing.Image)
        annee_window.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        annee_window.Controls.Add(albums_annee)
        annee_window.Controls.Add(GroupBox4)
        annee_window.Controls.Add(annee_title)
        annee_window.Location = New System.Drawing.Point(3, 3)
        annee_window.Name = "annee_window"
        annee_window.Size = New System.Drawing.Size(832, 597)
        annee_window.TabIndex = 18
        annee_window.Visible = False
        '
        'albums_annee
        '
        albums_annee.AllowUserToAddRows = False
        albums_annee.AllowUserToDeleteRows = False
        albums_annee.AllowUserToOrderColumns = True
        albums_annee.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        albums_annee.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        albums_annee.BackgroundColor = System.Drawing.Color.FloralWhite
        albums_annee.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        albums_annee.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LightSkyBlue
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.MidnightBlue
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        albums_annee.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        albums_annee.ColumnHeadersHeight = 25
        albums_annee.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {DataGridViewTextBoxColumn20, DataGridViewTextBoxColumn21, DataGridViewTextBoxColumn22, DataGridViewTextBoxColumn23, DataGridViewTextBoxColumn24, DataGridViewTextBoxColumn26, DataGridViewTextBoxColumn27, DataGridViewTextBoxColumn28, DataGridViewTextBoxColumn29, DataGridViewTextBoxColumn30, DataGridViewTextBoxColumn31, DataGridViewTextBoxColumn32, DataGridViewTextBoxColumn35, DataGridViewTextBoxColumn36, DataGridViewTextBoxColumn37, DataGridViewTextBoxColumn38})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FloralWhite
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.PapayaWhip
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.SaddleBrown
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        albums_annee.DefaultCellStyle = DataGridViewCellStyle2
        albums_annee.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        albums_annee.Location = New System.Drawing.Point(3, 452)
        albums_annee.Name = "albums_annee"
        albums_annee.ReadOnly = True
        albums_annee.RowHeadersVisible = False
        albums_annee.Size = New System.Drawing.Size(824, 140)
        albums_annee.TabIndex = 80
        '
        'DataGridViewTextBoxColumn20
        '
        DataGridViewTextBoxColumn20.DataPropertyName = "Série"
        DataGridViewTextBoxColumn20.HeaderText = "Série"
        DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        DataGridViewTextBoxColumn20.ReadOnly = True
        DataGridViewTextBoxColumn20.Width = 54
        '
        'DataGridViewTextBoxColumn21
        '
        DataGridViewTextBoxColumn21.DataPropertyName = "Numero"
        DataGridViewTextBoxColumn21.HeaderText = "Numero"
        DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        DataGridViewTextBoxColumn21.ReadOnly = True
        DataGridViewTextBoxColumn21.Width = 67
        '
        'DataGridViewTextBoxColumn22
        '
        DataGridViewTextBoxColumn22.DataPropertyName = "Titre"
        DataGridViewTextBoxColumn22.HeaderText = "Titre"
        DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        DataGridViewTextBoxColumn22.ReadOnly = True
        DataGridViewTextBoxColumn22.Width = 51
        '
        'DataGridViewTextBoxColumn23
        '
        DataGridViewTextBoxColumn23.DataPropertyName = "Scénariste"
        DataGridViewTextBoxColumn23.HeaderText = "Scénariste"
        DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        DataGridViewTextBoxColumn23.ReadOnly = True
        DataGridViewTextBoxColumn23.Width = 80
        '
        'DataGridViewTextBoxColumn24
        '
        DataGridViewTextBoxColumn24.DataPropertyName = "Dessinateur"
        DataGridViewTextBoxColumn24.HeaderText = "Dessinateur"
        DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        DataGridViewTextBoxColumn24.ReadOnly = True
        DataGridViewTextBoxColumn24.Width = 86
        '
        'DataGridViewTextBoxColumn26
        '
        DataGridViewTextBoxColumn26.DataPropertyName = "DL"
        DataGridViewTextBoxColumn26.HeaderText = "DL"
        DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        DataGridViewTextBoxColumn26.ReadOnly = True
        DataGridViewTextBoxColumn26.Width = 44
        '
        'DataGridViewTextBoxColumn27
        '
        DataGridViewTextBoxColumn27.DataPropertyName = "Edition"
        DataGridViewTextBoxColumn27.HeaderText = "Edition"
        DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        DataGridViewTextBoxColumn27.ReadOnly = True
        DataGridViewTextBoxColumn27.Width = 62
        '
        'DataGridViewTextBoxColumn28
        '
        DataGridViewTextBoxColumn28.DataPropertyName = "PrixAchat"
        DataGridViewTextBoxColumn28.HeaderText = "PrixAchat"
        DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        DataGridViewTextBoxColumn28.ReadOnly = True
        DataGridViewTextBoxColumn28.Width = 75
        '
        'DataGridViewTextBoxColumn29
        '
        DataGridViewTextBoxColumn29.DataPropertyName = "DateAchat"
        DataGridViewTextBoxColumn29.HeaderText = "DateAchat"
        DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        DataGridViewTextBoxColumn29.ReadOnly = True
        DataGridViewTextBoxColumn29.Width = 81
        '
        'DataGridViewTextBoxColumn30
        '
        DataGridViewTextBoxColumn30.DataPropertyName = "LieuAchat"
        DataGridViewTextBoxColumn30.HeaderText = "LieuAchat"
        DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        DataGridViewTextBoxColumn30.ReadOnly = True
        DataGridViewTextBoxColumn30.Width = 78
        '
        'DataGridViewTextBoxColumn31
        '
        DataGridViewTextBoxColumn31.DataPropertyName = "Editeur"
        DataGridViewTextBoxColumn31.HeaderText = "Editeur"
        DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        DataGridViewTextBoxColumn31.ReadOnly = True
        DataGridViewTextBoxColumn31.Width = 63
        '
        'DataGridViewTextBoxColumn32
        '
        DataGridViewTextBoxColumn32.DataPropertyName = "Collection"
        DataGridViewTextBoxColumn32.HeaderText = "Collection"
        DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        DataGridViewTextBoxColumn32.ReadOnly = True
        DataGridViewTextBoxColumn32.Width = 76
        '
        'DataGridViewTextBoxColumn35
        '
        DataGridViewTextBoxColumn35.DataPropertyName = "NbPlanches"
        DataGridViewTextBoxColumn35.HeaderText = "NbPlanches"
        DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        DataGridViewTextBoxColumn35.ReadOnly = True
        DataGridViewTextBoxColumn35.Width = 88
        '
        'DataGridViewTextBoxColumn36
        '
        DataGridViewTextBoxColumn36.DataPropertyName = "Cote"
        DataGridViewTextBoxColumn36.HeaderText = "Cote"
        DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        DataGridViewTextBoxColumn36.ReadOnly = True
        DataGridViewTextBoxColumn36.Width = 52
        '
        'DataGridViewTextBoxColumn37
        '
        DataGridViewTextBoxColumn37.DataPropertyName = "Style"
        DataGridViewTextBoxColumn37.HeaderText = "Style"
        DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        DataGridViewTextBoxColumn37.ReadOnly = True
        DataGridViewTextBoxColumn37.Width = 53
        '
        'DataGridViewTextBoxColumn38
        '
        DataGridViewTextBoxColumn38.DataPropertyName = "CommentairesPersonnels"
        DataGridViewTextBoxColumn38.HeaderText = "CommentairesPersonnels"
        DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        DataGridViewTextBoxColumn38.ReadOnly = True
        DataGridViewTextBoxColumn38.Width = 148
        '
        'GroupBox4
        '
        GroupBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupBox4.BackColor = System.Drawing.Color.Transparent
        GroupBox4.Controls.Add(Label54)
        GroupBox4.Controls.Add(choose_annee_echelle)
        GroupBox4.Controls.Add(Label52)
        GroupBox4.Controls.Add(choose_annee_depart)
        GroupBox4.Controls.Add(annee20_label)
        GroupBox4.Controls.Add(Label51)
        GroupBox4.Controls.Add(annee19_label)
        GroupBox4.Controls.Add(annee18_label)
        GroupBox4.Controls.Add(annee17_label)
        GroupBox4.Controls.Add(annee16_label)
        GroupBox4.Controls.Add(annee12_label)
        GroupBox4.Controls.Add(annee15_label)
        GroupBox4.Controls.Add(annee11_label)
        GroupBox4.Controls.Add(annee14_label)
        GroupBox4.Controls.Add(annee10_label)
        GroupBox4.Controls.Add(annee13_label)
        GroupBox4.Controls.Add(annee9_label)
        GroupBox4.Controls.Add(annee8_label)
        GroupBox4.Controls.Add(annee7_label)
        GroupBox4.Controls.Add(annee6_label)
        GroupBox4.Controls.Add(annee5_label)
        GroupBox4.Controls.Add(annee4_label)
        GroupBox4.Controls.Add(annee3_label)
        GroupBox4.Controls.Add(annee2_label)
        GroupBox4.Controls.Add(annee1_label)
        GroupBox4.Controls.Add(Panel32)
        GroupBox4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        GroupBox4.ForeColor = System.Drawing.Color.DarkSlateBlue
        GroupBox4.Location = New System.Drawing.Point(3, 18)
        GroupBox4.Name = "GroupBox4"
        GroupBox4.Size = New System.Drawing.Size(824, 428)
        GroupBox4.TabIndex = 14
        GroupBox4.TabStop = False
        GroupBox4.Text = "Nombre et graphique d'albums achetés par année"
        '
        'Label54
        '
        Label54.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label54.BackColor = System.Drawing.Color.Transparent
        Label54.Cursor = System.Windows.Forms.Cursors.Hand
        Label54.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Italic)
        Label54.ForeColor = System.Drawing.Color.CornflowerBlue
        Label54.Location = New System.Drawing.Point(497, 10)
        Label54.Name = "Label54"
        Label54.Size = New System.Drawing.Size(309, 30)
        Label54.TabIndex = 25
        Label54.Text = "(Cliquez sur une année pour afficher en bas les albums achetés cette année)"
        Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'choose_annee_echelle
        '
        choose_annee_echelle.BackColor = System.Drawing.Color.AliceBlue
        choose_annee_echelle.Cursor = System.Windows.Forms.Cursors.Hand
        choose_annee_echelle.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        choose_annee_echelle.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        choose_annee_echelle.FormattingEnabled = True
        choose_annee_echelle.ImeMode = System.Windows.Forms.ImeMode.Off
        choose_annee_echelle.ItemHeight = 13
        choose_annee_echelle.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        choose_annee_echelle.Location = New System.Drawing.Point(375, 15)
        choose_annee_echelle.Name = "choose_annee_echelle"
        choose_annee_echelle.Size = New System.Drawing.Size(121, 21)
        choose_annee_echelle.TabIndex = 24
        choose_annee_echelle.Text = "2"
        '
        'Label52
        '
        Label52.AutoSize = True
        Label52.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Label52.Location = New System.Drawing.Point(258, 20)
        Label52.Name = "Label52"
        Label52.Size = New System.Drawing.Size(112, 13)
        Label52.TabIndex = 22
        Label52.Text = "Changer l'echelle : "
        '
        'choose_annee_depart
        '
        choose_annee_depart.BackColor = System.Drawing.Color.AliceBlue
        choose_annee_depart.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        choose_annee_depart.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        choose_annee_depart.Location = New System.Drawing.Point(174, 16)
        choose_annee_depart.MaximumSize = New System.Drawing.Size(65, 15)
        choose_annee_depart.Name = "choose_annee_depart"
        choose_annee_depart.Size = New System.Drawing.Size(65, 22)
        choose_annee_depart.TabIndex = 12
        '
        'annee20_label
        '
        annee20_label.BackColor = System.Drawing.Color.Transparent
        annee20_label.Cursor = System.Windows.Forms.Cursors.Hand
        annee20_label.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Underline)
        annee20_label.ForeColor = System.Drawing.Color.CornflowerBlue
        annee20_label.Location = New System.Drawing.Point(25, 393)
        annee20_label.Name = "annee20_label"
        annee20_label.Size = New System.Drawing.Size(98, 18)
        annee20_label.TabIndex = 21
        annee20_label.Text = "2007 - (XXXX)"
        annee20_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label51
        '
        Label51.AutoSize = True
        Label51.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Label51.Location = New System.Drawing.Point(4, 20)
        Label51.Name = "Label51"
        Label51.Size = New System.Drawing.Size(165, 13)
        Label51.TabIndex = 11
        Label51.Text = "Changer l'année de départ : "
        '
        'annee19_label
        '
        annee19_label.BackColor = System.Drawing.Color.Transparent
        annee19_label.Cursor = System.Windows.Forms.Cursors.Hand
        annee19_label.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Underline)
        annee19_label.ForeColor = System.Drawing.Color.CornflowerBlue
        annee19_label.Location = New System.Drawing.Point(34, 375)
        annee19_label.Name = "annee19_label"
        annee19_label.Size = New System.Drawing.Size(89, 18)
        annee19_label.TabIndex = 20
        annee19_label.Text = "2007 - (XXXX)"
        annee19_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'annee18_label
        '
        annee18_label.BackColor = System.Drawing.Color.Transparent
        annee18_label.Cursor = System.Windows.Forms.Cursors.Hand
        annee18_label.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Underline)
        annee18_label.ForeColor = System.Drawing.Color.CornflowerBlue
        annee18_label.Location = New System.Drawing.Point(25, 357)
        annee18_label.Name = "annee18_label"
        annee18_label.Size = New System.Drawing.Size(98, 18)
        annee18_label.TabIndex = 19
        annee18_label.Text = "2007 - (XXXX)"
        annee18_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'annee17_label
        '
        annee17_label.BackColor = System.Drawing.Color.Transparent
        annee17_label.Cursor = System.Windows.Forms.Cursors.Hand
        annee17_label.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Underline)
        annee17_label.ForeColor = System.Drawing.Color.CornflowerBlue
        annee17_label.Location = New System.Drawing.Point(34, 339)
        annee17_label.Name = "annee17_label"
        annee17_label.Size = New System.Drawing.Size(89, 18)
        annee17_label.TabIndex = 18
        annee17_label.Text = "2007 - (XXXX)"
        annee17_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'annee16_label
        '
        annee16_label.BackColor = System.Drawing.Color.Transparent
        annee16_label.Cursor = System.Windows.Forms.Cursors.Hand
        annee16_label.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Underline)
        annee16_label.ForeColor = System.Drawing.Color.CornflowerBlue
        annee16_label.Location = New System.Drawing.Point(25, 321)
        annee16_label.Name = "annee16_label"
        annee16_label.Size = New System.Drawing.Size(98, 18)
        annee16_label.TabIndex = 14
        annee16_label.Text = "2007 - (XXXX)"
        annee16_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'annee12_label
        '
        annee12_label.BackColor = System.Drawing.Color.Transparent
        annee12_label.Cursor = System.Windows.Forms.Cursors.Hand
        annee12_label.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Underline)
        annee12_label.ForeColor = System.Drawing.Color.CornflowerBlue
        annee12_label.Location = New System.Drawing.Point(25, 249)
        annee12_label.Name = "annee12_label"
        annee12_label.Size = New System.Drawing.Size(98, 18)
        annee12_label.TabIndex = 17
        annee12_label.Text = "2007 - (XXXX)"
        annee12_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'annee15_label
        '
        annee15_label.BackColor = System.Drawing.Color.Transparent
        annee15_label.Cursor = System.Windows.Forms.Cursors.Hand
        annee15_label.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Underline)
        annee15_label.ForeColor = System.Drawing.Color.CornflowerBlue
        annee15_label.Location = New System.Drawing.Point(34, 303)
        annee15_label.Name = "annee15_label"
        annee15_label.Size = New System.Drawing.Size(89, 18)
        annee15_label.TabIndex = 13
        annee15_label.Text = "2007 - (XXXX)"
        annee15_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'annee11_label
        '
        annee11_label.BackColor = System.Drawing.Color.Transparent
        annee11_label.Cursor = System.Windows.Forms.Cursors.Hand
        annee11_label.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Underline)
        annee11_label.ForeColor = System.Drawing.Color.CornflowerBlue
        annee11_label.Location = New System.Drawing.Point(34, 231)
        annee11_label.Name = "annee11_label"
        annee11_label.Size = New System.Drawing.Size(89, 18)
        annee11_label.TabIndex = 16
        annee11_label.Text = "2007 - (XXXX)"
        annee11_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'annee14_label
        '
        annee14_label.BackColor = System.Drawing.Color.Transparent
        annee14_label.Cursor = System.Windows.Forms.Cursors.Hand
        annee14_label.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Underline)
        annee14_label.ForeColor = System.Drawing.Color.CornflowerBlue
        annee14_label.Location = New System.Drawing.Point(25, 285)
        annee14_label.Name = "annee14_label"
        annee14_label.Size = New System.Drawing.Size(98, 18)
        annee14_label.TabIndex = 12
        annee14_label.Text = "2007 - (XXXX)"
        annee14_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'annee10_label
        '
        annee10_label.BackColor = System.Drawing.Color.Transparent
        annee10_label.Cursor = System.Windows.Forms.Cursors.Hand
        annee10_label.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Underline)
        annee10_label.ForeColor = System.Drawing.Color.CornflowerBlue
        annee10_label.Location = New System.Drawing.Point(25, 212)
        annee10_label.Name = "annee10_label"
        annee10_label.Size = New System.Drawing.Size(98, 18)
        annee10_label.TabIndex = 15
        annee10_label.Text = "2007 - (XXXX)"
        annee10_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'annee13_label
        '
        annee13_label.BackColor = System.Drawing.Color.Transparent
        annee13_label.Cursor = System.Windows.Forms.Cursors.Hand
        annee13_label.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Underline)
        annee13_label.ForeColor = System.Drawing.Color.CornflowerBlue
        annee13_label.Location = New System.Drawing.Point(34, 267)
        annee13_label.Name = "annee13_label"
        annee13_label.Size = New System.Drawing.Size(89, 18)
        annee13_label.TabIndex = 11
        annee13_label.Text = "2007 - (XXXX)"
        annee13_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'annee9_label
        '
        annee9_label.BackColor = System.Drawing.Color.Transparent
        annee9_label.Cursor = System.Windows.Forms.Cursors.Hand
        annee9_label.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Underline)
        annee9_label.ForeColor = System.Drawing.Color.CornflowerBlue
        annee9_label.Location = New System.Drawing.Point(34, 194)
        annee9_label.Name = "annee9_label"
        annee9_label.Size = New System.Drawing.Size(89, 18)
        annee9_label.TabIndex = 14
        annee9_label.Text = "2007 - (XXXX)"
        annee9_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'annee8_label
        '
        annee8_label.BackColor = System.Drawing.Color.Transparent
        annee8_label.Cursor = System.Windows.Forms.Cursors.Hand
        annee8_label.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Underline)
        annee8_label.ForeColor = System.Drawing.Color.CornflowerBlue
        annee8_label.Location = New System.Drawing.Point(25, 175)
        annee8_label.Name = "annee8_label"
        annee8_label.Size = New System.Drawing.Size(98, 18)
        annee8_label.TabIndex = 13
        annee8_label.Text = "2007 - (XXXX)"
        annee8_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'annee7_label
        '
        annee7_label.BackColor = System.Drawing.Color.Transparent
        annee7_label.Cursor = System.Windows.Forms.Cursors.Hand
        annee7_label.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Underline)
        annee7_label.ForeColor = System.Drawing.Color.CornflowerBlue
        annee7_label.Location = New System.Drawing.Point(34, 157)
        annee7_label.Name = "annee7_label"
        annee7_label.Size = New System.Drawing.Size(89, 18)
        annee7_label.TabIndex = 12
        annee7_label.Text = "2007 - (XXXX)"
        annee7_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'annee6_label
        '
        annee6_label.BackColor = System.Drawing.Color.Transparent
        annee6_label.Cursor = System.Windows.Forms.Cursors.Hand
        annee6_label.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Underline)
        annee6_label.ForeColor = System.Drawing.Color.CornflowerBlue
        annee6_label.Location = New System.Drawing.Point(25, 138)
        annee6_label.Name = "annee6_label"
        annee6_label.Size = New System.Drawing.Size(98, 18)
        annee6_label.TabIndex = 11
        annee6_label.Text = "2007 - (XXXX)"
        annee6_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'annee5_label
        '
        annee5_label.BackColor = System.Drawing.Color.Transparent
        annee5_label.Cursor = System.Windows.Forms.Cursors.Hand
        annee5_label.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Underline)
        annee5_label.ForeColor = System.Drawing.Color.CornflowerBlue
        annee5_label.Location = New System.Drawing.Point(34, 120)
        annee5_label.Name = "annee5_label"
        annee5_label.Size = New System.Drawing.Size(89, 18)
        annee5_label.TabIndex = 10
        annee5_label.Text = "2007 - (XXXX)"
        annee5_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'annee4_label
        '
        annee4_label.BackColor = System.Drawing.Color.Transparent
        annee4_label.Cursor = System.Windows.Forms.Cursors.Hand
        annee4_label.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Underline)
        annee4_label.ForeColor = System.Drawing.Color.CornflowerBlue
        annee4_label.Location = New System.Drawing.Point(25, 102)
        annee4_label.Name = "annee4_label"
        annee4_label.Size = New System.Drawing.Size(98, 18)
        annee4_label.TabIndex = 9
        annee4_label.Text = "2007 - (XXXX)"
        annee4_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'annee3_label
        '
        annee3_label.BackColor = System.Drawing.Color.Transparent
        annee3_label.Cursor = System.Windows.Forms.Cursors.Hand
        annee3_label.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Underline)
        annee3_label.ForeColor = System.Drawing.Color.CornflowerBlue
        annee3_label.Location = New System.Drawing.Point(34, 84)
        annee3_label.Name = "annee3_label"
        annee3_label.Size = New System.Drawing.Size(89, 18)
        annee3_label.TabIndex = 8
        annee3_label.Text = "2007 - (XXXX)"
        annee3_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'annee2_label
        '
        annee2_label.BackColor = System.Drawing.Color.Transparent
        annee2_label.Cursor = System.Windows.Forms.Cursors.Hand
        annee2_label.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Underline)
        annee2_label.ForeColor = System.Drawing.Color.CornflowerBlue
        annee2_label.Location = New System.Drawing.Point(23, 66)
        annee2_label.Name = "annee2_label"
        annee2_label.Size = New System.Drawing.Size(100, 18)
        annee2_label.TabIndex = 7
        annee2_label.Text = "2007 - (XXXX)"
        annee2_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'annee1_label
        '
        annee1_label.BackColor = System.Drawing.Color.Transparent
        annee1_label.Cursor = System.Windows.Forms.Cursors.Hand
        annee1_label.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Underline)
        annee1_label.ForeColor = System.Drawing.Color.CornflowerBlue
        annee1_label.Location = New System.Drawing.Point(34, 48)
        annee1_label.Name = "annee1_label"
        annee1_label.Size = New System.Drawing.Size(89, 18)
        annee1_label.TabIndex = 6
        annee1_label.Text = "2007 - (XXXX)"
        annee1_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel32
        '
        Panel32.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Panel32.BackColor = System.Drawing.Color.Linen
        Panel32.BackgroundImage = CType(resources.GetObject("Panel32.BackgroundImage"), System.Drawing.Image)
        Panel32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Panel32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel32.Controls.Add(annee20_barre)
        Panel32.Controls.Add(annee19_barre)
        Panel32.Controls.Add(annee18_barre)
        Panel32.Controls.Add(annee17_barre)
        Panel32.Controls.Add(annee16_barre)
        Panel32.Controls.Add(annee15_barre)
        Panel32.Controls.Add(annee14_barre)
        Panel32.Controls.Add(annee13_barre)
        Panel32.Controls.Add(annee12_barre)
        Panel32.Controls.Add(annee11_barre)
        Panel32.Controls.Add(annee10_barre)
        Panel32.Controls.Add(annee9_barre)
        Panel32.Controls.Add(annee8_barre)
        Panel32.Controls.Add(annee7_barre)
        Panel32.Controls.Add(annee6_barre)
        Panel32.Controls.Add(annee5_barre)
        Panel32.Controls.Add(annee4_barre)
        Panel32.Controls.Add(annee3_barre)
        Panel32.Controls.Add(annee2_barre)
        Panel32.Controls.Add(annee1_barre)
        Panel32.Location = New System.Drawing.Point(129, 45)
        Panel32.Name = "Panel32"
        Panel32.Size = New System.Drawing.Size(689, 375)
        Panel32.TabIndex = 0
        '
        'annee20_barre
        '
        annee20_barre.BackColor = System.Drawing.Color.DodgerBlue
        annee20_barre.BackgroundImage = CType(resources.GetObject("annee20_barre.BackgroundImage"), System.Drawing.Image)
        annee20_barre.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        annee20_barre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        annee20_barre.Location = New System.Drawing.Point(9, 354)
        annee20_barre.Name = "annee20_barre"
        annee20_barre.Size = New System.Drawing.Size(240, 6)
        annee20_barre.TabIndex = 7
        '
        'annee19_barre
        '
        annee19_barre.BackColor = System.Drawing.Color.DarkGoldenrod
        annee19_barre.BackgroundImage = CType(resources.GetObject("annee19_barre.BackgroundImage"), System.Drawing.Image)
        annee19_barre.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        annee19_barre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        annee19_barre.Location = New System.Drawing.Point(9, 337)
        annee19_barre.Name = "annee19_barre"
        annee19_barre.Size = New System.Drawing.Size(240, 6)
        annee19_barre.TabIndex = 8
        '
        'annee18_barre
        '
        annee18_barre.BackColor = System.Drawing.Color.DodgerBlue
        annee18_barre.BackgroundImage = CType(resources.GetObject("annee18_barre.BackgroundImage"), System.Drawing.Image)
        annee18_barre.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        annee18_barre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        annee18_barre.Location = New System.Drawing.Point(9, 319)
        annee18_barre.Name = "annee18_barre"
        annee18_barre.Size = New System.Drawing.Size(240, 6)
        annee18_barre.TabIndex = 9
        '
        'annee17_barre
        '
        annee17_barre.BackColor = System.Drawing.Color.DarkGoldenrod
        annee17_barre.BackgroundImage = CType(resources.GetObject("annee17_barre.BackgroundImage"), System.Drawing.Image)
        annee17_barre.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        annee17_barre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        annee17_barre.Location = New System.Drawing.Point(9, 301)
        annee17_barre.Name = "annee17_barre"
        annee17_barre.Size = New System.Drawing.Size(240, 6)
        annee17_barre.TabIndex = 4
        '
        'annee16_barre
        '
        annee16_barre.BackColor = System.Drawing.Color.DodgerBlue
        annee16_barre.BackgroundImage = CType(resources.GetObject("annee16_barre.BackgroundImage"), System.Drawing.Image)
        annee16_barre.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        annee16_barre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        annee16_barre.Location = New System.Drawing.Point(9, 282)
        annee16_barre.Name = "annee16_barre"
        annee16_barre.Size = New System.Drawing.Size(240, 6)
        annee16_barre.TabIndex = 5
        '
        'annee15_barre
        '
        annee15_barre.BackColor = System.Drawing.Color.DarkGoldenrod
        annee15_barre.BackgroundImage = CType(resources.GetObject("annee15_barre.BackgroundImage"), System.Drawing.Image)
        annee15_barre.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        annee15_barre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        annee15_barre.Location = New System.Drawing.Point(9, 264)
        annee15_barre.Name = "annee15_barre"
        annee15_barre.Size = New System.Drawing.Size(240, 6)
        annee15_barre.TabIndex = 10
        '
        'annee14_barre
        '
        annee14_barre.BackColor = System.Drawing.Color.DodgerBlue
        annee14_barre.BackgroundImage = CType(resources.GetObject("annee14_barre.BackgroundImage"), System.Drawing.Image)
        annee14_barre.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        annee14_barre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        annee14_barre.Location = New System.Drawing.Point(9, 246)
        annee14_barre.Name = "annee14_barre"
        annee14_barre.Size = New System.Drawing.Size(240, 6)
        annee14_barre.TabIndex = 6
        '
        'annee13_barre
        '
        annee13_barre.BackColor = System.Drawing.Color.DarkGoldenrod
        annee13_barre.BackgroundImage = CType(resources.GetObject("annee13_barre.BackgroundImage"), System.Drawing.Image)
        annee13_barre.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        annee13_barre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        annee13_barre.Location = New System.Drawing.Point(9, 228)
        annee13_barre.Name = "annee13_barre"
        annee13_barre.Size = New System.Drawing.Size(240, 6)
        annee13_barre.TabIndex = 2
        '
        'annee12_barre
        '
        annee12_barre.BackColor = System.Drawing.Color.DodgerBlue
        annee12_barre.BackgroundImage = CType(resources.GetObject("annee12_barre.BackgroundImage"), System.Drawing.Image)
        annee12_barre.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        annee12_barre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        annee12_barre.Location = New System.Drawing.Point(9, 211)
        annee12_barre.Name = "annee12_barre"
        annee12_barre.Size = New System.Drawing.Size(240, 6)
        annee12_barre.TabIndex = 2
        '
        'annee11_barre
        '
        annee11_barre.BackColor = System.Drawing.Color.DarkGoldenrod
        annee11_barre.BackgroundImage = CType(resources.GetObject("annee11_barre.BackgroundImage"), System.Drawing.Image)
        annee11_barre.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        annee11_barre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        annee11_barre.Location = New System.Drawing.Point(9, 193)
        annee11_barre.Name = "annee11_barre"
        annee11_barre.Size = New System.Drawing.Size(240, 6)
        annee11_barre.TabIndex = 2
        '
        'annee10_barre
        '
        annee10_barre.BackColor = System.Drawing.Color.DodgerBlue
        annee10_barre.BackgroundImage = CType(resources.GetObject("annee10_barre.BackgroundImage"), System.Drawing.Image)
        annee10_barre.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        annee10_barre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        annee10_barre.Location = New System.Drawing.Point(9, 174)
        annee10_barre.Name = "annee10_barre"
        annee10_barre.Size = New System.Drawing.Size(240, 6)
        annee10_barre.TabIndex = 2
        '
        'annee9_barre
        '
        annee9_barre.BackColor = System.Drawing.Color.DarkGoldenrod
        annee9_barre.BackgroundImage = CType(resources.GetObject("annee9_barre.BackgroundImage"), System.Drawing.Image)
        annee9_barre.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        annee9_barre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        annee9_barre.Location = New System.Drawing.Point(9, 156)
        annee9_barre.Name = "annee9_barre"
        annee9_barre.Size = New System.Drawing.Size(240, 6)
        annee9_barre.TabIndex = 2
        '
        'annee8_barre
        '
        annee8_barre.BackColor = System.Drawing.Color.DodgerBlue
        annee8_barre.BackgroundImage = CType(resources.GetObject("annee8_barre.BackgroundImage"), System.Drawing.Image)
        annee8_barre.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        annee8_barre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        annee8_barre.Location = New System.Drawing.Point(9, 136)
        annee8_barre.Name = "annee8_barre"
        annee8_barre.Size = New System.Drawing.Size(240, 6)
        annee8_barre.TabIndex = 3
        '
        'annee7_barre
        '
        annee7_barre.BackColor = System.Drawing.Color.DarkGoldenrod
        annee7_barre.BackgroundImage = CType(resources.GetObject("annee7_barre.BackgroundImage"), System.Drawing.Image)
        annee7_barre.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        annee7_barre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        annee7_barre.Location = New System.Drawing.Point(9, 119)
        annee7_barre.Name = "annee7_barre"
        annee7_barre.Size = New System.Drawing.Size(240, 6)
        annee7_barre.TabIndex = 2
        '
        'annee6_barre
        '
        annee6_barre.BackColor = System.Drawing.Color.DodgerBlue
        annee6_barre.BackgroundImage = CType(resources.GetObject("annee6_barre.BackgroundImage"), System.Drawing.Image)
        annee6_barre.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        annee6_barre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        annee6_barre.Location = New System.Drawing.Point(9, 100)
        annee6_barre.Name = "annee6_barre"
        annee6_barre.Size = New System.Drawing.Size(240, 6)
        annee6_barre.TabIndex = 2
        '
        'annee5_barre
        '
        annee5_barre.BackColor = System.Drawing.Color.DarkGoldenrod
        annee5_barre.BackgroundImage = CType(resources.GetObject("annee5_barre.BackgroundImage"), System.Drawing.Image)
        annee5_barre.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        annee5_barre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        annee5_barre.Location = New System.Drawing.Point(9, 81)
        annee5_barre.Name = "annee5_barre"
        annee5_barre.Size = New System.Drawing.Size(240, 6)
        annee5_barre.TabIndex = 2
        '
        'annee4_barre
        '
        annee4_barre.BackColor = System.Drawing.Color.DodgerBlue
        annee4_barre.BackgroundImage = CType(resources.GetObject("annee4_barre.BackgroundImage"), System.Drawing.Image)
        annee4_barre.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        annee4_barre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        annee4_barre.Location = New System.Drawing.Point(9, 63)
        annee4_barre.Name = "annee4_barre"
        annee4_barre.Size = New System.Drawing.Size(240, 6)
        annee4_barre.TabIndex = 2
        '
        'annee3_barre
        '
        annee3_barre.BackColor = System.Drawing.Color.DarkGoldenrod
        annee3_barre.BackgroundImage = CType(resources.GetObject("annee3_barre.BackgroundImage"), System.Drawing.Image)
        annee3_barre.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        annee3_barre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        annee3_barre.Location = New System.Drawing.Point(9, 45)
        annee3_barre.Name = "annee3_barre"
        annee3_barre.Size = New System.Drawing.Size(240, 6)
        annee3_barre.TabIndex = 2
        '
        'annee2_barre
        '
        annee2_barre.BackColor = System.Drawing.Color.DodgerBlue
        annee2_barre.BackgroundImage = CType(resources.GetObject("annee2_barre.BackgroundImage"), System.Drawing.Image)
        annee2_barre.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        annee2_barre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        annee2_barre.ForeColor = System.Drawing.Color.DodgerBlue
        annee2_barre.Location = New System.Drawing.Point(9, 27)
        annee2_barre.Name = "annee2_barre"
        annee2_barre.Size = New System.Drawing.Size(240, 6)
        annee2_barre.TabIndex = 2
        '
        'annee1_barre
        '
        annee1_barre.BackColor = System.Drawing.Color.DarkGoldenrod
        annee1_barre.BackgroundImage = CType(resources.GetObject("annee1_barre.BackgroundImage"), System.Drawing.Image)
        annee1_barre.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        annee1_barre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        annee1_barre.Location = New System.Drawing.Point(9, 8)
        annee1_barre.Name = "annee1_barre"
        annee1_barre.Size = New System.Drawing.Size(240, 6)
        annee1_barre.TabIndex = 1
        '
        'annee_title
        '
        annee_title.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        annee_title.BackColor = System.Drawing.Color.Tan
        annee_title.BackgroundImage = CType(resources.GetObject("annee_title.BackgroundImage"), System.Drawing.Image)
        annee_title.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        annee_title.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        annee_title.Controls.Add(Label56)
        annee_title.Location = New System.Drawing.Point(-1, -1)
        annee_title.Name = "annee_title"
        annee_title.Size = New System.Drawing.Size(832, 19)
        annee_title.TabIndex = 13
        annee_title.Visible = False
        '
        'Label56
        '
        Label56.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label56.BackColor = System.Drawing.Color.Transparent
        Label56.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label56.ForeColor = System.Drawing.Color.White
        Label56.Location = New System.Drawing.Point(3, 2)
        Label56.Name = "Label56"
        Label56.Size = New System.Drawing.Size(824, 13)
        Label56.TabIndex = 0
        Label56.Text = "PAR ANNEE"
        Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabStats_annees_cumu
        '
        TabStats_annees_cumu.BackColor = System.Drawing.Color.Teal
        TabStats_annees_cumu.Controls.Add(cumu_window)
        TabStats_annees_cumu.Location = New System.Drawing.Point(4, 22)
        TabStats_annees_cumu.Name = "TabStats_annees_cumu"
        TabStats_annees_cumu.Padding = New System.Windows.Forms.Padding(3)
        TabStats_annees_cumu.Size = New System.Drawing.Size(838, 603)
        TabStats_annees_cumu.TabIndex = 5
        TabStats_annees_cumu.Text = "Nombre d'albums (cumulatif)"
        '
        'cumu_window
        '
        cumu_window.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        cumu_window.BackColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(89, Byte), Integer))
        cumu_window.BackgroundImage = CType(resources.GetObject("cumu_window.BackgroundImage"), System.Drawing.Image)
        cumu_window.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        cumu_window.Controls.Add(GroupBox5)
        cumu_window.Controls.Add(cumu_title)
        cumu_window.Location = New System.Drawing.Point(3, 3)
        cumu_window.Name = "cumu_window"
        cumu_window.Size = New System.Drawing.Size(832, 597)
        cumu_window.TabIndex = 19
        cumu_window.Visible = False
        '
        'GroupBox5
        '
        GroupBox5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupBox5.BackColor = System.Drawing.Color.Transparent
        GroupBox5.Controls.Add(choose_echelle_cumu)
        GroupBox5.Controls.Add(Label53)
        GroupBox5.Controls.Add(cumuannee20_label)
        GroupBox5.Controls.Add(cumuannee19_label)
        GroupBox5.Controls.Add(cumuannee18_label)
        GroupBox5.Controls.Add(cumuannee17_label)
        GroupBox5.Controls.Add(cumuannee16_label)
        GroupBox5.Controls.Add(cumuannee12_label)
        GroupBox5.Controls.Add(cumuannee15_label)
        GroupBox5.Controls.Add(cumuannee11_label)
        GroupBox5.Controls.Add(cumuannee14_label)
    End Sub
End Class
