''' <summary>
''' Checks the format items of both menus and the right-click menu, answering the font and colour
''' dialogs by reaching the dialog object behind each window and setting its value before OK or
''' Cancel is clicked. Each pass resets the property it tests, so it is judged on its own.
''' </summary>
Public Class FormatTests
    Inherits EditorTest

    <Fact>
    Sub SizeAndFontInEitherMenuAndTheRightClickMenuSetsTheFontOfTheWholeBox()
        For Each item In {editor.FontToolStripMenuItem, editor.SizeAndFontToolStripMenuItem, editor.FontToolStripMenuItem1}
            ' Four points above the current size guarantees a visible change, e.g. 10 becomes 14.
            Dim size = editor.maintextbox.Font.Size + 4
            Answer("OK", Sub(d) DialogOf(Of FontDialog)(d).Font = New Font(FontFamily.GenericMonospace, size))
            item.PerformClick()
            Assert.Equal(size, editor.maintextbox.Font.Size)
        Next
    End Sub

    <Fact>
    Sub TextColourInEitherMenuAndTheRightClickMenuColoursTheWholeTextAndCancelKeepsIt()
        For Each item In {editor.ColourToolStripMenuItem, editor.TextColourToolStripMenuItem, editor.TextColourToolStripMenuItem1}
            editor.maintextbox.ForeColor = Color.Black
            Answer("OK", Sub(d) DialogOf(Of ColorDialog)(d).Color = Color.Red)
            item.PerformClick()
            Assert.Equal(Color.Red.ToArgb(), editor.maintextbox.ForeColor.ToArgb())
            ' Blue is chosen and then cancelled, so the text must stay red.
            Answer("Cancel", Sub(d) DialogOf(Of ColorDialog)(d).Color = Color.Blue)
            item.PerformClick()
            Assert.Equal(Color.Red.ToArgb(), editor.maintextbox.ForeColor.ToArgb())
        Next
    End Sub

    <Fact>
    Sub BackgroundColourInEitherMenuColoursTheBox()
        For Each item In {editor.BackgroundColourToolStripMenuItem, editor.BackgroundColourToolStripMenuItem1}
            editor.maintextbox.BackColor = Color.White
            Answer("OK", Sub(d) DialogOf(Of ColorDialog)(d).Color = Color.Yellow)
            item.PerformClick()
            Assert.Equal(Color.Yellow.ToArgb(), editor.maintextbox.BackColor.ToArgb())
        Next
    End Sub

    <Fact>
    Sub TextAlignmentInEitherMenuAlignsTheParagraphOfTheCaret()
        Dim box = editor.maintextbox
        box.Text = "first" & vbLf & "second"
        ' Offset 8 lies in "second", after "first" and its line break at 5, so only the second
        ' paragraph is aligned; the caret at 0 shows the first still left.
        box.Select(8, 0)
        editor.CentreToolStripMenuItem.PerformClick()
        Assert.Equal(HorizontalAlignment.Center, box.SelectionAlignment)
        editor.RightToolStripMenuItem3.PerformClick()
        Assert.Equal(HorizontalAlignment.Right, box.SelectionAlignment)
        box.Select(0, 0)
        Assert.Equal(HorizontalAlignment.Left, box.SelectionAlignment)
        box.Select(8, 0)
        editor.LeftToolStripMenuItem3.PerformClick()
        Assert.Equal(HorizontalAlignment.Left, box.SelectionAlignment)
    End Sub
End Class
