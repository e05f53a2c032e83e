<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Création
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Enreg_etat = New System.Windows.Forms.Button()
        Me.Supp_etat = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.liste = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Enreg_Unit = New System.Windows.Forms.Button()
        Me.Supp_Unit = New System.Windows.Forms.Button()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox_etat = New System.Windows.Forms.TextBox()
        Me.TextBox_Unit = New System.Windows.Forms.TextBox()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(22, 81)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(102, 12)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Entrer un établissement"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(185, 285)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(97, 35)
        Me.Button3.TabIndex = 10
        Me.Button3.Text = "QUITTER"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Enreg_etat
        '
        Me.Enreg_etat.Location = New System.Drawing.Point(24, 122)
        Me.Enreg_etat.Name = "Enreg_etat"
        Me.Enreg_etat.Size = New System.Drawing.Size(130, 23)
        Me.Enreg_etat.TabIndex = 9
        Me.Enreg_etat.Text = "ENREGISTRER"
        Me.Enreg_etat.UseVisualStyleBackColor = True
        '
        'Supp_etat
        '
        Me.Supp_etat.Location = New System.Drawing.Point(24, 151)
        Me.Supp_etat.Name = "Supp_etat"
        Me.Supp_etat.Size = New System.Drawing.Size(130, 23)
        Me.Supp_etat.TabIndex = 8
        Me.Supp_etat.Text = "SUPPRIMER"
        Me.Supp_etat.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.liste})
        Me.DataGridView1.Location = New System.Drawing.Point(22, 180)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(148, 140)
        Me.DataGridView1.TabIndex = 6
        '
        'liste
        '
        Me.liste.HeaderText = "Liste des établissements"
        Me.liste.Name = "liste"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(19, 30)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(134, 13)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "AJOUT ETABLISSEMENT"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(304, 81)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(74, 12)
        Me.Label11.TabIndex = 23
        Me.Label11.Text = "Entrer une unitée"
        '
        'Enreg_Unit
        '
        Me.Enreg_Unit.Location = New System.Drawing.Point(306, 122)
        Me.Enreg_Unit.Name = "Enreg_Unit"
        Me.Enreg_Unit.Size = New System.Drawing.Size(130, 23)
        Me.Enreg_Unit.TabIndex = 21
        Me.Enreg_Unit.Text = "ENREGISTRER"
        Me.Enreg_Unit.UseVisualStyleBackColor = True
        '
        'Supp_Unit
        '
        Me.Supp_Unit.Location = New System.Drawing.Point(306, 151)
        Me.Supp_Unit.Name = "Supp_Unit"
        Me.Supp_Unit.Size = New System.Drawing.Size(130, 23)
        Me.Supp_Unit.TabIndex = 20
        Me.Supp_Unit.Text = "SUPPRIMER"
        Me.Supp_Unit.UseVisualStyleBackColor = True
        '
        'DataGridView2
        '
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1})
        Me.DataGridView2.Location = New System.Drawing.Point(297, 180)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(148, 140)
        Me.DataGridView2.TabIndex = 18
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "Liste des Unitées"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(303, 30)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 13)
        Me.Label3.TabIndex = 24
        Me.Label3.Text = "AJOUT UNITEE"
        '
        'TextBox_etat
        '
        Me.TextBox_etat.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox_etat.Location = New System.Drawing.Point(22, 58)
        Me.TextBox_etat.Name = "TextBox_etat"
        Me.TextBox_etat.Size = New System.Drawing.Size(141, 20)
        Me.TextBox_etat.TabIndex = 25
        '
        'TextBox_Unit
        '
        Me.TextBox_Unit.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox_Unit.Location = New System.Drawing.Point(306, 58)
        Me.TextBox_Unit.Name = "TextBox_Unit"
        Me.TextBox_Unit.Size = New System.Drawing.Size(141, 20)
        Me.TextBox_Unit.TabIndex = 26
        '
        'Création
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(486, 355)
        Me.Controls.Add(Me.TextBox_Unit)
        Me.Controls.Add(Me.TextBox_etat)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Enreg_Unit)
        Me.Controls.Add(Me.Supp_Unit)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Enreg_etat)
        Me.Controls.Add(Me.Supp_etat)
        Me.Controls.Add(Me.DataGridView1)
        Me.Name = "Création"
        Me.Text = "Création de la structure"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Enreg_etat As System.Windows.Forms.Button
    Friend WithEvents Supp_etat As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents liste As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Enreg_Unit As System.Windows.Forms.Button
    Friend WithEvents Supp_Unit As System.Windows.Forms.Button
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox_etat As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Unit As System.Windows.Forms.TextBox
End Class
