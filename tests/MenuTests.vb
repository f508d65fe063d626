''' <summary>
''' Checks the two menu items: one reopens the about window, and the other closes CPmain.
''' </summary>
Public Class MenuTests
    Inherits OpenForm

    <Fact>
    Public Sub AboutItemOpensTheAboutWindowAgain()
        ' Load has already opened the about window, so it is closed first to show that the menu
        ' reopens it.
        Global.Calcutiles.My.MyProject.Forms.CPabout.Close()
        Assert.DoesNotContain(Application.OpenForms.Cast(Of Form)(), Function(x) TypeOf x Is CPabout)
        F.AcercaDeCalcútilesToolStripMenuItem.PerformClick()
        Assert.Contains(Application.OpenForms.Cast(Of Form)(), Function(x) TypeOf x Is CPabout AndAlso x.Visible)
    End Sub

    <Fact>
    Public Sub SalirClosesTheMainWindow()
        F.SalirToolStripMenuItem.PerformClick()
        Assert.DoesNotContain(F, Application.OpenForms.Cast(Of Form)())
    End Sub

End Class
