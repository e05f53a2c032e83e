''' <summary>
''' Checks that the application's startup creates Form1's default instance as the main form. It also
''' checks that Ajout shows a single resident screen with its images loaded.
''' </summary>
Public Class Form1Tests

    <Fact>
    Sub StartOpensForm1AndAjoutShowsOneResidentScreen()
        Dim app = My.Application
        ' OnCreateMainForm and MainForm are not public, so reflection runs the startup step and
        ' reads its result.
        app.GetType().GetMethod("OnCreateMainForm", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(app, Nothing)
        Dim mainForm = app.GetType().GetProperty("MainForm", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(app)
        Assert.Same(My.Forms.Form1, mainForm)

        Dim accueil = OpenAccueil()
        My.Forms.Form1.Ajouter_résident.PerformClick()
        Assert.True(accueil.Visible)
        ' A second Ajout must show the existing screen rather than open another.
        Assert.Single(Application.OpenForms.OfType(Of Accueil)())
        Assert.NotNull(accueil.ImageList1.Images(0))
    End Sub
End Class
