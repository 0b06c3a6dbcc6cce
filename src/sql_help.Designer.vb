<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sql_help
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
        Me.help_text = New System.Windows.Forms.TextBox()
        Me.close_help = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'help_text
        '
        Me.help_text.Location = New System.Drawing.Point(12, 12)
        Me.help_text.Multiline = True
        Me.help_text.Name = "help_text"
        Me.help_text.ReadOnly = True
        Me.help_text.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.help_text.Size = New System.Drawing.Size(460, 300)
        Me.help_text.TabIndex = 0
        Me.help_text.Text = "Ecrivez une requête SQL sur la base de la collection, puis validez-la." & vbCrLf & _
            "Les valeurs de texte et les dates s'écrivent entre apostrophes : 'Tintin', '14/12/2026'." & vbCrLf & vbCrLf & _
            "Exemples :" & vbCrLf & _
            "UPDATE ALBUMS SET Cote = 12 WHERE Titre = 'Le Lotus bleu'" & vbCrLf & _
            "DELETE FROM LISTE WHERE Titre = 'Le Lotus bleu'" & vbCrLf & vbCrLf & _
            "Tables et colonnes :" & vbCrLf & _
            "ALBUMS : Série, Numero, Titre, Scénariste, Dessinateur, DL, Edition, PrixAchat, DateAchat, LieuAchat, Editeur, Collection, NbPlanches, Cote, Style, CommentairesPersonnels, Perso1, Perso2, Perso3, Scan" & vbCrLf & _
            "SERIES : Titre, Style, Complète, EnCours, Finie, OneShot" & vbCrLf & _
            "AUTEURS : NOMouPseudo, Prenom, Naissance, Décès, Commentaires" & vbCrLf & _
            "LISTE : Série, Numero, Titre, DateAchat, Prix, Lieu, Perso1, Perso2" & vbCrLf & _
            "PARA : IDPARA, Série, Nom, Fabricant, DateSortie, DateAchat, LieuAchat, PrixAchat, Cote, Photo"
        '
        'close_help
        '
        Me.close_help.Location = New System.Drawing.Point(322, 320)
        Me.close_help.Name = "close_help"
        Me.close_help.Size = New System.Drawing.Size(150, 23)
        Me.close_help.TabIndex = 1
        Me.close_help.Text = "Fermer cette fenêtre"
        Me.close_help.UseVisualStyleBackColor = True
        '
        'sql_help
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(484, 355)
        Me.Controls.Add(Me.close_help)
        Me.Controls.Add(Me.help_text)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "sql_help"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Aide SQL"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents help_text As System.Windows.Forms.TextBox
    Friend WithEvents close_help As System.Windows.Forms.Button
End Class
