''' <summary>
''' Opens the program's screens as a user reaches them, through the default form instances, and
''' answers the modal message boxes that the screens show.
''' </summary>
Module Screens

    ''' <summary>Drops the screens of an earlier test, shows Form1 and clicks its Ajout.</summary>
    Function OpenAccueil() As Accueil
        My.Forms.Accueil = Nothing
        My.Forms.Création = Nothing
        My.Forms.Form1 = Nothing
        My.Forms.Form1.Show()
        My.Forms.Form1.Ajouter_résident.PerformClick()
        Return My.Forms.Accueil
    End Function

    ''' <summary>Runs the action, gives the reply to the message box that it shows and returns that
    ''' box's text, or Nothing when no box was shown.</summary>
    Function Answer(ByVal reply As DialogResult, ByVal action As Action) As String
        Dim text As String = Nothing
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each box As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If box.Modal Then
                        timer.Stop()
                        text = box.GetType().GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
                            .First(Function(f) f.FieldType Is GetType(String)).GetValue(box)
                        box.DialogResult = reply
                    End If
                Next
            End Sub
        timer.Start()
        action()
        timer.Stop()
        timer.Dispose()
        Return text
    End Function

    ''' <summary>Types into a box as the keyboard does, so that its character casing applies.</summary>
    Sub Type(ByVal box As TextBox, ByVal text As String)
        box.Focus()
        box.SelectedText = text
    End Sub
End Module
