<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Accueil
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Accueil))
        Me.DataGridView_acc = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Create = New System.Windows.Forms.Button()
        Me.ANNUL = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Combo_Nom = New System.Windows.Forms.ComboBox()
        Me.Mat = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Combo_Unit = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Combo_etat = New System.Windows.Forms.ComboBox()
        Me.Textbox_Age = New System.Windows.Forms.TextBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Combo_sexe = New System.Windows.Forms.ComboBox()
        Me.VALID = New System.Windows.Forms.Button()
        Me.TPrénom = New System.Windows.Forms.TextBox()
        Me.Tnom = New System.Windows.Forms.TextBox()
        Me.nvresid = New System.Windows.Forms.Button()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.SUPPRIMER = New System.Windows.Forms.Button()
        CType(Me.DataGridView_acc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView_acc
        '
        Me.DataGridView_acc.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView_acc.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView_acc.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridView_acc.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_acc.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7, Me.Column8, Me.Column9})
        Me.DataGridView_acc.Location = New System.Drawing.Point(14, 277)
        Me.DataGridView_acc.Name = "DataGridView_acc"
        Me.DataGridView_acc.ReadOnly = True
        Me.DataGridView_acc.Size = New System.Drawing.Size(973, 235)
        Me.DataGridView_acc.TabIndex = 0
        '
        'Column1
        '
        Me.Column1.HeaderText = "np"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'Column2
        '
        Me.Column2.FillWeight = 93.40102!
        Me.Column2.HeaderText = "id"
        Me.Column2.MinimumWidth = 2
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        '
        'Column3
        '
        Me.Column3.FillWeight = 100.9427!
        Me.Column3.HeaderText = "NOM"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        '
        'Column4
        '
        Me.Column4.FillWeight = 100.9427!
        Me.Column4.HeaderText = "PRENOM"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        '
        'Column5
        '
        Me.Column5.FillWeight = 100.9427!
        Me.Column5.HeaderText = "SEXE"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        '
        'Column6
        '
        Me.Column6.FillWeight = 100.9427!
        Me.Column6.HeaderText = "DATE DE NAISSANCE"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        '
        'Column7
        '
        Me.Column7.FillWeight = 100.9427!
        Me.Column7.HeaderText = "AGE"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        '
        'Column8
        '
        Me.Column8.FillWeight = 100.9427!
        Me.Column8.HeaderText = "ETABLISSEMENT"
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        '
        'Column9
        '
        Me.Column9.FillWeight = 100.9427!
        Me.Column9.HeaderText = "UNITE"
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(452, 234)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(139, 30)
        Me.Button3.TabIndex = 5
        Me.Button3.Text = "QUITTER"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Create
        '
        Me.Create.Location = New System.Drawing.Point(420, 27)
        Me.Create.Name = "Create"
        Me.Create.Size = New System.Drawing.Size(181, 31)
        Me.Create.TabIndex = 9
        Me.Create.Text = "CREATION DES STRUCTURES"
        Me.Create.UseVisualStyleBackColor = True
        '
        'ANNUL
        '
        Me.ANNUL.Location = New System.Drawing.Point(17, 234)
        Me.ANNUL.Name = "ANNUL"
        Me.ANNUL.Size = New System.Drawing.Size(139, 30)
        Me.ANNUL.TabIndex = 45
        Me.ANNUL.Text = "ANNULER"
        Me.ANNUL.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(12, 94)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(106, 12)
        Me.Label8.TabIndex = 44
        Me.Label8.Text = "Recherche de Résidents"
        '
        'Combo_Nom
        '
        Me.Combo_Nom.FormattingEnabled = True
        Me.Combo_Nom.Location = New System.Drawing.Point(14, 70)
        Me.Combo_Nom.Name = "Combo_Nom"
        Me.Combo_Nom.Size = New System.Drawing.Size(182, 21)
        Me.Combo_Nom.TabIndex = 43
        '
        'Mat
        '
        Me.Mat.BackColor = System.Drawing.Color.Gray
        Me.Mat.Enabled = False
        Me.Mat.Location = New System.Drawing.Point(679, 10)
        Me.Mat.Name = "Mat"
        Me.Mat.Size = New System.Drawing.Size(32, 20)
        Me.Mat.TabIndex = 42
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(359, 199)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(27, 12)
        Me.Label7.TabIndex = 41
        Me.Label7.Text = "Unité"
        '
        'Combo_Unit
        '
        Me.Combo_Unit.FormattingEnabled = True
        Me.Combo_Unit.Location = New System.Drawing.Point(361, 175)
        Me.Combo_Unit.Name = "Combo_Unit"
        Me.Combo_Unit.Size = New System.Drawing.Size(133, 21)
        Me.Combo_Unit.TabIndex = 40
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(205, 199)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(64, 12)
        Me.Label6.TabIndex = 39
        Me.Label6.Text = "Etablissement"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(10, 196)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(81, 12)
        Me.Label4.TabIndex = 38
        Me.Label4.Text = "Date de naissance"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(367, 149)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(26, 12)
        Me.Label3.TabIndex = 37
        Me.Label3.Text = "Sexe"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(171, 148)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 12)
        Me.Label2.TabIndex = 36
        Me.Label2.Text = "Prénom(s)"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(17, 148)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 12)
        Me.Label1.TabIndex = 35
        Me.Label1.Text = "Nom (s)"
        '
        'Combo_etat
        '
        Me.Combo_etat.FormattingEnabled = True
        Me.Combo_etat.Location = New System.Drawing.Point(207, 176)
        Me.Combo_etat.Name = "Combo_etat"
        Me.Combo_etat.Size = New System.Drawing.Size(134, 21)
        Me.Combo_etat.TabIndex = 34
        '
        'Textbox_Age
        '
        Me.Textbox_Age.Enabled = False
        Me.Textbox_Age.Location = New System.Drawing.Point(717, 10)
        Me.Textbox_Age.Name = "Textbox_Age"
        Me.Textbox_Age.Size = New System.Drawing.Size(54, 20)
        Me.Textbox_Age.TabIndex = 33
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(12, 173)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(179, 20)
        Me.DateTimePicker1.TabIndex = 31
        '
        'Combo_sexe
        '
        Me.Combo_sexe.FormattingEnabled = True
        Me.Combo_sexe.Items.AddRange(New Object() {"F", "M"})
        Me.Combo_sexe.Location = New System.Drawing.Point(369, 125)
        Me.Combo_sexe.Name = "Combo_sexe"
        Me.Combo_sexe.Size = New System.Drawing.Size(42, 21)
        Me.Combo_sexe.TabIndex = 30
        '
        'VALID
        '
        Me.VALID.Location = New System.Drawing.Point(307, 234)
        Me.VALID.Name = "VALID"
        Me.VALID.Size = New System.Drawing.Size(139, 30)
        Me.VALID.TabIndex = 29
        Me.VALID.Text = "VALIDER"
        Me.VALID.UseVisualStyleBackColor = True
        '
        'TPrénom
        '
        Me.TPrénom.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TPrénom.Location = New System.Drawing.Point(173, 119)
        Me.TPrénom.Multiline = True
        Me.TPrénom.Name = "TPrénom"
        Me.TPrénom.Size = New System.Drawing.Size(181, 27)
        Me.TPrénom.TabIndex = 28
        '
        'Tnom
        '
        Me.Tnom.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Tnom.Location = New System.Drawing.Point(17, 118)
        Me.Tnom.Multiline = True
        Me.Tnom.Name = "Tnom"
        Me.Tnom.Size = New System.Drawing.Size(140, 27)
        Me.Tnom.TabIndex = 27
        '
        'nvresid
        '
        Me.nvresid.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.nvresid.ImageIndex = 0
        Me.nvresid.ImageList = Me.ImageList1
        Me.nvresid.Location = New System.Drawing.Point(14, 10)
        Me.nvresid.Name = "nvresid"
        Me.nvresid.Size = New System.Drawing.Size(87, 48)
        Me.nvresid.TabIndex = 46
        Me.nvresid.UseVisualStyleBackColor = True
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "nouveau.jpg")
        '
        'SUPPRIMER
        '
        Me.SUPPRIMER.Location = New System.Drawing.Point(162, 234)
        Me.SUPPRIMER.Name = "SUPPRIMER"
        Me.SUPPRIMER.Size = New System.Drawing.Size(139, 30)
        Me.SUPPRIMER.TabIndex = 47
        Me.SUPPRIMER.Text = "SUPPRIMER"
        Me.SUPPRIMER.UseVisualStyleBackColor = True
        '
        'Accueil
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gray
        Me.ClientSize = New System.Drawing.Size(1007, 524)
        Me.Controls.Add(Me.SUPPRIMER)
        Me.Controls.Add(Me.nvresid)
        Me.Controls.Add(Me.ANNUL)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Combo_Nom)
        Me.Controls.Add(Me.Mat)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Combo_Unit)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Combo_etat)
        Me.Controls.Add(Me.Textbox_Age)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Combo_sexe)
        Me.Controls.Add(Me.VALID)
        Me.Controls.Add(Me.TPrénom)
        Me.Controls.Add(Me.Tnom)
        Me.Controls.Add(Me.Create)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.DataGridView_acc)
        Me.Name = "Accueil"
        Me.Text = "init"
        CType(Me.DataGridView_acc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView_acc As System.Windows.Forms.DataGridView
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Create As System.Windows.Forms.Button
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ANNUL As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Combo_Nom As System.Windows.Forms.ComboBox
    Friend WithEvents Mat As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Combo_Unit As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Combo_etat As System.Windows.Forms.ComboBox
    Friend WithEvents Textbox_Age As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Combo_sexe As System.Windows.Forms.ComboBox
    Friend WithEvents VALID As System.Windows.Forms.Button
    Friend WithEvents TPrénom As System.Windows.Forms.TextBox
    Friend WithEvents Tnom As System.Windows.Forms.TextBox
    Friend WithEvents nvresid As System.Windows.Forms.Button
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents SUPPRIMER As System.Windows.Forms.Button
End Class
