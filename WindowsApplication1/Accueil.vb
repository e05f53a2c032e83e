''' <summary>
''' Keeps a register of residents in DataGridView_acc, whose nine cells per row hold, in order, full
''' name, id, last name, first name, sex, birth date text, age text, état and unit. Combo_Nom is
''' rebuilt from the grid's full names, and Combo_etat and Combo_Unit are rebuilt from every cell of
''' the two grids on the Création form. The flow is as follows: nvresid issues a new id and unlocks
''' the fields, while choosing a name in Combo_Nom loads that row and unlocks them. VALID_Click_1
''' then computes the age and either overwrites the row whose id equals Mat.Text or appends a new
''' row. ANNUL returns the form to its locked starting state, and SUPPRIMER removes the current row.
''' </summary>
Public Class Accueil

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Dim reponse As Integer
        ' MsgBox returns Oui or Non here, and only Oui leads to Hide.
        reponse = MsgBox("Voulez-vous vraiment quitter ?", vbYesNo, "Demande de confirmation")
        If reponse = vbYes Then
            ' Hide keeps the form instance alive, so its grid contents remain if the form is shown
            ' again.
            Me.Hide()
        End If
    End Sub

    Private Sub Accueil_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Columns are looked up by their designer names, and the name column is narrowed to the
        ' minimum width it allows.
        DataGridView_acc.Columns("Column1").Width = DataGridView_acc.Columns("Column1").MinimumWidth
        DataGridView_acc.Columns("Column2").Width = 20
        DataGridView_acc.Columns("Column5").Width = 40
        DataGridView_acc.Columns("Column7").Width = 40

    End Sub

    
    ''' <summary>
    ''' Row 0 must exist, otherwise Rows(0) throws; cell 4 is the sex column in the order used by
    ''' Rows.Add.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

        DataGridView_acc.CurrentCell = DataGridView_acc.Rows(0).Cells(4)

        MsgBox(DataGridView_acc.CurrentCell.Value)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Unlike VALID_Click_1, this version appends a row without checking whether the id is already
    ''' present.
    ''' </summary>
    Private Sub VALID_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


        If Tnom.Text = "" Or TPrénom.Text = "" Or Combo_sexe.Text = "" Or Combo_etat.Text = "" Or Combo_Unit.Text = "" Then
            MsgBox("Merci de renseigner tous les Champs")
        Else
            Dim DateDebut As Date
            Dim DateMAJ As Date
            Dim age As Integer
            DateDebut = DateTimePicker1.Value
            DateMAJ = DateDebut.Date.AddYears(Now.Year - DateDebut.Year)
            age = Now.Year - DateDebut.Year
            If DateMAJ > Now Then age -= 1
            Textbox_Age.Text = age & " ans"
            ' The argument order fixes the cell layout that Combo_Nom_SelectedIndexChanged and
            ' VALID_Click_1 read and write by index.
            DataGridView_acc.Rows.Add(Tnom.Text & " " & TPrénom.Text, Mat.Text, Tnom.Text, TPrénom.Text, Combo_sexe.Text, DateTimePicker1.Text, Textbox_Age.Text, Combo_etat.Text, Combo_Unit.Text)
            MsgBox("Enregistrement du résident " & Tnom.Text & " " & TPrénom.Text & " éffectué")
            Mat.Text = ""
            Tnom.Text = ""
            TPrénom.Text = ""
            Combo_sexe.Text = ""
            Combo_etat.Text = ""
            Combo_Unit.Text = ""
            Textbox_Age.Text = ""
            Label8.Visible = True
            Combo_Nom.Visible = True
        End If

        ' The three lists are rebuilt whether or not the check above passed.
        MAJ_Nom()
        MAJ_Etat()
        MAJ_Unit()

    End Sub

    Private Sub MAJ_Etat()
        ' If a cell has no value, Items.Add throws; Resume Next skips that cell and the loop
        ' carries on.
        On Error Resume Next
        Combo_etat.Items.Clear()
        ' Every cell of every row becomes an item, so duplicates and cells from other columns also
        ' appear in the list.
        For Each user As DataGridViewRow In Création.DataGridView1.Rows()
            For Each name As DataGridViewCell In user.Cells()
                Combo_etat.Items.Add(name.Value)
            Next
        Next
    End Sub

    ''' <summary>
    ''' Same as MAJ_Etat, for units from the second structures grid.
    ''' </summary>
    Private Sub MAJ_Unit()
        On Error Resume Next
        Combo_Unit.Items.Clear()
        For Each user As DataGridViewRow In Création.DataGridView2.Rows()
            For Each name As DataGridViewCell In user.Cells()
                Combo_Unit.Items.Add(name.Value)
            Next
        Next


    End Sub

    ''' <summary>
    ''' Starts the form locked, so typing is only possible after nvresid or after choosing an
    ''' existing name.
    ''' </summary>
    Private Sub Ajout_résident_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MAJ_Nom()
        MAJ_Etat()
        MAJ_Unit()

        nvresid.Visible = True
        Combo_sexe.DropDownHeight = 60
        Combo_sexe.DropDownWidth = 100
        Mat.Text = ""
        Tnom.Text = ""
        TPrénom.Text = ""
        Combo_sexe.Text = ""
        Combo_etat.Text = ""
        Combo_Unit.Text = ""
        Textbox_Age.Text = ""
        Tnom.Enabled = False
        TPrénom.Enabled = False
        Combo_sexe.Enabled = False
        Combo_etat.Enabled = False
        Combo_Unit.Enabled = False
        Combo_Nom.Visible = True
        Label8.Visible = True


    End Sub

    Private Sub Create_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Create.Click
        ' The lists fed by Création's grids pick up changes only at the next MAJ_Etat or MAJ_Unit
        ' call.
        Création.Show()

    End Sub

    ''' <summary>
    ''' Reads the full name from each row, so two residents with the same full name give two
    ''' identical items.
    ''' </summary>
    Private Sub MAJ_Nom()
        On Error Resume Next
        Combo_Nom.Items.Clear()
        For Each user As DataGridViewRow In DataGridView_acc.Rows()
            Dim names As DataGridViewCell = user.Cells("Column1")
            Combo_Nom.Items.Add(names.Value)
        Next
    End Sub

    Private Sub Tnom_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tnom.TextChanged
        ' The designer sets upper casing from the start, so every letter typed is upper case, the
        ' grid always holds upper-case names, and the search comparison is an exact match.
        Tnom.CharacterCasing = CharacterCasing.Upper


    End Sub

    Private Sub TPrénom_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TPrénom.TextChanged
        ' Same upper casing as the last name.
        TPrénom.CharacterCasing = CharacterCasing.Upper

    End Sub

    ''' <summary>
    ''' Every row whose full name matches is copied into the fields, so with duplicate names the
    ''' last matching row is the one shown.
    ''' </summary>
    Private Sub Combo_Nom_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combo_Nom.SelectedIndexChanged

        For Each user As DataGridViewRow In DataGridView_acc.Rows()
            Dim names As DataGridViewCell = user.Cells("Column1")

            If names.Value = Combo_Nom.Text Then
                Mat.Text = DataGridView_acc.Rows(names.RowIndex).Cells(1).Value
                Tnom.Text = DataGridView_acc.Rows(names.RowIndex).Cells(2).Value
                TPrénom.Text = DataGridView_acc.Rows(names.RowIndex).Cells(3).Value
                Combo_sexe.Text = DataGridView_acc.Rows(names.RowIndex).Cells(4).Value
                DateTimePicker1.Text = DataGridView_acc.Rows(names.RowIndex).Cells(5).Value
                Combo_etat.Text = DataGridView_acc.Rows(names.RowIndex).Cells(7).Value
                Combo_Unit.Text = DataGridView_acc.Rows(names.RowIndex).Cells(8).Value
                ' The stored age text is shown as saved, not recomputed; it is updated only when
                ' the resident is validated again.
                Textbox_Age.Text = DataGridView_acc.Rows(names.RowIndex).Cells(6).Value

            End If
        Next
        ' Mat now holds the loaded id, so the next validation updates that row instead of adding
        ' one.
        MAJ_Nom()
        MAJ_Etat()
        MAJ_Unit()

        nvresid.Visible = True
        Tnom.Enabled = True
        TPrénom.Enabled = True
        Combo_sexe.Enabled = True
        Combo_etat.Enabled = True
        Combo_Unit.Enabled = True
        Combo_Nom.Visible = True
        Label8.Visible = True


    End Sub

    ''' <summary>
    ''' Restores the Load state except that nvresid is hidden; the date picker and Combo_Nom's text
    ''' are left unchanged.
    ''' </summary>
    Private Sub ANNUL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ANNUL.Click

        MAJ_Nom()
        MAJ_Etat()
        MAJ_Unit()


        nvresid.Visible = False
        Combo_sexe.DropDownHeight = 60
        Combo_sexe.DropDownWidth = 100
        Mat.Text = ""
        Tnom.Text = ""
        TPrénom.Text = ""
        Combo_sexe.Text = ""
        Combo_etat.Text = ""
        Combo_Unit.Text = ""
        Textbox_Age.Text = ""
        Tnom.Enabled = False
        TPrénom.Enabled = False
        Combo_sexe.Enabled = False
        Combo_etat.Enabled = False
        Combo_Unit.Enabled = False
        Combo_Nom.Visible = True
        Label8.Visible = True

    End Sub

    Private Sub VALID_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VALID.Click

        If Tnom.Text = "" Or TPrénom.Text = "" Or Combo_sexe.Text = "" Or Combo_etat.Text = "" Or Combo_Unit.Text = "" Then
            MsgBox("Merci de renseigner tous les Champs")

        Else
            ' Becomes True when any row already carries Mat.Text as its id, even if the user then
            ' declines to overwrite it.
            Dim Test = False
            Dim DateDebut As Date
            Dim DateMAJ As Date
            Dim age As Integer
            DateDebut = DateTimePicker1.Value
            ' For someone born 15 September in year Y and checked on 10 June of Y+24, DateMAJ is
            ' 15 September of Y+24, which is after Now, so age drops from 24 to 23. On the
            ' birthday itself, midnight is not after Now, so the year counts.
            DateMAJ = DateDebut.Date.AddYears(Now.Year - DateDebut.Year)
            age = Now.Year - DateDebut.Year
            If DateMAJ > Now Then age -= 1
            Textbox_Age.Text = age & " ans"


            ' From here on, any error is skipped silently until the method ends.
            On Error Resume Next
            ' The list is emptied here and refilled by MAJ_Nom at the end.
            Combo_Nom.Items.Clear()
            For Each user As DataGridViewRow In DataGridView_acc.Rows()
                Dim Ident As DataGridViewCell = user.Cells("Column2")

                ' The id was stored as text by Rows.Add, so the comparison is between two strings
                ' of digits.
                If Ident.Value = Mat.Text Then
                    Test = True

                    ' Only Oui overwrites the row; Non leaves it as it was.
                    If MsgBox("ce résident est déja crée , voulez vous enrégistrer les modifications?", vbYesNo) <> vbYes Then Exit For
                    ' Writes the same nine cell positions as Rows.Add, with the age freshly
                    ' recomputed. This branch leaves the fields filled and unlocked.
                    DataGridView_acc.Rows(Ident.RowIndex).Cells(0).Value = Tnom.Text & " " & TPrénom.Text
                    DataGridView_acc.Rows(Ident.RowIndex).Cells(1).Value = Mat.Text
                    DataGridView_acc.Rows(Ident.RowIndex).Cells(2).Value = Tnom.Text
                    DataGridView_acc.Rows(Ident.RowIndex).Cells(3).Value = TPrénom.Text
                    DataGridView_acc.Rows(Ident.RowIndex).Cells(4).Value = Combo_sexe.Text
                    DataGridView_acc.Rows(Ident.RowIndex).Cells(5).Value = DateTimePicker1.Text
                    DataGridView_acc.Rows(Ident.RowIndex).Cells(7).Value = Combo_etat.Text
                    DataGridView_acc.Rows(Ident.RowIndex).Cells(8).Value = Combo_Unit.Text
                    DataGridView_acc.Rows(Ident.RowIndex).Cells(6).Value = Textbox_Age.Text
                    Exit For

                End If

            Next


            ' A new row is added only when no row matched; answering Non above adds nothing.
            If Test = False Then
                DataGridView_acc.Rows.Add(Tnom.Text & " " & TPrénom.Text, Mat.Text, Tnom.Text, TPrénom.Text, Combo_sexe.Text, DateTimePicker1.Text, Textbox_Age.Text, Combo_etat.Text, Combo_Unit.Text)
                MsgBox("Enregistrement du résident " & Tnom.Text & " " & TPrénom.Text & " éffectué")
                Mat.Text = ""
                Tnom.Text = ""
                TPrénom.Text = ""
                Combo_sexe.Text = ""
                Combo_etat.Text = ""
                Combo_Unit.Text = ""
                Textbox_Age.Text = ""
                ' Locked again, as at Load, so the next resident starts with nvresid and gets an id.
                Tnom.Enabled = False
                TPrénom.Enabled = False
                Combo_sexe.Enabled = False
                Combo_etat.Enabled = False
                Combo_Unit.Enabled = False
                nvresid.Visible = True
                Label8.Visible = True
                Combo_Nom.Visible = True

            End If

        End If

        ' Rebuilt so that a new or renamed resident shows up in Combo_Nom.
        MAJ_Nom()
        MAJ_Etat()
        MAJ_Unit()
    End Sub

    Private Sub nvresid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nvresid.Click
        ' The new id is one more than the highest id in the grid, so no row holds it. VALID then
        ' uses it to choose between update and add.
        Dim id As Integer = 1
        For Each user As DataGridViewRow In DataGridView_acc.Rows()
            ' For ids 1, 3 and 2 in that order, id goes 1 → 2 → 4 and then stays 4; with an empty
            ' grid it stays 1.
            If Val(user.Cells(1).Value) >= id Then id = Val(user.Cells(1).Value) + 1
        Next
        Mat.Text = id
        Tnom.Enabled = True
        TPrénom.Enabled = True
        Combo_sexe.Enabled = True
        Combo_etat.Enabled = True
        Combo_Unit.Enabled = True
        ' Hides the name selector while a new resident is being entered.
        Combo_Nom.Visible = False
        Label8.Visible = False
        DateTimePicker1.Text = ""
        Tnom.Text = ""
        TPrénom.Text = ""
        Combo_sexe.Text = ""
        Combo_etat.Text = ""
        Combo_Unit.Text = ""
        Textbox_Age.Text = ""
        Combo_Nom.Text = ""
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub SUPPRIMER_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SUPPRIMER.Click
        ' If Remove throws, for instance because no row is current, control jumps to FIN and
        ' nothing is removed.
        On Error GoTo FIN

        ' Combo_Nom still lists the deleted name until the next MAJ_Nom call.
        DataGridView_acc.Rows.Remove(DataGridView_acc.CurrentRow)

FIN:
    End Sub
End Class
