Partial Class accueil
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(accueil))
        '
        'Label32
        '
        Me.Label32.TabIndex = 11
        Me.Label32.Text = "Base Commune"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Trebuchet MS", 11.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label33.Location = New System.Drawing.Point(10, 31)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(343, 20)
        Me.Label33.TabIndex = 12
        Me.Label33.Text = "Téléchargez des albums depuis la Base Commune"
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.RoyalBlue
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label34.ForeColor = System.Drawing.Color.White
        Me.Label34.Image = CType(resources.GetObject("Label34.Image"), System.Drawing.Image)
        Me.Label34.Location = New System.Drawing.Point(0, 122)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(181, 32)
        Me.Label34.TabIndex = 5
        Me.Label34.Text = "SERIES"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'base_entete
        '
        Me.base_entete.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.base_entete.BackColor = System.Drawing.Color.LightBlue
        Me.base_entete.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.base_entete.Controls.Add(Me.dl_serie)
        Me.base_entete.Controls.Add(Me.dl_album)
        Me.base_entete.Controls.Add(Me.db_choose_titre)
        Me.base_entete.Controls.Add(Me.db_search_titre)
        Me.base_entete.Location = New System.Drawing.Point(0, 59)
        Me.base_entete.Name = "base_entete"
        Me.base_entete.Size = New System.Drawing.Size(852, 63)
        Me.base_entete.TabIndex = 4
        '
        'dl_serie
        '
        Me.dl_serie.Cursor = System.Windows.Forms.Cursors.Hand
        Me.dl_serie.Image = CType(resources.GetObject("dl_serie.Image"), System.Drawing.Image)
        Me.dl_serie.Location = New System.Drawing.Point(2, 4)
        Me.dl_serie.Name = "dl_serie"
        Me.dl_serie.Size = New System.Drawing.Size(170, 55)
        Me.dl_serie.TabIndex = 44
        Me.dl_serie.Text = "Télécharger la série selectionée"
        Me.dl_serie.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.dl_serie.UseVisualStyleBackColor = True
        '
        'dl_album
        '
        Me.dl_album.Cursor = System.Windows.Forms.Cursors.Hand
        Me.dl_album.Image = CType(resources.GetObject("dl_album.Image"), System.Drawing.Image)
        Me.dl_album.Location = New System.Drawing.Point(173, 4)
        Me.dl_album.Name = "dl_album"
        Me.dl_album.Size = New System.Drawing.Size(160, 55)
        Me.dl_album.TabIndex = 43
        Me.dl_album.Text = "Télécharger l'album selectioné"
        Me.dl_album.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.dl_album.UseVisualStyleBackColor = True
        '
        'db_choose_titre
        '
        Me.db_choose_titre.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.db_choose_titre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.db_choose_titre.Location = New System.Drawing.Point(335, 4)
        Me.db_choose_titre.Name = "db_choose_titre"
        Me.db_choose_titre.Size = New System.Drawing.Size(512, 20)
        Me.db_choose_titre.TabIndex = 1
        '
        'db_search_titre
        '
        Me.db_search_titre.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.db_search_titre.Cursor = System.Windows.Forms.Cursors.Hand
        Me.db_search_titre.Image = CType(resources.GetObject("db_search_titre.Image"), System.Drawing.Image)
        Me.db_search_titre.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.db_search_titre.Location = New System.Drawing.Point(334, 26)
        Me.db_search_titre.Name = "db_search_titre"
        Me.db_search_titre.Size = New System.Drawing.Size(513, 32)
        Me.db_search_titre.TabIndex = 0
        Me.db_search_titre.Text = "Chercher un album par série, titre, editeur, dessinateur ou scénariste"
        Me.db_search_titre.UseVisualStyleBackColor = True
        '
        'series_listbox
        '
        Me.series_listbox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.series_listbox.BackColor = System.Drawing.Color.CornflowerBlue
        Me.series_listbox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.series_listbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.series_listbox.ForeColor = System.Drawing.Color.PaleGoldenrod
        Me.series_listbox.FormattingEnabled = True
        Me.series_listbox.ItemHeight = 15
        Me.series_listbox.Location = New System.Drawing.Point(0, 154)
        Me.series_listbox.MaximumSize = New System.Drawing.Size(700, 700)
        Me.series_listbox.Name = "series_listbox"
        Me.series_listbox.Size = New System.Drawing.Size(181, 540)
        Me.series_listbox.TabIndex = 3
        '
        'ListIMG_Screens
        '
        Me.ListIMG_Screens.ImageStream = CType(resources.GetObject("ListIMG_Screens.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ListIMG_Screens.TransparentColor = System.Drawing.Color.Transparent
        Me.ListIMG_Screens.Images.SetKeyName(0, "Chat.ico")
        Me.ListIMG_Screens.Images.SetKeyName(1, "Clipboard.ico")
        Me.ListIMG_Screens.Images.SetKeyName(2, "Clock.ico")
        Me.ListIMG_Screens.Images.SetKeyName(3, "Connections.ico")
        Me.ListIMG_Screens.Images.SetKeyName(4, "Control Panel3.ico")
        Me.ListIMG_Screens.Images.SetKeyName(5, "Desktop.ico")
        Me.ListIMG_Screens.Images.SetKeyName(6, "Desktop2.ico")
        Me.ListIMG_Screens.Images.SetKeyName(7, "Document.ico")
        Me.ListIMG_Screens.Images.SetKeyName(8, "Download Drive.ico")
        Me.ListIMG_Screens.Images.SetKeyName(9, "email.ico")
        Me.ListIMG_Screens.Images.SetKeyName(10, "Favourites.ico")
        Me.ListIMG_Screens.Images.SetKeyName(11, "Floppy.ico")
        Me.ListIMG_Screens.Images.SetKeyName(12, "Globe.ico")
        Me.ListIMG_Screens.Images.SetKeyName(13, "Help.ico")
        Me.ListIMG_Screens.Images.SetKeyName(14, "Home.ico")
        Me.ListIMG_Screens.Images.SetKeyName(15, "Homework.ico")
        Me.ListIMG_Screens.Images.SetKeyName(16, "Internet Explorer.ico")
        Me.ListIMG_Screens.Images.SetKeyName(17, "Log Off.ico")
        Me.ListIMG_Screens.Images.SetKeyName(18, "My Computer2.ico")
        Me.ListIMG_Screens.Images.SetKeyName(19, "Notes.ico")
        Me.ListIMG_Screens.Images.SetKeyName(20, "Pen.ico")
        Me.ListIMG_Screens.Images.SetKeyName(21, "Run.ico")
        Me.ListIMG_Screens.Images.SetKeyName(22, "Search (2).ico")
        Me.ListIMG_Screens.Images.SetKeyName(23, "TXT2.ico")
        Me.ListIMG_Screens.Images.SetKeyName(24, "Windows Folder.ico")
        Me.ListIMG_Screens.Images.SetKeyName(25, "messenger.gif")
        Me.ListIMG_Screens.Images.SetKeyName(26, "Favourites2.ico")
        '
        'AUTEURSBindingSource2
        '
        Me.AUTEURSBindingSource2.DataMember = "AUTEURS"
        Me.AUTEURSBindingSource2.DataSource = Me.DessDataSet
        '
        'DessDataSet
        '
        Me.DessDataSet.DataSetName = "DessDataSet"
        Me.DessDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'copyright
        '
        Me.copyright.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.copyright.AutoSize = True
        Me.copyright.BackColor = System.Drawing.Color.Transparent
        Me.copyright.ForeColor = System.Drawing.Color.MidnightBlue
        Me.copyright.Location = New System.Drawing.Point(2, 5)
        Me.copyright.Name = "copyright"
        Me.copyright.Size = New System.Drawing.Size(185, 13)
        Me.copyright.TabIndex = 5
        Me.copyright.Text = "GestiBulles® Version 2.3 © Copyright "
        '
        'copyright2
        '
        Me.copyright2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.copyright2.AutoSize = True
        Me.copyright2.BackColor = System.Drawing.Color.Transparent
        Me.copyright2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.copyright2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.copyright2.LinkColor = System.Drawing.Color.RoyalBlue
        Me.copyright2.Location = New System.Drawing.Point(183, 5)
        Me.copyright2.Name = "copyright2"
        Me.copyright2.Size = New System.Drawing.Size(34, 13)
        Me.copyright2.TabIndex = 6
        Me.copyright2.TabStop = True
        Me.copyright2.Text = "Corvin"
        '
        'copyright3
        '
        Me.copyright3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.copyright3.AutoSize = True
        Me.copyright3.BackColor = System.Drawing.Color.Transparent
        Me.copyright3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.copyright3.Location = New System.Drawing.Point(213, 5)
        Me.copyright3.Name = "copyright3"
        Me.copyright3.Size = New System.Drawing.Size(64, 13)
        Me.copyright3.TabIndex = 7
        Me.copyright3.Text = "2007 - 2009"
        '
        'version_demo_or_complete
        '
        Me.version_demo_or_complete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.version_demo_or_complete.AutoSize = True
        Me.version_demo_or_complete.BackColor = System.Drawing.Color.Transparent
        Me.version_demo_or_complete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.version_demo_or_complete.ForeColor = System.Drawing.Color.MidnightBlue
        Me.version_demo_or_complete.Location = New System.Drawing.Point(273, 5)
        Me.version_demo_or_complete.Name = "version_demo_or_complete"
        Me.version_demo_or_complete.Size = New System.Drawing.Size(85, 13)
        Me.version_demo_or_complete.TabIndex = 8
        Me.version_demo_or_complete.Text = "Version Démo"
        '
        'print_date
        '
        Me.print_date.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.print_date.AutoSize = True
        Me.print_date.BackColor = System.Drawing.Color.Transparent
        Me.print_date.ForeColor = System.Drawing.Color.MidnightBlue
        Me.print_date.Location = New System.Drawing.Point(826, 5)
        Me.print_date.Name = "print_date"
        Me.print_date.Size = New System.Drawing.Size(73, 13)
        Me.print_date.TabIndex = 9
        Me.print_date.Text = "erreur de date"
        '
        'choose_couv
        '
        Me.choose_couv.Filter = "Fichiers images|*.jpg;*.bmp;*.gif|Tous les fichiers|*.*"
        Me.choose_couv.InitialDirectory = ".\"
        Me.choose_couv.RestoreDirectory = True
        Me.choose_couv.Title = "Choisissez une couverture"
        '
        'selec_couv
        '
        Me.selec_couv.Filter = "Fichiers Jpg|*.jpg|Fichiers Gif|*.gif"
        Me.selec_couv.InitialDirectory = ".\Scans\"
        Me.selec_couv.RestoreDirectory = True
        Me.selec_couv.SupportMultiDottedExtensions = True
        Me.selec_couv.Title = "Selectionnez une couverture pour cet album"
        '
        'selec_photo
        '
        Me.selec_photo.Filter = "Fichiers Jpg|*.jpg|Fichiers Gif|*.gif"
        Me.selec_photo.InitialDirectory = ".\Photos\"
        Me.selec_photo.RestoreDirectory = True
        Me.selec_photo.SupportMultiDottedExtensions = True
        Me.selec_photo.Title = "Selectionez une photo pour cet objet"
        '
        'liste_ecrans
        '
        Me.liste_ecrans.AllowItemReorder = True
        Me.liste_ecrans.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.liste_ecrans.AutoSize = False
        Me.liste_ecrans.BackColor = System.Drawing.Color.Khaki
        Me.liste_ecrans.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.liste_ecrans.Dock = System.Windows.Forms.DockStyle.None
        Me.liste_ecrans.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.liste_ecrans.ImageScalingSize = New System.Drawing.Size(35, 35)
        Me.liste_ecrans.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton7, Me.ToolStripButton8, Me.ToolStripButton5, Me.ToolStripButton6, Me.ToolStripButton3})
        Me.liste_ecrans.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.liste_ecrans.Location = New System.Drawing.Point(1, 69)
        Me.liste_ecrans.Name = "liste_ecrans"
        Me.liste_ecrans.Size = New System.Drawing.Size(62, 706)
        Me.liste_ecrans.Stretch = True
        Me.liste_ecrans.TabIndex = 10
        Me.liste_ecrans.TabStop = True
        Me.liste_ecrans.Text = "Choisir un écran"
        Me.liste_ecrans.TextDirection = System.Windows.Forms.ToolStripTextDirection.Vertical90
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.AutoSize = False
        Me.ToolStripButton1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(55, 55)
        Me.ToolStripButton1.Text = "Albums"
        Me.ToolStripButton1.TextDirection = System.Windows.Forms.ToolStripTextDirection.Horizontal
        Me.ToolStripButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.AutoSize = False
        Me.ToolStripButton2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Margin = New System.Windows.Forms.Padding(0)
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton2.Size = New System.Drawing.Size(55, 55)
        Me.ToolStripButton2.Text = "Séries"
        Me.ToolStripButton2.TextDirection = System.Windows.Forms.ToolStripTextDirection.Horizontal
        Me.ToolStripButton2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.AutoSize = False
        Me.ToolStripButton7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton7.Image = CType(resources.GetObject("ToolStripButton7.Image"), System.Drawing.Image)
        Me.ToolStripButton7.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(55, 55)
        Me.ToolStripButton7.Text = "Auteurs"
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.AutoSize = False
        Me.ToolStripButton8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripButton8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton8.Image = CType(resources.GetObject("ToolStripButton8.Image"), System.Drawing.Image)
        Me.ToolStripButton8.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(55, 55)
        Me.ToolStripButton8.Text = "Para BD"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.AutoSize = False
        Me.ToolStripButton5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolStripButton5.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(60, 68)
        Me.ToolStripButton5.Text = "Liste d'achat"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.AutoSize = False
        Me.ToolStripButton6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(55, 55)
        Me.ToolStripButton6.Text = "Statistiques"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.AutoSize = False
        Me.ToolStripButton3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(55, 55)
        Me.ToolStripButton3.Text = "Base Commune"
        '
        'choose_emplacement_export_doc
        '
        Me.choose_emplacement_export_doc.DefaultExt = "doc"
        Me.choose_emplacement_export_doc.Filter = "Fichiers WORD|*.doc"
        Me.choose_emplacement_export_doc.InitialDirectory = ".\"
        Me.choose_emplacement_export_doc.RestoreDirectory = True
        Me.choose_emplacement_export_doc.Title = "Choisissez un emplacement pour cet export"
        '
        'choose_emplacement_export_html
        '
        Me.choose_emplacement_export_html.DefaultExt = "htm"
        Me.choose_emplacement_export_html.Filter = "Fichiers HTM|*.htm|Fichiers HTML|*.html"
        Me.choose_emplacement_export_html.InitialDirectory = ".\"
        Me.choose_emplacement_export_html.RestoreDirectory = True
        Me.choose_emplacement_export_html.Title = "Choisissez un emplacement pour cet export"
        '
        'choose_emplacement_export_csv
        '
        Me.choose_emplacement_export_csv.DefaultExt = "csv"
        Me.choose_emplacement_export_csv.Filter = "Fichiers EXCEL|*.csv"
        Me.choose_emplacement_export_csv.InitialDirectory = ".\"
        Me.choose_emplacement_export_csv.RestoreDirectory = True
        Me.choose_emplacement_export_csv.Title = "Choisissez un emplacement pour cet export"
        '
        'choose_emplacement_export_txt
        '
        Me.choose_emplacement_export_txt.DefaultExt = "txt"
        Me.choose_emplacement_export_txt.Filter = "Fichiers TEXTE BRUT|*.txt"
        Me.choose_emplacement_export_txt.InitialDirectory = ".\"
        Me.choose_emplacement_export_txt.RestoreDirectory = True
        Me.choose_emplacement_export_txt.Title = "Choisissez un emplacement pour cet export"
        '
        'DessinateursDataSetBindingSource
        '
        Me.DessinateursDataSetBindingSource.DataSource = Me.DessinateursDataSet
        Me.DessinateursDataSetBindingSource.Position = 0
        '
        'DessinateursDataSet
        '
        Me.DessinateursDataSet.DataSetName = "DessinateursDataSet"
        Me.DessinateursDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SeriesDataSet
        '
        Me.SeriesDataSet.DataSetName = "SeriesDataSet"
        Me.SeriesDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AuteursDataSet
        '
        Me.AuteursDataSet.DataSetName = "AuteursDataSet"
        Me.AuteursDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SERIESTableAdapter
        '
        Me.SERIESTableAdapter.ClearBeforeFill = True
        '
        'ALBUMSTableAdapter
        '
        Me.ALBUMSTableAdapter.ClearBeforeFill = True
        '
        'SERIESTableAdapter1
        '
        Me.SERIESTableAdapter1.ClearBeforeFill = True
        '
        'LISTETableAdapter
        '
        Me.LISTETableAdapter.ClearBeforeFill = True
        '
        'PARATableAdapter
        '
        Me.PARATableAdapter.ClearBeforeFill = True
        '
        'AUTEURSBindingSource1
        '
        Me.AUTEURSBindingSource1.DataMember = "AUTEURS"
        Me.AUTEURSBindingSource1.DataSource = Me.DessinateursDataSet
        '
        'AUTEURSTableAdapter1
        '
        Me.AUTEURSTableAdapter1.ClearBeforeFill = True
        '
        'AUTEURSTableAdapter2
        '
        Me.AUTEURSTableAdapter2.ClearBeforeFill = True
        '
        'AUTEURSTableAdapter
        '
        Me.AUTEURSTableAdapter.ClearBeforeFill = True
        '
        'Panel24
        '
        Me.Panel24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel24.BackgroundImage = CType(resources.GetObject("Panel24.BackgroundImage"), System.Drawing.Image)
        Me.Panel24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel24.Controls.Add(Me.copyright)
        Me.Panel24.Controls.Add(Me.print_date)
        Me.Panel24.Controls.Add(Me.copyright2)
        Me.Panel24.Controls.Add(Me.version_demo_or_complete)
        Me.Panel24.Controls.Add(Me.copyright3)
        Me.Panel24.Location = New System.Drawing.Point(0, 775)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(903, 22)
        Me.Panel24.TabIndex = 15
        '
        'AuteursDataSet3
        '
        Me.AuteursDataSet3.DataSetName = "AuteursDataSet3"
        Me.AuteursDataSet3.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AuteursDataSet3BindingSource
        '
        Me.AuteursDataSet3BindingSource.DataSource = Me.AuteursDataSet3
        Me.AuteursDataSet3BindingSource.Position = 0
        '
        'DessDataSetBindingSource
        '
        Me.DessDataSetBindingSource.DataSource = Me.DessDataSet
        Me.DessDataSetBindingSource.Position = 0
        '
        'AUTEURSBindingSource3
        '
        Me.AUTEURSBindingSource3.DataMember = "AUTEURS"
        Me.AUTEURSBindingSource3.DataSource = Me.AuteursDataSet4BindingSource
        '
        'AlbumsDataSet1
        '
        Me.AlbumsDataSet1.DataSetName = "AlbumsDataSet"
        Me.AlbumsDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'accueil
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(920, 797)
        Me.Controls.Add(Me.Panel24)
        Me.Controls.Add(Me.liste_ecrans)
        Me.Controls.Add(Me.screen_selecter)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.select_ecrans)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "accueil"
        Me.Text = "GestiBulles"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.select_ecrans.ResumeLayout(False)
        Me.select_ecrans.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.screen_selecter.ResumeLayout(False)
        Me.TabAlbums.ResumeLayout(False)
        Me.TabAlbums.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel10.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.view_collec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ALBUMSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlbumsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.Panel2.PerformLayout()
        Me.SplitContainer2.ResumeLayout(False)
        CType(Me.couv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AUTEURSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AuteursDataSet4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AUTEURSBindingSource4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AuteursDataSet4BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SERIESBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeriesDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.logo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabSeries.ResumeLayout(False)
        Me.TabSeries.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel11.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel1.PerformLayout()
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        Me.SplitContainer3.ResumeLayout(False)
        CType(Me.view_series, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.serie_viewer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabAuteurs.ResumeLayout(False)
        Me.TabAuteurs.PerformLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel12.ResumeLayout(False)
        Me.SplitContainer4.Panel1.ResumeLayout(False)
        Me.SplitContainer4.Panel1.PerformLayout()
        Me.SplitContainer4.Panel2.ResumeLayout(False)
        Me.SplitContainer4.ResumeLayout(False)
        CType(Me.view_auteurs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer5.Panel1.ResumeLayout(False)
        Me.SplitContainer5.Panel2.ResumeLayout(False)
        Me.SplitContainer5.ResumeLayout(False)
        CType(Me.albumsofthisscenar_view, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.albumsofthisdessin_view, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPara.ResumeLayout(False)
        Me.TabPara.PerformLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel13.ResumeLayout(False)
        Me.SplitContainer6.Panel1.ResumeLayout(False)
        Me.SplitContainer6.Panel2.ResumeLayout(False)
        Me.SplitContainer6.ResumeLayout(False)
        CType(Me.view_para, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PARABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ParaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer7.Panel1.ResumeLayout(False)
        Me.SplitContainer7.Panel2.ResumeLayout(False)
        Me.SplitContainer7.Panel2.PerformLayout()
        Me.SplitContainer7.ResumeLayout(False)
        CType(Me.parabd_preview, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabListe.ResumeLayout(False)
        Me.TabListe.PerformLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.view_liste, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LISTEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabStats.ResumeLayout(False)
        Me.TabStats_interne.ResumeLayout(False)
        Me.TabStats_generales.ResumeLayout(False)
        Me.general_window.ResumeLayout(False)
        Me.stats_rapports.ResumeLayout(False)
        Me.stats_rapports.PerformLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.stats_collec.ResumeLayout(False)
        Me.stats_collec.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.general_title.ResumeLayout(False)
        Me.stats_gestibulles.ResumeLayout(False)
        Me.stats_gestibulles.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabStats_valeur.ResumeLayout(False)
        Me.value_window.ResumeLayout(False)
        Me.value_graph.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.value_graph_bg.ResumeLayout(False)
        Me.value_graph_achat_total.ResumeLayout(False)
        Me.value_graph_achat_total.PerformLayout()
        Me.value_graph_cote_total.ResumeLayout(False)
        Me.value_graph_cote_total.PerformLayout()
        Me.value_title.ResumeLayout(False)
        Me.value_chiffres.ResumeLayout(False)
        Me.value_chiffres.PerformLayout()
        Me.TabStats_editeurs.ResumeLayout(False)
        Me.editeur_window.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.editeur_title.ResumeLayout(False)
        Me.editeurs_chiffres.ResumeLayout(False)
        Me.editeurs_chiffres.PerformLayout()
        Me.TabStats_genres.ResumeLayout(False)
        Me.genres_window.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.Panel23.ResumeLayout(False)
        Me.Panel23.PerformLayout()
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        Me.Panel21.ResumeLayout(False)
        Me.genres_title.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabStats_annees.ResumeLayout(False)
        Me.annee_window.ResumeLayout(False)
        CType(Me.albums_annee, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.Panel32.ResumeLayout(False)
        Me.annee_title.ResumeLayout(False)
        Me.TabStats_annees_cumu.ResumeLayout(False)
        Me.cumu_window.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.Panel25.ResumeLayout(False)
        Me.cumu_title.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.TabBase.ResumeLayout(False)
        Me.TabBase.PerformLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.base_entete.ResumeLayout(False)
        Me.base_entete.PerformLayout()
        CType(Me.AUTEURSBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DessDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.liste_ecrans.ResumeLayout(False)
        Me.liste_ecrans.PerformLayout()
        CType(Me.DessinateursDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DessinateursDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeriesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AuteursDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AUTEURSBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel24.ResumeLayout(False)
        Me.Panel24.PerformLayout()
        CType(Me.AuteursDataSet3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AuteursDataSet3BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DessDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AUTEURSBindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlbumsDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
