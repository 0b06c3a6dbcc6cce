<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sql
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(sql))
        Me.sql_avertissement = New System.Windows.Forms.Label
        Me.sql_definition = New System.Windows.Forms.Label
        Me.requete_entered = New System.Windows.Forms.TextBox
        Me.launch_schema = New System.Windows.Forms.Button
        Me.entrez_requete = New System.Windows.Forms.Label
        Me.valid_requete = New System.Windows.Forms.Button
        Me.help_to_sql = New System.Windows.Forms.Button
        Me.quit = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'sql_avertissement
        '
        Me.sql_avertissement.BackColor = System.Drawing.Color.Transparent
        Me.sql_avertissement.Font = New System.Drawing.Font("Impact", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sql_avertissement.ForeColor = System.Drawing.Color.White
        Me.sql_avertissement.Location = New System.Drawing.Point(2, 7)
        Me.sql_avertissement.Name = "sql_avertissement"
        Me.sql_avertissement.Size = New System.Drawing.Size(832, 18)
        Me.sql_avertissement.TabIndex = 0
        Me.sql_avertissement.Text = "/!\ Si vous ne connaissez pas le SQL, ne faites AUCUNE manipulation sur cette fen" & _
            "être! /!\"
        Me.sql_avertissement.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sql_definition
        '
        Me.sql_definition.BackColor = System.Drawing.Color.Transparent
        Me.sql_definition.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.sql_definition.ForeColor = System.Drawing.Color.White
        Me.sql_definition.Location = New System.Drawing.Point(12, 47)
        Me.sql_definition.Name = "sql_definition"
        Me.sql_definition.Size = New System.Drawing.Size(804, 128)
        Me.sql_definition.TabIndex = 1
        Me.sql_definition.Text = resources.GetString("sql_definition.Text")
        '
        'requete_entered
        '
        Me.requete_entered.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.requete_entered.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.requete_entered.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.requete_entered.ForeColor = System.Drawing.Color.Blue
        Me.requete_entered.Location = New System.Drawing.Point(12, 224)
        Me.requete_entered.Multiline = True
        Me.requete_entered.Name = "requete_entered"
        Me.requete_entered.Size = New System.Drawing.Size(801, 242)
        Me.requete_entered.TabIndex = 2
        '
        'launch_schema
        '
        Me.launch_schema.Cursor = System.Windows.Forms.Cursors.Hand
        Me.launch_schema.Location = New System.Drawing.Point(305, 181)
        Me.launch_schema.Name = "launch_schema"
        Me.launch_schema.Size = New System.Drawing.Size(192, 23)
        Me.launch_schema.TabIndex = 3
        Me.launch_schema.Text = "Afficher le Schema de la Base"
        Me.launch_schema.UseVisualStyleBackColor = True
        '
        'entrez_requete
        '
        Me.entrez_requete.AutoSize = True
        Me.entrez_requete.BackColor = System.Drawing.Color.Transparent
        Me.entrez_requete.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.entrez_requete.ForeColor = System.Drawing.Color.White
        Me.entrez_requete.Location = New System.Drawing.Point(27, 207)
        Me.entrez_requete.Name = "entrez_requete"
        Me.entrez_requete.Size = New System.Drawing.Size(776, 13)
        Me.entrez_requete.TabIndex = 4
        Me.entrez_requete.Text = "Entrez votre requête ci-dessous, et validez ensuite pour l'executer sur la base. " & _
            "(Vous ne pouvez executer qu'une seule requête à la fois!)"
        '
        'valid_requete
        '
        Me.valid_requete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.valid_requete.Location = New System.Drawing.Point(305, 472)
        Me.valid_requete.Name = "valid_requete"
        Me.valid_requete.Size = New System.Drawing.Size(192, 23)
        Me.valid_requete.TabIndex = 5
        Me.valid_requete.Text = "Valider la requête"
        Me.valid_requete.UseVisualStyleBackColor = True
        '
        'help_to_sql
        '
        Me.help_to_sql.Cursor = System.Windows.Forms.Cursors.Hand
        Me.help_to_sql.Location = New System.Drawing.Point(77, 472)
        Me.help_to_sql.Name = "help_to_sql"
        Me.help_to_sql.Size = New System.Drawing.Size(192, 23)
        Me.help_to_sql.TabIndex = 6
        Me.help_to_sql.Text = "Petite aide au SQL"
        Me.help_to_sql.UseVisualStyleBackColor = True
        '
        'quit
        '
        Me.quit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.quit.Location = New System.Drawing.Point(543, 472)
        Me.quit.Name = "quit"
        Me.quit.Size = New System.Drawing.Size(192, 23)
        Me.quit.TabIndex = 7
        Me.quit.Text = "Fermer le module SQL"
        Me.quit.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.header1
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.sql_avertissement)
        Me.Panel1.Location = New System.Drawing.Point(-2, -1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(836, 35)
        Me.Panel1.TabIndex = 8
        '
        'sql
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.BackgroundImage = My.Resources.Resources.header2
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(828, 498)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.quit)
        Me.Controls.Add(Me.help_to_sql)
        Me.Controls.Add(Me.valid_requete)
        Me.Controls.Add(Me.entrez_requete)
        Me.Controls.Add(Me.launch_schema)
        Me.Controls.Add(Me.requete_entered)
        Me.Controls.Add(Me.sql_definition)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "sql"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Requêtes SQL sur mesure"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents sql_avertissement As System.Windows.Forms.Label
    Friend WithEvents sql_definition As System.Windows.Forms.Label
    Friend WithEvents requete_entered As System.Windows.Forms.TextBox
    Friend WithEvents launch_schema As System.Windows.Forms.Button
    Friend WithEvents entrez_requete As System.Windows.Forms.Label
    Friend WithEvents valid_requete As System.Windows.Forms.Button
    Friend WithEvents help_to_sql As System.Windows.Forms.Button
    Friend WithEvents quit As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
