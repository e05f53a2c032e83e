''' <summary>
''' Exercises the structures screen that Accueil opens. It checks that each of its two lists saves
''' upper-cased entries, refuses an empty box and deletes rows. It also checks that closing only
''' hides the screen. CheckList runs the same steps on either list through its box, buttons and
''' grid.
''' </summary>
Public Class CreationTests

    ReadOnly structures As Création

    ''' <summary>
    ''' Opens Accueil from a reset state and clicks Create, so each test gets its own Création
    ''' default instance.
    ''' </summary>
    Sub New()
        OpenAccueil().Create.PerformClick()
        structures = My.Forms.Création
    End Sub

    ''' <summary>ENREGISTRER with an empty box, then two names; SUPPRIMER on the second, then on the
    ''' new row that can't go.</summary>
    Sub CheckList(ByVal box As TextBox, ByVal enregistrer As Button, ByVal supprimer As Button, ByVal grid As DataGridView, ByVal message As String)
        Assert.Equal(message, Answer(DialogResult.OK, AddressOf enregistrer.PerformClick))
        ' The single row is the grid's empty new row, so the empty box added nothing.
        Assert.Equal(1, grid.Rows.Count)
        Type(box, "nord")
        enregistrer.PerformClick()
        Assert.Equal("", box.Text)
        Type(box, "sud")
        enregistrer.PerformClick()
        grid.CurrentCell = grid.Rows(1).Cells(0)
        supprimer.PerformClick()
        ' After SUD goes, row 1 is the empty new row. Deleting it must have no effect, which
        ' leaves NORD and a Nothing value.
        grid.CurrentCell = grid.Rows(1).Cells(0)
        supprimer.PerformClick()
        Assert.Equal({"NORD", Nothing}, grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(0).Value))
    End Sub

    <Fact>
    Sub EtablissementsAreAddedAndRemoved()
        CheckList(structures.TextBox_etat, structures.Enreg_etat, structures.Supp_etat, structures.DataGridView1, "Veuillez renseigner un établissement")
    End Sub

    <Fact>
    Sub UnitesAreAddedAndRemoved()
        CheckList(structures.TextBox_Unit, structures.Enreg_Unit, structures.Supp_Unit, structures.DataGridView2, "Veuillez renseigner une unitée")
    End Sub

    <Fact>
    Sub QuitterHidesTheScreenKeepingBothLists()
        Type(structures.TextBox_etat, "nord")
        structures.Enreg_etat.PerformClick()
        Type(structures.TextBox_Unit, "alzheimer")
        structures.Enreg_Unit.PerformClick()
        ' Button3 is clicked without Answer, because no confirmation box is expected here.
        structures.Button3.PerformClick()
        Assert.False(structures.Visible)
        ' The default Accueil still exists, so its Create shows the same hidden Création with both
        ' lists intact.
        My.Forms.Accueil.Create.PerformClick()
        Assert.True(structures.Visible)
        Assert.Equal("NORD", structures.DataGridView1.Rows(0).Cells(0).Value)
        Assert.Equal("ALZHEIMER", structures.DataGridView2.Rows(0).Cells(0).Value)
    End Sub
End Class
