Partial Class accueil
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(accueil))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(8, 116)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(79, 16)
        Me.Label44.TabIndex = 89
        Me.Label44.Text = "Date Achat * :"
        '
        'para_choose_lieuachat
        '
        Me.para_choose_lieuachat.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.para_choose_lieuachat.BackColor = System.Drawing.Color.Beige
        Me.para_choose_lieuachat.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.para_choose_lieuachat.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.para_choose_lieuachat.ForeColor = System.Drawing.Color.SteelBlue
        Me.para_choose_lieuachat.Location = New System.Drawing.Point(87, 139)
        Me.para_choose_lieuachat.MaximumSize = New System.Drawing.Size(1000, 15)
        Me.para_choose_lieuachat.Name = "para_choose_lieuachat"
        Me.para_choose_lieuachat.Size = New System.Drawing.Size(358, 13)
        Me.para_choose_lieuachat.TabIndex = 88
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label43.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label43.ForeColor = System.Drawing.Color.White
        Me.Label43.Location = New System.Drawing.Point(17, 137)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(69, 16)
        Me.Label43.TabIndex = 87
        Me.Label43.Text = "Lieu Achat :"
        '
        'para_choose_serie
        '
        Me.para_choose_serie.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.para_choose_serie.BackColor = System.Drawing.Color.Beige
        Me.para_choose_serie.DataSource = Me.SERIESBindingSource
        Me.para_choose_serie.DisplayMember = "Titre"
        Me.para_choose_serie.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.para_choose_serie.ForeColor = System.Drawing.Color.SteelBlue
        Me.para_choose_serie.FormattingEnabled = True
        Me.para_choose_serie.Location = New System.Drawing.Point(87, 25)
        Me.para_choose_serie.MaximumSize = New System.Drawing.Size(5000, 0)
        Me.para_choose_serie.Name = "para_choose_serie"
        Me.para_choose_serie.Size = New System.Drawing.Size(219, 24)
        Me.para_choose_serie.TabIndex = 86
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label42.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label42.ForeColor = System.Drawing.Color.White
        Me.Label42.Location = New System.Drawing.Point(40, 31)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(55, 16)
        Me.Label42.TabIndex = 85
        Me.Label42.Text = "Série * :"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'open_photos_folder
        '
        Me.open_photos_folder.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.open_photos_folder.Cursor = System.Windows.Forms.Cursors.Hand
        Me.open_photos_folder.Image = CType(resources.GetObject("open_photos_folder.Image"), System.Drawing.Image)
        Me.open_photos_folder.Location = New System.Drawing.Point(313, 25)
        Me.open_photos_folder.Name = "open_photos_folder"
        Me.open_photos_folder.Size = New System.Drawing.Size(134, 66)
        Me.open_photos_folder.TabIndex = 84
        Me.open_photos_folder.Text = "Ouvrir le dossier Photos"
        Me.open_photos_folder.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.open_photos_folder.UseVisualStyleBackColor = True
        '
        'para_photo_enregistrer
        '
        Me.para_photo_enregistrer.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.para_photo_enregistrer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.para_photo_enregistrer.Enabled = False
        Me.para_photo_enregistrer.Location = New System.Drawing.Point(379, 4)
        Me.para_photo_enregistrer.Name = "para_photo_enregistrer"
        Me.para_photo_enregistrer.Size = New System.Drawing.Size(68, 19)
        Me.para_photo_enregistrer.TabIndex = 83
        Me.para_photo_enregistrer.Text = "Enregistrer"
        Me.para_photo_enregistrer.UseVisualStyleBackColor = True
        '
        'para_photo_parcourir
        '
        Me.para_photo_parcourir.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.para_photo_parcourir.Cursor = System.Windows.Forms.Cursors.Hand
        Me.para_photo_parcourir.Enabled = False
        Me.para_photo_parcourir.Location = New System.Drawing.Point(313, 4)
        Me.para_photo_parcourir.Name = "para_photo_parcourir"
        Me.para_photo_parcourir.Size = New System.Drawing.Size(62, 19)
        Me.para_photo_parcourir.TabIndex = 82
        Me.para_photo_parcourir.Text = "Parcourir"
        Me.para_photo_parcourir.UseVisualStyleBackColor = True
        '
        'para_choose_photo
        '
        Me.para_choose_photo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.para_choose_photo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.para_choose_photo.Enabled = False
        Me.para_choose_photo.Location = New System.Drawing.Point(5, 7)
        Me.para_choose_photo.Name = "para_choose_photo"
        Me.para_choose_photo.Size = New System.Drawing.Size(302, 13)
        Me.para_choose_photo.TabIndex = 81
        Me.para_choose_photo.Text = ".\Photos\noimage.jpg"
        '
        'Label41
        '
        Me.Label41.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label41.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label41.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label41.ForeColor = System.Drawing.Color.White
        Me.Label41.Location = New System.Drawing.Point(5, 198)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(440, 32)
        Me.Label41.TabIndex = 60
        Me.Label41.Text = "Pour les dates, utilisez la synthaxe jj/mm/aaaa" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pour un p" & _
            "rix ou une cote inexistante, entrez 0. Les champs étoilés sont obligatoires."
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'para_nouv
        '
        Me.para_nouv.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.para_nouv.BackColor = System.Drawing.Color.Transparent
        Me.para_nouv.Cursor = System.Windows.Forms.Cursors.Hand
        Me.para_nouv.Image = CType(resources.GetObject("para_nouv.Image"), System.Drawing.Image)
        Me.para_nouv.Location = New System.Drawing.Point(8, 257)
        Me.para_nouv.Name = "para_nouv"
        Me.para_nouv.Size = New System.Drawing.Size(43, 59)
        Me.para_nouv.TabIndex = 58
        Me.para_nouv.Text = "Nouv"
        Me.para_nouv.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.para_nouv.UseCompatibleTextRendering = True
        Me.para_nouv.UseVisualStyleBackColor = False
        '
        'para_choose_datesortie
        '
        Me.para_choose_datesortie.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.para_choose_datesortie.BackColor = System.Drawing.Color.Beige
        Me.para_choose_datesortie.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.para_choose_datesortie.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.para_choose_datesortie.ForeColor = System.Drawing.Color.SteelBlue
        Me.para_choose_datesortie.Location = New System.Drawing.Point(87, 97)
        Me.para_choose_datesortie.MaximumSize = New System.Drawing.Size(1000, 15)
        Me.para_choose_datesortie.Name = "para_choose_datesortie"
        Me.para_choose_datesortie.Size = New System.Drawing.Size(358, 13)
        Me.para_choose_datesortie.TabIndex = 80
        Me.para_choose_datesortie.Text = "01/01/9999"
        '
        'para_creer
        '
        Me.para_creer.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.para_creer.BackColor = System.Drawing.Color.Transparent
        Me.para_creer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.para_creer.Image = CType(resources.GetObject("para_creer.Image"), System.Drawing.Image)
        Me.para_creer.Location = New System.Drawing.Point(57, 257)
        Me.para_creer.Name = "para_creer"
        Me.para_creer.Size = New System.Drawing.Size(43, 59)
        Me.para_creer.TabIndex = 59
        Me.para_creer.Text = "Créer"
        Me.para_creer.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.para_creer.UseCompatibleTextRendering = True
        Me.para_creer.UseVisualStyleBackColor = False
        '
        'para_choose_nom
        '
        Me.para_choose_nom.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.para_choose_nom.BackColor = System.Drawing.Color.Beige
        Me.para_choose_nom.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.para_choose_nom.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.para_choose_nom.ForeColor = System.Drawing.Color.SteelBlue
        Me.para_choose_nom.Location = New System.Drawing.Point(87, 55)
        Me.para_choose_nom.MaximumSize = New System.Drawing.Size(1000, 15)
        Me.para_choose_nom.Name = "para_choose_nom"
        Me.para_choose_nom.Size = New System.Drawing.Size(219, 13)
        Me.para_choose_nom.TabIndex = 63
        '
        'para_choose_fabricant
        '
        Me.para_choose_fabricant.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.para_choose_fabricant.BackColor = System.Drawing.Color.Beige
        Me.para_choose_fabricant.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.para_choose_fabricant.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.para_choose_fabricant.ForeColor = System.Drawing.Color.SteelBlue
        Me.para_choose_fabricant.Location = New System.Drawing.Point(87, 76)
        Me.para_choose_fabricant.MaximumSize = New System.Drawing.Size(1000, 15)
        Me.para_choose_fabricant.Name = "para_choose_fabricant"
        Me.para_choose_fabricant.Size = New System.Drawing.Size(219, 13)
        Me.para_choose_fabricant.TabIndex = 79
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label36.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label36.ForeColor = System.Drawing.Color.White
        Me.Label36.Location = New System.Drawing.Point(43, 54)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(44, 16)
        Me.Label36.TabIndex = 49
        Me.Label36.Text = "Nom * :"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'para_modif
        '
        Me.para_modif.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.para_modif.BackColor = System.Drawing.Color.Transparent
        Me.para_modif.Cursor = System.Windows.Forms.Cursors.Hand
        Me.para_modif.Enabled = False
        Me.para_modif.Image = CType(resources.GetObject("para_modif.Image"), System.Drawing.Image)
        Me.para_modif.Location = New System.Drawing.Point(353, 257)
        Me.para_modif.Name = "para_modif"
        Me.para_modif.Size = New System.Drawing.Size(43, 59)
        Me.para_modif.TabIndex = 78
        Me.para_modif.Text = "Modif"
        Me.para_modif.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.para_modif.UseCompatibleTextRendering = True
        Me.para_modif.UseVisualStyleBackColor = False
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label37.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label37.ForeColor = System.Drawing.Color.White
        Me.Label37.Location = New System.Drawing.Point(17, 75)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(70, 16)
        Me.Label37.TabIndex = 48
        Me.Label37.Text = "Fabricant * :"
        '
        'para_suppr
        '
        Me.para_suppr.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.para_suppr.BackColor = System.Drawing.Color.Transparent
        Me.para_suppr.Cursor = System.Windows.Forms.Cursors.Hand
        Me.para_suppr.Enabled = False
        Me.para_suppr.Image = CType(resources.GetObject("para_suppr.Image"), System.Drawing.Image)
        Me.para_suppr.Location = New System.Drawing.Point(402, 257)
        Me.para_suppr.Name = "para_suppr"
        Me.para_suppr.Size = New System.Drawing.Size(43, 59)
        Me.para_suppr.TabIndex = 76
        Me.para_suppr.Text = "Suppr"
        Me.para_suppr.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.para_suppr.UseCompatibleTextRendering = True
        Me.para_suppr.UseVisualStyleBackColor = False
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label38.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label38.ForeColor = System.Drawing.Color.White
        Me.Label38.Location = New System.Drawing.Point(8, 95)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(79, 16)
        Me.Label38.TabIndex = 47
        Me.Label38.Text = "Date Sortie * :"
        '
        'nbr_para
        '
        Me.nbr_para.AutoSize = True
        Me.nbr_para.BackColor = System.Drawing.Color.CornflowerBlue
        Me.nbr_para.Font = New System.Drawing.Font("Trebuchet MS", 11.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nbr_para.ForeColor = System.Drawing.Color.White
        Me.nbr_para.Location = New System.Drawing.Point(10, 31)
        Me.nbr_para.Name = "nbr_para"
        Me.nbr_para.Size = New System.Drawing.Size(82, 20)
        Me.nbr_para.TabIndex = 83
        Me.nbr_para.Text = "nbr_objets"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label45.Font = New System.Drawing.Font("Trebuchet MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.NavajoWhite
        Me.Label45.Location = New System.Drawing.Point(10, 7)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(78, 24)
        Me.Label45.TabIndex = 82
        Me.Label45.Text = "Para BD"
        '
        'selected_object_name
        '
        Me.selected_object_name.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.selected_object_name.BackColor = System.Drawing.Color.CornflowerBlue
        Me.selected_object_name.Font = New System.Drawing.Font("Trebuchet MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.selected_object_name.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.selected_object_name.Location = New System.Drawing.Point(315, 30)
        Me.selected_object_name.Name = "selected_object_name"
        Me.selected_object_name.Size = New System.Drawing.Size(517, 24)
        Me.selected_object_name.TabIndex = 84
        Me.selected_object_name.Text = "AUCUN OBJET SELECTIONE"
        Me.selected_object_name.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabListe
        '
        Me.TabListe.BackColor = System.Drawing.Color.CornflowerBlue
        Me.TabListe.Controls.Add(Me.PictureBox11)
        Me.TabListe.Controls.Add(Me.budgetliste)
        Me.TabListe.Controls.Add(Me.liste_choose_lieu)
        Me.TabListe.Controls.Add(Me.Label26)
        Me.TabListe.Controls.Add(Me.liste_choose_prix)
        Me.TabListe.Controls.Add(Me.Label31)
        Me.TabListe.Controls.Add(Me.liste_choose_perso2)
        Me.TabListe.Controls.Add(Me.Label30)
        Me.TabListe.Controls.Add(Me.liste_open_internet)
        Me.TabListe.Controls.Add(Me.liste_modif)
        Me.TabListe.Controls.Add(Me.liste_suppr)
        Me.TabListe.Controls.Add(Me.liste_choose_serie)
        Me.TabListe.Controls.Add(Me.Label23)
        Me.TabListe.Controls.Add(Me.liste_choose_perso1)
        Me.TabListe.Controls.Add(Me.liste_choose_date)
        Me.TabListe.Controls.Add(Me.liste_choose_titre)
        Me.TabListe.Controls.Add(Me.liste_choose_numero)
        Me.TabListe.Controls.Add(Me.liste_creer)
        Me.TabListe.Controls.Add(Me.liste_nouv)
        Me.TabListe.Controls.Add(Me.Label25)
        Me.TabListe.Controls.Add(Me.Label27)
        Me.TabListe.Controls.Add(Me.Label28)
        Me.TabListe.Controls.Add(Me.Label29)
        Me.TabListe.Controls.Add(Me.nbr_liste)
        Me.TabListe.Controls.Add(Me.view_liste)
        Me.TabListe.Controls.Add(Me.Label24)
        Me.TabListe.Location = New System.Drawing.Point(4, 4)
        Me.TabListe.Name = "TabListe"
        Me.TabListe.Padding = New System.Windows.Forms.Padding(3)
        Me.TabListe.Size = New System.Drawing.Size(852, 697)
        Me.TabListe.TabIndex = 4
        Me.TabListe.Text = "Liste d'achat"
        Me.TabListe.ToolTipText = "Liste d'Achat"
        '
        'PictureBox11
        '
        Me.PictureBox11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(788, 3)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox11.TabIndex = 78
        Me.PictureBox11.TabStop = False
        '
        'budgetliste
        '
        Me.budgetliste.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.budgetliste.AutoSize = True
        Me.budgetliste.BackColor = System.Drawing.Color.CornflowerBlue
        Me.budgetliste.Font = New System.Drawing.Font("Trebuchet MS", 11.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.budgetliste.ForeColor = System.Drawing.Color.White
        Me.budgetliste.Location = New System.Drawing.Point(476, 642)
        Me.budgetliste.Name = "budgetliste"
        Me.budgetliste.Size = New System.Drawing.Size(208, 20)
        Me.budgetliste.TabIndex = 77
        Me.budgetliste.Text = "Budget nécessaire à la liste :"
        '
        'liste_choose_lieu
        '
        Me.liste_choose_lieu.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.liste_choose_lieu.BackColor = System.Drawing.Color.Beige
        Me.liste_choose_lieu.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.liste_choose_lieu.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.liste_choose_lieu.ForeColor = System.Drawing.Color.SteelBlue
        Me.liste_choose_lieu.Location = New System.Drawing.Point(480, 574)
        Me.liste_choose_lieu.MaximumSize = New System.Drawing.Size(9999, 15)
        Me.liste_choose_lieu.Name = "liste_choose_lieu"
        Me.liste_choose_lieu.Size = New System.Drawing.Size(366, 13)
        Me.liste_choose_lieu.TabIndex = 76
        '
        'Label26
        '
        Me.Label26.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label26.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label26.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(367, 574)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(120, 16)
        Me.Label26.TabIndex = 75
        Me.Label26.Text = "Lieu d'achat prévu :"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'liste_choose_prix
        '
        Me.liste_choose_prix.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.liste_choose_prix.BackColor = System.Drawing.Color.Beige
        Me.liste_choose_prix.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.liste_choose_prix.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.liste_choose_prix.ForeColor = System.Drawing.Color.SteelBlue
        Me.liste_choose_prix.Location = New System.Drawing.Point(189, 624)
        Me.liste_choose_prix.MaximumSize = New System.Drawing.Size(172, 15)
        Me.liste_choose_prix.Name = "liste_choose_prix"
        Me.liste_choose_prix.Size = New System.Drawing.Size(172, 13)
        Me.liste_choose_prix.TabIndex = 74
        '
        'Label31
        '
        Me.Label31.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label31.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label31.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label31.ForeColor = System.Drawing.Color.White
        Me.Label31.Location = New System.Drawing.Point(5, 622)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(120, 16)
        Me.Label31.TabIndex = 73
        Me.Label31.Text = "Prix prévu * :"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'liste_choose_perso2
        '
        Me.liste_choose_perso2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.liste_choose_perso2.BackColor = System.Drawing.Color.Beige
        Me.liste_choose_perso2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.liste_choose_perso2.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.liste_choose_perso2.ForeColor = System.Drawing.Color.SteelBlue
        Me.liste_choose_perso2.Location = New System.Drawing.Point(480, 606)
        Me.liste_choose_perso2.MaximumSize = New System.Drawing.Size(9999, 15)
        Me.liste_choose_perso2.Name = "liste_choose_perso2"
        Me.liste_choose_perso2.Size = New System.Drawing.Size(366, 13)
        Me.liste_choose_perso2.TabIndex = 72
        '
        'Label30
        '
        Me.Label30.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label30.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label30.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label30.ForeColor = System.Drawing.Color.White
        Me.Label30.Location = New System.Drawing.Point(367, 606)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(120, 16)
        Me.Label30.TabIndex = 71
        Me.Label30.Text = "Champ Perso 2 :"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'liste_open_internet
        '
        Me.liste_open_internet.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.liste_open_internet.Cursor = System.Windows.Forms.Cursors.Hand
        Me.liste_open_internet.Location = New System.Drawing.Point(177, 642)
        Me.liste_open_internet.Name = "liste_open_internet"
        Me.liste_open_internet.Size = New System.Drawing.Size(289, 22)
        Me.liste_open_internet.TabIndex = 70
        Me.liste_open_internet.Text = "Ouvrir Internet pour chercher des infos sur cet album?"
        Me.liste_open_internet.UseVisualStyleBackColor = True
        '
        'liste_modif
        '
        Me.liste_modif.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.liste_modif.BackColor = System.Drawing.Color.Transparent
        Me.liste_modif.Cursor = System.Windows.Forms.Cursors.Hand
        Me.liste_modif.Enabled = False
        Me.liste_modif.Image = CType(resources.GetObject("liste_modif.Image"), System.Drawing.Image)
        Me.liste_modif.Location = New System.Drawing.Point(90, 645)
        Me.liste_modif.Name = "liste_modif"
        Me.liste_modif.Size = New System.Drawing.Size(43, 49)
        Me.liste_modif.TabIndex = 69
        Me.liste_modif.Text = "Modif"
        Me.liste_modif.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.liste_modif.UseCompatibleTextRendering = True
        Me.liste_modif.UseVisualStyleBackColor = False
        '
        'liste_suppr
        '
        Me.liste_suppr.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.liste_suppr.BackColor = System.Drawing.Color.Transparent
        Me.liste_suppr.Cursor = System.Windows.Forms.Cursors.Hand
        Me.liste_suppr.Enabled = False
        Me.liste_suppr.Image = CType(resources.GetObject("liste_suppr.Image"), System.Drawing.Image)
        Me.liste_suppr.Location = New System.Drawing.Point(133, 645)
        Me.liste_suppr.Name = "liste_suppr"
        Me.liste_suppr.Size = New System.Drawing.Size(43, 49)
        Me.liste_suppr.TabIndex = 68
        Me.liste_suppr.Text = "Suppr"
        Me.liste_suppr.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.liste_suppr.UseCompatibleTextRendering = True
        Me.liste_suppr.UseVisualStyleBackColor = False
        '
        'liste_choose_serie
        '
        Me.liste_choose_serie.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.liste_choose_serie.BackColor = System.Drawing.Color.Beige
        Me.liste_choose_serie.DataSource = Me.SERIESBindingSource
        Me.liste_choose_serie.DisplayMember = "Titre"
        Me.liste_choose_serie.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.liste_choose_serie.ForeColor = System.Drawing.Color.SteelBlue
        Me.liste_choose_serie.FormattingEnabled = True
        Me.liste_choose_serie.Location = New System.Drawing.Point(189, 565)
        Me.liste_choose_serie.MaximumSize = New System.Drawing.Size(172, 0)
        Me.liste_choose_serie.Name = "liste_choose_serie"
        Me.liste_choose_serie.Size = New System.Drawing.Size(172, 24)
        Me.liste_choose_serie.TabIndex = 62
        '
        'Label23
        '
        Me.Label23.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label23.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(176, 663)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(266, 32)
        Me.Label23.TabIndex = 61
        Me.Label23.Text = "Utilisez la synthaxe jj/mm/aaaa pour la date." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Les ch" & _
            "amps marqués d'une étoile sont obligatoires."
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'liste_choose_perso1
        '
        Me.liste_choose_perso1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.liste_choose_perso1.BackColor = System.Drawing.Color.Beige
        Me.liste_choose_perso1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.liste_choose_perso1.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.liste_choose_perso1.ForeColor = System.Drawing.Color.SteelBlue
        Me.liste_choose_perso1.Location = New System.Drawing.Point(480, 590)
        Me.liste_choose_perso1.MaximumSize = New System.Drawing.Size(9999, 15)
        Me.liste_choose_perso1.Name = "liste_choose_perso1"
        Me.liste_choose_perso1.Size = New System.Drawing.Size(366, 13)
        Me.liste_choose_perso1.TabIndex = 67
        '
        'liste_choose_date
        '
        Me.liste_choose_date.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.liste_choose_date.BackColor = System.Drawing.Color.Beige
        Me.liste_choose_date.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.liste_choose_date.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.liste_choose_date.ForeColor = System.Drawing.Color.SteelBlue
        Me.liste_choose_date.Location = New System.Drawing.Point(189, 608)
        Me.liste_choose_date.MaximumSize = New System.Drawing.Size(172, 15)
        Me.liste_choose_date.Name = "liste_choose_date"
        Me.liste_choose_date.Size = New System.Drawing.Size(172, 13)
        Me.liste_choose_date.TabIndex = 66
        '
        'liste_choose_titre
        '
        Me.liste_choose_titre.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.liste_choose_titre.BackColor = System.Drawing.Color.Beige
        Me.liste_choose_titre.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.liste_choose_titre.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.liste_choose_titre.ForeColor = System.Drawing.Color.SteelBlue
        Me.liste_choose_titre.Location = New System.Drawing.Point(215, 592)
        Me.liste_choose_titre.MaximumSize = New System.Drawing.Size(172, 15)
        Me.liste_choose_titre.Name = "liste_choose_titre"
        Me.liste_choose_titre.Size = New System.Drawing.Size(146, 13)
        Me.liste_choose_titre.TabIndex = 64
        '
        'liste_choose_numero
        '
        Me.liste_choose_numero.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.liste_choose_numero.BackColor = System.Drawing.Color.Beige
        Me.liste_choose_numero.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.liste_choose_numero.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.liste_choose_numero.ForeColor = System.Drawing.Color.SteelBlue
        Me.liste_choose_numero.Location = New System.Drawing.Point(189, 592)
        Me.liste_choose_numero.MaximumSize = New System.Drawing.Size(172, 15)
        Me.liste_choose_numero.Name = "liste_choose_numero"
        Me.liste_choose_numero.Size = New System.Drawing.Size(25, 13)
        Me.liste_choose_numero.TabIndex = 63
        '
        'liste_creer
        '
        Me.liste_creer.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.liste_creer.BackColor = System.Drawing.Color.Transparent
        Me.liste_creer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.liste_creer.Image = CType(resources.GetObject("liste_creer.Image"), System.Drawing.Image)
        Me.liste_creer.Location = New System.Drawing.Point(47, 645)
        Me.liste_creer.Name = "liste_creer"
        Me.liste_creer.Size = New System.Drawing.Size(43, 49)
        Me.liste_creer.TabIndex = 60
        Me.liste_creer.Text = "Créer"
        Me.liste_creer.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.liste_creer.UseCompatibleTextRendering = True
        Me.liste_creer.UseVisualStyleBackColor = False
        '
        'liste_nouv
        '
        Me.liste_nouv.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.liste_nouv.BackColor = System.Drawing.Color.Transparent
        Me.liste_nouv.Cursor = System.Windows.Forms.Cursors.Hand
        Me.liste_nouv.Image = CType(resources.GetObject("liste_nouv.Image"), System.Drawing.Image)
        Me.liste_nouv.Location = New System.Drawing.Point(4, 645)
        Me.liste_nouv.Name = "liste_nouv"
        Me.liste_nouv.Size = New System.Drawing.Size(43, 49)
        Me.liste_nouv.TabIndex = 59
        Me.liste_nouv.Text = "Nouv"
        Me.liste_nouv.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.liste_nouv.UseCompatibleTextRendering = True
        Me.liste_nouv.UseVisualStyleBackColor = False
        '
        'Label25
        '
        Me.Label25.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label25.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label25.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(367, 590)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(120, 16)
        Me.Label25.TabIndex = 58
        Me.Label25.Text = "Champ Perso 1 :"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label27.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label27.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label27.ForeColor = System.Drawing.Color.White
        Me.Label27.Location = New System.Drawing.Point(5, 607)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(193, 16)
        Me.Label27.TabIndex = 56
        Me.Label27.Text = "Date d'achat ou de sortie prévue * :"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label28.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label28.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label28.ForeColor = System.Drawing.Color.White
        Me.Label28.Location = New System.Drawing.Point(6, 590)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(89, 16)
        Me.Label28.TabIndex = 57
        Me.Label28.Text = "N°/Titre * :"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label29.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label29.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label29.ForeColor = System.Drawing.Color.White
        Me.Label29.Location = New System.Drawing.Point(6, 569)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(89, 16)
        Me.Label29.TabIndex = 54
        Me.Label29.Text = "Série * :"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nbr_liste
        '
        Me.nbr_liste.AutoSize = True
        Me.nbr_liste.BackColor = System.Drawing.Color.CornflowerBlue
        Me.nbr_liste.Font = New System.Drawing.Font("Trebuchet MS", 11.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nbr_liste.ForeColor = System.Drawing.Color.White
        Me.nbr_liste.Location = New System.Drawing.Point(10, 31)
        Me.nbr_liste.Name = "nbr_liste"
        Me.nbr_liste.Size = New System.Drawing.Size(70, 20)
        Me.nbr_liste.TabIndex = 29
        Me.nbr_liste.Text = "nbr_liste"
        '
        'view_liste
        '
        Me.view_liste.AllowUserToAddRows = False
        Me.view_liste.AllowUserToDeleteRows = False
        Me.view_liste.AllowUserToOrderColumns = True
        Me.view_liste.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.view_liste.AutoGenerateColumns = False
        Me.view_liste.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.view_liste.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.view_liste.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LightSkyBlue
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.MidnightBlue
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.view_liste.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.view_liste.ColumnHeadersHeight = 25
        Me.view_liste.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.Prix, Me.DataGridViewTextBoxColumn25, Me.Lieu, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34})
        Me.view_liste.DataSource = Me.LISTEBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.NavajoWhite
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.SteelBlue
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.view_liste.DefaultCellStyle = DataGridViewCellStyle2
        Me.view_liste.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.view_liste.Location = New System.Drawing.Point(3, 57)
        Me.view_liste.Name = "view_liste"
        Me.view_liste.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.view_liste.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.view_liste.RowHeadersVisible = False
        Me.view_liste.Size = New System.Drawing.Size(842, 502)
        Me.view_liste.TabIndex = 30
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "Série"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Série"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Width = 61
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "Numero"
        Me.DataGridViewTextBoxColumn18.HeaderText = "Numero"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Width = 76
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "Titre"
        Me.DataGridViewTextBoxColumn19.HeaderText = "Titre"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.Width = 58
        '
        'Prix
        '
        Me.Prix.DataPropertyName = "Prix"
        Me.Prix.HeaderText = "Prix"
        Me.Prix.Name = "Prix"
        Me.Prix.ReadOnly = True
        Me.Prix.Width = 52
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "DateAchat"
        Me.DataGridViewTextBoxColumn25.HeaderText = "DateAchat"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        Me.DataGridViewTextBoxColumn25.Width = 89
        '
        'Lieu
        '
        Me.Lieu.DataPropertyName = "Lieu"
        Me.Lieu.HeaderText = "Lieu"
        Me.Lieu.Name = "Lieu"
        Me.Lieu.ReadOnly = True
        Me.Lieu.Width = 54
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "Perso1"
        Me.DataGridViewTextBoxColumn33.HeaderText = "Perso1"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        Me.DataGridViewTextBoxColumn33.Width = 70
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "Perso2"
        Me.DataGridViewTextBoxColumn34.HeaderText = "Perso2"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        Me.DataGridViewTextBoxColumn34.Width = 70
        '
        'LISTEBindingSource
        '
        Me.LISTEBindingSource.DataMember = "LISTE"
        Me.LISTEBindingSource.DataSource = Me.ListeDataSet
        '
        'ListeDataSet
        '
        Me.ListeDataSet.DataSetName = "ListeDataSet"
        Me.ListeDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label24.Font = New System.Drawing.Font("Trebuchet MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.NavajoWhite
        Me.Label24.Location = New System.Drawing.Point(10, 7)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(126, 24)
        Me.Label24.TabIndex = 28
        Me.Label24.Text = "Liste d'Achat"
        '
        'TabStats
        '
        Me.TabStats.AutoScroll = True
        Me.TabStats.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.TabStats.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabStats.Controls.Add(Me.TabStats_interne)
        Me.TabStats.Controls.Add(Me.Panel9)
        Me.TabStats.ImageKey = "(aucun)"
        Me.TabStats.Location = New System.Drawing.Point(4, 4)
        Me.TabStats.Name = "TabStats"
        Me.TabStats.Padding = New System.Windows.Forms.Padding(3)
        Me.TabStats.Size = New System.Drawing.Size(852, 697)
        Me.TabStats.TabIndex = 3
        Me.TabStats.Text = "Statistiques"
        Me.TabStats.ToolTipText = "Chiffres et Statistiques sur la Collection"
        '
        'TabStats_interne
        '
        Me.TabStats_interne.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabStats_interne.Controls.Add(Me.TabStats_generales)
        Me.TabStats_interne.Controls.Add(Me.TabStats_valeur)
        Me.TabStats_interne.Controls.Add(Me.TabStats_editeurs)
        Me.TabStats_interne.Controls.Add(Me.TabStats_genres)
        Me.TabStats_interne.Controls.Add(Me.TabStats_annees)
        Me.TabStats_interne.Controls.Add(Me.TabStats_annees_cumu)
        Me.TabStats_interne.HotTrack = True
        Me.TabStats_interne.Location = New System.Drawing.Point(3, 65)
        Me.TabStats_interne.Multiline = True
        Me.TabStats_interne.Name = "TabStats_interne"
        Me.TabStats_interne.SelectedIndex = 0
        Me.TabStats_interne.ShowToolTips = True
        Me.TabStats_interne.Size = New System.Drawing.Size(846, 629)
        Me.TabStats_interne.TabIndex = 19
        Me.TabStats_interne.Visible = False
        '
        'TabStats_generales
        '
        Me.TabStats_generales.BackColor = System.Drawing.Color.Teal
        Me.TabStats_generales.Controls.Add(Me.general_window)
        Me.TabStats_generales.Location = New System.Drawing.Point(4, 22)
        Me.TabStats_generales.Name = "TabStats_generales"
        Me.TabStats_generales.Padding = New System.Windows.Forms.Padding(3)
        Me.TabStats_generales.Size = New System.Drawing.Size(838, 603)
        Me.TabStats_generales.TabIndex = 0
        Me.TabStats_generales.Text = "Statistiques générales"
        '
        'general_window
        '
        Me.general_window.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.general_window.BackColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(89, Byte), Integer))
        Me.general_window.BackgroundImage = CType(resources.GetObject("general_window.BackgroundImage"), System.Drawing.Image)
        Me.general_window.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.general_window.Controls.Add(Me.stats_rapports)
        Me.general_window.Controls.Add(Me.stats_collec)
        Me.general_window.Controls.Add(Me.general_title)
        Me.general_window.Controls.Add(Me.stats_gestibulles)
        Me.general_window.Location = New System.Drawing.Point(3, 3)
        Me.general_window.Name = "general_window"
        Me.general_window.Size = New System.Drawing.Size(832, 597)
        Me.general_window.TabIndex = 13
        Me.general_window.Visible = False
        '
        'stats_rapports
        '
        Me.stats_rapports.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.stats_rapports.BackColor = System.Drawing.Color.Transparent
        Me.stats_rapports.Controls.Add(Me.PictureBox13)
        Me.stats_rapports.Controls.Add(Me.nbplanchesparserie)
        Me.stats_rapports.Controls.Add(Me.nbplanchestotal)
        Me.stats_rapports.Controls.Add(Me.nbplanchesmoyen)
        Me.stats_rapports.Controls.Add(Me.seriesparauteur)
        Me.stats_rapports.Controls.Add(Me.albumsparauteur)
        Me.stats_rapports.Controls.Add(Me.albumsparserie)
        Me.stats_rapports.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.stats_rapports.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.stats_rapports.Location = New System.Drawing.Point(3, 181)
        Me.stats_rapports.Name = "stats_rapports"
        Me.stats_rapports.Size = New System.Drawing.Size(824, 110)
        Me.stats_rapports.TabIndex = 14
        Me.stats_rapports.TabStop = False
        Me.stats_rapports.Text = "Rapports et Moyennes"
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        Me.PictureBox13.Location = New System.Drawing.Point(270, 21)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(61, 63)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox13.TabIndex = 16
        Me.PictureBox13.TabStop = False
        '
        'nbplanchesparserie
        '
        Me.nbplanchesparserie.AutoSize = True
        Me.nbplanchesparserie.Location = New System.Drawing.Point(7, 84)
        Me.nbplanchesparserie.Name = "nbplanchesparserie"
        Me.nbplanchesparserie.Size = New System.Drawing.Size(105, 14)
        Me.nbplanchesparserie.TabIndex = 6
        Me.nbplanchesparserie.Text = "nbplancheparserie"
        '
        'nbplanchestotal
        '
        Me.nbplanchestotal.AutoSize = True
        Me.nbplanchestotal.Location = New System.Drawing.Point(7, 55)
        Me.nbplanchestotal.Name = "nbplanchestotal"
        Me.nbplanchestotal.Size = New System.Drawing.Size(88, 14)
        Me.nbplanchestotal.TabIndex = 5
        Me.nbplanchestotal.Text = "nbplanchetotal"
        '
        'nbplanchesmoyen
        '
        Me.nbplanchesmoyen.AutoSize = True
        Me.nbplanchesmoyen.Location = New System.Drawing.Point(7, 70)
        Me.nbplanchesmoyen.Name = "nbplanchesmoyen"
        Me.nbplanchesmoyen.Size = New System.Drawing.Size(100, 14)
        Me.nbplanchesmoyen.TabIndex = 4
        Me.nbplanchesmoyen.Text = "nbplanchemoyen"
        '
        'seriesparauteur
        '
        Me.seriesparauteur.AutoSize = True
        Me.seriesparauteur.Location = New System.Drawing.Point(7, 41)
        Me.seriesparauteur.Name = "seriesparauteur"
        Me.seriesparauteur.Size = New System.Drawing.Size(90, 14)
        Me.seriesparauteur.TabIndex = 2
        Me.seriesparauteur.Text = "seriesparauteur"
        '
        'albumsparauteur
        '
        Me.albumsparauteur.AutoSize = True
        Me.albumsparauteur.Location = New System.Drawing.Point(7, 27)
        Me.albumsparauteur.Name = "albumsparauteur"
        Me.albumsparauteur.Size = New System.Drawing.Size(97, 14)
        Me.albumsparauteur.TabIndex = 1
        Me.albumsparauteur.Text = "albumsparauteur"
        '
        'albumsparserie
        '
        Me.albumsparserie.AutoSize = True
        Me.albumsparserie.Location = New System.Drawing.Point(7, 13)
        Me.albumsparserie.Name = "albumsparserie"
        Me.albumsparserie.Size = New System.Drawing.Size(86, 14)
        Me.albumsparserie.TabIndex = 0
        Me.albumsparserie.Text = "albumsparserie"
        '
        'stats_collec
        '
        Me.stats_collec.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.stats_collec.BackColor = System.Drawing.Color.Transparent
        Me.stats_collec.Controls.Add(Me.PictureBox6)
        Me.stats_collec.Controls.Add(Me.scenaristesdessinateurs)
        Me.stats_collec.Controls.Add(Me.dessinateurs)
        Me.stats_collec.Controls.Add(Me.scenaristes)
        Me.stats_collec.Controls.Add(Me.dont)
        Me.stats_collec.Controls.Add(Me.auteurs)
        Me.stats_collec.Controls.Add(Me.series)
        Me.stats_collec.Controls.Add(Me.albums)
        Me.stats_collec.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.stats_collec.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.stats_collec.Location = New System.Drawing.Point(3, 98)
        Me.stats_collec.Name = "stats_collec"
        Me.stats_collec.Size = New System.Drawing.Size(824, 79)
        Me.stats_collec.TabIndex = 13
        Me.stats_collec.TabStop = False
        Me.stats_collec.Text = "Collection"
        '
        'PictureBox6
        '
        Me.PictureBox6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(613, 24)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(40, 42)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 15
        Me.PictureBox6.TabStop = False
        '
        'scenaristesdessinateurs
        '
        Me.scenaristesdessinateurs.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.scenaristesdessinateurs.AutoSize = True
        Me.scenaristesdessinateurs.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.scenaristesdessinateurs.Location = New System.Drawing.Point(655, 50)
        Me.scenaristesdessinateurs.Name = "scenaristesdessinateurs"
        Me.scenaristesdessinateurs.Size = New System.Drawing.Size(133, 14)
        Me.scenaristesdessinateurs.TabIndex = 6
        Me.scenaristesdessinateurs.Text = "scenaristesdessinateurs"
        '
        'dessinateurs
        '
        Me.dessinateurs.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dessinateurs.AutoSize = True
        Me.dessinateurs.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    End Sub

End Class
