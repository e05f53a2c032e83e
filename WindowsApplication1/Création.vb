''' <summary>
''' Keeps two single-column grids of names, one of establishments and one of units, each filled from
''' its text box and trimmed by removing the grid's current row.
''' </summary>
Public Class Création

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Hiding rather than closing keeps the form, and so its grid rows, for the next showing.
        Me.Hide()
    End Sub

    'BOUTON ENREGISTRER POUR LES DIFFERENTS ETABLISSEMENTS:
    Private Sub Enreg_etat_Click(sender As Object, e As EventArgs) Handles Enreg_etat.Click

        ' Only an exactly empty box is refused, so text of spaces alone is still added as a row.
        If TextBox_etat.Text = "" Then
            MsgBox("Veuillez renseigner un établissement")
        Else
            DataGridView1.Rows.Add(TextBox_etat.Text)
            TextBox_etat.Text = "" '<--ON VERIFIE SI LA CASE EST VIDE OU PAS

        End If


    End Sub
    Private Sub Supp_etat_Click(sender As Object, e As EventArgs) Handles Supp_etat.Click

        ' If Remove fails, for example with no current row, control jumps to L0 and the click does
        ' nothing.
        On Error GoTo L0
        
        DataGridView1.Rows.Remove(DataGridView1.CurrentRow)

L0:
    End Sub

    Private Sub Supp_Unit_Click(sender As Object, e As EventArgs) Handles Supp_Unit.Click
        On Error GoTo L0
        ' Same guard as for establishments, so a failed Remove is silently skipped.
        DataGridView2.Rows.Remove(DataGridView2.CurrentRow)

L0:
    End Sub


    'BOUTON ENREGISTRER POUR LES DIFFERENTES UNITES:

    Private Sub ETABLISSEMENTS_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Enreg_Unit_Click(sender As Object, e As EventArgs) Handles Enreg_Unit.Click
        If TextBox_Unit.Text = "" Then
            MsgBox("Veuillez renseigner une unitée")
        Else
            DataGridView2.Rows.Add(TextBox_Unit.Text)
            TextBox_Unit.Text = "" 'ON VERIFIE SI LA CASE EST VIDE OU PAS
        End If
    End Sub

    Private Sub Unitées_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
    End Sub

    Private Sub Unitées_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub TextBox_etat_TextChanged(sender As Object, e As EventArgs) Handles TextBox_etat.TextChanged
        ' This is reapplied on every change, so letters typed after it is set come in upper case.
        TextBox_etat.CharacterCasing = CharacterCasing.Upper
    End Sub

    Private Sub TextBox_Unit_TextChanged(sender As Object, e As EventArgs) Handles TextBox_Unit.TextChanged
        TextBox_Unit.CharacterCasing = CharacterCasing.Upper
    End Sub

  

End Class
