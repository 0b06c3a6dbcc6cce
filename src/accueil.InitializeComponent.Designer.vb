Partial Class accueil
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Gestionnaire_de_Collection_TelneTec.accueil))
        Me.select_ecrans = New System.Windows.Forms.ToolStrip
        Me.save = New System.Windows.Forms.ToolStripButton
        Me.launch_sql = New System.Windows.Forms.ToolStripButton
        Me.actualise = New System.Windows.Forms.ToolStripButton
        Me.Web = New System.Windows.Forms.ToolStripButton
        Me.forum = New System.Windows.Forms.ToolStripButton
        Me.mail = New System.Windows.Forms.ToolStripButton
        Me.license = New System.Windows.Forms.ToolStripButton
        Me.apropos = New System.Windows.Forms.ToolStripButton
        Me.help = New System.Windows.Forms.ToolStripButton
        Me.sortie = New System.Windows.Forms.ToolStripButton
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FichierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OuvrirLeDossierDeLaBaseDeDonnéesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OuvrirLeDossierDesCouverturesDalbumsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OuvrirLeDossierDesPhotosParaBDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RafraichirLaffichageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RemettreÀZéroLesZonesDeSaisieToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AlbumsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SériesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AuteursToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.ToutesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EnregistrerLesModificationsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExporterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EnHTMLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EnDocumentWORDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EnDocumentEXCELToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EnTEXTEBrutUniquementNTitresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SupprimerUnAlbumDeLaCollectionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.TelneTecSurLeWebToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LaBaseCommuneSurLeWebToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.QuitterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OutilsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FenêtreSQLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BaseCommuneToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.StatistiquesDeCollectionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CréationRapideDauteurToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.GestionnaireDeLicenseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AideToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.AProposDuGestionnaireDeCollectionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ObtenezDuSupportSurLeForumToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.screen_selecter = New System.Windows.Forms.TabControl
        Me.TabAlbums = New System.Windows.Forms.TabPage
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.upload_album = New System.Windows.Forms.Button
        Me.choose_perso3 = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.choose_perso1 = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.choose_perso2 = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.view_collec = New System.Windows.Forms.DataGridView
        Me.SérieDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NumeroDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TitreDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ScénaristeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DessinateurDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DLDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EditionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PrixAchatDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DateAchatDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LieuAchatDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EditeurDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CollectionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NbPlanchesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CoteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StyleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CommentairesPersonnelsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Perso1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Perso2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Perso3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ALBUMSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AlbumsDataSet = New Gestionnaire_de_Collection_TelneTec.AlbumsDataSet
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.Label10 = New System.Windows.Forms.Label
        Me.couv = New System.Windows.Forms.PictureBox
        Me.scan_open = New System.Windows.Forms.Button
        Me.enregistrer_couv = New System.Windows.Forms.Button
        Me.parcourir_couv = New System.Windows.Forms.Button
        Me.adress_couv = New System.Windows.Forms.TextBox
        Me.modif_album = New System.Windows.Forms.Button
        Me.choose_com = New System.Windows.Forms.TextBox
        Me.supp_album = New System.Windows.Forms.Button
        Me.choose_scenarist = New System.Windows.Forms.ComboBox
        Me.AUTEURSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AuteursDataSet4 = New Gestionnaire_de_Collection_TelneTec.AuteursDataSet
        Me.choose_dessinateur = New System.Windows.Forms.ComboBox
        Me.AUTEURSBindingSource4 = New System.Windows.Forms.BindingSource(Me.components)
        Me.AuteursDataSet4BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.choose_serie = New System.Windows.Forms.ComboBox
        Me.SERIESBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SeriesDataSet2 = New Gestionnaire_de_Collection_TelneTec.SeriesDataSet2
        Me.logo = New System.Windows.Forms.PictureBox
        Me.recommandations_creation_album = New System.Windows.Forms.Label
        Me.choose_style = New System.Windows.Forms.TextBox
        Me.choose_cote = New System.Windows.Forms.TextBox
        Me.choose_nbplanches = New System.Windows.Forms.TextBox
        Me.choose_collection = New System.Windows.Forms.TextBox
        Me.choose_editor = New System.Windows.Forms.TextBox
        Me.choose_lieu = New System.Windows.Forms.TextBox
        Me.choose_date = New System.Windows.Forms.TextBox
        Me.choose_price = New System.Windows.Forms.TextBox
        Me.choose_edition = New System.Windows.Forms.ComboBox
        Me.choose_dl = New System.Windows.Forms.TextBox
        Me.choose_titre = New System.Windows.Forms.TextBox
        Me.choose_numero = New System.Windows.Forms.TextBox
        Me.create_album = New System.Windows.Forms.Button
        Me.nouvel_album = New System.Windows.Forms.Button
        Me.new_alb_choose_style = New System.Windows.Forms.Label
        Me.new_alb_choose_price = New System.Windows.Forms.Label
        Me.new_alb_choose_cote = New System.Windows.Forms.Label
        Me.new_alb_choose_nb_planches = New System.Windows.Forms.Label
        Me.new_alb_choose_editor = New System.Windows.Forms.Label
        Me.new_alb_choose_achat = New System.Windows.Forms.Label
        Me.new_alb_choose_edition = New System.Windows.Forms.Label
        Me.new_alb_choose_dl = New System.Windows.Forms.Label
        Me.new_alb_choose_dessinateur = New System.Windows.Forms.Label
        Me.new_alb_choose_scenarist = New System.Windows.Forms.Label
        Me.new_alb_choose_title = New System.Windows.Forms.Label
        Me.new_alb_choose_serie = New System.Windows.Forms.Label
        Me.nbr_albums_view = New System.Windows.Forms.Label
        Me.albums_label = New System.Windows.Forms.Label
        Me.TabSeries = New System.Windows.Forms.TabPage
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer
        Me.serie_oneshot = New System.Windows.Forms.CheckBox
        Me.serie_finie = New System.Windows.Forms.CheckBox
        Me.serie_encours = New System.Windows.Forms.CheckBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.choose_genre_serie = New System.Windows.Forms.TextBox
        Me.serie_complete = New System.Windows.Forms.CheckBox
        Me.view_series = New System.Windows.Forms.DataGridView
        Me.TitreDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StyleDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ComplèteDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.EnCoursDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.FinieDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.OneShotDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.modif_serie = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
        Me.supp_serie = New System.Windows.Forms.Button
        Me.nouv_serie = New System.Windows.Forms.Button
        Me.choose_titre_serie = New System.Windows.Forms.TextBox
        Me.create_serie = New System.Windows.Forms.Button
        Me.Label13 = New System.Windows.Forms.Label
        Me.serie_viewer = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label12 = New System.Windows.Forms.Label
        Me.series_label = New System.Windows.Forms.Label
        Me.nbr_series_view = New System.Windows.Forms.Label
        Me.TabAuteurs = New System.Windows.Forms.TabPage
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.SplitContainer4 = New System.Windows.Forms.SplitContainer
        Me.Label9 = New System.Windows.Forms.Label
        Me.choose_naissance = New System.Windows.Forms.TextBox
        Me.view_auteurs = New System.Windows.Forms.DataGridView
        Me.NOMouPseudoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PrenomDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NaissanceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DécèsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CommentairesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.choose_prenom = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.modif_auteur = New System.Windows.Forms.Button
        Me.Label19 = New System.Windows.Forms.Label
        Me.supp_auteur = New System.Windows.Forms.Button
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.choose_etat = New System.Windows.Forms.ComboBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.choose_deces = New System.Windows.Forms.TextBox
        Me.nouv_auteur = New System.Windows.Forms.Button
        Me.choose_name = New System.Windows.Forms.TextBox
        Me.create_auteur = New System.Windows.Forms.Button
        Me.SplitContainer5 = New System.Windows.Forms.SplitContainer
        Me.Label2 = New System.Windows.Forms.Label
        Me.albumsofthisscenar_view = New System.Windows.Forms.DataGridView
        Me.SérieDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NumeroDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TitreDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ScénaristeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DessinateurDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DLDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EditionDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PrixAchatDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DateAchatDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LieuAchatDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EditeurDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CollectionDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NbPlanchesDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CoteDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StyleDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CommentairesPersonnelsDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label8 = New System.Windows.Forms.Label
        Me.albumsofthisdessin_view = New System.Windows.Forms.DataGridView
        Me.SérieDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NumeroDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TitreDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ScénaristeDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DessinateurDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DLDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EditionDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PrixAchatDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DateAchatDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LieuAchatDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EditeurDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CollectionDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NbPlanchesDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CoteDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StyleDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CommentairesPersonnelsDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.nomdelauteur = New System.Windows.Forms.Label
        Me.nbr_auteurs_view = New System.Windows.Forms.Label
        Me.auteurs_label = New System.Windows.Forms.Label
        Me.TabPara = New System.Windows.Forms.TabPage
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.SplitContainer6 = New System.Windows.Forms.SplitContainer
        Me.view_para = New System.Windows.Forms.DataGridView
        Me.SérieDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NomDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FabricantDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DateSortieDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DateAchatDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LieuAchatDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PrixAchatDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CoteDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PhotoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PARABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ParaDataSet = New Gestionnaire_de_Collection_TelneTec.ParaDataSet
        Me.SplitContainer7 = New System.Windows.Forms.SplitContainer
        Me.parabd_preview = New System.Windows.Forms.PictureBox
        Me.para_choose_cote = New System.Windows.Forms.TextBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.para_choose_prixachat = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.para_choose_dateachat = New System.Windows.Forms.TextBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.para_choose_lieuachat = New System.Windows.Forms.TextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.para_choose_serie = New System.Windows.Forms.ComboBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.open_photos_folder = New System.Windows.Forms.Button
        Me.para_photo_enregistrer = New System.Windows.Forms.Button
        Me.para_photo_parcourir = New System.Windows.Forms.Button
        Me.para_choose_photo = New System.Windows.Forms.TextBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.para_nouv = New System.Windows.Forms.Button
        Me.para_choose_datesortie = New System.Windows.Forms.TextBox
        Me.para_creer = New System.Windows.Forms.Button
        Me.para_choose_nom = New System.Windows.Forms.TextBox
        Me.para_choose_fabricant = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.para_modif = New System.Windows.Forms.Button
        Me.Label37 = New System.Windows.Forms.Label
        Me.para_suppr = New System.Windows.Forms.Button
        Me.Label38 = New System.Windows.Forms.Label
        Me.nbr_para = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.selected_object_name = New System.Windows.Forms.Label
        Me.TabListe = New System.Windows.Forms.TabPage
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.budgetliste = New System.Windows.Forms.Label
        Me.liste_choose_lieu = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.liste_choose_prix = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.liste_choose_perso2 = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.liste_open_internet = New System.Windows.Forms.Button
        Me.liste_modif = New System.Windows.Forms.Button
        Me.liste_suppr = New System.Windows.Forms.Button
        Me.liste_choose_serie = New System.Windows.Forms.ComboBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.liste_choose_perso1 = New System.Windows.Forms.TextBox
        Me.liste_choose_date = New System.Windows.Forms.TextBox
        Me.liste_choose_titre = New System.Windows.Forms.TextBox
        Me.liste_choose_numero = New System.Windows.Forms.TextBox
        Me.liste_creer = New System.Windows.Forms.Button
        Me.liste_nouv = New System.Windows.Forms.Button
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.nbr_liste = New System.Windows.Forms.Label
        Me.view_liste = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Prix = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Lieu = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LISTEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ListeDataSet = New Gestionnaire_de_Collection_TelneTec.ListeDataSet
        Me.Label24 = New System.Windows.Forms.Label
        Me.TabStats = New System.Windows.Forms.TabPage
        Me.TabStats_interne = New System.Windows.Forms.TabControl
        Me.TabStats_generales = New System.Windows.Forms.TabPage
        Me.general_window = New System.Windows.Forms.Panel
        Me.stats_rapports = New System.Windows.Forms.GroupBox
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.nbplanchesparserie = New System.Windows.Forms.Label
        Me.nbplanchestotal = New System.Windows.Forms.Label
        Me.nbplanchesmoyen = New System.Windows.Forms.Label
        Me.seriesparauteur = New System.Windows.Forms.Label
        Me.albumsparauteur = New System.Windows.Forms.Label
        Me.albumsparserie = New System.Windows.Forms.Label
        Me.stats_collec = New System.Windows.Forms.GroupBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.scenaristesdessinateurs = New System.Windows.Forms.Label
        Me.dessinateurs = New System.Windows.Forms.Label
        Me.scenaristes = New System.Windows.Forms.Label
        Me.dont = New System.Windows.Forms.Label
        Me.auteurs = New System.Windows.Forms.Label
        Me.series = New System.Windows.Forms.Label
        Me.albums = New System.Windows.Forms.Label
        Me.general_title = New System.Windows.Forms.Panel
        Me.general_titre = New System.Windows.Forms.Label
        Me.stats_gestibulles = New System.Windows.Forms.GroupBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.collec_size = New System.Windows.Forms.Label
        Me.ver = New System.Windows.Forms.Label
        Me.version = New System.Windows.Forms.Label
        Me.dat = New System.Windows.Forms.Label
        Me.TabStats_valeur = New System.Windows.Forms.TabPage
        Me.value_window = New System.Windows.Forms.Panel
        Me.value_graph = New System.Windows.Forms.GroupBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.legende_achat = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.legende_cote = New System.Windows.Forms.Label
        Me.value_graph_bg = New System.Windows.Forms.Panel
        Me.value_graph_achat_total = New System.Windows.Forms.Panel
        Me.graph_achat_tot = New System.Windows.Forms.Label
        Me.value_graph_cote_total = New System.Windows.Forms.Panel
        Me.graph_cote_tot = New System.Windows.Forms.Label
        Me.value_title = New System.Windows.Forms.Panel
        Me.value_titre = New System.Windows.Forms.Label
        Me.value_chiffres = New System.Windows.Forms.GroupBox
        Me.coteparserie = New System.Windows.Forms.Label
        Me.coteparalbum = New System.Windows.Forms.Label
        Me.achatparserie = New System.Windows.Forms.Label
        Me.achatparalbum = New System.Windows.Forms.Label
        Me.cotetotal = New System.Windows.Forms.Label
        Me.achattotal = New System.Windows.Forms.Label
        Me.TabStats_editeurs = New System.Windows.Forms.TabPage
        Me.editeur_window = New System.Windows.Forms.Panel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Panel15 = New System.Windows.Forms.Panel
        Me.choose_editeurperso2 = New System.Windows.Forms.TextBox
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.choose_editeurperso1 = New System.Windows.Forms.TextBox
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Label7 = New System.Windows.Forms.Label
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Label5 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.editperso2barre = New System.Windows.Forms.Panel
        Me.editperso1barre = New System.Windows.Forms.Panel
        Me.dargaudbarre = New System.Windows.Forms.Panel
        Me.delcourtbarre = New System.Windows.Forms.Panel
        Me.dupuisbarre = New System.Windows.Forms.Panel
        Me.autresbarre = New System.Windows.Forms.Panel
        Me.castermanbarre = New System.Windows.Forms.Panel
        Me.editeur_title = New System.Windows.Forms.Panel
        Me.Label6 = New System.Windows.Forms.Label
        Me.editeurs_chiffres = New System.Windows.Forms.GroupBox
        Me.editperso2pc = New System.Windows.Forms.Label
        Me.editperso1pc = New System.Windows.Forms.Label
        Me.autrespc = New System.Windows.Forms.Label
        Me.delcourtpc = New System.Windows.Forms.Label
        Me.dargaudpc = New System.Windows.Forms.Label
        Me.dupuispc = New System.Windows.Forms.Label
        Me.castermanpc = New System.Windows.Forms.Label
        Me.TabStats_genres = New System.Windows.Forms.TabPage
        Me.genres_window = New System.Windows.Forms.Panel
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Panel23 = New System.Windows.Forms.Panel
        Me.choose_genreperso2 = New System.Windows.Forms.TextBox
        Me.Panel22 = New System.Windows.Forms.Panel
        Me.choose_genreperso1 = New System.Windows.Forms.TextBox
        Me.Panel16 = New System.Windows.Forms.Panel
        Me.Label39 = New System.Windows.Forms.Label
        Me.Panel17 = New System.Windows.Forms.Panel
        Me.Label40 = New System.Windows.Forms.Label
        Me.Panel18 = New System.Windows.Forms.Panel
        Me.Label48 = New System.Windows.Forms.Label
        Me.Panel19 = New System.Windows.Forms.Panel
        Me.Label49 = New System.Windows.Forms.Label
        Me.Panel20 = New System.Windows.Forms.Panel
        Me.Label50 = New System.Windows.Forms.Label
        Me.Panel21 = New System.Windows.Forms.Panel
        Me.genreperso2barre = New System.Windows.Forms.Panel
        Me.genreperso1barre = New System.Windows.Forms.Panel
        Me.policierbarre = New System.Windows.Forms.Panel
        Me.sciencefictionbarre = New System.Windows.Forms.Panel
        Me.humourbarre = New System.Windows.Forms.Panel
        Me.autresgenresbarre = New System.Windows.Forms.Panel
        Me.aventurebarre = New System.Windows.Forms.Panel
        Me.genres_title = New System.Windows.Forms.Panel
        Me.genr_title = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.genreperso2pc = New System.Windows.Forms.Label
        Me.genreperso1pc = New System.Windows.Forms.Label
        Me.autresgenrespc = New System.Windows.Forms.Label
        Me.sciencefictionpc = New System.Windows.Forms.Label
        Me.policierpc = New System.Windows.Forms.Label
        Me.humourpc = New System.Windows.Forms.Label
        Me.aventurepc = New System.Windows.Forms.Label
        Me.TabStats_annees = New System.Windows.Forms.TabPage
        Me.annee_window = New System.Windows.Forms.Panel
        Me.albums_annee = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.choose_annee_echelle = New System.Windows.Forms.ComboBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.choose_annee_depart = New System.Windows.Forms.TextBox
        Me.annee20_label = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.annee19_label = New System.Windows.Forms.Label
        Me.annee18_label = New System.Windows.Forms.Label
        Me.annee17_label = New System.Windows.Forms.Label
        Me.annee16_label = New System.Windows.Forms.Label
        Me.annee12_label = New System.Windows.Forms.Label
        Me.annee15_label = New System.Windows.Forms.Label
        Me.annee11_label = New System.Windows.Forms.Label
        Me.annee14_label = New System.Windows.Forms.Label
        Me.annee10_label = New System.Windows.Forms.Label
        Me.annee13_label = New System.Windows.Forms.Label
        Me.annee9_label = New System.Windows.Forms.Label
        Me.annee8_label = New System.Windows.Forms.Label
        Me.annee7_label = New System.Windows.Forms.Label
        Me.annee6_label = New System.Windows.Forms.Label
        Me.annee5_label = New System.Windows.Forms.Label
        Me.annee4_label = New System.Windows.Forms.Label
        Me.annee3_label = New System.Windows.Forms.Label
        Me.annee2_label = New System.Windows.Forms.Label
        Me.annee1_label = New System.Windows.Forms.Label
        Me.Panel32 = New System.Windows.Forms.Panel
        Me.annee20_barre = New System.Windows.Forms.Panel
        Me.annee19_barre = New System.Windows.Forms.Panel
        Me.annee18_barre = New System.Windows.Forms.Panel
        Me.annee17_barre = New System.Windows.Forms.Panel
        Me.annee16_barre = New System.Windows.Forms.Panel
        Me.annee15_barre = New System.Windows.Forms.Panel
        Me.annee14_barre = New System.Windows.Forms.Panel
        Me.annee13_barre = New System.Windows.Forms.Panel
        Me.annee12_barre = New System.Windows.Forms.Panel
        Me.annee11_barre = New System.Windows.Forms.Panel
        Me.annee10_barre = New System.Windows.Forms.Panel
        Me.annee9_barre = New System.Windows.Forms.Panel
        Me.annee8_barre = New System.Windows.Forms.Panel
        Me.annee7_barre = New System.Windows.Forms.Panel
        Me.annee6_barre = New System.Windows.Forms.Panel
        Me.annee5_barre = New System.Windows.Forms.Panel
        Me.annee4_barre = New System.Windows.Forms.Panel
        Me.annee3_barre = New System.Windows.Forms.Panel
        Me.annee2_barre = New System.Windows.Forms.Panel
        Me.annee1_barre = New System.Windows.Forms.Panel
        Me.annee_title = New System.Windows.Forms.Panel
        Me.Label56 = New System.Windows.Forms.Label
        Me.TabStats_annees_cumu = New System.Windows.Forms.TabPage
        Me.cumu_window = New System.Windows.Forms.Panel
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.choose_echelle_cumu = New System.Windows.Forms.ComboBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.cumuannee20_label = New System.Windows.Forms.Label
        Me.cumuannee19_label = New System.Windows.Forms.Label
        Me.cumuannee18_label = New System.Windows.Forms.Label
        Me.cumuannee17_label = New System.Windows.Forms.Label
        Me.cumuannee16_label = New System.Windows.Forms.Label
        Me.cumuannee12_label = New System.Windows.Forms.Label
        Me.cumuannee15_label = New System.Windows.Forms.Label
        Me.cumuannee11_label = New System.Windows.Forms.Label
        Me.cumuannee14_label = New System.Windows.Forms.Label
        Me.cumuannee10_label = New System.Windows.Forms.Label
        Me.cumuannee13_label = New System.Windows.Forms.Label
        Me.cumuannee9_label = New System.Windows.Forms.Label
        Me.cumuannee8_label = New System.Windows.Forms.Label
        Me.cumuannee7_label = New System.Windows.Forms.Label
        Me.cumuannee6_label = New System.Windows.Forms.Label
        Me.cumuannee5_label = New System.Windows.Forms.Label
        Me.cumuannee4_label = New System.Windows.Forms.Label
        Me.cumuannee3_label = New System.Windows.Forms.Label
        Me.cumuannee2_label = New System.Windows.Forms.Label
        Me.cumuannee1_label = New System.Windows.Forms.Label
        Me.Panel25 = New System.Windows.Forms.Panel
        Me.cumuannee20_barre = New System.Windows.Forms.Panel
        Me.cumuannee19_barre = New System.Windows.Forms.Panel
        Me.cumuannee18_barre = New System.Windows.Forms.Panel
        Me.cumuannee17_barre = New System.Windows.Forms.Panel
        Me.cumuannee16_barre = New System.Windows.Forms.Panel
        Me.cumuannee15_barre = New System.Windows.Forms.Panel
        Me.cumuannee14_barre = New System.Windows.Forms.Panel
        Me.cumuannee13_barre = New System.Windows.Forms.Panel
        Me.cumuannee12_barre = New System.Windows.Forms.Panel
        Me.cumuannee11_barre = New System.Windows.Forms.Panel
        Me.cumuannee10_barre = New System.Windows.Forms.Panel
        Me.cumuannee9_barre = New System.Windows.Forms.Panel
        Me.cumuannee8_barre = New System.Windows.Forms.Panel
        Me.cumuannee7_barre = New System.Windows.Forms.Panel
        Me.cumuannee6_barre = New System.Windows.Forms.Panel
        Me.cumuannee5_barre = New System.Windows.Forms.Panel
        Me.cumuannee4_barre = New System.Windows.Forms.Panel
        Me.cumuannee3_barre = New System.Windows.Forms.Panel
        Me.cumuannee2_barre = New System.Windows.Forms.Panel
        Me.cumuannee1_barre = New System.Windows.Forms.Panel
        Me.cumu_title = New System.Windows.Forms.Panel
        Me.Label76 = New System.Windows.Forms.Label
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.Calc_stats = New System.Windows.Forms.Button
        Me.stats_title = New System.Windows.Forms.Label
        Me.head_title_stats = New System.Windows.Forms.Label
        Me.TabBase = New System.Windows.Forms.TabPage
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.db_result = New System.Windows.Forms.WebBrowser
        Me.refresh_bdd = New System.Windows.Forms.Button
        Me.db_y = New System.Windows.Forms.Button
        Me.db_z = New System.Windows.Forms.Button
        Me.db_s = New System.Windows.Forms.Button
        Me.db_t = New System.Windows.Forms.Button
        Me.db_u = New System.Windows.Forms.Button
        Me.db_v = New System.Windows.Forms.Button
        Me.db_w = New System.Windows.Forms.Button
        Me.db_x = New System.Windows.Forms.Button
        Me.db_q = New System.Windows.Forms.Button
        Me.db_r = New System.Windows.Forms.Button
        Me.db_k = New System.Windows.Forms.Button
        Me.db_l = New System.Windows.Forms.Button
        Me.db_m = New System.Windows.Forms.Button
        Me.db_n = New System.Windows.Forms.Button
        Me.db_o = New System.Windows.Forms.Button
        Me.db_p = New System.Windows.Forms.Button
        Me.db_i = New System.Windows.Forms.Button
        Me.db_j = New System.Windows.Forms.Button
        Me.db_c = New System.Windows.Forms.Button
        Me.db_d = New System.Windows.Forms.Button
        Me.db_e = New System.Windows.Forms.Button
        Me.db_f = New System.Windows.Forms.Button
        Me.db_g = New System.Windows.Forms.Button
        Me.db_h = New System.Windows.Forms.Button
        Me.search_all = New System.Windows.Forms.Button
        Me.db_a = New System.Windows.Forms.Button
        Me.db_b = New System.Windows.Forms.Button
        Me.db_0 = New System.Windows.Forms.Button
        Me.base_webbrowser = New System.Windows.Forms.WebBrowser
        Me.Label35 = New System.Windows.Forms.Label
        Me.resultats_box = New System.Windows.Forms.ListBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.base_entete = New System.Windows.Forms.Panel
        Me.dl_serie = New System.Windows.Forms.Button
        Me.dl_album = New System.Windows.Forms.Button
        Me.db_choose_titre = New System.Windows.Forms.TextBox
        Me.db_search_titre = New System.Windows.Forms.Button
        Me.series_listbox = New System.Windows.Forms.ListBox
        Me.ListIMG_Screens = New System.Windows.Forms.ImageList(Me.components)
        Me.AUTEURSBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DessDataSet = New Gestionnaire_de_Collection_TelneTec.AuteursDataSet
        Me.copyright = New System.Windows.Forms.Label
        Me.copyright2 = New System.Windows.Forms.LinkLabel
        Me.copyright3 = New System.Windows.Forms.Label
        Me.version_demo_or_complete = New System.Windows.Forms.Label
        Me.print_date = New System.Windows.Forms.Label
        Me.choose_couv = New System.Windows.Forms.OpenFileDialog
        Me.selec_couv = New System.Windows.Forms.OpenFileDialog
        Me.selec_photo = New System.Windows.Forms.OpenFileDialog
        Me.liste_ecrans = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.choose_emplacement_export_doc = New System.Windows.Forms.SaveFileDialog
        Me.choose_emplacement_export_html = New System.Windows.Forms.SaveFileDialog
        Me.choose_emplacement_export_csv = New System.Windows.Forms.SaveFileDialog
        Me.choose_emplacement_export_txt = New System.Windows.Forms.SaveFileDialog
        Me.DessinateursDataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DessinateursDataSet = New Gestionnaire_de_Collection_TelneTec.AuteursDataSet
        Me.SeriesDataSet = New Gestionnaire_de_Collection_TelneTec.SeriesDataSet2
        Me.AuteursDataSet = New Gestionnaire_de_Collection_TelneTec.AuteursDataSet
        Me.SERIESTableAdapter = New Gestionnaire_de_Collection_TelneTec.SeriesDataSet2TableAdapters.SERIESTableAdapter
        Me.ALBUMSTableAdapter = New Gestionnaire_de_Collection_TelneTec.AlbumsDataSetTableAdapters.ALBUMSTableAdapter
        Me.SERIESTableAdapter1 = New Gestionnaire_de_Collection_TelneTec.SeriesDataSet2TableAdapters.SERIESTableAdapter
        Me.LISTETableAdapter = New Gestionnaire_de_Collection_TelneTec.ListeDataSetTableAdapters.LISTETableAdapter
        Me.PARATableAdapter = New Gestionnaire_de_Collection_TelneTec.ParaDataSetTableAdapters.PARATableAdapter
        Me.AUTEURSBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.AUTEURSTableAdapter1 = New Gestionnaire_de_Collection_TelneTec.AuteursDataSetTableAdapters.AUTEURSTableAdapter
        Me.AUTEURSTableAdapter2 = New Gestionnaire_de_Collection_TelneTec.AuteursDataSetTableAdapters.AUTEURSTableAdapter
        Me.AUTEURSTableAdapter = New Gestionnaire_de_Collection_TelneTec.AuteursDataSetTableAdapters.AUTEURSTableAdapter
        Me.Panel24 = New System.Windows.Forms.Panel
        Me.AuteursDataSet3 = New Gestionnaire_de_Collection_TelneTec.AuteursDataSet
        Me.AuteursDataSet3BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DessDataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AUTEURSBindingSource3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.AlbumsDataSet1 = New Gestionnaire_de_Collection_TelneTec.AlbumsDataSet
        Me.select_ecrans.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.screen_selecter.SuspendLayout()
        Me.TabAlbums.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel10.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.view_collec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ALBUMSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlbumsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.couv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AUTEURSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AuteursDataSet4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AUTEURSBindingSource4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AuteursDataSet4BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SERIESBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeriesDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.logo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabSeries.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel11.SuspendLayout()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        CType(Me.view_series, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.serie_viewer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabAuteurs.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel12.SuspendLayout()
        Me.SplitContainer4.Panel1.SuspendLayout()
        Me.SplitContainer4.Panel2.SuspendLayout()
        Me.SplitContainer4.SuspendLayout()
        CType(Me.view_auteurs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer5.Panel1.SuspendLayout()
        Me.SplitContainer5.Panel2.SuspendLayout()
        Me.SplitContainer5.SuspendLayout()
        CType(Me.albumsofthisscenar_view, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.albumsofthisdessin_view, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPara.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel13.SuspendLayout()
        Me.SplitContainer6.Panel1.SuspendLayout()
        Me.SplitContainer6.Panel2.SuspendLayout()
        Me.SplitContainer6.SuspendLayout()
        CType(Me.view_para, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PARABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ParaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer7.Panel1.SuspendLayout()
        Me.SplitContainer7.Panel2.SuspendLayout()
        Me.SplitContainer7.SuspendLayout()
        CType(Me.parabd_preview, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabListe.SuspendLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.view_liste, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LISTEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabStats.SuspendLayout()
        Me.TabStats_interne.SuspendLayout()
        Me.TabStats_generales.SuspendLayout()
        Me.general_window.SuspendLayout()
        Me.stats_rapports.SuspendLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.stats_collec.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.general_title.SuspendLayout()
        Me.stats_gestibulles.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabStats_valeur.SuspendLayout()
        Me.value_window.SuspendLayout()
        Me.value_graph.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.value_graph_bg.SuspendLayout()
        Me.value_graph_achat_total.SuspendLayout()
        Me.value_graph_cote_total.SuspendLayout()
        Me.value_title.SuspendLayout()
        Me.value_chiffres.SuspendLayout()
        Me.TabStats_editeurs.SuspendLayout()
        Me.editeur_window.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel15.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.editeur_title.SuspendLayout()
        Me.editeurs_chiffres.SuspendLayout()
        Me.TabStats_genres.SuspendLayout()
        Me.genres_window.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.genres_title.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabStats_annees.SuspendLayout()
        Me.annee_window.SuspendLayout()
        CType(Me.albums_annee, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.annee_title.SuspendLayout()
        Me.TabStats_annees_cumu.SuspendLayout()
        Me.cumu_window.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.cumu_title.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.TabBase.SuspendLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.base_entete.SuspendLayout()
        CType(Me.AUTEURSBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DessDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.liste_ecrans.SuspendLayout()
        CType(Me.DessinateursDataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DessinateursDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeriesDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AuteursDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AUTEURSBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel24.SuspendLayout()
        CType(Me.AuteursDataSet3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AuteursDataSet3BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DessDataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AUTEURSBindingSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlbumsDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'select_ecrans
        '
        Me.select_ecrans.AllowItemReorder = True
        Me.select_ecrans.AutoSize = False
        Me.select_ecrans.BackColor = System.Drawing.Color.Moccasin
        Me.select_ecrans.BackgroundImage = CType(resources.GetObject("select_ecrans.BackgroundImage"), System.Drawing.Image)
        Me.select_ecrans.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.select_ecrans.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.select_ecrans.ImageScalingSize = New System.Drawing.Size(35, 35)
        Me.select_ecrans.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.save, Me.launch_sql, Me.actualise, Me.Web, Me.forum, Me.mail, Me.license, Me.apropos, Me.help, Me.sortie})
        Me.select_ecrans.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.select_ecrans.Location = New System.Drawing.Point(0, 25)
        Me.select_ecrans.Name = "select_ecrans"
        Me.select_ecrans.Size = New System.Drawing.Size(920, 45)
        Me.select_ecrans.Stretch = True
        Me.select_ecrans.TabIndex = 0
        Me.select_ecrans.TabStop = True
        Me.select_ecrans.Text = "Choisir un écran"
        '
        'save
        '
        Me.save.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.save.Image = CType(resources.GetObject("save.Image"), System.Drawing.Image)
        Me.save.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.save.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.save.Name = "save"
        Me.save.Size = New System.Drawing.Size(39, 42)
        Me.save.Text = "Enregistrer les modifications"
        '
        'launch_sql
        '
        Me.launch_sql.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.launch_sql.Image = CType(resources.GetObject("launch_sql.Image"), System.Drawing.Image)
        Me.launch_sql.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.launch_sql.Name = "launch_sql"
        Me.launch_sql.Size = New System.Drawing.Size(39, 42)
        Me.launch_sql.Text = "Requêtes SQL sur mesure"
        '
        'actualise
        '
        Me.actualise.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.actualise.Image = CType(resources.GetObject("actualise.Image"), System.Drawing.Image)
        Me.actualise.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.actualise.Name = "actualise"
        Me.actualise.Size = New System.Drawing.Size(39, 42)
        Me.actualise.Text = "Actualiser l'affichage"
        '
        'Web
        '
        Me.Web.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Web.Image = CType(resources.GetObject("Web.Image"), System.Drawing.Image)
        Me.Web.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Web.Name = "Web"
        Me.Web.Size = New System.Drawing.Size(39, 42)
        Me.Web.Text = "GestiBulles sur le Web"
        '
        'forum
        '
        Me.forum.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.forum.Image = CType(resources.GetObject("forum.Image"), System.Drawing.Image)
        Me.forum.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.forum.Name = "forum"
        Me.forum.Size = New System.Drawing.Size(39, 42)
        Me.forum.Text = "Le Forum du Logiciel"
        '
        'mail
        '
        Me.mail.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.mail.Image = CType(resources.GetObject("mail.Image"), System.Drawing.Image)
        Me.mail.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.mail.Name = "mail"
        Me.mail.Size = New System.Drawing.Size(39, 42)
        Me.mail.Text = "M'Ecrire à propos du Logiciel"
        '
        'license
        '
        Me.license.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.license.Image = CType(resources.GetObject("license.Image"), System.Drawing.Image)
        Me.license.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.license.Name = "license"
        Me.license.Size = New System.Drawing.Size(39, 42)
        Me.license.Text = "License"
        '
        'apropos
        '
        Me.apropos.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.apropos.Image = CType(resources.GetObject("apropos.Image"), System.Drawing.Image)
        Me.apropos.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.apropos.Name = "apropos"
        Me.apropos.Size = New System.Drawing.Size(39, 42)
        Me.apropos.Text = "A propos de ce programme"
        '
        'help
        '
        Me.help.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.help.Image = CType(resources.GetObject("help.Image"), System.Drawing.Image)
        Me.help.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.help.Name = "help"
        Me.help.Size = New System.Drawing.Size(39, 42)
        Me.help.Text = "Accéder à l'aide du Logiciel"
        '
        'sortie
        '
        Me.sortie.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.sortie.Image = CType(resources.GetObject("sortie.Image"), System.Drawing.Image)
        Me.sortie.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.sortie.Name = "sortie"
        Me.sortie.Size = New System.Drawing.Size(39, 42)
        Me.sortie.Text = "Enregistrer et quitter"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.Moccasin
        Me.MenuStrip1.BackgroundImage = CType(resources.GetObject("MenuStrip1.BackgroundImage"), System.Drawing.Image)
        Me.MenuStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FichierToolStripMenuItem, Me.OutilsToolStripMenuItem, Me.AideToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(920, 25)
        Me.MenuStrip1.TabIndex = 2
        Me.MenuStrip1.Text = "Menu du Gestionnaire"
        '
        'FichierToolStripMenuItem
        '
        Me.FichierToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OuvrirLeDossierDeLaBaseDeDonnéesToolStripMenuItem, Me.OuvrirLeDossierDesCouverturesDalbumsToolStripMenuItem, Me.OuvrirLeDossierDesPhotosParaBDToolStripMenuItem, Me.RafraichirLaffichageToolStripMenuItem, Me.RemettreÀZéroLesZonesDeSaisieToolStripMenuItem, Me.EnregistrerLesModificationsToolStripMenuItem, Me.ExporterToolStripMenuItem, Me.SupprimerUnAlbumDeLaCollectionToolStripMenuItem, Me.ToolStripSeparator2, Me.TelneTecSurLeWebToolStripMenuItem, Me.LaBaseCommuneSurLeWebToolStripMenuItem, Me.ToolStripSeparator1, Me.QuitterToolStripMenuItem})
        Me.FichierToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.FichierToolStripMenuItem.ForeColor = System.Drawing.Color.AliceBlue
        Me.FichierToolStripMenuItem.Image = CType(resources.GetObject("FichierToolStripMenuItem.Image"), System.Drawing.Image)
        Me.FichierToolStripMenuItem.Name = "FichierToolStripMenuItem"
        Me.FichierToolStripMenuItem.Size = New System.Drawing.Size(73, 21)
        Me.FichierToolStripMenuItem.Text = "Fichier"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
    End Sub
End Class
