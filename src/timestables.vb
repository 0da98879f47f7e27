Public Class timestables

    Private Sub timestables_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub readtable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles readtable.Click

        Dim voice As Object
        voice = CreateObject("sapi.spvoice")

        Dim count As Integer

        Dim Heading As Integer
        ' Empty or non-numeric text throws here; decimals are rounded, so 2.5 becomes 2.
        Heading = CInt(Texttime.Text)

        For count = 1 To 12
            ' Each Speak call blocks until spoken, freezing the form for all twelve lines.
            voice.speak(Heading & " times " & count & " equals " & Heading * count)

        Next count

    End Sub

    Private Sub stoptable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Texttime.Clear()
    End Sub
End Class
