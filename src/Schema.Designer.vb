<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class schema
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(schema))
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Série")
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Numero")
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Titre")
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Scénariste")
        Dim TreeNode9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Dessinateur")
        Dim TreeNode10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("DL")
        Dim TreeNode11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Edition")
        Dim TreeNode12 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("PrixAchat")
        Dim TreeNode13 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("DateAchat")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("LieuAchat")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Editeur")
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Collection")
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("NbPlanches")
        Dim TreeNode14 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Cote")
        Dim TreeNode15 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Style")
        Dim TreeNode16 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("CommentairesPersonnels")
        Dim TreeNode17 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Perso1")
        Dim TreeNode18 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Perso2")
        Dim TreeNode19 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Perso3")
        Dim TreeNode20 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Scan")
        Dim TreeNode21 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ALBUMS", New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode6, TreeNode7, TreeNode8, TreeNode9, TreeNode10, TreeNode11, TreeNode12, TreeNode13, TreeNode2, TreeNode3, TreeNode4, TreeNode5, TreeNode14, TreeNode15, TreeNode16, TreeNode17, TreeNode18, TreeNode19, TreeNode20})
        Dim TreeNode22 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Titre")
        Dim TreeNode23 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Style")
        Dim TreeNode24 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Complète")
        Dim TreeNode25 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("EnCours")
        Dim TreeNode26 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Finie")
        Dim TreeNode27 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("OneShot")
        Dim TreeNode28 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("SERIES", New System.Windows.Forms.TreeNode() {TreeNode22, TreeNode23, TreeNode24, TreeNode25, TreeNode26, TreeNode27})
        Dim TreeNode29 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("NOMouPseudo")
        Dim TreeNode30 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Prenom")
        Dim TreeNode31 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Naissance")
        Dim TreeNode32 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Décès")
        Dim TreeNode33 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Commentaires")
        Dim TreeNode34 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("AUTEURS", New System.Windows.Forms.TreeNode() {TreeNode29, TreeNode30, TreeNode31, TreeNode32, TreeNode33})
        Dim TreeNode35 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Série")
        Dim TreeNode36 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Numero")
        Dim TreeNode37 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Titre")
        Dim TreeNode38 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("DateAchat")
        Dim TreeNode39 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Prix")
        Dim TreeNode40 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Lieu")
        Dim TreeNode41 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Perso1")
        Dim TreeNode42 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Perso2")
        Dim TreeNode43 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("LISTE", New System.Windows.Forms.TreeNode() {TreeNode35, TreeNode36, TreeNode37, TreeNode38, TreeNode39, TreeNode40, TreeNode41, TreeNode42})
        Dim TreeNode44 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("IDPARA")
        Dim TreeNode45 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Série")
        Dim TreeNode46 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Nom")
        Dim TreeNode47 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Fabricant")
        Dim TreeNode48 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("DateSortie")
        Dim TreeNode49 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("DateAchat")
        Dim TreeNode50 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("LieuAchat")
        Dim TreeNode51 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("PrixAchat")
        Dim TreeNode52 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Cote")
        Dim TreeNode53 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Photo")
        Dim TreeNode54 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("PARA", New System.Windows.Forms.TreeNode() {TreeNode44, TreeNode45, TreeNode46, TreeNode47, TreeNode48, TreeNode49, TreeNode50, TreeNode51, TreeNode52, TreeNode53})
        Me.schema_base = New System.Windows.Forms.GroupBox
        Me.schemabdd = New System.Windows.Forms.TreeView
        Me.schema_base.SuspendLayout()
        Me.SuspendLayout()
        '
        'schema_base
        '
        Me.schema_base.Controls.Add(Me.schemabdd)
        Me.schema_base.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.schema_base.Location = New System.Drawing.Point(12, 12)
        Me.schema_base.Name = "schema_base"
        Me.schema_base.Size = New System.Drawing.Size(395, 395)
        Me.schema_base.TabIndex = 0
        Me.schema_base.TabStop = False
        Me.schema_base.Text = "Schema de la Base de Données"
        '
        'schemabdd
        '
        Me.schemabdd.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.schemabdd.BackColor = System.Drawing.Color.WhiteSmoke
        Me.schemabdd.Location = New System.Drawing.Point(6, 19)
        Me.schemabdd.Name = "schemabdd"
        TreeNode1.Name = "Noeud1"
        TreeNode1.Text = "Série"
        TreeNode6.Name = "Noeud4"
        TreeNode6.Text = "Numero"
        TreeNode7.Name = "Noeud5"
        TreeNode7.Text = "Titre"
        TreeNode8.Name = "Noeud6"
        TreeNode8.Text = "Scénariste"
        TreeNode9.Name = "Noeud7"
        TreeNode9.Text = "Dessinateur"
        TreeNode10.Name = "Noeud8"
        TreeNode10.Text = "DL"
        TreeNode11.Name = "Noeud9"
        TreeNode11.Text = "Edition"
        TreeNode12.Name = "Noeud10"
        TreeNode12.Text = "PrixAchat"
        TreeNode13.Name = "Noeud11"
        TreeNode13.Text = "DateAchat"
        TreeNode2.Name = "Noeud12"
        TreeNode2.Text = "LieuAchat"
        TreeNode3.Name = "Noeud13"
        TreeNode3.Text = "Editeur"
        TreeNode4.Name = "Noeud14"
        TreeNode4.Text = "Collection"
        TreeNode5.Name = "Noeud15"
        TreeNode5.Text = "NbPlanches"
        TreeNode14.Name = "Noeud16"
        TreeNode14.Text = "Cote"
        TreeNode15.Name = "Noeud17"
        TreeNode15.Text = "Style"
        TreeNode16.Name = "Noeud18"
        TreeNode16.Text = "CommentairesPersonnels"
        TreeNode17.Name = "Noeud19"
        TreeNode17.Text = "Perso1"
        TreeNode18.Name = "Noeud20"
        TreeNode18.Text = "Perso2"
        TreeNode19.Name = "Noeud21"
        TreeNode19.Text = "Perso3"
        TreeNode20.Name = "Noeud22"
        TreeNode20.Text = "Scan"
        TreeNode21.Name = ""
        TreeNode21.Text = "ALBUMS"
        TreeNode22.Name = "Noeud24"
        TreeNode22.Text = "Titre"
        TreeNode23.Name = "Noeud25"
        TreeNode23.Text = "Style"
        TreeNode24.Name = "Noeud26"
        TreeNode24.Text = "Complète"
        TreeNode25.Name = "Noeud27"
        TreeNode25.Text = "EnCours"
        TreeNode26.Name = "Noeud28"
        TreeNode26.Text = "Finie"
        TreeNode27.Name = "Noeud29"
        TreeNode27.Text = "OneShot"
        TreeNode28.Name = "Noeud23"
        TreeNode28.Text = "SERIES"
        TreeNode29.Name = "Noeud31"
        TreeNode29.Text = "NOMouPseudo"
        TreeNode30.Name = "Noeud32"
        TreeNode30.Text = "Prenom"
        TreeNode31.Name = "Noeud33"
        TreeNode31.Text = "Naissance"
        TreeNode32.Name = "Noeud34"
        TreeNode32.Text = "Décès"
        TreeNode33.Name = "Noeud35"
        TreeNode33.Text = "Commentaires"
        TreeNode34.Name = "Noeud30"
        TreeNode34.Text = "AUTEURS"
        TreeNode35.Name = "Noeud37"
        TreeNode35.Text = "Série"
        TreeNode36.Name = "Noeud38"
        TreeNode36.Text = "Numero"
        TreeNode37.Name = "Noeud39"
        TreeNode37.Text = "Titre"
        TreeNode38.Name = "Noeud40"
        TreeNode38.Text = "DateAchat"
        TreeNode39.Name = "Noeud41"
        TreeNode39.Text = "Prix"
        TreeNode40.Name = "Noeud42"
        TreeNode40.Text = "Lieu"
        TreeNode41.Name = "Noeud43"
        TreeNode41.Text = "Perso1"
        TreeNode42.Name = "Noeud44"
        TreeNode42.Text = "Perso2"
        TreeNode43.Name = "Noeud36"
        TreeNode43.Text = "LISTE"
        TreeNode44.Name = "Noeud1"
        TreeNode44.Text = "IDPARA"
        TreeNode45.Name = "Noeud3"
        TreeNode45.Text = "Série"
        TreeNode46.Name = "Noeud4"
        TreeNode46.Text = "Nom"
        TreeNode47.Name = "Noeud5"
        TreeNode47.Text = "Fabricant"
        TreeNode48.Name = "Noeud6"
        TreeNode48.Text = "DateSortie"
        TreeNode49.Name = "Noeud7"
        TreeNode49.Text = "DateAchat"
        TreeNode50.Name = "Noeud8"
        TreeNode50.Text = "LieuAchat"
        TreeNode51.Name = "Noeud9"
        TreeNode51.Text = "PrixAchat"
        TreeNode52.Name = "Noeud10"
        TreeNode52.Text = "Cote"
        TreeNode53.Name = "Noeud11"
        TreeNode53.Text = "Photo"
        TreeNode54.Name = "Noeud0"
        TreeNode54.Text = "PARA"
        Me.schemabdd.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode21, TreeNode28, TreeNode34, TreeNode43, TreeNode54})
        Me.schemabdd.ShowNodeToolTips = True
        Me.schemabdd.Size = New System.Drawing.Size(383, 370)
        Me.schemabdd.TabIndex = 1
        '
        'schema
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(424, 425)
        Me.Controls.Add(Me.schema_base)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "schema"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Schema"
        Me.schema_base.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents schema_base As System.Windows.Forms.GroupBox
    Friend WithEvents schemabdd As System.Windows.Forms.TreeView
End Class
