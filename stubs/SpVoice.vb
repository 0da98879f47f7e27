' Stand-in for Windows' speech voice (the COM class SAPI.SpVoice), a device that this machine
' lacks. It is compiled into the program only where the real voice is missing (not on Windows),
' so that CreateObject("sapi.spvoice") finds it, and it writes each text that it is given to
' speak as one line to standard output.
<System.Runtime.InteropServices.ProgId("SAPI.SpVoice")>
Public Class SpVoice

    Public Sub Speak(ByVal text As String)
        Console.WriteLine(text)
    End Sub
End Class
