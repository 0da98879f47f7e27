''' <summary>
''' Starts the built program the way it starts itself, in a process of its own, and works its
''' window once it is open: the tests of the start and of Exit run this test assembly with mono.
''' </summary>
Module SeparateProcess

    Sub Main(args As String())
        Dim t As New Timer With {.Interval = 500}
        AddHandler t.Tick, Sub()
                               t.Stop()
                               Dim editor = Application.OpenForms.OfType(Of maineditor).Single()
                               Select Case args(0)
                                   Case "menus"
                                       Console.WriteLine("standard " & editor.Standardmenu.Visible & ", classic " & editor.classicmenu.Visible)
                                   Case "exit"
                                       editor.ExitToolStripMenuItem.PerformClick()
                                   Case "exit classic"
                                       editor.ExitToolStripMenuItem1.PerformClick()
                               End Select
                               Environment.Exit(3)
                           End Sub
        t.Start()
        GetType(maineditor).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
    End Sub

    ''' <summary>Runs Main above with one argument; gives its exit code and what it printed.</summary>
    Function Run(argument As String) As (ExitCode As Integer, Output As String)
        Dim start As New ProcessStartInfo("mono", """" & New Uri(GetType(SeparateProcess).Assembly.CodeBase).LocalPath & """ """ & argument & """") With {
            .UseShellExecute = False, .RedirectStandardOutput = True}
        Using p = Process.Start(start)
            Dim output = p.StandardOutput.ReadToEnd()
            Assert.True(p.WaitForExit(60000))
            Return (p.ExitCode, output)
        End Using
    End Function
End Module
