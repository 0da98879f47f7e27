''' <summary>
''' Checks the start state in a fresh process of its own, and that About opens its screen without
''' blocking the editor.
''' </summary>
Public Class StartTests
    Inherits EditorTest

    <Fact>
    Sub ProgramStartsWithTheStandardMenuAndTheClassicMenuHidden()
        Dim run = SeparateProcess.Run("menus")
        Assert.Contains("standard True, classic False", run.Output)
    End Sub

    <Fact>
    Sub AboutInEitherMenuShowsTheAboutScreenModeless()
        editor.AboutToolStripMenuItem.PerformClick()
        Assert.True(Application.OpenForms.OfType(Of aboutscreen).Single().Visible)
        Application.OpenForms.OfType(Of aboutscreen).Single().Close()

        editor.AboutToolStripMenuItem1.PerformClick()
        Assert.True(Application.OpenForms.OfType(Of aboutscreen).Single().Visible)
        ' The editor staying enabled shows the screen was not opened modally.
        Assert.True(editor.Enabled)
    End Sub
End Class
