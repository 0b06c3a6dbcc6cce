Partial Class accueil
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(accueil))
        dessinateurs.Location = New System.Drawing.Point(655, 36)
        dessinateurs.Name = "dessinateurs"
        dessinateurs.Size = New System.Drawing.Size(74, 14)
        dessinateurs.TabIndex = 5
        dessinateurs.Text = "dessinateurs"
        '
        'scenaristes
        '
        scenaristes.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        scenaristes.AutoSize = True
        scenaristes.ForeColor = System.Drawing.Color.Green
        scenaristes.Location = New System.Drawing.Point(655, 22)
        scenaristes.Name = "scenaristes"
        scenaristes.Size = New System.Drawing.Size(66, 14)
        scenaristes.TabIndex = 4
        scenaristes.Text = "scenaristes"
        '
        'dont
        '
        dont.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        dont.AutoSize = True
        dont.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Italic)
        dont.Location = New System.Drawing.Point(632, 10)
        dont.Name = "dont"
        dont.Size = New System.Drawing.Size(41, 14)
        dont.TabIndex = 3
        dont.Text = "dont :"
        '
        'auteurs
        '
        auteurs.AutoSize = True
        auteurs.Location = New System.Drawing.Point(7, 47)
        auteurs.Name = "auteurs"
        auteurs.Size = New System.Drawing.Size(48, 14)
        auteurs.TabIndex = 2
        auteurs.Text = "auteurs"
        '
        'series
        '
        series.AutoSize = True
        series.Location = New System.Drawing.Point(7, 33)
        series.Name = "series"
        series.Size = New System.Drawing.Size(37, 14)
        series.TabIndex = 1
        series.Text = "series"
        '
        'albums
        '
        albums.AutoSize = True
        albums.Location = New System.Drawing.Point(7, 19)
        albums.Name = "albums"
        albums.Size = New System.Drawing.Size(44, 14)
        albums.TabIndex = 0
        albums.Text = "albums"
        '
        'general_title
        '
        general_title.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        general_title.BackColor = System.Drawing.Color.Tan
        general_title.BackgroundImage = CType(resources.GetObject("general_title.BackgroundImage"), System.Drawing.Image)
        general_title.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        general_title.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        general_title.Controls.Add(general_titre)
        general_title.Location = New System.Drawing.Point(-1, -1)
        general_title.Name = "general_title"
        general_title.Size = New System.Drawing.Size(832, 19)
        general_title.TabIndex = 13
        general_title.Visible = False
        '
        'general_titre
        '
        general_titre.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        general_titre.BackColor = System.Drawing.Color.Transparent
        general_titre.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        general_titre.ForeColor = System.Drawing.Color.White
        general_titre.Location = New System.Drawing.Point(3, 2)
        general_titre.Name = "general_titre"
        general_titre.Size = New System.Drawing.Size(824, 13)
        general_titre.TabIndex = 0
        general_titre.Text = "STATISTIQUES GENERALES"
        general_titre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'stats_gestibulles
        '
        stats_gestibulles.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        stats_gestibulles.BackColor = System.Drawing.Color.Transparent
        stats_gestibulles.Controls.Add(PictureBox1)
        stats_gestibulles.Controls.Add(collec_size)
        stats_gestibulles.Controls.Add(ver)
        stats_gestibulles.Controls.Add(version)
        stats_gestibulles.Controls.Add(dat)
        stats_gestibulles.Font = New System.Drawing.Font("Tahoma", 9.0!)
        stats_gestibulles.ForeColor = System.Drawing.Color.DarkSlateBlue
        stats_gestibulles.Location = New System.Drawing.Point(3, 18)
        stats_gestibulles.Name = "stats_gestibulles"
        stats_gestibulles.Size = New System.Drawing.Size(824, 77)
        stats_gestibulles.TabIndex = 12
        stats_gestibulles.TabStop = False
        stats_gestibulles.Text = "Générales"
        '
        'PictureBox1
        '
        PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        PictureBox1.Location = New System.Drawing.Point(676, 16)
        PictureBox1.Name = "PictureBox1"
        PictureBox1.Size = New System.Drawing.Size(138, 52)
        PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox1.TabIndex = 4
        PictureBox1.TabStop = False
        '
        'collec_size
        '
        collec_size.AutoSize = True
        collec_size.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        collec_size.Location = New System.Drawing.Point(7, 54)
        collec_size.Name = "collec_size"
        collec_size.Size = New System.Drawing.Size(36, 14)
        collec_size.TabIndex = 3
        collec_size.Text = "taille"
        '
        'ver
        '
        ver.AutoSize = True
        ver.Location = New System.Drawing.Point(7, 41)
        ver.Name = "ver"
        ver.Size = New System.Drawing.Size(86, 14)
        ver.TabIndex = 2
        ver.Text = "Version 2.3.2a"
        '
        'version
        '
        version.AutoSize = True
        version.Location = New System.Drawing.Point(7, 27)
        version.Name = "version"
        version.Size = New System.Drawing.Size(43, 14)
        version.TabIndex = 1
        version.Text = "license"
        '
        'dat
        '
        dat.AutoSize = True
        dat.Location = New System.Drawing.Point(7, 13)
        dat.Name = "dat"
        dat.Size = New System.Drawing.Size(32, 14)
        dat.TabIndex = 0
        dat.Text = "date"
        '
        'TabStats_valeur
        '
        TabStats_valeur.BackColor = System.Drawing.Color.Teal
        TabStats_valeur.Controls.Add(value_window)
        TabStats_valeur.Location = New System.Drawing.Point(4, 22)
        TabStats_valeur.Name = "TabStats_valeur"
        TabStats_valeur.Padding = New System.Windows.Forms.Padding(3)
        TabStats_valeur.Size = New System.Drawing.Size(838, 603)
        TabStats_valeur.TabIndex = 1
        TabStats_valeur.Text = "Valeur"
        '
        'value_window
        '
        value_window.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        value_window.BackColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(89, Byte), Integer))
        value_window.BackgroundImage = CType(resources.GetObject("value_window.BackgroundImage"), System.Drawing.Image)
        value_window.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        value_window.Controls.Add(value_graph)
        value_window.Controls.Add(value_title)
        value_window.Controls.Add(value_chiffres)
        value_window.Location = New System.Drawing.Point(2, 3)
        value_window.Name = "value_window"
        value_window.Size = New System.Drawing.Size(833, 597)
        value_window.TabIndex = 14
        value_window.Visible = False
        '
        'value_graph
        '
        value_graph.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        value_graph.BackColor = System.Drawing.Color.Transparent
        value_graph.Controls.Add(Panel2)
        value_graph.Controls.Add(Panel1)
        value_graph.Controls.Add(value_graph_bg)
        value_graph.Font = New System.Drawing.Font("Tahoma", 9.0!)
        value_graph.ForeColor = System.Drawing.Color.DarkSlateBlue
        value_graph.Location = New System.Drawing.Point(4, 127)
        value_graph.Name = "value_graph"
        value_graph.Size = New System.Drawing.Size(824, 103)
        value_graph.TabIndex = 14
        value_graph.TabStop = False
        value_graph.Text = "Graphique de Comparaison Cote/Valeur d'Achat"
        '
        'Panel2
        '
        Panel2.BackColor = System.Drawing.Color.LightBlue
        Panel2.BackgroundImage = CType(resources.GetObject("Panel2.BackgroundImage"), System.Drawing.Image)
        Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2.Controls.Add(legende_achat)
        Panel2.Location = New System.Drawing.Point(262, 61)
        Panel2.Name = "Panel2"
        Panel2.Size = New System.Drawing.Size(73, 22)
        Panel2.TabIndex = 7
        '
        'legende_achat
        '
        legende_achat.AutoSize = True
        legende_achat.BackColor = System.Drawing.Color.Transparent
        legende_achat.ForeColor = System.Drawing.Color.Black
        legende_achat.Location = New System.Drawing.Point(3, 4)
        legende_achat.Name = "legende_achat"
        legende_achat.Size = New System.Drawing.Size(39, 14)
        legende_achat.TabIndex = 6
        legende_achat.Text = "Achat"
        '
        'Panel1
        '
        Panel1.BackColor = System.Drawing.Color.Khaki
        Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1.Controls.Add(legende_cote)
        Panel1.Location = New System.Drawing.Point(262, 30)
        Panel1.Name = "Panel1"
        Panel1.Size = New System.Drawing.Size(73, 24)
        Panel1.TabIndex = 7
        '
        'legende_cote
        '
        legende_cote.AutoSize = True
        legende_cote.BackColor = System.Drawing.Color.Transparent
        legende_cote.ForeColor = System.Drawing.Color.White
        legende_cote.Location = New System.Drawing.Point(2, 5)
        legende_cote.Name = "legende_cote"
        legende_cote.Size = New System.Drawing.Size(33, 14)
        legende_cote.TabIndex = 6
        legende_cote.Text = "Cote"
        '
        'value_graph_bg
        '
        value_graph_bg.BackColor = System.Drawing.Color.Linen
        value_graph_bg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        value_graph_bg.Controls.Add(value_graph_achat_total)
        value_graph_bg.Controls.Add(value_graph_cote_total)
        value_graph_bg.Location = New System.Drawing.Point(8, 24)
        value_graph_bg.Name = "value_graph_bg"
        value_graph_bg.Size = New System.Drawing.Size(248, 68)
        value_graph_bg.TabIndex = 0
        '
        'value_graph_achat_total
        '
        value_graph_achat_total.BackColor = System.Drawing.Color.LightBlue
        value_graph_achat_total.BackgroundImage = CType(resources.GetObject("value_graph_achat_total.BackgroundImage"), System.Drawing.Image)
        value_graph_achat_total.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        value_graph_achat_total.Controls.Add(graph_achat_tot)
        value_graph_achat_total.Location = New System.Drawing.Point(3, 35)
        value_graph_achat_total.Name = "value_graph_achat_total"
        value_graph_achat_total.Size = New System.Drawing.Size(240, 25)
        value_graph_achat_total.TabIndex = 7
        '
        'graph_achat_tot
        '
        graph_achat_tot.AutoSize = True
        graph_achat_tot.BackColor = System.Drawing.Color.Transparent
        graph_achat_tot.ForeColor = System.Drawing.Color.Black
        graph_achat_tot.Location = New System.Drawing.Point(-1, 5)
        graph_achat_tot.Name = "graph_achat_tot"
        graph_achat_tot.Size = New System.Drawing.Size(42, 14)
        graph_achat_tot.TabIndex = 6
        graph_achat_tot.Text = "Label1"
        '
        'value_graph_cote_total
        '
        value_graph_cote_total.BackColor = System.Drawing.Color.Khaki
        value_graph_cote_total.BackgroundImage = CType(resources.GetObject("value_graph_cote_total.BackgroundImage"), System.Drawing.Image)
        value_graph_cote_total.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        value_graph_cote_total.Controls.Add(graph_cote_tot)
        value_graph_cote_total.Location = New System.Drawing.Point(3, 5)
        value_graph_cote_total.Name = "value_graph_cote_total"
        value_graph_cote_total.Size = New System.Drawing.Size(240, 25)
        value_graph_cote_total.TabIndex = 1
        '
        'graph_cote_tot
        '
        graph_cote_tot.AutoSize = True
        graph_cote_tot.BackColor = System.Drawing.Color.Transparent
        graph_cote_tot.ForeColor = System.Drawing.Color.White
        graph_cote_tot.Location = New System.Drawing.Point(-1, 5)
        graph_cote_tot.Name = "graph_cote_tot"
        graph_cote_tot.Size = New System.Drawing.Size(42, 14)
        graph_cote_tot.TabIndex = 6
        graph_cote_tot.Text = "Label1"
        '
        'value_title
        '
        value_title.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        value_title.BackColor = System.Drawing.Color.Tan
        value_title.BackgroundImage = CType(resources.GetObject("value_title.BackgroundImage"), System.Drawing.Image)
        value_title.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        value_title.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        value_title.Controls.Add(value_titre)
        value_title.Location = New System.Drawing.Point(-1, -1)
        value_title.Name = "value_title"
        value_title.Size = New System.Drawing.Size(833, 19)
        value_title.TabIndex = 13
        value_title.Visible = False
        '
        'value_titre
        '
        value_titre.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        value_titre.BackColor = System.Drawing.Color.Transparent
        value_titre.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        value_titre.ForeColor = System.Drawing.Color.White
        value_titre.Location = New System.Drawing.Point(3, 2)
        value_titre.Name = "value_titre"
        value_titre.Size = New System.Drawing.Size(825, 13)
        value_titre.TabIndex = 0
        value_titre.Text = "VALEUR DE LA COLLECTION"
        value_titre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'value_chiffres
        '
        value_chiffres.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        value_chiffres.BackColor = System.Drawing.Color.Transparent
        value_chiffres.Controls.Add(coteparserie)
        value_chiffres.Controls.Add(coteparalbum)
        value_chiffres.Controls.Add(achatparserie)
        value_chiffres.Controls.Add(achatparalbum)
        value_chiffres.Controls.Add(cotetotal)
        value_chiffres.Controls.Add(achattotal)
        value_chiffres.Font = New System.Drawing.Font("Tahoma", 9.0!)
        value_chiffres.ForeColor = System.Drawing.Color.DarkSlateBlue
        value_chiffres.Location = New System.Drawing.Point(3, 18)
        value_chiffres.Name = "value_chiffres"
        value_chiffres.Size = New System.Drawing.Size(825, 103)
        value_chiffres.TabIndex = 12
        value_chiffres.TabStop = False
        value_chiffres.Text = "Chiffres"
        '
        'coteparserie
        '
        coteparserie.AutoSize = True
        coteparserie.Location = New System.Drawing.Point(8, 84)
        coteparserie.Name = "coteparserie"
        coteparserie.Size = New System.Drawing.Size(74, 14)
        coteparserie.TabIndex = 5
        coteparserie.Text = "coteparserie"
        '
        'coteparalbum
        '
        coteparalbum.AutoSize = True
        coteparalbum.Location = New System.Drawing.Point(8, 70)
        coteparalbum.Name = "coteparalbum"
        coteparalbum.Size = New System.Drawing.Size(81, 14)
        coteparalbum.TabIndex = 4
        coteparalbum.Text = "coteparalbum"
        '
        'achatparserie
        '
        achatparserie.AutoSize = True
        achatparserie.Location = New System.Drawing.Point(7, 56)
        achatparserie.Name = "achatparserie"
        achatparserie.Size = New System.Drawing.Size(79, 14)
        achatparserie.TabIndex = 3
        achatparserie.Text = "achatparserie"
        '
        'achatparalbum
        '
        achatparalbum.AutoSize = True
        achatparalbum.Location = New System.Drawing.Point(7, 43)
        achatparalbum.Name = "achatparalbum"
        achatparalbum.Size = New System.Drawing.Size(86, 14)
        achatparalbum.TabIndex = 2
        achatparalbum.Text = "achatparalbum"
        '
        'cotetotal
        '
        cotetotal.AutoSize = True
        cotetotal.Location = New System.Drawing.Point(7, 29)
        cotetotal.Name = "cotetotal"
        cotetotal.Size = New System.Drawing.Size(57, 14)
        cotetotal.TabIndex = 1
        cotetotal.Text = "cotetotal"
        '
        'achattotal
        '
        achattotal.AutoSize = True
        achattotal.Location = New System.Drawing.Point(7, 15)
        achattotal.Name = "achattotal"
        achattotal.Size = New System.Drawing.Size(62, 14)
        achattotal.TabIndex = 0
        achattotal.Text = "achattotal"
        '
        'TabStats_editeurs
        '
        TabStats_editeurs.AutoScroll = True
        TabStats_editeurs.BackColor = System.Drawing.Color.Teal
        TabStats_editeurs.Controls.Add(editeur_window)
        TabStats_editeurs.Location = New System.Drawing.Point(4, 22)
        TabStats_editeurs.Name = "TabStats_editeurs"
        TabStats_editeurs.Padding = New System.Windows.Forms.Padding(3)
        TabStats_editeurs.Size = New System.Drawing.Size(838, 603)
        TabStats_editeurs.TabIndex = 2
        TabStats_editeurs.Text = "Editeurs"
        '
        'editeur_window
        '
        editeur_window.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        editeur_window.BackColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(89, Byte), Integer))
        editeur_window.BackgroundImage = CType(resources.GetObject("editeur_window.BackgroundImage"), System.Drawing.Image)
        editeur_window.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        editeur_window.Controls.Add(GroupBox1)
        editeur_window.Controls.Add(editeur_title)
        editeur_window.Controls.Add(editeurs_chiffres)
        editeur_window.Location = New System.Drawing.Point(1, 3)
        editeur_window.Name = "editeur_window"
        editeur_window.Size = New System.Drawing.Size(834, 597)
        editeur_window.TabIndex = 15
        editeur_window.Visible = False
        '
        'GroupBox1
        '
        GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupBox1.BackColor = System.Drawing.Color.Transparent
        GroupBox1.Controls.Add(PictureBox5)
        GroupBox1.Controls.Add(PictureBox4)
        GroupBox1.Controls.Add(PictureBox3)
        GroupBox1.Controls.Add(PictureBox2)
        GroupBox1.Controls.Add(Panel15)
        GroupBox1.Controls.Add(Panel14)
        GroupBox1.Controls.Add(Panel8)
        GroupBox1.Controls.Add(Panel7)
        GroupBox1.Controls.Add(Panel4)
        GroupBox1.Controls.Add(Panel3)
        GroupBox1.Controls.Add(Panel5)
        GroupBox1.Controls.Add(Panel6)
        GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        GroupBox1.ForeColor = System.Drawing.Color.DarkSlateBlue
        GroupBox1.Location = New System.Drawing.Point(3, 154)
        GroupBox1.Name = "GroupBox1"
        GroupBox1.Size = New System.Drawing.Size(826, 130)
        GroupBox1.TabIndex = 14
        GroupBox1.TabStop = False
        GroupBox1.Text = "Graphique de la repartition des principaux éditeurs dans la Collection"
        '
        'PictureBox5
        '
        PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        PictureBox5.Location = New System.Drawing.Point(341, 66)
        PictureBox5.Name = "PictureBox5"
        PictureBox5.Size = New System.Drawing.Size(60, 20)
        PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox5.TabIndex = 17
        PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        PictureBox4.Location = New System.Drawing.Point(341, 52)
        PictureBox4.Name = "PictureBox4"
        PictureBox4.Size = New System.Drawing.Size(60, 12)
        PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox4.TabIndex = 16
        PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        PictureBox3.Location = New System.Drawing.Point(341, 38)
        PictureBox3.Name = "PictureBox3"
        PictureBox3.Size = New System.Drawing.Size(60, 12)
        PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox3.TabIndex = 15
        PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        PictureBox2.Location = New System.Drawing.Point(341, 24)
        PictureBox2.Name = "PictureBox2"
        PictureBox2.Size = New System.Drawing.Size(60, 12)
        PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox2.TabIndex = 14
        PictureBox2.TabStop = False
        '
        'Panel15
        '
        Panel15.BackColor = System.Drawing.Color.DodgerBlue
        Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel15.Controls.Add(choose_editeurperso2)
        Panel15.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Panel15.Location = New System.Drawing.Point(262, 94)
        Panel15.Name = "Panel15"
        Panel15.Size = New System.Drawing.Size(73, 12)
        Panel15.TabIndex = 13
        '
        'choose_editeurperso2
        '
        choose_editeurperso2.BackColor = System.Drawing.Color.DodgerBlue
        choose_editeurperso2.BorderStyle = System.Windows.Forms.BorderStyle.None
        choose_editeurperso2.Font = New System.Drawing.Font("Tahoma", 7.0!)
        choose_editeurperso2.ForeColor = System.Drawing.Color.White
        choose_editeurperso2.Location = New System.Drawing.Point(3, -1)
        choose_editeurperso2.MaximumSize = New System.Drawing.Size(68, 12)
        choose_editeurperso2.MinimumSize = New System.Drawing.Size(68, 12)
        choose_editeurperso2.Name = "choose_editeurperso2"
        choose_editeurperso2.Size = New System.Drawing.Size(68, 12)
        choose_editeurperso2.TabIndex = 12
        choose_editeurperso2.Text = "Editeur Perso 2"
        '
        'Panel14
        '
        Panel14.BackColor = System.Drawing.Color.CadetBlue
        Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel14.Controls.Add(choose_editeurperso1)
        Panel14.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Panel14.Location = New System.Drawing.Point(262, 80)
        Panel14.Name = "Panel14"
        Panel14.Size = New System.Drawing.Size(73, 12)
        Panel14.TabIndex = 10
        '
        'choose_editeurperso1
        '
        choose_editeurperso1.BackColor = System.Drawing.Color.CadetBlue
        choose_editeurperso1.BorderStyle = System.Windows.Forms.BorderStyle.None
        choose_editeurperso1.Font = New System.Drawing.Font("Tahoma", 7.0!)
        choose_editeurperso1.ForeColor = System.Drawing.Color.White
        choose_editeurperso1.Location = New System.Drawing.Point(3, -1)
        choose_editeurperso1.MaximumSize = New System.Drawing.Size(68, 12)
        choose_editeurperso1.MinimumSize = New System.Drawing.Size(68, 12)
        choose_editeurperso1.Name = "choose_editeurperso1"
        choose_editeurperso1.Size = New System.Drawing.Size(68, 12)
        choose_editeurperso1.TabIndex = 5
        choose_editeurperso1.Text = "Editeur Perso 1"
        '
        'Panel8
        '
        Panel8.BackColor = System.Drawing.Color.Plum
        Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel8.Controls.Add(Label7)
        Panel8.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Panel8.Location = New System.Drawing.Point(262, 108)
        Panel8.Name = "Panel8"
        Panel8.Size = New System.Drawing.Size(73, 12)
        Panel8.TabIndex = 11
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.ForeColor = System.Drawing.Color.Black
        Label7.Location = New System.Drawing.Point(2, -1)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(42, 12)
        Label7.TabIndex = 6
        Label7.Text = "(Autres)"
        '
        'Panel7
        '
        Panel7.BackColor = System.Drawing.Color.Black
        Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel7.Controls.Add(Label5)
        Panel7.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Panel7.ForeColor = System.Drawing.Color.Gold
        Panel7.Location = New System.Drawing.Point(262, 66)
        Panel7.Name = "Panel7"
        Panel7.Size = New System.Drawing.Size(73, 12)
        Panel7.TabIndex = 10
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(2, -1)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(43, 12)
        Label5.TabIndex = 6
        Label5.Text = "Delcourt"
        '
        'Panel4
        '
        Panel4.BackColor = System.Drawing.Color.YellowGreen
        Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel4.Controls.Add(Label4)
        Panel4.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Panel4.Location = New System.Drawing.Point(262, 52)
        Panel4.Name = "Panel4"
        Panel4.Size = New System.Drawing.Size(73, 12)
        Panel4.TabIndex = 9
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.ForeColor = System.Drawing.Color.Black
        Label4.Location = New System.Drawing.Point(2, -1)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(44, 12)
        Label4.TabIndex = 6
        Label4.Text = "Dargaud"
        '
        'Panel3
        '
        Panel3.BackColor = System.Drawing.Color.OrangeRed
        Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel3.Controls.Add(Label1)
        Panel3.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Panel3.Location = New System.Drawing.Point(262, 38)
        Panel3.Name = "Panel3"
        Panel3.Size = New System.Drawing.Size(73, 12)
        Panel3.TabIndex = 8
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.ForeColor = System.Drawing.Color.Black
        Label1.Location = New System.Drawing.Point(2, -1)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(36, 12)
        Label1.TabIndex = 6
        Label1.Text = "Dupuis"
        '
        'Panel5
        '
        Panel5.BackColor = System.Drawing.Color.Yellow
        Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel5.Controls.Add(Label3)
        Panel5.Location = New System.Drawing.Point(262, 24)
        Panel5.Name = "Panel5"
        Panel5.Size = New System.Drawing.Size(73, 12)
        Panel5.TabIndex = 7
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Label3.ForeColor = System.Drawing.Color.Black
        Label3.Location = New System.Drawing.Point(2, -2)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(52, 12)
        Label3.TabIndex = 6
        Label3.Text = "Casterman"
        '
        'Panel6
        '
        Panel6.BackColor = System.Drawing.Color.Linen
        Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel6.Controls.Add(editperso2barre)
        Panel6.Controls.Add(editperso1barre)
        Panel6.Controls.Add(dargaudbarre)
        Panel6.Controls.Add(delcourtbarre)
        Panel6.Controls.Add(dupuisbarre)
        Panel6.Controls.Add(autresbarre)
        Panel6.Controls.Add(castermanbarre)
        Panel6.Location = New System.Drawing.Point(8, 21)
        Panel6.Name = "Panel6"
        Panel6.Size = New System.Drawing.Size(248, 103)
        Panel6.TabIndex = 0
        '
        'editperso2barre
        '
        editperso2barre.BackColor = System.Drawing.Color.DodgerBlue
        editperso2barre.Location = New System.Drawing.Point(3, 72)
        editperso2barre.Name = "editperso2barre"
        editperso2barre.Size = New System.Drawing.Size(240, 12)
        editperso2barre.TabIndex = 10
        '
        'editperso1barre
        '
        editperso1barre.BackColor = System.Drawing.Color.CadetBlue
        editperso1barre.Location = New System.Drawing.Point(3, 58)
        editperso1barre.Name = "editperso1barre"
        editperso1barre.Size = New System.Drawing.Size(240, 12)
        editperso1barre.TabIndex = 9
        '
        'dargaudbarre
        '
        dargaudbarre.BackColor = System.Drawing.Color.YellowGreen
        dargaudbarre.Location = New System.Drawing.Point(3, 30)
        dargaudbarre.Name = "dargaudbarre"
        dargaudbarre.Size = New System.Drawing.Size(240, 12)
        dargaudbarre.TabIndex = 8
        '
        'delcourtbarre
        '
        delcourtbarre.BackColor = System.Drawing.Color.Black
        delcourtbarre.Location = New System.Drawing.Point(3, 44)
        delcourtbarre.Name = "delcourtbarre"
        delcourtbarre.Size = New System.Drawing.Size(240, 12)
        delcourtbarre.TabIndex = 9
        '
        'dupuisbarre
        '
        dupuisbarre.BackColor = System.Drawing.Color.OrangeRed
        dupuisbarre.Location = New System.Drawing.Point(3, 16)
        dupuisbarre.Name = "dupuisbarre"
        dupuisbarre.Size = New System.Drawing.Size(240, 12)
        dupuisbarre.TabIndex = 7
        '
        'autresbarre
        '
        autresbarre.BackColor = System.Drawing.Color.Plum
        autresbarre.Location = New System.Drawing.Point(3, 86)
        autresbarre.Name = "autresbarre"
        autresbarre.Size = New System.Drawing.Size(240, 12)
        autresbarre.TabIndex = 8
        '
        'castermanbarre
        '
        castermanbarre.BackColor = System.Drawing.Color.Yellow
        castermanbarre.Location = New System.Drawing.Point(3, 2)
        castermanbarre.Name = "castermanbarre"
        castermanbarre.Size = New System.Drawing.Size(240, 12)
        castermanbarre.TabIndex = 1
        '
        'editeur_title
        '
        editeur_title.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        editeur_title.BackColor = System.Drawing.Color.Tan
        editeur_title.BackgroundImage = CType(resources.GetObject("editeur_title.BackgroundImage"), System.Drawing.Image)
        editeur_title.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        editeur_title.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        editeur_title.Controls.Add(Label6)
        editeur_title.Location = New System.Drawing.Point(-1, -1)
        editeur_title.Name = "editeur_title"
        editeur_title.Size = New System.Drawing.Size(834, 19)
        editeur_title.TabIndex = 13
        editeur_title.Visible = False
        '
        'Label6
        '
        Label6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label6.BackColor = System.Drawing.Color.Transparent
        Label6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label6.ForeColor = System.Drawing.Color.Transparent
        Label6.Location = New System.Drawing.Point(3, 2)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(826, 13)
        Label6.TabIndex = 0
        Label6.Text = "EN FONCTION DES EDITEURS"
        Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'editeurs_chiffres
        '
        editeurs_chiffres.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        editeurs_chiffres.BackColor = System.Drawing.Color.Transparent
        editeurs_chiffres.Controls.Add(editperso2pc)
        editeurs_chiffres.Controls.Add(editperso1pc)
        editeurs_chiffres.Controls.Add(autrespc)
        editeurs_chiffres.Controls.Add(delcourtpc)
        editeurs_chiffres.Controls.Add(dargaudpc)
        editeurs_chiffres.Controls.Add(dupuispc)
        editeurs_chiffres.Controls.Add(castermanpc)
        editeurs_chiffres.Font = New System.Drawing.Font("Tahoma", 9.0!)
        editeurs_chiffres.ForeColor = System.Drawing.Color.DarkSlateBlue
        editeurs_chiffres.Location = New System.Drawing.Point(3, 18)
        editeurs_chiffres.Name = "editeurs_chiffres"
        editeurs_chiffres.Size = New System.Drawing.Size(826, 130)
        editeurs_chiffres.TabIndex = 12
        editeurs_chiffres.TabStop = False
        editeurs_chiffres.Text = "Chiffres et Pourcentages"
        '
        'editperso2pc
        '
        editperso2pc.AutoSize = True
        editperso2pc.Font = New System.Drawing.Font("Tahoma", 8.0!)
        editperso2pc.Location = New System.Drawing.Point(10, 95)
        editperso2pc.Name = "editperso2pc"
        editperso2pc.Size = New System.Drawing.Size(58, 13)
        editperso2pc.TabIndex = 6
        editperso2pc.Text = "editperso2"
        '
        'editperso1pc
        '
        editperso1pc.AutoSize = True
        editperso1pc.Font = New System.Drawing.Font("Tahoma", 8.0!)
        editperso1pc.Location = New System.Drawing.Point(10, 80)
        editperso1pc.Name = "editperso1pc"
        editperso1pc.Size = New System.Drawing.Size(58, 13)
        editperso1pc.TabIndex = 5
        editperso1pc.Text = "editperso1"
        '
        'autrespc
        '
        autrespc.AutoSize = True
        autrespc.Font = New System.Drawing.Font("Tahoma", 8.0!)
        autrespc.Location = New System.Drawing.Point(10, 109)
        autrespc.Name = "autrespc"
        autrespc.Size = New System.Drawing.Size(38, 13)
        autrespc.TabIndex = 4
        autrespc.Text = "autres"
        '
        'delcourtpc
        '
        delcourtpc.AutoSize = True
        delcourtpc.Font = New System.Drawing.Font("Tahoma", 8.0!)
        delcourtpc.Location = New System.Drawing.Point(10, 65)
        delcourtpc.Name = "delcourtpc"
        delcourtpc.Size = New System.Drawing.Size(46, 13)
        delcourtpc.TabIndex = 3
        delcourtpc.Text = "delcourt"
        '
        'dargaudpc
        '
        dargaudpc.AutoSize = True
        dargaudpc.Font = New System.Drawing.Font("Tahoma", 8.0!)
        dargaudpc.Location = New System.Drawing.Point(10, 50)
        dargaudpc.Name = "dargaudpc"
        dargaudpc.Size = New System.Drawing.Size(47, 13)
        dargaudpc.TabIndex = 2
        dargaudpc.Text = "dargaud"
        '
        'dupuispc
        '
        dupuispc.AutoSize = True
        dupuispc.Font = New System.Drawing.Font("Tahoma", 8.0!)
        dupuispc.Location = New System.Drawing.Point(9, 36)
        dupuispc.Name = "dupuispc"
        dupuispc.Size = New System.Drawing.Size(38, 13)
        dupuispc.TabIndex = 1
        dupuispc.Text = "dupuis"
        '
        'castermanpc
        '
        castermanpc.AutoSize = True
        castermanpc.Font = New System.Drawing.Font("Tahoma", 8.0!)
        castermanpc.Location = New System.Drawing.Point(10, 22)
        castermanpc.Name = "castermanpc"
        castermanpc.Size = New System.Drawing.Size(57, 13)
        castermanpc.TabIndex = 0
        castermanpc.Text = "casterman"
        '
        'TabStats_genres
        '
        TabStats_genres.BackColor = System.Drawing.Color.Teal
        TabStats_genres.Controls.Add(genres_window)
        TabStats_genres.Location = New System.Drawing.Point(4, 22)
        TabStats_genres.Name = "TabStats_genres"
        TabStats_genres.Size = New System.Drawing.Size(838, 603)
        TabStats_genres.TabIndex = 3
        TabStats_genres.Text = "Genres"
        '
        'genres_window
        '
        genres_window.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        genres_window.BackColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(89, Byte), Integer))
        genres_window.BackgroundImage = CType(resources.GetObject("genres_window.BackgroundImage"), System.Drawing.Image)
        genres_window.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        genres_window.Controls.Add(GroupBox2)
        genres_window.Controls.Add(genres_title)
        genres_window.Controls.Add(GroupBox3)
        genres_window.Location = New System.Drawing.Point(3, 3)
        genres_window.Name = "genres_window"
        genres_window.Size = New System.Drawing.Size(832, 597)
        genres_window.TabIndex = 17
        genres_window.Visible = False
        '
        'GroupBox2
        '
        GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupBox2.BackColor = System.Drawing.Color.Transparent
        GroupBox2.Controls.Add(Panel23)
        GroupBox2.Controls.Add(Panel22)
        GroupBox2.Controls.Add(Panel16)
        GroupBox2.Controls.Add(Panel17)
        GroupBox2.Controls.Add(Panel18)
        GroupBox2.Controls.Add(Panel19)
        GroupBox2.Controls.Add(Panel20)
        GroupBox2.Controls.Add(Panel21)
        GroupBox2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        GroupBox2.ForeColor = System.Drawing.Color.DarkSlateBlue
        GroupBox2.Location = New System.Drawing.Point(3, 150)
        GroupBox2.Name = "GroupBox2"
        GroupBox2.Size = New System.Drawing.Size(824, 130)
        GroupBox2.TabIndex = 14
        GroupBox2.TabStop = False
        GroupBox2.Text = "Graphique de la repartition des principaux genres dans la Collection"
        '
        'Panel23
        '
        Panel23.BackColor = System.Drawing.Color.DodgerBlue
        Panel23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel23.Controls.Add(choose_genreperso2)
        Panel23.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Panel23.Location = New System.Drawing.Point(262, 94)
        Panel23.Name = "Panel23"
        Panel23.Size = New System.Drawing.Size(73, 12)
        Panel23.TabIndex = 13
        '
        'choose_genreperso2
        '
        choose_genreperso2.BackColor = System.Drawing.Color.DodgerBlue
        choose_genreperso2.BorderStyle = System.Windows.Forms.BorderStyle.None
        choose_genreperso2.Font = New System.Drawing.Font("Tahoma", 7.0!)
        choose_genreperso2.ForeColor = System.Drawing.Color.White
        choose_genreperso2.Location = New System.Drawing.Point(3, -1)
        choose_genreperso2.MaximumSize = New System.Drawing.Size(68, 12)
        choose_genreperso2.MinimumSize = New System.Drawing.Size(68, 12)
        choose_genreperso2.Name = "choose_genreperso2"
        choose_genreperso2.Size = New System.Drawing.Size(68, 12)
        choose_genreperso2.TabIndex = 12
        choose_genreperso2.Text = "Genre Perso 2"
        '
        'Panel22
        '
        Panel22.BackColor = System.Drawing.Color.CadetBlue
        Panel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel22.Controls.Add(choose_genreperso1)
        Panel22.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Panel22.Location = New System.Drawing.Point(262, 80)
        Panel22.Name = "Panel22"
        Panel22.Size = New System.Drawing.Size(73, 12)
        Panel22.TabIndex = 10
        '
        'choose_genreperso1
        '
        choose_genreperso1.BackColor = System.Drawing.Color.CadetBlue
        choose_genreperso1.BorderStyle = System.Windows.Forms.BorderStyle.None
        choose_genreperso1.Font = New System.Drawing.Font("Tahoma", 7.0!)
        choose_genreperso1.ForeColor = System.Drawing.Color.White
        choose_genreperso1.Location = New System.Drawing.Point(3, -1)
        choose_genreperso1.MaximumSize = New System.Drawing.Size(68, 12)
        choose_genreperso1.MinimumSize = New System.Drawing.Size(68, 12)
        choose_genreperso1.Name = "choose_genreperso1"
        choose_genreperso1.Size = New System.Drawing.Size(68, 12)
        choose_genreperso1.TabIndex = 5
        choose_genreperso1.Text = "Genre Perso 1"
        '
        'Panel16
        '
        Panel16.BackColor = System.Drawing.Color.Plum
        Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel16.Controls.Add(Label39)
        Panel16.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Panel16.Location = New System.Drawing.Point(262, 108)
        Panel16.Name = "Panel16"
        Panel16.Size = New System.Drawing.Size(73, 12)
        Panel16.TabIndex = 11
        '
        'Label39
        '
        Label39.AutoSize = True
        Label39.ForeColor = System.Drawing.Color.Black
        Label39.Location = New System.Drawing.Point(2, -1)
        Label39.Name = "Label39"
        Label39.Size = New System.Drawing.Size(42, 12)
        Label39.TabIndex = 6
        Label39.Text = "(Autres)"
        '
        'Panel17
        '
        Panel17.BackColor = System.Drawing.Color.Black
        Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel17.Controls.Add(Label40)
        Panel17.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Panel17.ForeColor = System.Drawing.Color.Gold
        Panel17.Location = New System.Drawing.Point(262, 66)
        Panel17.Name = "Panel17"
        Panel17.Size = New System.Drawing.Size(73, 12)
        Panel17.TabIndex = 10
        '
        'Label40
        '
        Label40.AutoSize = True
        Label40.Location = New System.Drawing.Point(2, -1)
        Label40.Name = "Label40"
        Label40.Size = New System.Drawing.Size(73, 12)
        Label40.TabIndex = 6
        Label40.Text = "Science-Fiction"
        '
        'Panel18
        '
        Panel18.BackColor = System.Drawing.Color.YellowGreen
        Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel18.Controls.Add(Label48)
        Panel18.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Panel18.ForeColor = System.Drawing.Color.Black
        Panel18.Location = New System.Drawing.Point(262, 52)
        Panel18.Name = "Panel18"
        Panel18.Size = New System.Drawing.Size(73, 12)
        Panel18.TabIndex = 9
        '
        'Label48
        '
        Label48.AutoSize = True
        Label48.Location = New System.Drawing.Point(2, -1)
        Label48.Name = "Label48"
        Label48.Size = New System.Drawing.Size(37, 12)
        Label48.TabIndex = 6
        Label48.Text = "Policier"
        '
        'Panel19
        '
        Panel19.BackColor = System.Drawing.Color.OrangeRed
        Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel19.Controls.Add(Label49)
        Panel19.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Panel19.Location = New System.Drawing.Point(262, 38)
        Panel19.Name = "Panel19"
        Panel19.Size = New System.Drawing.Size(73, 12)
        Panel19.TabIndex = 8
        '
        'Label49
        '
        Label49.AutoSize = True
        Label49.ForeColor = System.Drawing.Color.Black
        Label49.Location = New System.Drawing.Point(2, -1)
        Label49.Name = "Label49"
        Label49.Size = New System.Drawing.Size(42, 12)
        Label49.TabIndex = 6
        Label49.Text = "Humour"
        '
        'Panel20
        '
        Panel20.BackColor = System.Drawing.Color.Yellow
        Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel20.Controls.Add(Label50)
        Panel20.Location = New System.Drawing.Point(262, 24)
        Panel20.Name = "Panel20"
        Panel20.Size = New System.Drawing.Size(73, 12)
        Panel20.TabIndex = 7
        '
        'Label50
        '
        Label50.AutoSize = True
        Label50.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Label50.ForeColor = System.Drawing.Color.Black
        Label50.Location = New System.Drawing.Point(2, -2)
        Label50.Name = "Label50"
        Label50.Size = New System.Drawing.Size(47, 12)
        Label50.TabIndex = 6
        Label50.Text = "Aventure"
        '
        'Panel21
        '
        Panel21.BackColor = System.Drawing.Color.Linen
        Panel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel21.Controls.Add(genreperso2barre)
        Panel21.Controls.Add(genreperso1barre)
        Panel21.Controls.Add(policierbarre)
        Panel21.Controls.Add(sciencefictionbarre)
        Panel21.Controls.Add(humourbarre)
        Panel21.Controls.Add(autresgenresbarre)
        Panel21.Controls.Add(aventurebarre)
        Panel21.Location = New System.Drawing.Point(8, 21)
        Panel21.Name = "Panel21"
        Panel21.Size = New System.Drawing.Size(248, 103)
        Panel21.TabIndex = 0
        '
        'genreperso2barre
        '
        genreperso2barre.BackColor = System.Drawing.Color.DodgerBlue
        genreperso2barre.Location = New System.Drawing.Point(3, 72)
        genreperso2barre.Name = "genreperso2barre"
        genreperso2barre.Size = New System.Drawing.Size(240, 12)
        genreperso2barre.TabIndex = 10
        '
        'genreperso1barre
        '
        genreperso1barre.BackColor = System.Drawing.Color.CadetBlue
        genreperso1barre.Location = New System.Drawing.Point(3, 58)
        genreperso1barre.Name = "genreperso1barre"
        genreperso1barre.Size = New System.Drawing.Size(240, 12)
        genreperso1barre.TabIndex = 9
        '
        'policierbarre
        '
        policierbarre.BackColor = System.Drawing.Color.YellowGreen
        policierbarre.Location = New System.Drawing.Point(3, 30)
        policierbarre.Name = "policierbarre"
        policierbarre.Size = New System.Drawing.Size(240, 12)
        policierbarre.TabIndex = 8
        '
        'sciencefictionbarre
        '
        sciencefictionbarre.BackColor = System.Drawing.Color.Black
        sciencefictionbarre.Location = New System.Drawing.Point(3, 44)
        sciencefictionbarre.Name = "sciencefictionbarre"
        sciencefictionbarre.Size = New System.Drawing.Size(240, 12)
        sciencefictionbarre.TabIndex = 9
        '
        'humourbarre
        '
        humourbarre.BackColor = System.Drawing.Color.OrangeRed
    End Sub

End Class
