''' <summary>
''' Exercises the file items of both menus against real files in the temp folder, answering each
''' file dialog by typing a path into it and clicking its button. Files saved from one menu are
''' opened from the other, so every round trip crosses menus. Failures are expected to show a
''' message box, which a nested Answer clicks away and records.
''' </summary>
Public Class FileTests
    Inherits EditorTest

    <Fact>
    Sub NewInEitherMenuClearsTheTextAndPutsBackBlackOnWhite()
        For Each item In {editor.NewToolStripMenuItem, editor.NewToolStripMenuItem1}
            editor.maintextbox.Text = "draft"
            editor.maintextbox.BackColor = Color.Navy
            editor.maintextbox.ForeColor = Color.Yellow
            item.PerformClick()
            Assert.Equal("", editor.maintextbox.Text)
            Assert.Equal(Color.White, editor.maintextbox.BackColor)
            Assert.Equal(Color.Black, editor.maintextbox.ForeColor)
        Next
    End Sub

    <Fact>
    Sub SaveWritesAnRtfFileThatOpenReadsAgainInEitherMenu()
        ' Fresh GUID names keep files left from earlier runs from being opened by mistake.
        Dim standardFile = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".rtf")
        Dim classicFile = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".rtf")
        editor.maintextbox.Text = "saved from the standard menu"
        Answer("Save", Sub(d) TypeFileName(d, standardFile))
        editor.SaveToolStripMenuItem.PerformClick()
        editor.maintextbox.Text = "saved from the classic menu"
        Answer("Save", Sub(d) TypeFileName(d, classicFile))
        editor.SaveToolStripMenuItem1.PerformClick()
        Assert.StartsWith("{\rtf", IO.File.ReadAllText(standardFile))

        editor.maintextbox.Clear()
        ' The box is cleared first, so the text that follows can only have come from the file.
        Answer("Open", Sub(d) TypeFileName(d, standardFile))
        editor.OpenToolStripMenuItem1.PerformClick()
        Assert.Equal("saved from the standard menu", editor.maintextbox.Text.TrimEnd())
        Answer("Open", Sub(d) TypeFileName(d, classicFile))
        editor.OpenToolStripMenuItem.PerformClick()
        Assert.Equal("saved from the classic menu", editor.maintextbox.Text.TrimEnd())
    End Sub

    <Fact>
    Sub SavingWhereNoFileCanBeWrittenSaysSoInEitherMenu()
        For Each item In {editor.SaveToolStripMenuItem, editor.SaveToolStripMenuItem1}
            Dim told = False
            ' The second Answer is armed inside the save dialog's handler, so its timer starts
            ' only after the path is typed and catches the error message that follows.
            Answer("Save", Sub(d)
                               ' No file can be created in /proc, so the write must fail.
                               TypeFileName(d, "/proc/draft.rtf")
                               Answer("OK", Sub(m) told = True)
                           End Sub)
            item.PerformClick()
            Assert.True(told)
        Next
    End Sub

    <Fact>
    Sub OpeningAFileThatIsNotRtfLeavesTheTextAsItWas()
        Dim plain = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".rtf")
        ' The name ends in .rtf but the content is plain text, so only the content can make the
        ' open fail.
        IO.File.WriteAllText(plain, "only plain text")
        editor.maintextbox.Text = "kept"
        For Each item In {editor.OpenToolStripMenuItem, editor.OpenToolStripMenuItem1}
            Answer("Open", Sub(d)
                               TypeFileName(d, plain)
                               Answer("OK")
                           End Sub)
            item.PerformClick()
            Assert.Equal("kept", editor.maintextbox.Text)
        Next
    End Sub

    <Fact>
    Sub ExitInEitherMenuEndsTheProgram()
        ' Exit ends the whole process, so it runs in one of its own; 0 is the program's own exit
        ' code, while 3 would mean the item left the program running.
        Assert.Equal(0, SeparateProcess.Run("exit").ExitCode)
        Assert.Equal(0, SeparateProcess.Run("exit classic").ExitCode)
    End Sub
End Class
