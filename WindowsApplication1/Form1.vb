''' <summary>
''' Only one event handler here does any work: clicking Ajouter_résident calls Accueil.Show(), while
''' the form's load handler and the DataGridView1 cell-content-click handler are left empty.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub Ajouter_résident_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ajouter_résident.Click
        Accueil.Show()
    End Sub
End Class
