Partial Class accueil
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(accueil))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.OuvrirLeDossierDeLaBaseDeDonnéesToolStripMenuItem.Image = CType(resources.GetObject("OuvrirLeDossierDeLaBaseDeDonnéesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OuvrirLeDossierDeLaBaseDeDonnéesToolStripMenuItem.Name = "OuvrirLeDossierDeLaBaseDeDonnéesToolStripMenuItem"
        Me.OuvrirLeDossierDeLaBaseDeDonnéesToolStripMenuItem.Size = New System.Drawing.Size(329, 22)
        Me.OuvrirLeDossierDeLaBaseDeDonnéesToolStripMenuItem.Text = "Ouvrir le dossier de la Base de Données"
        Me.OuvrirLeDossierDesCouverturesDalbumsToolStripMenuItem.Image = CType(resources.GetObject("OuvrirLeDossierDesCouverturesDalbumsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OuvrirLeDossierDesCouverturesDalbumsToolStripMenuItem.Name = "OuvrirLeDossierDesCouverturesDalbumsToolStripMenuItem"
        Me.OuvrirLeDossierDesCouverturesDalbumsToolStripMenuItem.Size = New System.Drawing.Size(329, 22)
        Me.OuvrirLeDossierDesCouverturesDalbumsToolStripMenuItem.Text = "Ouvrir le dossier des Couvertures d'albums"
        Me.OuvrirLeDossierDesPhotosParaBDToolStripMenuItem.Image = CType(resources.GetObject("OuvrirLeDossierDesPhotosParaBDToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OuvrirLeDossierDesPhotosParaBDToolStripMenuItem.Name = "OuvrirLeDossierDesPhotosParaBDToolStripMenuItem"
        Me.OuvrirLeDossierDesPhotosParaBDToolStripMenuItem.Size = New System.Drawing.Size(329, 22)
        Me.OuvrirLeDossierDesPhotosParaBDToolStripMenuItem.Text = "Ouvrir le dossier des Photos Para BD"
        Me.RafraichirLaffichageToolStripMenuItem.Image = CType(resources.GetObject("RafraichirLaffichageToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RafraichirLaffichageToolStripMenuItem.Name = "RafraichirLaffichageToolStripMenuItem"
        Me.RafraichirLaffichageToolStripMenuItem.Size = New System.Drawing.Size(329, 22)
        Me.RafraichirLaffichageToolStripMenuItem.Text = "Rafraichir l'affichage"
        Me.RemettreÀZéroLesZonesDeSaisieToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AlbumsToolStripMenuItem, Me.SériesToolStripMenuItem, Me.AuteursToolStripMenuItem, Me.ToolStripSeparator5, Me.ToutesToolStripMenuItem})
        Me.RemettreÀZéroLesZonesDeSaisieToolStripMenuItem.Image = CType(resources.GetObject("RemettreÀZéroLesZonesDeSaisieToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RemettreÀZéroLesZonesDeSaisieToolStripMenuItem.Name = "RemettreÀZéroLesZonesDeSaisieToolStripMenuItem"
        Me.RemettreÀZéroLesZonesDeSaisieToolStripMenuItem.Size = New System.Drawing.Size(329, 22)
        Me.RemettreÀZéroLesZonesDeSaisieToolStripMenuItem.Text = "Remettre à zéro les zones de saisie"
        Me.AlbumsToolStripMenuItem.Image = CType(resources.GetObject("AlbumsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AlbumsToolStripMenuItem.Name = "AlbumsToolStripMenuItem"
        Me.AlbumsToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.AlbumsToolStripMenuItem.Text = "Albums"
        Me.SériesToolStripMenuItem.Image = CType(resources.GetObject("SériesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SériesToolStripMenuItem.Name = "SériesToolStripMenuItem"
        Me.SériesToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.SériesToolStripMenuItem.Text = "Séries"
        Me.AuteursToolStripMenuItem.Image = CType(resources.GetObject("AuteursToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AuteursToolStripMenuItem.Name = "AuteursToolStripMenuItem"
        Me.AuteursToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.AuteursToolStripMenuItem.Text = "Auteurs"
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(117, 6)
        Me.ToutesToolStripMenuItem.Image = CType(resources.GetObject("ToutesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ToutesToolStripMenuItem.Name = "ToutesToolStripMenuItem"
        Me.ToutesToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.ToutesToolStripMenuItem.Text = "Toutes"
        Me.EnregistrerLesModificationsToolStripMenuItem.Image = CType(resources.GetObject("EnregistrerLesModificationsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EnregistrerLesModificationsToolStripMenuItem.Name = "EnregistrerLesModificationsToolStripMenuItem"
        Me.EnregistrerLesModificationsToolStripMenuItem.Size = New System.Drawing.Size(329, 22)
        Me.EnregistrerLesModificationsToolStripMenuItem.Text = "Enregistrer les Modifications"
        Me.ExporterToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EnHTMLToolStripMenuItem, Me.EnDocumentWORDToolStripMenuItem, Me.EnDocumentEXCELToolStripMenuItem, Me.EnTEXTEBrutUniquementNTitresToolStripMenuItem})
        Me.ExporterToolStripMenuItem.Image = CType(resources.GetObject("ExporterToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ExporterToolStripMenuItem.Name = "ExporterToolStripMenuItem"
        Me.ExporterToolStripMenuItem.Size = New System.Drawing.Size(329, 22)
        Me.ExporterToolStripMenuItem.Text = "Exporter la Collection"
        Me.EnHTMLToolStripMenuItem.Image = CType(resources.GetObject("EnHTMLToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EnHTMLToolStripMenuItem.Name = "EnHTMLToolStripMenuItem"
        Me.EnHTMLToolStripMenuItem.Size = New System.Drawing.Size(309, 22)
        Me.EnHTMLToolStripMenuItem.Text = "En HTML"
        Me.EnDocumentWORDToolStripMenuItem.Image = CType(resources.GetObject("EnDocumentWORDToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EnDocumentWORDToolStripMenuItem.Name = "EnDocumentWORDToolStripMenuItem"
        Me.EnDocumentWORDToolStripMenuItem.Size = New System.Drawing.Size(309, 22)
        Me.EnDocumentWORDToolStripMenuItem.Text = "En Document WORD"
        Me.EnDocumentEXCELToolStripMenuItem.Image = CType(resources.GetObject("EnDocumentEXCELToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EnDocumentEXCELToolStripMenuItem.Name = "EnDocumentEXCELToolStripMenuItem"
        Me.EnDocumentEXCELToolStripMenuItem.Size = New System.Drawing.Size(309, 22)
        Me.EnDocumentEXCELToolStripMenuItem.Text = "En Document EXCEL"
        Me.EnTEXTEBrutUniquementNTitresToolStripMenuItem.Image = CType(resources.GetObject("EnTEXTEBrutUniquementNTitresToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EnTEXTEBrutUniquementNTitresToolStripMenuItem.Name = "EnTEXTEBrutUniquementNTitresToolStripMenuItem"
        Me.EnTEXTEBrutUniquementNTitresToolStripMenuItem.Size = New System.Drawing.Size(309, 22)
        Me.EnTEXTEBrutUniquementNTitresToolStripMenuItem.Text = "En TEXTE brut (Uniquement N° && Titres)"
        Me.SupprimerUnAlbumDeLaCollectionToolStripMenuItem.Image = CType(resources.GetObject("SupprimerUnAlbumDeLaCollectionToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SupprimerUnAlbumDeLaCollectionToolStripMenuItem.Name = "SupprimerUnAlbumDeLaCollectionToolStripMenuItem"
        Me.SupprimerUnAlbumDeLaCollectionToolStripMenuItem.Size = New System.Drawing.Size(329, 22)
        Me.SupprimerUnAlbumDeLaCollectionToolStripMenuItem.Text = "Supprimer un album de la Collection"
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(326, 6)
        Me.TelneTecSurLeWebToolStripMenuItem.Image = CType(resources.GetObject("TelneTecSurLeWebToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TelneTecSurLeWebToolStripMenuItem.Name = "TelneTecSurLeWebToolStripMenuItem"
        Me.TelneTecSurLeWebToolStripMenuItem.Size = New System.Drawing.Size(329, 22)
        Me.TelneTecSurLeWebToolStripMenuItem.Text = "GestiBulles sur le Web"
        Me.LaBaseCommuneSurLeWebToolStripMenuItem.Image = CType(resources.GetObject("LaBaseCommuneSurLeWebToolStripMenuItem.Image"), System.Drawing.Image)
        Me.LaBaseCommuneSurLeWebToolStripMenuItem.Name = "LaBaseCommuneSurLeWebToolStripMenuItem"
        Me.LaBaseCommuneSurLeWebToolStripMenuItem.Size = New System.Drawing.Size(329, 22)
        Me.LaBaseCommuneSurLeWebToolStripMenuItem.Text = "La Base Commune sur le Web"
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(326, 6)
        Me.QuitterToolStripMenuItem.Image = CType(resources.GetObject("QuitterToolStripMenuItem.Image"), System.Drawing.Image)
        Me.QuitterToolStripMenuItem.Name = "QuitterToolStripMenuItem"
        Me.QuitterToolStripMenuItem.Size = New System.Drawing.Size(329, 22)
        Me.QuitterToolStripMenuItem.Text = "Quitter"
        Me.OutilsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FenêtreSQLToolStripMenuItem, Me.BaseCommuneToolStripMenuItem1, Me.StatistiquesDeCollectionToolStripMenuItem, Me.CréationRapideDauteurToolStripMenuItem, Me.ToolStripSeparator4, Me.GestionnaireDeLicenseToolStripMenuItem})
        Me.OutilsToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.OutilsToolStripMenuItem.ForeColor = System.Drawing.Color.AliceBlue
        Me.OutilsToolStripMenuItem.Image = CType(resources.GetObject("OutilsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OutilsToolStripMenuItem.Name = "OutilsToolStripMenuItem"
        Me.OutilsToolStripMenuItem.Size = New System.Drawing.Size(69, 21)
        Me.OutilsToolStripMenuItem.Text = "Outils"
        Me.FenêtreSQLToolStripMenuItem.Image = CType(resources.GetObject("FenêtreSQLToolStripMenuItem.Image"), System.Drawing.Image)
        Me.FenêtreSQLToolStripMenuItem.Name = "FenêtreSQLToolStripMenuItem"
        Me.FenêtreSQLToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.FenêtreSQLToolStripMenuItem.Text = "Requetes SQL sur mesure"
        Me.BaseCommuneToolStripMenuItem1.Image = CType(resources.GetObject("BaseCommuneToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.BaseCommuneToolStripMenuItem1.Name = "BaseCommuneToolStripMenuItem1"
        Me.BaseCommuneToolStripMenuItem1.Size = New System.Drawing.Size(226, 22)
        Me.BaseCommuneToolStripMenuItem1.Text = "Base Commune"
        Me.StatistiquesDeCollectionToolStripMenuItem.Image = CType(resources.GetObject("StatistiquesDeCollectionToolStripMenuItem.Image"), System.Drawing.Image)
        Me.StatistiquesDeCollectionToolStripMenuItem.Name = "StatistiquesDeCollectionToolStripMenuItem"
        Me.StatistiquesDeCollectionToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.StatistiquesDeCollectionToolStripMenuItem.Text = "Statistiques de Collection"
        Me.CréationRapideDauteurToolStripMenuItem.Image = CType(resources.GetObject("CréationRapideDauteurToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CréationRapideDauteurToolStripMenuItem.Name = "CréationRapideDauteurToolStripMenuItem"
        Me.CréationRapideDauteurToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.CréationRapideDauteurToolStripMenuItem.Text = "Création rapide d'auteur"
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(223, 6)
        Me.GestionnaireDeLicenseToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.GestionnaireDeLicenseToolStripMenuItem.Image = CType(resources.GetObject("GestionnaireDeLicenseToolStripMenuItem.Image"), System.Drawing.Image)
        Me.GestionnaireDeLicenseToolStripMenuItem.Name = "GestionnaireDeLicenseToolStripMenuItem"
        Me.GestionnaireDeLicenseToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.GestionnaireDeLicenseToolStripMenuItem.Text = "Gestionnaire de License"
        Me.AideToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AideToolStripMenuItem1, Me.AProposDuGestionnaireDeCollectionToolStripMenuItem, Me.ToolStripSeparator3, Me.ObtenezDuSupportSurLeForumToolStripMenuItem, Me.MailToolStripMenuItem})
        Me.AideToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.AideToolStripMenuItem.ForeColor = System.Drawing.Color.AliceBlue
        Me.AideToolStripMenuItem.Image = CType(resources.GetObject("AideToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AideToolStripMenuItem.Name = "AideToolStripMenuItem"
        Me.AideToolStripMenuItem.Size = New System.Drawing.Size(62, 21)
        Me.AideToolStripMenuItem.Text = "Aide"
        Me.AideToolStripMenuItem1.Image = CType(resources.GetObject("AideToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.AideToolStripMenuItem1.Name = "AideToolStripMenuItem1"
        Me.AideToolStripMenuItem1.Size = New System.Drawing.Size(269, 22)
        Me.AideToolStripMenuItem1.Text = "Aide"
        Me.AProposDuGestionnaireDeCollectionToolStripMenuItem.Image = CType(resources.GetObject("AProposDuGestionnaireDeCollectionToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AProposDuGestionnaireDeCollectionToolStripMenuItem.Name = "AProposDuGestionnaireDeCollectionToolStripMenuItem"
        Me.AProposDuGestionnaireDeCollectionToolStripMenuItem.Size = New System.Drawing.Size(269, 22)
        Me.AProposDuGestionnaireDeCollectionToolStripMenuItem.Text = "A propos de GestiBulles"
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(266, 6)
        Me.ObtenezDuSupportSurLeForumToolStripMenuItem.Image = CType(resources.GetObject("ObtenezDuSupportSurLeForumToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ObtenezDuSupportSurLeForumToolStripMenuItem.Name = "ObtenezDuSupportSurLeForumToolStripMenuItem"
        Me.ObtenezDuSupportSurLeForumToolStripMenuItem.Size = New System.Drawing.Size(269, 22)
        Me.ObtenezDuSupportSurLeForumToolStripMenuItem.Text = "Obtenez du support sur le forum"
        Me.MailToolStripMenuItem.Image = CType(resources.GetObject("MailToolStripMenuItem.Image"), System.Drawing.Image)
        Me.MailToolStripMenuItem.Name = "MailToolStripMenuItem"
        Me.MailToolStripMenuItem.Size = New System.Drawing.Size(269, 22)
        Me.MailToolStripMenuItem.Text = "Mail"
        Me.StatusStrip1.BackgroundImage = CType(resources.GetObject("StatusStrip1.BackgroundImage"), System.Drawing.Image)
        Me.StatusStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 775)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(920, 22)
        Me.StatusStrip1.TabIndex = 3
        Me.StatusStrip1.Text = "StatusStrip1"
        Me.screen_selecter.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.screen_selecter.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.screen_selecter.Controls.Add(Me.TabAlbums)
        Me.screen_selecter.Controls.Add(Me.TabSeries)
        Me.screen_selecter.Controls.Add(Me.TabAuteurs)
        Me.screen_selecter.Controls.Add(Me.TabPara)
        Me.screen_selecter.Controls.Add(Me.TabListe)
        Me.screen_selecter.Controls.Add(Me.TabStats)
        Me.screen_selecter.Controls.Add(Me.TabBase)
        Me.screen_selecter.HotTrack = True
        Me.screen_selecter.ImageList = Me.ListIMG_Screens
        Me.screen_selecter.ItemSize = New System.Drawing.Size(0, 1)
        Me.screen_selecter.Location = New System.Drawing.Point(61, 69)
        Me.screen_selecter.Margin = New System.Windows.Forms.Padding(0)
        Me.screen_selecter.Multiline = True
        Me.screen_selecter.Name = "screen_selecter"
        Me.screen_selecter.SelectedIndex = 0
        Me.screen_selecter.ShowToolTips = True
        Me.screen_selecter.Size = New System.Drawing.Size(860, 706)
        Me.screen_selecter.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.screen_selecter.TabIndex = 4
        Me.TabAlbums.BackColor = System.Drawing.Color.CornflowerBlue
        Me.TabAlbums.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabAlbums.Controls.Add(Me.PictureBox8)
        Me.TabAlbums.Controls.Add(Me.upload_album)
        Me.TabAlbums.Controls.Add(Me.choose_perso3)
        Me.TabAlbums.Controls.Add(Me.Label22)
        Me.TabAlbums.Controls.Add(Me.choose_perso1)
        Me.TabAlbums.Controls.Add(Me.Label21)
        Me.TabAlbums.Controls.Add(Me.choose_perso2)
        Me.TabAlbums.Controls.Add(Me.Label15)
        Me.TabAlbums.Controls.Add(Me.Panel10)
        Me.TabAlbums.Controls.Add(Me.modif_album)
        Me.TabAlbums.Controls.Add(Me.choose_com)
        Me.TabAlbums.Controls.Add(Me.supp_album)
        Me.TabAlbums.Controls.Add(Me.choose_scenarist)
        Me.TabAlbums.Controls.Add(Me.choose_dessinateur)
        Me.TabAlbums.Controls.Add(Me.choose_serie)
        Me.TabAlbums.Controls.Add(Me.logo)
        Me.TabAlbums.Controls.Add(Me.recommandations_creation_album)
        Me.TabAlbums.Controls.Add(Me.choose_style)
        Me.TabAlbums.Controls.Add(Me.choose_cote)
        Me.TabAlbums.Controls.Add(Me.choose_nbplanches)
        Me.TabAlbums.Controls.Add(Me.choose_collection)
        Me.TabAlbums.Controls.Add(Me.choose_editor)
        Me.TabAlbums.Controls.Add(Me.choose_lieu)
        Me.TabAlbums.Controls.Add(Me.choose_date)
        Me.TabAlbums.Controls.Add(Me.choose_price)
        Me.TabAlbums.Controls.Add(Me.choose_edition)
        Me.TabAlbums.Controls.Add(Me.choose_dl)
        Me.TabAlbums.Controls.Add(Me.choose_titre)
        Me.TabAlbums.Controls.Add(Me.choose_numero)
        Me.TabAlbums.Controls.Add(Me.create_album)
        Me.TabAlbums.Controls.Add(Me.nouvel_album)
        Me.TabAlbums.Controls.Add(Me.new_alb_choose_style)
        Me.TabAlbums.Controls.Add(Me.new_alb_choose_price)
        Me.TabAlbums.Controls.Add(Me.new_alb_choose_cote)
        Me.TabAlbums.Controls.Add(Me.new_alb_choose_nb_planches)
        Me.TabAlbums.Controls.Add(Me.new_alb_choose_editor)
        Me.TabAlbums.Controls.Add(Me.new_alb_choose_achat)
        Me.TabAlbums.Controls.Add(Me.new_alb_choose_edition)
        Me.TabAlbums.Controls.Add(Me.new_alb_choose_dl)
        Me.TabAlbums.Controls.Add(Me.new_alb_choose_dessinateur)
        Me.TabAlbums.Controls.Add(Me.new_alb_choose_scenarist)
        Me.TabAlbums.Controls.Add(Me.new_alb_choose_title)
        Me.TabAlbums.Controls.Add(Me.new_alb_choose_serie)
        Me.TabAlbums.Controls.Add(Me.nbr_albums_view)
        Me.TabAlbums.Controls.Add(Me.albums_label)
        Me.TabAlbums.ForeColor = System.Drawing.Color.MidnightBlue
        Me.TabAlbums.Location = New System.Drawing.Point(4, 4)
        Me.TabAlbums.Name = "TabAlbums"
        Me.TabAlbums.Padding = New System.Windows.Forms.Padding(3)
        Me.TabAlbums.Size = New System.Drawing.Size(852, 697)
        Me.TabAlbums.TabIndex = 0
        Me.TabAlbums.Text = "Albums"
        Me.TabAlbums.ToolTipText = "Gérez vos albums"
        Me.PictureBox8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox8.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(796, 3)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(39, 39)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 55
        Me.PictureBox8.TabStop = False
        Me.upload_album.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.upload_album.Cursor = System.Windows.Forms.Cursors.Hand
        Me.upload_album.Enabled = False
        Me.upload_album.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.upload_album.ForeColor = System.Drawing.Color.SteelBlue
        Me.upload_album.Image = CType(resources.GetObject("upload_album.Image"), System.Drawing.Image)
        Me.upload_album.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.upload_album.Location = New System.Drawing.Point(550, 603)
        Me.upload_album.Name = "upload_album"
        Me.upload_album.Size = New System.Drawing.Size(298, 37)
        Me.upload_album.TabIndex = 54
        Me.upload_album.Text = "Exporter cet album dans la Base Commune"
        Me.upload_album.UseVisualStyleBackColor = True
        Me.choose_perso3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.choose_perso3.BackColor = System.Drawing.Color.Beige
        Me.choose_perso3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.choose_perso3.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.choose_perso3.ForeColor = System.Drawing.Color.SteelBlue
        Me.choose_perso3.Location = New System.Drawing.Point(648, 586)
        Me.choose_perso3.MaximumSize = New System.Drawing.Size(9999, 15)
        Me.choose_perso3.Name = "choose_perso3"
        Me.choose_perso3.Size = New System.Drawing.Size(198, 13)
        Me.choose_perso3.TabIndex = 52
        Me.Label22.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label22.ForeColor = System.Drawing.Color.AliceBlue
        Me.Label22.Location = New System.Drawing.Point(560, 583)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(89, 16)
        Me.Label22.TabIndex = 51
        Me.Label22.Text = "Champ Perso 3 :"
        Me.choose_perso1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.choose_perso1.BackColor = System.Drawing.Color.Beige
        Me.choose_perso1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.choose_perso1.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.choose_perso1.ForeColor = System.Drawing.Color.SteelBlue
        Me.choose_perso1.Location = New System.Drawing.Point(648, 554)
        Me.choose_perso1.MaximumSize = New System.Drawing.Size(9999, 15)
        Me.choose_perso1.Name = "choose_perso1"
        Me.choose_perso1.Size = New System.Drawing.Size(198, 13)
        Me.choose_perso1.TabIndex = 50
        Me.Label21.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label21.ForeColor = System.Drawing.Color.AliceBlue
        Me.Label21.Location = New System.Drawing.Point(560, 553)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(89, 16)
        Me.Label21.TabIndex = 49
        Me.Label21.Text = "Champ Perso 1 :"
        Me.choose_perso2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.choose_perso2.BackColor = System.Drawing.Color.Beige
        Me.choose_perso2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.choose_perso2.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.choose_perso2.ForeColor = System.Drawing.Color.SteelBlue
        Me.choose_perso2.Location = New System.Drawing.Point(648, 570)
        Me.choose_perso2.MaximumSize = New System.Drawing.Size(9999, 15)
        Me.choose_perso2.Name = "choose_perso2"
        Me.choose_perso2.Size = New System.Drawing.Size(198, 13)
        Me.choose_perso2.TabIndex = 48
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label15.ForeColor = System.Drawing.Color.AliceBlue
        Me.Label15.Location = New System.Drawing.Point(560, 568)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(89, 16)
        Me.Label15.TabIndex = 47
        Me.Label15.Text = "Champ Perso 2 :"
        Me.Panel10.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel10.Controls.Add(Me.SplitContainer1)
        Me.Panel10.Location = New System.Drawing.Point(0, 84)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(845, 445)
        Me.Panel10.TabIndex = 46
        Me.SplitContainer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.view_collec)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Size = New System.Drawing.Size(845, 442)
        Me.SplitContainer1.SplitterDistance = 674
        Me.SplitContainer1.TabIndex = 0
        Me.view_collec.AllowUserToAddRows = False
        Me.view_collec.AllowUserToDeleteRows = False
        Me.view_collec.AllowUserToOrderColumns = True
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        Me.view_collec.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.view_collec.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.view_collec.AutoGenerateColumns = False
        Me.view_collec.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.view_collec.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.view_collec.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.MidnightBlue
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.view_collec.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.view_collec.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SérieDataGridViewTextBoxColumn, Me.NumeroDataGridViewTextBoxColumn, Me.TitreDataGridViewTextBoxColumn, Me.ScénaristeDataGridViewTextBoxColumn, Me.DessinateurDataGridViewTextBoxColumn, Me.DLDataGridViewTextBoxColumn, Me.EditionDataGridViewTextBoxColumn, Me.PrixAchatDataGridViewTextBoxColumn, Me.DateAchatDataGridViewTextBoxColumn, Me.LieuAchatDataGridViewTextBoxColumn, Me.EditeurDataGridViewTextBoxColumn, Me.CollectionDataGridViewTextBoxColumn, Me.NbPlanchesDataGridViewTextBoxColumn, Me.CoteDataGridViewTextBoxColumn, Me.StyleDataGridViewTextBoxColumn, Me.CommentairesPersonnelsDataGridViewTextBoxColumn, Me.Perso1DataGridViewTextBoxColumn, Me.Perso2DataGridViewTextBoxColumn, Me.Perso3DataGridViewTextBoxColumn})
        Me.view_collec.DataSource = Me.ALBUMSBindingSource
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.PapayaWhip
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 8.0!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.MidnightBlue
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.BurlyWood
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Maroon
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.view_collec.DefaultCellStyle = DataGridViewCellStyle3
        Me.view_collec.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.view_collec.Location = New System.Drawing.Point(3, -1)
        Me.view_collec.Name = "view_collec"
        Me.view_collec.ReadOnly = True
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.view_collec.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.view_collec.RowHeadersVisible = False
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        Me.view_collec.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.view_collec.Size = New System.Drawing.Size(669, 443)
        Me.view_collec.TabIndex = 27
        Me.SérieDataGridViewTextBoxColumn.DataPropertyName = "Série"
        Me.SérieDataGridViewTextBoxColumn.HeaderText = "Série"
        Me.SérieDataGridViewTextBoxColumn.Name = "SérieDataGridViewTextBoxColumn"
        Me.SérieDataGridViewTextBoxColumn.ReadOnly = True
        Me.SérieDataGridViewTextBoxColumn.Width = 59
        Me.NumeroDataGridViewTextBoxColumn.DataPropertyName = "Numero"
        Me.NumeroDataGridViewTextBoxColumn.HeaderText = "Numero"
        Me.NumeroDataGridViewTextBoxColumn.Name = "NumeroDataGridViewTextBoxColumn"
        Me.NumeroDataGridViewTextBoxColumn.ReadOnly = True
        Me.NumeroDataGridViewTextBoxColumn.Width = 74
        Me.TitreDataGridViewTextBoxColumn.DataPropertyName = "Titre"
        Me.TitreDataGridViewTextBoxColumn.HeaderText = "Titre"
        Me.TitreDataGridViewTextBoxColumn.Name = "TitreDataGridViewTextBoxColumn"
        Me.TitreDataGridViewTextBoxColumn.ReadOnly = True
        Me.TitreDataGridViewTextBoxColumn.Width = 57
        Me.ScénaristeDataGridViewTextBoxColumn.DataPropertyName = "Scénariste"
        Me.ScénaristeDataGridViewTextBoxColumn.HeaderText = "Scénariste"
        Me.ScénaristeDataGridViewTextBoxColumn.Name = "ScénaristeDataGridViewTextBoxColumn"
        Me.ScénaristeDataGridViewTextBoxColumn.ReadOnly = True
        Me.ScénaristeDataGridViewTextBoxColumn.Width = 90
        Me.DessinateurDataGridViewTextBoxColumn.DataPropertyName = "Dessinateur"
        Me.DessinateurDataGridViewTextBoxColumn.HeaderText = "Dessinateur"
        Me.DessinateurDataGridViewTextBoxColumn.Name = "DessinateurDataGridViewTextBoxColumn"
        Me.DessinateurDataGridViewTextBoxColumn.ReadOnly = True
        Me.DessinateurDataGridViewTextBoxColumn.Width = 98
        Me.DLDataGridViewTextBoxColumn.DataPropertyName = "DL"
        Me.DLDataGridViewTextBoxColumn.HeaderText = "DL"
        Me.DLDataGridViewTextBoxColumn.Name = "DLDataGridViewTextBoxColumn"
        Me.DLDataGridViewTextBoxColumn.ReadOnly = True
        Me.DLDataGridViewTextBoxColumn.Width = 44
        Me.EditionDataGridViewTextBoxColumn.DataPropertyName = "Edition"
        Me.EditionDataGridViewTextBoxColumn.HeaderText = "Edition"
        Me.EditionDataGridViewTextBoxColumn.Name = "EditionDataGridViewTextBoxColumn"
        Me.EditionDataGridViewTextBoxColumn.ReadOnly = True
        Me.EditionDataGridViewTextBoxColumn.Width = 68
        Me.PrixAchatDataGridViewTextBoxColumn.DataPropertyName = "PrixAchat"
        Me.PrixAchatDataGridViewTextBoxColumn.HeaderText = "PrixAchat"
        Me.PrixAchatDataGridViewTextBoxColumn.Name = "PrixAchatDataGridViewTextBoxColumn"
        Me.PrixAchatDataGridViewTextBoxColumn.ReadOnly = True
        Me.PrixAchatDataGridViewTextBoxColumn.Width = 85
        Me.DateAchatDataGridViewTextBoxColumn.DataPropertyName = "DateAchat"
        Me.DateAchatDataGridViewTextBoxColumn.HeaderText = "DateAchat"
        Me.DateAchatDataGridViewTextBoxColumn.Name = "DateAchatDataGridViewTextBoxColumn"
        Me.DateAchatDataGridViewTextBoxColumn.ReadOnly = True
        Me.DateAchatDataGridViewTextBoxColumn.Width = 90
        Me.LieuAchatDataGridViewTextBoxColumn.DataPropertyName = "LieuAchat"
        Me.LieuAchatDataGridViewTextBoxColumn.HeaderText = "LieuAchat"
        Me.LieuAchatDataGridViewTextBoxColumn.Name = "LieuAchatDataGridViewTextBoxColumn"
        Me.LieuAchatDataGridViewTextBoxColumn.ReadOnly = True
        Me.LieuAchatDataGridViewTextBoxColumn.Width = 86
        Me.EditeurDataGridViewTextBoxColumn.DataPropertyName = "Editeur"
        Me.EditeurDataGridViewTextBoxColumn.HeaderText = "Editeur"
        Me.EditeurDataGridViewTextBoxColumn.Name = "EditeurDataGridViewTextBoxColumn"
        Me.EditeurDataGridViewTextBoxColumn.ReadOnly = True
        Me.EditeurDataGridViewTextBoxColumn.Width = 70
        Me.CollectionDataGridViewTextBoxColumn.DataPropertyName = "Collection"
        Me.CollectionDataGridViewTextBoxColumn.HeaderText = "Collection"
        Me.CollectionDataGridViewTextBoxColumn.Name = "CollectionDataGridViewTextBoxColumn"
        Me.CollectionDataGridViewTextBoxColumn.ReadOnly = True
        Me.CollectionDataGridViewTextBoxColumn.Width = 85
        Me.NbPlanchesDataGridViewTextBoxColumn.DataPropertyName = "NbPlanches"
        Me.NbPlanchesDataGridViewTextBoxColumn.HeaderText = "NbPlanches"
        Me.NbPlanchesDataGridViewTextBoxColumn.Name = "NbPlanchesDataGridViewTextBoxColumn"
        Me.NbPlanchesDataGridViewTextBoxColumn.ReadOnly = True
        Me.NbPlanchesDataGridViewTextBoxColumn.Width = 94
        Me.CoteDataGridViewTextBoxColumn.DataPropertyName = "Cote"
        Me.CoteDataGridViewTextBoxColumn.HeaderText = "Cote"
        Me.CoteDataGridViewTextBoxColumn.Name = "CoteDataGridViewTextBoxColumn"
        Me.CoteDataGridViewTextBoxColumn.ReadOnly = True
        Me.CoteDataGridViewTextBoxColumn.Width = 56
        Me.StyleDataGridViewTextBoxColumn.DataPropertyName = "Style"
        Me.StyleDataGridViewTextBoxColumn.HeaderText = "Style"
        Me.StyleDataGridViewTextBoxColumn.Name = "StyleDataGridViewTextBoxColumn"
        Me.StyleDataGridViewTextBoxColumn.ReadOnly = True
        Me.StyleDataGridViewTextBoxColumn.Width = 59
        Me.CommentairesPersonnelsDataGridViewTextBoxColumn.DataPropertyName = "CommentairesPersonnels"
        Me.CommentairesPersonnelsDataGridViewTextBoxColumn.HeaderText = "CommentairesPersonnels"
        Me.CommentairesPersonnelsDataGridViewTextBoxColumn.Name = "CommentairesPersonnelsDataGridViewTextBoxColumn"
        Me.CommentairesPersonnelsDataGridViewTextBoxColumn.ReadOnly = True
        Me.CommentairesPersonnelsDataGridViewTextBoxColumn.Width = 175
        Me.Perso1DataGridViewTextBoxColumn.DataPropertyName = "Perso1"
        Me.Perso1DataGridViewTextBoxColumn.HeaderText = "Perso1"
        Me.Perso1DataGridViewTextBoxColumn.Name = "Perso1DataGridViewTextBoxColumn"
        Me.Perso1DataGridViewTextBoxColumn.ReadOnly = True
        Me.Perso1DataGridViewTextBoxColumn.Width = 69
        Me.Perso2DataGridViewTextBoxColumn.DataPropertyName = "Perso2"
        Me.Perso2DataGridViewTextBoxColumn.HeaderText = "Perso2"
        Me.Perso2DataGridViewTextBoxColumn.Name = "Perso2DataGridViewTextBoxColumn"
        Me.Perso2DataGridViewTextBoxColumn.ReadOnly = True
        Me.Perso2DataGridViewTextBoxColumn.Width = 69
        Me.Perso3DataGridViewTextBoxColumn.DataPropertyName = "Perso3"
        Me.Perso3DataGridViewTextBoxColumn.HeaderText = "Perso3"
        Me.Perso3DataGridViewTextBoxColumn.Name = "Perso3DataGridViewTextBoxColumn"
        Me.Perso3DataGridViewTextBoxColumn.ReadOnly = True
        Me.Perso3DataGridViewTextBoxColumn.Width = 69
        Me.ALBUMSBindingSource.DataMember = "ALBUMS"
        Me.ALBUMSBindingSource.DataSource = Me.AlbumsDataSet
        Me.AlbumsDataSet.DataSetName = "AlbumsDataSet"
        Me.AlbumsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.SplitContainer2.BackColor = System.Drawing.Color.CornflowerBlue
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label10)
        Me.SplitContainer2.Panel1.Controls.Add(Me.couv)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer2.Panel2.Controls.Add(Me.scan_open)
        Me.SplitContainer2.Panel2.Controls.Add(Me.enregistrer_couv)
        Me.SplitContainer2.Panel2.Controls.Add(Me.parcourir_couv)
        Me.SplitContainer2.Panel2.Controls.Add(Me.adress_couv)
        Me.SplitContainer2.Size = New System.Drawing.Size(167, 442)
        Me.SplitContainer2.SplitterDistance = 294
        Me.SplitContainer2.TabIndex = 0
        Me.Label10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.BackColor = System.Drawing.Color.NavajoWhite
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Image = CType(resources.GetObject("Label10.Image"), System.Drawing.Image)
        Me.Label10.Location = New System.Drawing.Point(3, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(164, 23)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "COUVERTURE"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.couv.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.couv.BackColor = System.Drawing.Color.LightSteelBlue
        Me.couv.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.couv.ErrorImage = CType(resources.GetObject("couv.ErrorImage"), System.Drawing.Image)
        Me.couv.InitialImage = CType(resources.GetObject("couv.InitialImage"), System.Drawing.Image)
        Me.couv.Location = New System.Drawing.Point(3, 26)
        Me.couv.Name = "couv"
        Me.couv.Size = New System.Drawing.Size(164, 265)
        Me.couv.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.couv.TabIndex = 0
        Me.couv.TabStop = False
        Me.scan_open.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.scan_open.Cursor = System.Windows.Forms.Cursors.Hand
        Me.scan_open.Image = CType(resources.GetObject("scan_open.Image"), System.Drawing.Image)
        Me.scan_open.Location = New System.Drawing.Point(16, 49)
        Me.scan_open.Name = "scan_open"
        Me.scan_open.Size = New System.Drawing.Size(134, 52)
        Me.scan_open.TabIndex = 3
        Me.scan_open.Text = "Ouvrir le dossier ""Scans"""
        Me.scan_open.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.scan_open.UseVisualStyleBackColor = True
        Me.enregistrer_couv.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.enregistrer_couv.Cursor = System.Windows.Forms.Cursors.Hand
        Me.enregistrer_couv.Enabled = False
        Me.enregistrer_couv.Location = New System.Drawing.Point(93, 24)
        Me.enregistrer_couv.Name = "enregistrer_couv"
        Me.enregistrer_couv.Size = New System.Drawing.Size(68, 23)
        Me.enregistrer_couv.TabIndex = 2
        Me.enregistrer_couv.Text = "Enregistrer"
        Me.enregistrer_couv.UseVisualStyleBackColor = True
        Me.parcourir_couv.Cursor = System.Windows.Forms.Cursors.Hand
        Me.parcourir_couv.Enabled = False
        Me.parcourir_couv.Location = New System.Drawing.Point(7, 24)
        Me.parcourir_couv.Name = "parcourir_couv"
        Me.parcourir_couv.Size = New System.Drawing.Size(62, 23)
        Me.parcourir_couv.TabIndex = 1
        Me.parcourir_couv.Text = "Parcourir"
        Me.parcourir_couv.UseVisualStyleBackColor = True
        Me.adress_couv.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.adress_couv.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.adress_couv.Enabled = False
        Me.adress_couv.Location = New System.Drawing.Point(3, 7)
        Me.adress_couv.Name = "adress_couv"
        Me.adress_couv.Size = New System.Drawing.Size(161, 13)
        Me.adress_couv.TabIndex = 0
        Me.modif_album.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.modif_album.BackColor = System.Drawing.Color.Transparent
        Me.modif_album.Cursor = System.Windows.Forms.Cursors.Hand
        Me.modif_album.Enabled = False
        Me.modif_album.ForeColor = System.Drawing.Color.Chocolate
        Me.modif_album.Image = CType(resources.GetObject("modif_album.Image"), System.Drawing.Image)
        Me.modif_album.Location = New System.Drawing.Point(103, 643)
        Me.modif_album.Name = "modif_album"
        Me.modif_album.Size = New System.Drawing.Size(43, 49)
        Me.modif_album.TabIndex = 45
        Me.modif_album.Text = "Modif"
        Me.modif_album.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.modif_album.UseCompatibleTextRendering = True
        Me.modif_album.UseVisualStyleBackColor = False
        Me.choose_com.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.choose_com.BackColor = System.Drawing.Color.Beige
        Me.choose_com.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.choose_com.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Italic)
        Me.choose_com.ForeColor = System.Drawing.Color.SteelBlue
        Me.choose_com.Location = New System.Drawing.Point(199, 644)
        Me.choose_com.MaximumSize = New System.Drawing.Size(9999, 50)
        Me.choose_com.Name = "choose_com"
        Me.choose_com.Size = New System.Drawing.Size(647, 14)
        Me.choose_com.TabIndex = 44
        Me.choose_com.Text = "Un court commentaire sur l album"
        Me.supp_album.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.supp_album.BackColor = System.Drawing.Color.Transparent
        Me.supp_album.Cursor = System.Windows.Forms.Cursors.Hand
        Me.supp_album.Enabled = False
        Me.supp_album.ForeColor = System.Drawing.Color.Chocolate
        Me.supp_album.Image = CType(resources.GetObject("supp_album.Image"), System.Drawing.Image)
        Me.supp_album.Location = New System.Drawing.Point(152, 643)
        Me.supp_album.Name = "supp_album"
        Me.supp_album.Size = New System.Drawing.Size(43, 49)
        Me.supp_album.TabIndex = 43
        Me.supp_album.Text = "Suppr"
        Me.supp_album.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.supp_album.UseCompatibleTextRendering = True
        Me.supp_album.UseVisualStyleBackColor = False
        Me.choose_scenarist.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.choose_scenarist.BackColor = System.Drawing.Color.Beige
        Me.choose_scenarist.DataSource = Me.AUTEURSBindingSource
        Me.choose_scenarist.DisplayMember = "NOMouPseudo"
        Me.choose_scenarist.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.choose_scenarist.ForeColor = System.Drawing.Color.SteelBlue
        Me.choose_scenarist.FormattingEnabled = True
        Me.choose_scenarist.Location = New System.Drawing.Point(89, 576)
        Me.choose_scenarist.MaximumSize = New System.Drawing.Size(172, 0)
        Me.choose_scenarist.Name = "choose_scenarist"
        Me.choose_scenarist.Size = New System.Drawing.Size(172, 24)
        Me.choose_scenarist.TabIndex = 31
        Me.AUTEURSBindingSource.DataMember = "AUTEURS"
        Me.AUTEURSBindingSource.DataSource = Me.AuteursDataSet4
        Me.AuteursDataSet4.DataSetName = "AuteursDataSet4"
        Me.AuteursDataSet4.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.choose_dessinateur.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.choose_dessinateur.BackColor = System.Drawing.Color.Beige
        Me.choose_dessinateur.DataSource = Me.AUTEURSBindingSource4
        Me.choose_dessinateur.DisplayMember = "NOMouPseudo"
        Me.choose_dessinateur.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.choose_dessinateur.ForeColor = System.Drawing.Color.SteelBlue
        Me.choose_dessinateur.FormattingEnabled = True
        Me.choose_dessinateur.Location = New System.Drawing.Point(89, 601)
        Me.choose_dessinateur.MaximumSize = New System.Drawing.Size(172, 0)
        Me.choose_dessinateur.Name = "choose_dessinateur"
        Me.choose_dessinateur.Size = New System.Drawing.Size(172, 24)
        Me.choose_dessinateur.TabIndex = 32
        Me.AUTEURSBindingSource4.DataMember = "AUTEURS"
        Me.AUTEURSBindingSource4.DataSource = Me.AuteursDataSet4BindingSource
        Me.AuteursDataSet4BindingSource.DataSource = Me.AuteursDataSet4
        Me.AuteursDataSet4BindingSource.Position = 0
        Me.choose_serie.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.choose_serie.BackColor = System.Drawing.Color.Beige
        Me.choose_serie.DataSource = Me.SERIESBindingSource
        Me.choose_serie.DisplayMember = "Titre"
        Me.choose_serie.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.choose_serie.ForeColor = System.Drawing.Color.SteelBlue
        Me.choose_serie.FormattingEnabled = True
        Me.choose_serie.Location = New System.Drawing.Point(89, 535)
        Me.choose_serie.MaximumSize = New System.Drawing.Size(172, 0)
        Me.choose_serie.Name = "choose_serie"
        Me.choose_serie.Size = New System.Drawing.Size(172, 24)
        Me.choose_serie.TabIndex = 28
        Me.SERIESBindingSource.DataMember = "SERIES"
        Me.SERIESBindingSource.DataSource = Me.SeriesDataSet2
        Me.SeriesDataSet2.DataSetName = "SeriesDataSet2"
        Me.SeriesDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.logo.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.logo.BackColor = System.Drawing.Color.Transparent
        Me.logo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.logo.Image = CType(resources.GetObject("logo.Image"), System.Drawing.Image)
        Me.logo.Location = New System.Drawing.Point(279, 0)
        Me.logo.Name = "logo"
        Me.logo.Size = New System.Drawing.Size(244, 78)
        Me.logo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.logo.TabIndex = 26
        Me.logo.TabStop = False
        Me.recommandations_creation_album.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.recommandations_creation_album.AutoSize = True
        Me.recommandations_creation_album.BackColor = System.Drawing.Color.Transparent
        Me.recommandations_creation_album.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.recommandations_creation_album.ForeColor = System.Drawing.Color.AliceBlue
        Me.recommandations_creation_album.Location = New System.Drawing.Point(196, 662)
        Me.recommandations_creation_album.Name = "recommandations_creation_album"
        Me.recommandations_creation_album.Size = New System.Drawing.Size(590, 32)
        Me.recommandations_creation_album.TabIndex = 25
        Me.recommandations_creation_album.Text = resources.GetString("recommandations_creation_album.Text")
        Me.recommandations_creation_album.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.choose_style.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.choose_style.BackColor = System.Drawing.Color.Beige
        Me.choose_style.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.choose_style.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.choose_style.ForeColor = System.Drawing.Color.SteelBlue
        Me.choose_style.Location = New System.Drawing.Point(648, 538)
        Me.choose_style.MaximumSize = New System.Drawing.Size(9999, 15)
        Me.choose_style.Name = "choose_style"
        Me.choose_style.Size = New System.Drawing.Size(198, 13)
        Me.choose_style.TabIndex = 42
        Me.choose_cote.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.choose_cote.BackColor = System.Drawing.Color.Beige
        Me.choose_cote.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.choose_cote.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.choose_cote.ForeColor = System.Drawing.Color.SteelBlue
        Me.choose_cote.Location = New System.Drawing.Point(379, 583)
        Me.choose_cote.MaximumSize = New System.Drawing.Size(172, 15)
        Me.choose_cote.Name = "choose_cote"
        Me.choose_cote.Size = New System.Drawing.Size(170, 13)
        Me.choose_cote.TabIndex = 41
        Me.choose_cote.Text = "0"
        Me.choose_nbplanches.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.choose_nbplanches.BackColor = System.Drawing.Color.Beige
        Me.choose_nbplanches.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.choose_nbplanches.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.choose_nbplanches.ForeColor = System.Drawing.Color.SteelBlue
        Me.choose_nbplanches.Location = New System.Drawing.Point(379, 624)
        Me.choose_nbplanches.MaximumSize = New System.Drawing.Size(172, 15)
        Me.choose_nbplanches.Name = "choose_nbplanches"
        Me.choose_nbplanches.Size = New System.Drawing.Size(170, 13)
        Me.choose_nbplanches.TabIndex = 40
        Me.choose_nbplanches.Text = "44"
        Me.choose_collection.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.choose_collection.BackColor = System.Drawing.Color.Beige
        Me.choose_collection.BorderStyle = System.Windows.Forms.BorderStyle.None
    End Sub
End Class
