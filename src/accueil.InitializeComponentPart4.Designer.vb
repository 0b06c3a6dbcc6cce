Partial Class accueil
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Peut être modifié à l'aide du Concepteur Windows Form.  
    'Ne le modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(accueil))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        view_auteurs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        view_auteurs.AutoGenerateColumns = False
        view_auteurs.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        view_auteurs.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(223, Byte), Integer))
        view_auteurs.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LightSkyBlue
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.MidnightBlue
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        view_auteurs.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        view_auteurs.ColumnHeadersHeight = 25
        view_auteurs.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NOMouPseudoDataGridViewTextBoxColumn, Me.PrenomDataGridViewTextBoxColumn, Me.NaissanceDataGridViewTextBoxColumn, Me.DécèsDataGridViewTextBoxColumn, Me.CommentairesDataGridViewTextBoxColumn})
        view_auteurs.DataSource = Me.AUTEURSBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.NavajoWhite
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.SteelBlue
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        view_auteurs.DefaultCellStyle = DataGridViewCellStyle2
        view_auteurs.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        view_auteurs.Location = New System.Drawing.Point(6, 27)
        view_auteurs.Name = "view_auteurs"
        view_auteurs.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        view_auteurs.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        view_auteurs.RowHeadersVisible = False
        view_auteurs.Size = New System.Drawing.Size(384, 442)
        view_auteurs.TabIndex = 2
        '
        'NOMouPseudoDataGridViewTextBoxColumn
        '
        Me.NOMouPseudoDataGridViewTextBoxColumn.DataPropertyName = "NOMouPseudo"
        Me.NOMouPseudoDataGridViewTextBoxColumn.HeaderText = "NOMouPseudo"
        Me.NOMouPseudoDataGridViewTextBoxColumn.Name = "NOMouPseudoDataGridViewTextBoxColumn"
        Me.NOMouPseudoDataGridViewTextBoxColumn.ReadOnly = True
        Me.NOMouPseudoDataGridViewTextBoxColumn.Width = 113
        '
        'PrenomDataGridViewTextBoxColumn
        '
        Me.PrenomDataGridViewTextBoxColumn.DataPropertyName = "Prenom"
        Me.PrenomDataGridViewTextBoxColumn.HeaderText = "Prenom"
        Me.PrenomDataGridViewTextBoxColumn.Name = "PrenomDataGridViewTextBoxColumn"
        Me.PrenomDataGridViewTextBoxColumn.ReadOnly = True
        Me.PrenomDataGridViewTextBoxColumn.Width = 75
        '
        'NaissanceDataGridViewTextBoxColumn
        '
        Me.NaissanceDataGridViewTextBoxColumn.DataPropertyName = "Naissance"
        Me.NaissanceDataGridViewTextBoxColumn.HeaderText = "Naissance"
        Me.NaissanceDataGridViewTextBoxColumn.Name = "NaissanceDataGridViewTextBoxColumn"
        Me.NaissanceDataGridViewTextBoxColumn.ReadOnly = True
        Me.NaissanceDataGridViewTextBoxColumn.Width = 88
        '
        'DécèsDataGridViewTextBoxColumn
        '
        Me.DécèsDataGridViewTextBoxColumn.DataPropertyName = "Décès"
        Me.DécèsDataGridViewTextBoxColumn.HeaderText = "Décès"
        Me.DécèsDataGridViewTextBoxColumn.Name = "DécèsDataGridViewTextBoxColumn"
        Me.DécèsDataGridViewTextBoxColumn.ReadOnly = True
        Me.DécèsDataGridViewTextBoxColumn.Width = 65
        '
        'CommentairesDataGridViewTextBoxColumn
        '
        Me.CommentairesDataGridViewTextBoxColumn.DataPropertyName = "Commentaires"
        Me.CommentairesDataGridViewTextBoxColumn.HeaderText = "Etat"
        Me.CommentairesDataGridViewTextBoxColumn.Name = "CommentairesDataGridViewTextBoxColumn"
        Me.CommentairesDataGridViewTextBoxColumn.ReadOnly = True
        Me.CommentairesDataGridViewTextBoxColumn.Width = 53
        '
        'choose_prenom
        '
        Me.choose_prenom.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.choose_prenom.BackColor = System.Drawing.Color.Beige
        Me.choose_prenom.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.choose_prenom.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.choose_prenom.ForeColor = System.Drawing.Color.SteelBlue
        Me.choose_prenom.Location = New System.Drawing.Point(182, 508)
        Me.choose_prenom.MaximumSize = New System.Drawing.Size(1000, 15)
        Me.choose_prenom.Name = "choose_prenom"
        Me.choose_prenom.Size = New System.Drawing.Size(207, 13)
        Me.choose_prenom.TabIndex = 79
        Me.choose_prenom.Text = "<indeterminé>"
        '
        'Label20
        '
        Me.Label20.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label20.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(98, 486)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(85, 16)
        Me.Label20.TabIndex = 49
        Me.Label20.Text = "Nom/Pseudo * :"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'modif_auteur
        '
        Me.modif_auteur.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.modif_auteur.BackColor = System.Drawing.Color.Transparent
        Me.modif_auteur.Cursor = System.Windows.Forms.Cursors.Hand
        Me.modif_auteur.Enabled = False
        Me.modif_auteur.Image = CType(resources.GetObject("modif_auteur.Image"), System.Drawing.Image)
        Me.modif_auteur.Location = New System.Drawing.Point(4, 540)
        Me.modif_auteur.Name = "modif_auteur"
        Me.modif_auteur.Size = New System.Drawing.Size(43, 59)
        Me.modif_auteur.TabIndex = 78
        Me.modif_auteur.Text = "Modif"
        Me.modif_auteur.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.modif_auteur.UseCompatibleTextRendering = True
        Me.modif_auteur.UseVisualStyleBackColor = False
        '
        'Label19
        '
        Me.Label19.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label19.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(122, 507)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(60, 16)
        Me.Label19.TabIndex = 48
        Me.Label19.Text = "Prénom * :"
        '
        'supp_auteur
        '
        Me.supp_auteur.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.supp_auteur.BackColor = System.Drawing.Color.Transparent
        Me.supp_auteur.Cursor = System.Windows.Forms.Cursors.Hand
        Me.supp_auteur.Enabled = False
        Me.supp_auteur.Image = CType(resources.GetObject("supp_auteur.Image"), System.Drawing.Image)
        Me.supp_auteur.Location = New System.Drawing.Point(51, 540)
        Me.supp_auteur.Name = "supp_auteur"
        Me.supp_auteur.Size = New System.Drawing.Size(43, 59)
        Me.supp_auteur.TabIndex = 76
        Me.supp_auteur.Text = "Suppr"
        Me.supp_auteur.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.supp_auteur.UseCompatibleTextRendering = True
        Me.supp_auteur.UseVisualStyleBackColor = False
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label18.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(111, 528)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(71, 16)
        Me.Label18.TabIndex = 47
        Me.Label18.Text = "Naissance * :"
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label17.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(130, 550)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(51, 16)
        Me.Label17.TabIndex = 51
        Me.Label17.Text = "Décès * :"
        '
        'choose_etat
        '
        Me.choose_etat.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.choose_etat.BackColor = System.Drawing.Color.Beige
        Me.choose_etat.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.choose_etat.ForeColor = System.Drawing.Color.SteelBlue
        Me.choose_etat.FormattingEnabled = True
        Me.choose_etat.Items.AddRange(New Object() {"Scénariste", "Dessinateur", "Dessinateur et Scénariste"})
        Me.choose_etat.Location = New System.Drawing.Point(182, 571)
        Me.choose_etat.MaximumSize = New System.Drawing.Size(1000, 0)
        Me.choose_etat.Name = "choose_etat"
        Me.choose_etat.Size = New System.Drawing.Size(208, 24)
        Me.choose_etat.TabIndex = 67
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label16.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(136, 574)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(44, 16)
        Me.Label16.TabIndex = 55
        Me.Label16.Text = "Etat * :"
        '
        'choose_deces
        '
        Me.choose_deces.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.choose_deces.BackColor = System.Drawing.Color.Beige
        Me.choose_deces.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.choose_deces.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.choose_deces.ForeColor = System.Drawing.Color.SteelBlue
        Me.choose_deces.Location = New System.Drawing.Point(182, 550)
        Me.choose_deces.MaximumSize = New System.Drawing.Size(1000, 15)
        Me.choose_deces.Name = "choose_deces"
        Me.choose_deces.Size = New System.Drawing.Size(207, 13)
        Me.choose_deces.TabIndex = 66
        Me.choose_deces.Text = "01/01/9999"
        '
        'nouv_auteur
        '
        Me.nouv_auteur.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.nouv_auteur.BackColor = System.Drawing.Color.Transparent
        Me.nouv_auteur.Cursor = System.Windows.Forms.Cursors.Hand
        Me.nouv_auteur.Image = CType(resources.GetObject("nouv_auteur.Image"), System.Drawing.Image)
        Me.nouv_auteur.Location = New System.Drawing.Point(4, 476)
        Me.nouv_auteur.Name = "nouv_auteur"
        Me.nouv_auteur.Size = New System.Drawing.Size(43, 59)
        Me.nouv_auteur.TabIndex = 58
        Me.nouv_auteur.Text = "Nouv"
        Me.nouv_auteur.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.nouv_auteur.UseCompatibleTextRendering = True
        Me.nouv_auteur.UseVisualStyleBackColor = False
        '
        'choose_name
        '
        Me.choose_name.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.choose_name.BackColor = System.Drawing.Color.Beige
        Me.choose_name.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.choose_name.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.choose_name.ForeColor = System.Drawing.Color.SteelBlue
        Me.choose_name.Location = New System.Drawing.Point(182, 487)
        Me.choose_name.MaximumSize = New System.Drawing.Size(1000, 15)
        Me.choose_name.Name = "choose_name"
        Me.choose_name.Size = New System.Drawing.Size(207, 13)
        Me.choose_name.TabIndex = 63
        '
        'create_auteur
        '
        Me.create_auteur.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.create_auteur.BackColor = System.Drawing.Color.Transparent
        Me.create_auteur.Cursor = System.Windows.Forms.Cursors.Hand
        Me.create_auteur.Image = CType(resources.GetObject("create_auteur.Image"), System.Drawing.Image)
        Me.create_auteur.Location = New System.Drawing.Point(51, 476)
        Me.create_auteur.Name = "create_auteur"
        Me.create_auteur.Size = New System.Drawing.Size(43, 59)
        Me.create_auteur.TabIndex = 59
        Me.create_auteur.Text = "Créer"
        Me.create_auteur.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.create_auteur.UseCompatibleTextRendering = True
        Me.create_auteur.UseVisualStyleBackColor = False
        '
        'SplitContainer5
        '
        Me.SplitContainer5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer5.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer5.Name = "SplitContainer5"
        Me.SplitContainer5.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer5.Panel1
        '
        Me.SplitContainer5.Panel1.Controls.Add(Me.Label2)
        Me.SplitContainer5.Panel1.Controls.Add(Me.albumsofthisscenar_view)
        '
        'SplitContainer5.Panel2
        '
        Me.SplitContainer5.Panel2.Controls.Add(Me.Label8)
        Me.SplitContainer5.Panel2.Controls.Add(Me.albumsofthisdessin_view)
        Me.SplitContainer5.Size = New System.Drawing.Size(453, 637)
        Me.SplitContainer5.SplitterDistance = 314
        Me.SplitContainer5.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label2.Font = New System.Drawing.Font("Trebuchet MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.LightGreen
        Me.Label2.Location = New System.Drawing.Point(3, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(450, 24)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "AUCUN AUTEUR SELECTIONE"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'albumsofthisscenar_view
        '
        Me.albumsofthisscenar_view.AllowUserToAddRows = False
        Me.albumsofthisscenar_view.AllowUserToDeleteRows = False
        Me.albumsofthisscenar_view.AllowUserToOrderColumns = True
        Me.albumsofthisscenar_view.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.albumsofthisscenar_view.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.albumsofthisscenar_view.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.albumsofthisscenar_view.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.LightSkyBlue
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.MidnightBlue
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.albumsofthisscenar_view.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.albumsofthisscenar_view.ColumnHeadersHeight = 25
        Me.albumsofthisscenar_view.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SérieDataGridViewTextBoxColumn1, Me.NumeroDataGridViewTextBoxColumn1, Me.TitreDataGridViewTextBoxColumn1, Me.ScénaristeDataGridViewTextBoxColumn1, Me.DessinateurDataGridViewTextBoxColumn1, Me.DLDataGridViewTextBoxColumn1, Me.EditionDataGridViewTextBoxColumn1, Me.PrixAchatDataGridViewTextBoxColumn1, Me.DateAchatDataGridViewTextBoxColumn1, Me.LieuAchatDataGridViewTextBoxColumn1, Me.EditeurDataGridViewTextBoxColumn1, Me.CollectionDataGridViewTextBoxColumn1, Me.NbPlanchesDataGridViewTextBoxColumn1, Me.CoteDataGridViewTextBoxColumn1, Me.StyleDataGridViewTextBoxColumn2, Me.CommentairesPersonnelsDataGridViewTextBoxColumn1})
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.MediumAquamarine
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.SteelBlue
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.albumsofthisscenar_view.DefaultCellStyle = DataGridViewCellStyle5
        Me.albumsofthisscenar_view.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.albumsofthisscenar_view.Location = New System.Drawing.Point(0, 27)
        Me.albumsofthisscenar_view.Name = "albumsofthisscenar_view"
        Me.albumsofthisscenar_view.ReadOnly = True
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.albumsofthisscenar_view.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.albumsofthisscenar_view.RowHeadersVisible = False
        Me.albumsofthisscenar_view.Size = New System.Drawing.Size(447, 284)
        Me.albumsofthisscenar_view.TabIndex = 9
        '
        'SérieDataGridViewTextBoxColumn1
        '
        Me.SérieDataGridViewTextBoxColumn1.DataPropertyName = "Série"
        Me.SérieDataGridViewTextBoxColumn1.HeaderText = "Série"
        Me.SérieDataGridViewTextBoxColumn1.Name = "SérieDataGridViewTextBoxColumn1"
        Me.SérieDataGridViewTextBoxColumn1.ReadOnly = True
        Me.SérieDataGridViewTextBoxColumn1.Width = 61
        '
        'NumeroDataGridViewTextBoxColumn1
        '
        Me.NumeroDataGridViewTextBoxColumn1.DataPropertyName = "Numero"
        Me.NumeroDataGridViewTextBoxColumn1.HeaderText = "Numero"
        Me.NumeroDataGridViewTextBoxColumn1.Name = "NumeroDataGridViewTextBoxColumn1"
        Me.NumeroDataGridViewTextBoxColumn1.ReadOnly = True
        Me.NumeroDataGridViewTextBoxColumn1.Width = 76
        '
        'TitreDataGridViewTextBoxColumn1
        '
        Me.TitreDataGridViewTextBoxColumn1.DataPropertyName = "Titre"
        Me.TitreDataGridViewTextBoxColumn1.HeaderText = "Titre"
        Me.TitreDataGridViewTextBoxColumn1.Name = "TitreDataGridViewTextBoxColumn1"
        Me.TitreDataGridViewTextBoxColumn1.ReadOnly = True
        Me.TitreDataGridViewTextBoxColumn1.Width = 58
        '
        'ScénaristeDataGridViewTextBoxColumn1
        '
        Me.ScénaristeDataGridViewTextBoxColumn1.DataPropertyName = "Scénariste"
        Me.ScénaristeDataGridViewTextBoxColumn1.HeaderText = "Scénariste"
        Me.ScénaristeDataGridViewTextBoxColumn1.Name = "ScénaristeDataGridViewTextBoxColumn1"
        Me.ScénaristeDataGridViewTextBoxColumn1.ReadOnly = True
        Me.ScénaristeDataGridViewTextBoxColumn1.Width = 91
        '
        'DessinateurDataGridViewTextBoxColumn1
        '
        Me.DessinateurDataGridViewTextBoxColumn1.DataPropertyName = "Dessinateur"
        Me.DessinateurDataGridViewTextBoxColumn1.HeaderText = "Dessinateur"
        Me.DessinateurDataGridViewTextBoxColumn1.Name = "DessinateurDataGridViewTextBoxColumn1"
        Me.DessinateurDataGridViewTextBoxColumn1.ReadOnly = True
        Me.DessinateurDataGridViewTextBoxColumn1.Width = 98
        '
        'DLDataGridViewTextBoxColumn1
        '
        Me.DLDataGridViewTextBoxColumn1.DataPropertyName = "DL"
        Me.DLDataGridViewTextBoxColumn1.HeaderText = "DL"
        Me.DLDataGridViewTextBoxColumn1.Name = "DLDataGridViewTextBoxColumn1"
        Me.DLDataGridViewTextBoxColumn1.ReadOnly = True
        Me.DLDataGridViewTextBoxColumn1.Width = 45
        '
        'EditionDataGridViewTextBoxColumn1
        '
        Me.EditionDataGridViewTextBoxColumn1.DataPropertyName = "Edition"
        Me.EditionDataGridViewTextBoxColumn1.HeaderText = "Edition"
        Me.EditionDataGridViewTextBoxColumn1.Name = "EditionDataGridViewTextBoxColumn1"
        Me.EditionDataGridViewTextBoxColumn1.ReadOnly = True
        Me.EditionDataGridViewTextBoxColumn1.Width = 69
        '
        'PrixAchatDataGridViewTextBoxColumn1
        '
        Me.PrixAchatDataGridViewTextBoxColumn1.DataPropertyName = "PrixAchat"
        Me.PrixAchatDataGridViewTextBoxColumn1.HeaderText = "PrixAchat"
        Me.PrixAchatDataGridViewTextBoxColumn1.Name = "PrixAchatDataGridViewTextBoxColumn1"
        Me.PrixAchatDataGridViewTextBoxColumn1.ReadOnly = True
        Me.PrixAchatDataGridViewTextBoxColumn1.Width = 84
        '
        'DateAchatDataGridViewTextBoxColumn1
        '
        Me.DateAchatDataGridViewTextBoxColumn1.DataPropertyName = "DateAchat"
        Me.DateAchatDataGridViewTextBoxColumn1.HeaderText = "DateAchat"
        Me.DateAchatDataGridViewTextBoxColumn1.Name = "DateAchatDataGridViewTextBoxColumn1"
        Me.DateAchatDataGridViewTextBoxColumn1.ReadOnly = True
        Me.DateAchatDataGridViewTextBoxColumn1.Width = 89
        '
        'LieuAchatDataGridViewTextBoxColumn1
        '
        Me.LieuAchatDataGridViewTextBoxColumn1.DataPropertyName = "LieuAchat"
        Me.LieuAchatDataGridViewTextBoxColumn1.HeaderText = "LieuAchat"
        Me.LieuAchatDataGridViewTextBoxColumn1.Name = "LieuAchatDataGridViewTextBoxColumn1"
        Me.LieuAchatDataGridViewTextBoxColumn1.ReadOnly = True
        Me.LieuAchatDataGridViewTextBoxColumn1.Width = 86
        '
        'EditeurDataGridViewTextBoxColumn1
        '
        Me.EditeurDataGridViewTextBoxColumn1.DataPropertyName = "Editeur"
        Me.EditeurDataGridViewTextBoxColumn1.HeaderText = "Editeur"
        Me.EditeurDataGridViewTextBoxColumn1.Name = "EditeurDataGridViewTextBoxColumn1"
        Me.EditeurDataGridViewTextBoxColumn1.ReadOnly = True
        Me.EditeurDataGridViewTextBoxColumn1.Width = 71
        '
        'CollectionDataGridViewTextBoxColumn1
        '
        Me.CollectionDataGridViewTextBoxColumn1.DataPropertyName = "Collection"
        Me.CollectionDataGridViewTextBoxColumn1.HeaderText = "Collection"
        Me.CollectionDataGridViewTextBoxColumn1.Name = "CollectionDataGridViewTextBoxColumn1"
        Me.CollectionDataGridViewTextBoxColumn1.ReadOnly = True
        Me.CollectionDataGridViewTextBoxColumn1.Width = 86
        '
        'NbPlanchesDataGridViewTextBoxColumn1
        '
        Me.NbPlanchesDataGridViewTextBoxColumn1.DataPropertyName = "NbPlanches"
        Me.NbPlanchesDataGridViewTextBoxColumn1.HeaderText = "NbPlanches"
        Me.NbPlanchesDataGridViewTextBoxColumn1.Name = "NbPlanchesDataGridViewTextBoxColumn1"
        Me.NbPlanchesDataGridViewTextBoxColumn1.ReadOnly = True
        Me.NbPlanchesDataGridViewTextBoxColumn1.Width = 96
        '
        'CoteDataGridViewTextBoxColumn1
        '
        Me.CoteDataGridViewTextBoxColumn1.DataPropertyName = "Cote"
        Me.CoteDataGridViewTextBoxColumn1.HeaderText = "Cote"
        Me.CoteDataGridViewTextBoxColumn1.Name = "CoteDataGridViewTextBoxColumn1"
        Me.CoteDataGridViewTextBoxColumn1.ReadOnly = True
        Me.CoteDataGridViewTextBoxColumn1.Width = 57
        '
        'StyleDataGridViewTextBoxColumn2
        '
        Me.StyleDataGridViewTextBoxColumn2.DataPropertyName = "Style"
        Me.StyleDataGridViewTextBoxColumn2.HeaderText = "Style"
        Me.StyleDataGridViewTextBoxColumn2.Name = "StyleDataGridViewTextBoxColumn2"
        Me.StyleDataGridViewTextBoxColumn2.ReadOnly = True
        Me.StyleDataGridViewTextBoxColumn2.Width = 59
        '
        'CommentairesPersonnelsDataGridViewTextBoxColumn1
        '
        Me.CommentairesPersonnelsDataGridViewTextBoxColumn1.DataPropertyName = "CommentairesPersonnels"
        Me.CommentairesPersonnelsDataGridViewTextBoxColumn1.HeaderText = "CommentairesPersonnels"
        Me.CommentairesPersonnelsDataGridViewTextBoxColumn1.Name = "CommentairesPersonnelsDataGridViewTextBoxColumn1"
        Me.CommentairesPersonnelsDataGridViewTextBoxColumn1.ReadOnly = True
        Me.CommentairesPersonnelsDataGridViewTextBoxColumn1.Width = 176
        '
        'Label8
        '
        Me.Label8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label8.Font = New System.Drawing.Font("Trebuchet MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.LightCoral
        Me.Label8.Location = New System.Drawing.Point(4, -1)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(449, 24)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "AUCUN AUTEUR SELECTIONE"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'albumsofthisdessin_view
        '
        Me.albumsofthisdessin_view.AllowUserToAddRows = False
        Me.albumsofthisdessin_view.AllowUserToDeleteRows = False
        Me.albumsofthisdessin_view.AllowUserToOrderColumns = True
        Me.albumsofthisdessin_view.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.albumsofthisdessin_view.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.albumsofthisdessin_view.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.albumsofthisdessin_view.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.LightSkyBlue
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.MidnightBlue
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.albumsofthisdessin_view.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.albumsofthisdessin_view.ColumnHeadersHeight = 25
        Me.albumsofthisdessin_view.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SérieDataGridViewTextBoxColumn2, Me.NumeroDataGridViewTextBoxColumn2, Me.TitreDataGridViewTextBoxColumn2, Me.ScénaristeDataGridViewTextBoxColumn2, Me.DessinateurDataGridViewTextBoxColumn2, Me.DLDataGridViewTextBoxColumn2, Me.EditionDataGridViewTextBoxColumn2, Me.PrixAchatDataGridViewTextBoxColumn2, Me.DateAchatDataGridViewTextBoxColumn2, Me.LieuAchatDataGridViewTextBoxColumn2, Me.EditeurDataGridViewTextBoxColumn2, Me.CollectionDataGridViewTextBoxColumn2, Me.NbPlanchesDataGridViewTextBoxColumn2, Me.CoteDataGridViewTextBoxColumn2, Me.StyleDataGridViewTextBoxColumn3, Me.CommentairesPersonnelsDataGridViewTextBoxColumn2})
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.Tomato
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.SteelBlue
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.albumsofthisdessin_view.DefaultCellStyle = DataGridViewCellStyle8
        Me.albumsofthisdessin_view.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.albumsofthisdessin_view.Location = New System.Drawing.Point(0, 26)
        Me.albumsofthisdessin_view.Name = "albumsofthisdessin_view"
        Me.albumsofthisdessin_view.ReadOnly = True
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.albumsofthisdessin_view.RowHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.albumsofthisdessin_view.RowHeadersVisible = False
        Me.albumsofthisdessin_view.Size = New System.Drawing.Size(447, 293)
        Me.albumsofthisdessin_view.TabIndex = 8
        '
        'SérieDataGridViewTextBoxColumn2
        '
        Me.SérieDataGridViewTextBoxColumn2.DataPropertyName = "Série"
        Me.SérieDataGridViewTextBoxColumn2.HeaderText = "Série"
        Me.SérieDataGridViewTextBoxColumn2.Name = "SérieDataGridViewTextBoxColumn2"
        Me.SérieDataGridViewTextBoxColumn2.ReadOnly = True
        Me.SérieDataGridViewTextBoxColumn2.Width = 61
        '
        'NumeroDataGridViewTextBoxColumn2
        '
        Me.NumeroDataGridViewTextBoxColumn2.DataPropertyName = "Numero"
        Me.NumeroDataGridViewTextBoxColumn2.HeaderText = "Numero"
        Me.NumeroDataGridViewTextBoxColumn2.Name = "NumeroDataGridViewTextBoxColumn2"
        Me.NumeroDataGridViewTextBoxColumn2.ReadOnly = True
        Me.NumeroDataGridViewTextBoxColumn2.Width = 76
        '
        'TitreDataGridViewTextBoxColumn2
        '
        Me.TitreDataGridViewTextBoxColumn2.DataPropertyName = "Titre"
        Me.TitreDataGridViewTextBoxColumn2.HeaderText = "Titre"
        Me.TitreDataGridViewTextBoxColumn2.Name = "TitreDataGridViewTextBoxColumn2"
        Me.TitreDataGridViewTextBoxColumn2.ReadOnly = True
        Me.TitreDataGridViewTextBoxColumn2.Width = 58
        '
        'ScénaristeDataGridViewTextBoxColumn2
        '
        Me.ScénaristeDataGridViewTextBoxColumn2.DataPropertyName = "Scénariste"
        Me.ScénaristeDataGridViewTextBoxColumn2.HeaderText = "Scénariste"
        Me.ScénaristeDataGridViewTextBoxColumn2.Name = "ScénaristeDataGridViewTextBoxColumn2"
        Me.ScénaristeDataGridViewTextBoxColumn2.ReadOnly = True
        Me.ScénaristeDataGridViewTextBoxColumn2.Width = 91
        '
        'DessinateurDataGridViewTextBoxColumn2
        '
        Me.DessinateurDataGridViewTextBoxColumn2.DataPropertyName = "Dessinateur"
        Me.DessinateurDataGridViewTextBoxColumn2.HeaderText = "Dessinateur"
        Me.DessinateurDataGridViewTextBoxColumn2.Name = "DessinateurDataGridViewTextBoxColumn2"
        Me.DessinateurDataGridViewTextBoxColumn2.ReadOnly = True
        Me.DessinateurDataGridViewTextBoxColumn2.Width = 98
        '
        'DLDataGridViewTextBoxColumn2
        '
        Me.DLDataGridViewTextBoxColumn2.DataPropertyName = "DL"
        Me.DLDataGridViewTextBoxColumn2.HeaderText = "DL"
        Me.DLDataGridViewTextBoxColumn2.Name = "DLDataGridViewTextBoxColumn2"
        Me.DLDataGridViewTextBoxColumn2.ReadOnly = True
        Me.DLDataGridViewTextBoxColumn2.Width = 45
        '
        'EditionDataGridViewTextBoxColumn2
        '
        Me.EditionDataGridViewTextBoxColumn2.DataPropertyName = "Edition"
        Me.EditionDataGridViewTextBoxColumn2.HeaderText = "Edition"
        Me.EditionDataGridViewTextBoxColumn2.Name = "EditionDataGridViewTextBoxColumn2"
        Me.EditionDataGridViewTextBoxColumn2.ReadOnly = True
        Me.EditionDataGridViewTextBoxColumn2.Width = 69
        '
        'PrixAchatDataGridViewTextBoxColumn2
        '
        Me.PrixAchatDataGridViewTextBoxColumn2.DataPropertyName = "PrixAchat"
        Me.PrixAchatDataGridViewTextBoxColumn2.HeaderText = "PrixAchat"
        Me.PrixAchatDataGridViewTextBoxColumn2.Name = "PrixAchatDataGridViewTextBoxColumn2"
        Me.PrixAchatDataGridViewTextBoxColumn2.ReadOnly = True
        Me.PrixAchatDataGridViewTextBoxColumn2.Width = 84
        '
        'DateAchatDataGridViewTextBoxColumn2
        '
        Me.DateAchatDataGridViewTextBoxColumn2.DataPropertyName = "DateAchat"
        Me.DateAchatDataGridViewTextBoxColumn2.HeaderText = "DateAchat"
        Me.DateAchatDataGridViewTextBoxColumn2.Name = "DateAchatDataGridViewTextBoxColumn2"
        Me.DateAchatDataGridViewTextBoxColumn2.ReadOnly = True
        Me.DateAchatDataGridViewTextBoxColumn2.Width = 89
        '
        'LieuAchatDataGridViewTextBoxColumn2
        '
        Me.LieuAchatDataGridViewTextBoxColumn2.DataPropertyName = "LieuAchat"
        Me.LieuAchatDataGridViewTextBoxColumn2.HeaderText = "LieuAchat"
        Me.LieuAchatDataGridViewTextBoxColumn2.Name = "LieuAchatDataGridViewTextBoxColumn2"
        Me.LieuAchatDataGridViewTextBoxColumn2.ReadOnly = True
        Me.LieuAchatDataGridViewTextBoxColumn2.Width = 86
        '
        'EditeurDataGridViewTextBoxColumn2
        '
        Me.EditeurDataGridViewTextBoxColumn2.DataPropertyName = "Editeur"
        Me.EditeurDataGridViewTextBoxColumn2.HeaderText = "Editeur"
        Me.EditeurDataGridViewTextBoxColumn2.Name = "EditeurDataGridViewTextBoxColumn2"
        Me.EditeurDataGridViewTextBoxColumn2.ReadOnly = True
        Me.EditeurDataGridViewTextBoxColumn2.Width = 71
        '
        'CollectionDataGridViewTextBoxColumn2
        '
        Me.CollectionDataGridViewTextBoxColumn2.DataPropertyName = "Collection"
        Me.CollectionDataGridViewTextBoxColumn2.HeaderText = "Collection"
        Me.CollectionDataGridViewTextBoxColumn2.Name = "CollectionDataGridViewTextBoxColumn2"
        Me.CollectionDataGridViewTextBoxColumn2.ReadOnly = True
        Me.CollectionDataGridViewTextBoxColumn2.Width = 86
        '
        'NbPlanchesDataGridViewTextBoxColumn2
        '
        Me.NbPlanchesDataGridViewTextBoxColumn2.DataPropertyName = "NbPlanches"
        Me.NbPlanchesDataGridViewTextBoxColumn2.HeaderText = "NbPlanches"
        Me.NbPlanchesDataGridViewTextBoxColumn2.Name = "NbPlanchesDataGridViewTextBoxColumn2"
        Me.NbPlanchesDataGridViewTextBoxColumn2.ReadOnly = True
        Me.NbPlanchesDataGridViewTextBoxColumn2.Width = 96
        '
        'CoteDataGridViewTextBoxColumn2
        '
        Me.CoteDataGridViewTextBoxColumn2.DataPropertyName = "Cote"
        Me.CoteDataGridViewTextBoxColumn2.HeaderText = "Cote"
        Me.CoteDataGridViewTextBoxColumn2.Name = "CoteDataGridViewTextBoxColumn2"
        Me.CoteDataGridViewTextBoxColumn2.ReadOnly = True
        Me.CoteDataGridViewTextBoxColumn2.Width = 57
        '
        'StyleDataGridViewTextBoxColumn3
        '
        Me.StyleDataGridViewTextBoxColumn3.DataPropertyName = "Style"
        Me.StyleDataGridViewTextBoxColumn3.HeaderText = "Style"
        Me.StyleDataGridViewTextBoxColumn3.Name = "StyleDataGridViewTextBoxColumn3"
        Me.StyleDataGridViewTextBoxColumn3.ReadOnly = True
        Me.StyleDataGridViewTextBoxColumn3.Width = 59
        '
        'CommentairesPersonnelsDataGridViewTextBoxColumn2
        '
        Me.CommentairesPersonnelsDataGridViewTextBoxColumn2.DataPropertyName = "CommentairesPersonnels"
        Me.CommentairesPersonnelsDataGridViewTextBoxColumn2.HeaderText = "CommentairesPersonnels"
        Me.CommentairesPersonnelsDataGridViewTextBoxColumn2.Name = "CommentairesPersonnelsDataGridViewTextBoxColumn2"
        Me.CommentairesPersonnelsDataGridViewTextBoxColumn2.ReadOnly = True
        Me.CommentairesPersonnelsDataGridViewTextBoxColumn2.Width = 176
        '
        'nomdelauteur
        '
        Me.nomdelauteur.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.nomdelauteur.BackColor = System.Drawing.Color.CornflowerBlue
        Me.nomdelauteur.Font = New System.Drawing.Font("Trebuchet MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nomdelauteur.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.nomdelauteur.Location = New System.Drawing.Point(320, 33)
        Me.nomdelauteur.Name = "nomdelauteur"
        Me.nomdelauteur.Size = New System.Drawing.Size(512, 24)
        Me.nomdelauteur.TabIndex = 12
        Me.nomdelauteur.Text = "AUCUN AUTEUR SELECTIONE"
        Me.nomdelauteur.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'nbr_auteurs_view
        '
        Me.nbr_auteurs_view.AutoSize = True
        Me.nbr_auteurs_view.BackColor = System.Drawing.Color.CornflowerBlue
        Me.nbr_auteurs_view.Font = New System.Drawing.Font("Trebuchet MS", 11.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nbr_auteurs_view.ForeColor = System.Drawing.Color.White
        Me.nbr_auteurs_view.Location = New System.Drawing.Point(10, 31)
        Me.nbr_auteurs_view.Name = "nbr_auteurs_view"
        Me.nbr_auteurs_view.Size = New System.Drawing.Size(90, 20)
        Me.nbr_auteurs_view.TabIndex = 7
        Me.nbr_auteurs_view.Text = "nbr_auteurs"
        '
        'auteurs_label
        '
        Me.auteurs_label.AutoSize = True
        Me.auteurs_label.BackColor = System.Drawing.Color.CornflowerBlue
        Me.auteurs_label.Font = New System.Drawing.Font("Trebuchet MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.auteurs_label.ForeColor = System.Drawing.Color.NavajoWhite
        Me.auteurs_label.Location = New System.Drawing.Point(10, 7)
        Me.auteurs_label.Name = "auteurs_label"
        Me.auteurs_label.Size = New System.Drawing.Size(79, 24)
        Me.auteurs_label.TabIndex = 5
        Me.auteurs_label.Text = "Auteurs"
        '
        'TabPara
        '
        Me.TabPara.BackColor = System.Drawing.Color.CornflowerBlue
        Me.TabPara.Controls.Add(Me.PictureBox10)
        Me.TabPara.Controls.Add(Me.Panel13)
        Me.TabPara.Controls.Add(Me.nbr_para)
        Me.TabPara.Controls.Add(Me.Label45)
        Me.TabPara.Controls.Add(Me.selected_object_name)
        Me.TabPara.Location = New System.Drawing.Point(4, 4)
        Me.TabPara.Name = "TabPara"
        Me.TabPara.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPara.Size = New System.Drawing.Size(852, 697)
        Me.TabPara.TabIndex = 5
        Me.TabPara.Text = "Para BD"
        Me.TabPara.ToolTipText = "Gérer le Para BD"
        '
        'PictureBox10
        '
        Me.PictureBox10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(800, 0)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(39, 31)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox10.TabIndex = 86
        Me.PictureBox10.TabStop = False
        '
        'Panel13
        '
        Me.Panel13.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel13.Controls.Add(Me.SplitContainer6)
        Me.Panel13.Location = New System.Drawing.Point(0, 54)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(846, 637)
        Me.Panel13.TabIndex = 85
        '
        'SplitContainer6
        '
        Me.SplitContainer6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer6.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer6.Name = "SplitContainer6"
        '
        'SplitContainer6.Panel1
        '
        Me.SplitContainer6.Panel1.Controls.Add(Me.view_para)
        '
        'SplitContainer6.Panel2
        '
        Me.SplitContainer6.Panel2.Controls.Add(Me.SplitContainer7)
        Me.SplitContainer6.Size = New System.Drawing.Size(846, 637)
        Me.SplitContainer6.SplitterDistance = 391
        Me.SplitContainer6.TabIndex = 0
        '
        'view_para
        '
        Me.view_para.AllowUserToAddRows = False
        Me.view_para.AllowUserToDeleteRows = False
        Me.view_para.AllowUserToOrderColumns = True
        Me.view_para.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.view_para.AutoGenerateColumns = False
        Me.view_para.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.view_para.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.view_para.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.LightSkyBlue
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.MidnightBlue
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.view_para.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.view_para.ColumnHeadersHeight = 25
        Me.view_para.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SérieDataGridViewTextBoxColumn3, Me.NomDataGridViewTextBoxColumn, Me.FabricantDataGridViewTextBoxColumn, Me.DateSortieDataGridViewTextBoxColumn, Me.DateAchatDataGridViewTextBoxColumn3, Me.LieuAchatDataGridViewTextBoxColumn3, Me.PrixAchatDataGridViewTextBoxColumn3, Me.CoteDataGridViewTextBoxColumn3, Me.PhotoDataGridViewTextBoxColumn})
        Me.view_para.DataSource = Me.PARABindingSource
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.NavajoWhite
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.SteelBlue
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.view_para.DefaultCellStyle = DataGridViewCellStyle11
        Me.view_para.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.view_para.Location = New System.Drawing.Point(6, 3)
        Me.view_para.Name = "view_para"
        Me.view_para.ReadOnly = True
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.view_para.RowHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.view_para.RowHeadersVisible = False
        Me.view_para.Size = New System.Drawing.Size(383, 631)
        Me.view_para.TabIndex = 2
        '
        'SérieDataGridViewTextBoxColumn3
        '
        Me.SérieDataGridViewTextBoxColumn3.DataPropertyName = "Série"
        Me.SérieDataGridViewTextBoxColumn3.HeaderText = "Série"
        Me.SérieDataGridViewTextBoxColumn3.Name = "SérieDataGridViewTextBoxColumn3"
        Me.SérieDataGridViewTextBoxColumn3.ReadOnly = True
        Me.SérieDataGridViewTextBoxColumn3.Width = 61
        '
        'NomDataGridViewTextBoxColumn
        '
        Me.NomDataGridViewTextBoxColumn.DataPropertyName = "Nom"
        Me.NomDataGridViewTextBoxColumn.HeaderText = "Nom"
        Me.NomDataGridViewTextBoxColumn.Name = "NomDataGridViewTextBoxColumn"
        Me.NomDataGridViewTextBoxColumn.ReadOnly = True
        Me.NomDataGridViewTextBoxColumn.Width = 57
        '
        'FabricantDataGridViewTextBoxColumn
        '
        Me.FabricantDataGridViewTextBoxColumn.DataPropertyName = "Fabricant"
        Me.FabricantDataGridViewTextBoxColumn.HeaderText = "Fabricant"
        Me.FabricantDataGridViewTextBoxColumn.Name = "FabricantDataGridViewTextBoxColumn"
        Me.FabricantDataGridViewTextBoxColumn.ReadOnly = True
        Me.FabricantDataGridViewTextBoxColumn.Width = 84
        '
        'DateSortieDataGridViewTextBoxColumn
        '
        Me.DateSortieDataGridViewTextBoxColumn.DataPropertyName = "DateSortie"
        Me.DateSortieDataGridViewTextBoxColumn.HeaderText = "DateSortie"
        Me.DateSortieDataGridViewTextBoxColumn.Name = "DateSortieDataGridViewTextBoxColumn"
        Me.DateSortieDataGridViewTextBoxColumn.ReadOnly = True
        Me.DateSortieDataGridViewTextBoxColumn.Width = 91
        '
        'DateAchatDataGridViewTextBoxColumn3
        '
        Me.DateAchatDataGridViewTextBoxColumn3.DataPropertyName = "DateAchat"
        Me.DateAchatDataGridViewTextBoxColumn3.HeaderText = "DateAchat"
        Me.DateAchatDataGridViewTextBoxColumn3.Name = "DateAchatDataGridViewTextBoxColumn3"
        Me.DateAchatDataGridViewTextBoxColumn3.ReadOnly = True
        Me.DateAchatDataGridViewTextBoxColumn3.Width = 89
        '
        'LieuAchatDataGridViewTextBoxColumn3
        '
        Me.LieuAchatDataGridViewTextBoxColumn3.DataPropertyName = "LieuAchat"
        Me.LieuAchatDataGridViewTextBoxColumn3.HeaderText = "LieuAchat"
        Me.LieuAchatDataGridViewTextBoxColumn3.Name = "LieuAchatDataGridViewTextBoxColumn3"
        Me.LieuAchatDataGridViewTextBoxColumn3.ReadOnly = True
        Me.LieuAchatDataGridViewTextBoxColumn3.Width = 86
        '
        'PrixAchatDataGridViewTextBoxColumn3
        '
        Me.PrixAchatDataGridViewTextBoxColumn3.DataPropertyName = "PrixAchat"
        Me.PrixAchatDataGridViewTextBoxColumn3.HeaderText = "PrixAchat"
        Me.PrixAchatDataGridViewTextBoxColumn3.Name = "PrixAchatDataGridViewTextBoxColumn3"
        Me.PrixAchatDataGridViewTextBoxColumn3.ReadOnly = True
        Me.PrixAchatDataGridViewTextBoxColumn3.Width = 84
        '
        'CoteDataGridViewTextBoxColumn3
        '
        Me.CoteDataGridViewTextBoxColumn3.DataPropertyName = "Cote"
        Me.CoteDataGridViewTextBoxColumn3.HeaderText = "Cote"
        Me.CoteDataGridViewTextBoxColumn3.Name = "CoteDataGridViewTextBoxColumn3"
        Me.CoteDataGridViewTextBoxColumn3.ReadOnly = True
        Me.CoteDataGridViewTextBoxColumn3.Width = 57
        '
        'PhotoDataGridViewTextBoxColumn
        '
        Me.PhotoDataGridViewTextBoxColumn.DataPropertyName = "Photo"
        Me.PhotoDataGridViewTextBoxColumn.HeaderText = "Photo"
        Me.PhotoDataGridViewTextBoxColumn.Name = "PhotoDataGridViewTextBoxColumn"
        Me.PhotoDataGridViewTextBoxColumn.ReadOnly = True
        Me.PhotoDataGridViewTextBoxColumn.Width = 63
        '
        'PARABindingSource
        '
        Me.PARABindingSource.DataMember = "PARA"
        Me.PARABindingSource.DataSource = Me.ParaDataSet
        '
        'ParaDataSet
        '
        Me.ParaDataSet.DataSetName = "ParaDataSet"
        Me.ParaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SplitContainer7
        '
        Me.SplitContainer7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer7.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer7.Name = "SplitContainer7"
        Me.SplitContainer7.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer7.Panel1
        '
        Me.SplitContainer7.Panel1.Controls.Add(Me.parabd_preview)
        '
        'SplitContainer7.Panel2
        '
        Me.SplitContainer7.Panel2.BackColor = System.Drawing.Color.CornflowerBlue
        Me.SplitContainer7.Panel2.Controls.Add(Me.para_choose_cote)
        Me.SplitContainer7.Panel2.Controls.Add(Me.Label47)
        Me.SplitContainer7.Panel2.Controls.Add(Me.para_choose_prixachat)
        Me.SplitContainer7.Panel2.Controls.Add(Me.Label46)
        Me.SplitContainer7.Panel2.Controls.Add(Me.para_choose_dateachat)
        Me.SplitContainer7.Panel2.Controls.Add(Me.Label44)
        Me.SplitContainer7.Panel2.Controls.Add(Me.para_choose_lieuachat)
        Me.SplitContainer7.Panel2.Controls.Add(Me.Label43)
        Me.SplitContainer7.Panel2.Controls.Add(Me.para_choose_serie)
        Me.SplitContainer7.Panel2.Controls.Add(Me.Label42)
        Me.SplitContainer7.Panel2.Controls.Add(Me.open_photos_folder)
        Me.SplitContainer7.Panel2.Controls.Add(Me.para_photo_enregistrer)
        Me.SplitContainer7.Panel2.Controls.Add(Me.para_photo_parcourir)
        Me.SplitContainer7.Panel2.Controls.Add(Me.para_choose_photo)
        Me.SplitContainer7.Panel2.Controls.Add(Me.Label41)
        Me.SplitContainer7.Panel2.Controls.Add(Me.para_nouv)
        Me.SplitContainer7.Panel2.Controls.Add(Me.para_choose_datesortie)
        Me.SplitContainer7.Panel2.Controls.Add(Me.para_creer)
        Me.SplitContainer7.Panel2.Controls.Add(Me.para_choose_nom)
        Me.SplitContainer7.Panel2.Controls.Add(Me.para_choose_fabricant)
        Me.SplitContainer7.Panel2.Controls.Add(Me.Label36)
        Me.SplitContainer7.Panel2.Controls.Add(Me.para_modif)
        Me.SplitContainer7.Panel2.Controls.Add(Me.Label37)
        Me.SplitContainer7.Panel2.Controls.Add(Me.para_suppr)
        Me.SplitContainer7.Panel2.Controls.Add(Me.Label38)
        Me.SplitContainer7.Size = New System.Drawing.Size(451, 637)
        Me.SplitContainer7.SplitterDistance = 314
        Me.SplitContainer7.TabIndex = 0
        '
        'parabd_preview
        '
        Me.parabd_preview.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.parabd_preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.parabd_preview.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.parabd_preview.Location = New System.Drawing.Point(0, 3)
        Me.parabd_preview.Name = "parabd_preview"
        Me.parabd_preview.Size = New System.Drawing.Size(448, 308)
        Me.parabd_preview.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.parabd_preview.TabIndex = 0
        Me.parabd_preview.TabStop = False
        '
        'para_choose_cote
        '
        Me.para_choose_cote.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.para_choose_cote.BackColor = System.Drawing.Color.Beige
        Me.para_choose_cote.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.para_choose_cote.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.para_choose_cote.ForeColor = System.Drawing.Color.SteelBlue
        Me.para_choose_cote.Location = New System.Drawing.Point(87, 181)
        Me.para_choose_cote.MaximumSize = New System.Drawing.Size(1000, 15)
        Me.para_choose_cote.Name = "para_choose_cote"
        Me.para_choose_cote.Size = New System.Drawing.Size(358, 13)
        Me.para_choose_cote.TabIndex = 94
        Me.para_choose_cote.Text = "0"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label47.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label47.ForeColor = System.Drawing.Color.White
        Me.Label47.Location = New System.Drawing.Point(41, 178)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(46, 16)
        Me.Label47.TabIndex = 93
        Me.Label47.Text = "Cote * :"
        '
        'para_choose_prixachat
        '
        Me.para_choose_prixachat.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.para_choose_prixachat.BackColor = System.Drawing.Color.Beige
        Me.para_choose_prixachat.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.para_choose_prixachat.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.para_choose_prixachat.ForeColor = System.Drawing.Color.SteelBlue
        Me.para_choose_prixachat.Location = New System.Drawing.Point(87, 160)
        Me.para_choose_prixachat.MaximumSize = New System.Drawing.Size(1000, 15)
        Me.para_choose_prixachat.Name = "para_choose_prixachat"
        Me.para_choose_prixachat.Size = New System.Drawing.Size(358, 13)
        Me.para_choose_prixachat.TabIndex = 92
        Me.para_choose_prixachat.Text = "0"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label46.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label46.ForeColor = System.Drawing.Color.White
        Me.Label46.Location = New System.Drawing.Point(12, 158)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(75, 16)
        Me.Label46.TabIndex = 91
        Me.Label46.Text = "Prix Achat * :"
        '
        'para_choose_dateachat
        '
        Me.para_choose_dateachat.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.para_choose_dateachat.BackColor = System.Drawing.Color.Beige
        Me.para_choose_dateachat.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.para_choose_dateachat.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.para_choose_dateachat.ForeColor = System.Drawing.Color.SteelBlue
        Me.para_choose_dateachat.Location = New System.Drawing.Point(87, 118)
        Me.para_choose_dateachat.MaximumSize = New System.Drawing.Size(1000, 15)
        Me.para_choose_dateachat.Name = "para_choose_dateachat"
        Me.para_choose_dateachat.Size = New System.Drawing.Size(358, 13)
        Me.para_choose_dateachat.TabIndex = 90
        Me.para_choose_dateachat.Text = "01/01/9999"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label44.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label44.ForeColor = System.Drawing.Color.White

    End Sub
End Class
