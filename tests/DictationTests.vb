''' <summary>
''' Checks the speech items by catching what the voice writes to standard output, one line per text
''' it speaks. Spoken puts a StringWriter in place of Console.Out around the action, restores the
''' old writer even if the action throws, and splits the capture into lines.
''' </summary>
Public Class DictationTests
    Inherits EditorTest

    ''' <summary>What the voice says while action runs: the stand-in voice speaks to standard output.</summary>
    Private Shared Function Spoken(action As Action) As String()
        Dim said As New IO.StringWriter()
        Dim console = System.Console.Out
        System.Console.SetOut(said)
        Try
            action()
        Finally
            System.Console.SetOut(console)
        End Try
        ' Empty entries are dropped, so speaking nothing yields an empty array rather than one
        ' empty string.
        Return said.ToString().Split({Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    <Fact>
    Sub ReadOutLoudInEitherMenuSpeaksTheTextOfTheBox()
        editor.maintextbox.Text = "Hello there"
        For Each item In {editor.ReadTextToolStripMenuItem, editor.ReadOutLoudToolStripMenuItem}
            Assert.Equal({"Hello there"}, Spoken(AddressOf item.PerformClick))
        Next
    End Sub

    <Fact>
    Sub ReadTimestablesInEitherMenuOpensTheWindowWhoseReadSpeaksTheTable()
        For Each item In {editor.TimestablesToolStripMenuItem, editor.ReadTimestablesToolStripMenuItem}
            item.PerformClick()
            Dim window = Application.OpenForms.OfType(Of timestables).Single()
            Assert.True(window.Visible)
            window.Texttime.Text = "3"
            Dim lines = Spoken(AddressOf window.readtable.PerformClick)
            ' With 3 typed, the table runs from 3 times 1 to 3 times 12: twelve lines, the last
            ' ending in 36.
            Assert.Equal(12, lines.Length)
            Assert.Equal("3 times 1 equals 3", lines(0))
            Assert.Equal("3 times 12 equals 36", lines(11))
            window.Close()
        Next
    End Sub

    <Fact>
    Sub ReadWithNoNumberAsksForOneAndSpeaksNothing()
        Dim window As New timestables()
        window.Show()
        Dim asked = False
        ' The message box would block the click, so OK is armed beforehand and records that the
        ' box appeared.
        Answer("OK", Sub(m) asked = True)
        Assert.Empty(Spoken(AddressOf window.readtable.PerformClick))
        Assert.True(asked)
    End Sub
End Class
