''' <summary>
''' Drives the resident screen through its buttons and fields as a user would, then checks the grid,
''' the fields and the search list that result. Every test starts from a fresh screen through
''' OpenAccueil. Add is the shared way to create one resident, and it returns the text of the
''' message box that VALID shows. Row and SelectRow read grid rows and pick them by index.
''' </summary>
Public Class AccueilTests

    ''' <summary>
    ''' xUnit builds a new instance of the class for each test, so this initializer resets the
    ''' default forms and opens a new screen every time.
    ''' </summary>
    ReadOnly screen As Accueil = OpenAccueil()

    ''' <summary>Starts a new resident, fills every field as a user does and clicks VALIDER; returns
    ''' the message shown.</summary>
    Function Add(ByVal nom As String, ByVal born As Date) As String
        screen.nvresid.PerformClick()
        ' Type is used so that the box's character casing applies, which is why later checks
        ' expect the name in upper case.
        Type(screen.Tnom, nom)
        Type(screen.TPrénom, "jean")
        screen.Combo_sexe.Text = "M"
        screen.DateTimePicker1.Value = born
        screen.Combo_etat.Text = "EHPAD"
        screen.Combo_Unit.Text = "ALZHEIMER"
        ' OK closes the box that VALID opens, and its text becomes the result of Add.
        Return Answer(DialogResult.OK, AddressOf screen.VALID.PerformClick)
    End Function

    Function Row(ByVal index As Integer) As Object()
        ' Returns the cell values in column order, so a test can compare a whole row to one array.
        Return screen.DataGridView_acc.Rows(index).Cells.Cast(Of DataGridViewCell)().Select(Function(c) c.Value).ToArray()
    End Function

    Sub SelectRow(ByVal index As Integer)
        ' Setting CurrentCell makes that row the current one, and SUPPRIMER acts on the current
        ' row.
        screen.DataGridView_acc.CurrentCell = screen.DataGridView_acc.Rows(index).Cells(2)
    End Sub

    <Fact>
    Sub NewResidentUnlocksTheFieldsWithAnIdThatNoRowHolds()
        screen.nvresid.PerformClick()
        ' With no resident yet, the first id is expected to be 1.
        Assert.Equal("1", screen.Mat.Text)
        Assert.True(screen.Tnom.Enabled)
        Assert.False(screen.Combo_Nom.Visible)

        Add("a", #1/1/1950#) : Add("b", #1/1/1950#) : Add("c", #1/1/1950#)
        SelectRow(0)
        screen.SUPPRIMER.PerformClick()
        screen.nvresid.PerformClick()
        ' Ids 2 and 3 remain after the delete. A count of rows plus one would give 3, which a row
        ' already holds, so 4 is expected.
        Assert.Equal("4", screen.Mat.Text)
    End Sub

    <Fact>
    Sub ValiderAddsTheResidentWithItsAgeOrAsksForEveryField()
        screen.nvresid.PerformClick()
        Type(screen.Tnom, "dupont")
        Assert.Equal("Merci de renseigner tous les Champs", Answer(DialogResult.OK, AddressOf screen.VALID.PerformClick))
        ' A count of 1 means no resident row was added, only the grid's trailing empty row.
        Assert.Equal(1, screen.DataGridView_acc.Rows.Count)

        ' The 80th birthday falls tomorrow, so the age is expected as 79 and not 80.
        Dim born = Today.AddYears(-80).AddDays(1)
        Assert.Equal("Enregistrement du résident DUPONT JEAN éffectué", Add("dupont", born))
        ' Expected column order: full name, id, name, first name, sex, long date text, age,
        ' établissement, unité.
        Assert.Equal({"DUPONT JEAN", "1", "DUPONT", "JEAN", "M", screen.DateTimePicker1.Text, "79 ans", "EHPAD", "ALZHEIMER"}, Row(0))
        ' Parsing with "D" and a null provider reads the long date pattern of the current culture.
        Assert.Equal(born, Date.ParseExact(screen.DateTimePicker1.Text, "D", Nothing))
        Assert.Equal({"", "", ""}, {screen.Mat.Text, screen.Tnom.Text, screen.Combo_Unit.Text})
        Assert.False(screen.Tnom.Enabled)
        Assert.Equal({"DUPONT JEAN"}, screen.Combo_Nom.Items.Cast(Of Object)())
    End Sub

    <Fact>
    Sub SearchPickFillsTheFieldsFromThatRow()
        Add("dupont", #1/15/1950#)
        screen.nvresid.PerformClick()
        ' ANNUL leaves new-resident mode, which brings back Combo_Nom for the pick.
        screen.ANNUL.PerformClick()
        screen.Combo_Nom.SelectedIndex = 0
        Assert.Equal({"1", "DUPONT", "JEAN", "M", "EHPAD", "ALZHEIMER"},
                     {screen.Mat.Text, screen.Tnom.Text, screen.TPrénom.Text, screen.Combo_sexe.Text, screen.Combo_etat.Text, screen.Combo_Unit.Text})
        Assert.Equal(#1/15/1950#, screen.DateTimePicker1.Value.Date)
        Assert.True(screen.Tnom.Enabled)
    End Sub

    <Fact>
    Sub ValiderOnAPickedResidentUpdatesItsWholeRow()
        Add("dupont", #1/15/1950#)
        screen.Combo_Nom.SelectedIndex = 0
        ' Type inserts at the caret, so the old name is cleared first.
        screen.Tnom.Clear()
        Type(screen.Tnom, "durand")
        screen.DateTimePicker1.Value = #3/2/1960#
        Assert.StartsWith("ce résident est déja crée", Answer(DialogResult.Yes, AddressOf screen.VALID.PerformClick))
        Dim cells = Row(0)
        Assert.Equal({"DURAND JEAN", "1", "DURAND", "JEAN", "M"}, cells.Take(5))
        Assert.Equal(#3/2/1960#, Date.ParseExact(cells(5), "D", Nothing))
        ' Two rows means the resident was updated in place, not added, next to the trailing empty
        ' row.
        Assert.Equal(2, screen.DataGridView_acc.Rows.Count)
        ' The search list holds the new name and no longer the old one.
        Assert.Equal({"DURAND JEAN"}, screen.Combo_Nom.Items.Cast(Of Object)())
    End Sub

    <Fact>
    Sub AnnulerClearsAndLocksTheFields()
        screen.nvresid.PerformClick()
        Type(screen.Tnom, "dupont")
        screen.ANNUL.PerformClick()
        Assert.Equal("", screen.Tnom.Text)
        Assert.False(screen.Tnom.Enabled)
        Assert.True(screen.Combo_Nom.Visible)
    End Sub

    <Fact>
    Sub SupprimerRemovesTheSelectedResidentOnly()
        Add("dupont", #1/1/1950#) : Add("durand", #1/1/1950#)
        SelectRow(1)
        screen.SUPPRIMER.PerformClick()
        ' After the first delete, row 1 is the grid's empty new row, and the second SUPPRIMER must
        ' leave it.
        SelectRow(1)
        screen.SUPPRIMER.PerformClick()
        Assert.Equal(2, screen.DataGridView_acc.Rows.Count)
        Assert.Equal("DUPONT JEAN", Row(0)(0))
    End Sub

    <Fact>
    Sub QuitterAsksAndHidesKeepingTheRows()
        Add("dupont", #1/1/1950#)
        Assert.Equal("Voulez-vous vraiment quitter ?", Answer(DialogResult.No, AddressOf screen.Button3.PerformClick))
        Assert.True(screen.Visible)
        ' Yes hides the screen, while the earlier No leaves it showing.
        Answer(DialogResult.Yes, AddressOf screen.Button3.PerformClick)
        Assert.False(screen.Visible)
        ' The default instance is reused here, so the resident added before the hide must still be
        ' in the grid.
        My.Forms.Form1.Ajouter_résident.PerformClick()
        Assert.True(screen.Visible)
        Assert.Equal("DUPONT JEAN", Row(0)(0))
    End Sub

    <Fact>
    Sub CreationDesStructuresShowsTheScreenThatFillsTheLists()
        screen.Create.PerformClick()
        Dim structures = My.Forms.Création
        Assert.True(structures.Visible)
        Type(structures.TextBox_etat, "ehpad nord")
        structures.Enreg_etat.PerformClick()
        Type(structures.TextBox_Unit, "alzheimer")
        structures.Enreg_Unit.PerformClick()
        screen.ANNUL.PerformClick()
        ' Both lists are read after ANNUL and hold only the upper-cased entries saved on Création.
        Assert.Equal({"EHPAD NORD"}, screen.Combo_etat.Items.Cast(Of Object)())
        Assert.Equal({"ALZHEIMER"}, screen.Combo_Unit.Items.Cast(Of Object)())
    End Sub
End Class
