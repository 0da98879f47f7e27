<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test gets the real editor window, shown under the display that the tests run with, and
''' closes every window it opened when it ends.
''' </summary>
Public MustInherit Class EditorTest
    Implements IDisposable

    Protected ReadOnly editor As New maineditor()

    Protected Sub New()
        editor.Show()
    End Sub

    ''' <summary>
    ''' Answers the next dialog that the editor opens: setUp fills it in, then the button named
    ''' answer is clicked. A timer of this thread ticks inside the dialog's own message loop.
    ''' </summary>
    Protected Sub Answer(answer As String, Optional setUp As Action(Of Form) = Nothing)
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               t.Stop()
                               Dim dialog = Application.OpenForms.Cast(Of Form).Last()
                               If setUp IsNot Nothing Then setUp(dialog)
                               dialog.Controls.OfType(Of Button).First(Function(b) b.Text = answer).PerformClick()
                           End Sub
        t.Start()
    End Sub

    ''' <summary>The colour or font dialog that owns the dialog window (Mono keeps it in "owner").</summary>
    Protected Shared Function DialogOf(Of T As CommonDialog)(dialog As Form) As T
        Return dialog.GetType().GetField("owner", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(dialog)
    End Function

    ''' <summary>Types a path into a file dialog's file name box.</summary>
    Protected Shared Sub TypeFileName(dialog As Form, path As String)
        dialog.Controls.OfType(Of ComboBox).First(Function(c) c.Text = "").Text = path
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In Application.OpenForms.Cast(Of Form).ToList()
            f.Close()
        Next
    End Sub
End Class
