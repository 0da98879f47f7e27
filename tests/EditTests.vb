''' <summary>
''' Runs each editing command through every menu that offers it, on the editor's main text box. Each
''' array holds one menu's items in the order the pass uses them, e.g. undo then redo, and each pass
''' resets the box first so it doesn't depend on the previous pass.
''' </summary>
Public Class EditTests
    Inherits EditorTest

    <Fact>
    Sub UndoAndRedoInEitherMenuAndTheRightClickMenu()
        Dim box = editor.maintextbox
        For Each items In {New ToolStripMenuItem() {editor.UndoToolStripMenuItem, editor.RedoToolStripMenuItem},
                           New ToolStripMenuItem() {editor.UndoToolStripMenuItem1, editor.RedoToolStripMenuItem1},
                           New ToolStripMenuItem() {editor.UndoToolStripMenuItem2, editor.RedoToolStripMenuItem2}}
            box.Clear()
            ' Clearing the undo history after Clear leaves the typing as the only undoable step,
            ' so one undo empties the box.
            box.ClearUndo()
            box.SelectedText = "typed"
            items(0).PerformClick()
            Assert.Equal("", box.Text)
            items(1).PerformClick()
            Assert.Equal("typed", box.Text)
        Next
    End Sub

    <Fact>
    Sub CutCopyAndPasteInEitherMenuAndTheRightClickMenu()
        Dim box = editor.maintextbox
        For Each items In {New ToolStripMenuItem() {editor.CutToolStripMenuItem, editor.CopyToolStripMenuItem, editor.PasteToolStripMenuItem},
                           New ToolStripMenuItem() {editor.CutToolStripMenuItem1, editor.CopyToolStripMenuItem1, editor.PasteToolStripMenuItem1},
                           New ToolStripMenuItem() {editor.CutToolStripMenuItem2, editor.CopyToolStripMenuItem2, editor.PasteToolStripMenuItem2}}
            box.Text = "one two"
            box.Select(0, 4)
            ' Cutting the first four characters, "one ", leaves "two"; copying "two" and pasting
            ' it at offset 3 then gives "twotwo".
            items(0).PerformClick()
            Assert.Equal("two", box.Text)
            box.Select(0, 3)
            items(1).PerformClick()
            box.Select(3, 0)
            items(2).PerformClick()
            Assert.StartsWith("twotwo", box.Text)
        Next
    End Sub

    <Fact>
    Sub ClearAndSelectAllInEitherMenu()
        Dim box = editor.maintextbox
        For Each items In {New ToolStripMenuItem() {editor.SelectAllToolStripMenuItem, editor.ClearToolStripMenuItem},
                           New ToolStripMenuItem() {editor.SelectAllToolStripMenuItem1, editor.ClearToolStripMenuItem1}}
            box.Text = "some text"
            ' A navy background set before Clear shows that Clear empties only the text and leaves
            ' the colour alone.
            box.BackColor = Color.Navy
            items(0).PerformClick()
            Assert.Equal("some text", box.SelectedText)
            items(1).PerformClick()
            Assert.Equal("", box.Text)
            Assert.Equal(Color.Navy, box.BackColor)
        Next
    End Sub

    <Fact>
    Sub BulletPointInEitherMenuBulletsTheParagraphsOfTheSelection()
        Dim box = editor.maintextbox
        For Each item In {editor.BulletPointToolStripMenuItem, editor.BulletPointToolStripMenuItem1}
            box.Text = "first" & vbLf & "second" & vbLf & "third"
            ' Offset 2 for 8 characters spans "rst", the line break and "seco", touching the first
            ' two paragraphs but not the third.
            box.Select(2, 8)
            Dim selected = box.SelectedText
            item.PerformClick()
            ' Either a real bullet on the selection passes, or a bullet character must stand
            ' before each of the first two paragraphs only.
            Assert.True(box.SelectionBullet OrElse box.Text = ChrW(8226) & " first" & vbLf & ChrW(8226) & " second" & vbLf & "third")
            Assert.True(box.SelectionBullet OrElse box.SelectedText = selected.Replace(vbLf, vbLf & ChrW(8226) & " "))
        Next
    End Sub
End Class
