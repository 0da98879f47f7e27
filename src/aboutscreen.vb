''' <summary>
''' Empty form that either About menu item opens without blocking the editor.
''' </summary>
Public Class aboutscreen

End Class
