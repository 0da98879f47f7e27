''' <summary>
''' Checks that both calculator items start a program named calc.exe found through PATH, by putting
''' a shell script of that name in a new folder placed first in PATH.
''' </summary>
Public Class ToolsTests
    Inherits EditorTest

    <Fact>
    Sub CalculatorInEitherMenuStartsCalcExeFromThePath()
        Dim folder = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString())).FullName
        Dim ran = IO.Path.Combine(folder, "ran")
        ' Each start appends one line, so two clicks should leave exactly two lines.
        IO.File.WriteAllText(IO.Path.Combine(folder, "calc.exe"), "#!/bin/sh" & vbLf & "echo started >> '" & ran & "'" & vbLf)
        Process.Start("chmod", "+x """ & IO.Path.Combine(folder, "calc.exe") & """").WaitForExit()
        Dim path = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", folder & IO.Path.PathSeparator & path)
        Try
            For Each item In {editor.CalculatorToolStripMenuItem, editor.CalculatorToolStripMenuItem1}
                item.PerformClick()
            Next
        Finally
            Environment.SetEnvironmentVariable("PATH", path)
        End Try
        Dim deadline = Date.Now.AddSeconds(10)
        ' The script runs in processes of its own, so the test polls for up to ten seconds until
        ' both lines are there.
        While Not (IO.File.Exists(ran) AndAlso IO.File.ReadAllLines(ran).Length = 2) AndAlso Date.Now < deadline
            Threading.Thread.Sleep(100)
        End While
        Assert.Equal({"started", "started"}, IO.File.ReadAllLines(ran))
    End Sub
End Class
