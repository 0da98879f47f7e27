''' <summary>
''' Speaks aloud the 1-to-12 multiplication table for a whole number typed into the text box, using
''' the Windows speech voice, and shows a message instead when the text cannot be turned into a
''' number.
''' </summary>
Public Class timestables

    Private Sub timestables_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub readtable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles readtable.Click

        Dim voice As Object
        voice = CreateObject("sapi.spvoice")

        Dim count As Integer

        Dim number As Integer
        ' Decimals are rounded, so 2.5 becomes 2. Empty, non-numeric or out-of-range text reads
        ' nothing and asks for a number instead.
        Try
            number = CInt(Texttime.Text)
        Catch ex As Exception
            MsgBox("Type a number, then press Read.")
            Exit Sub
        End Try

        For count = 1 To 12
            ' Each pass speaks one line. For example, with 7 typed and count 3, it says "7 times 3
            ' equals 21".
            voice.speak(number & " times " & count & " equals " & number * count)

        Next count

    End Sub

    Private Sub stoptable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Texttime.Clear()
    End Sub
End Class
