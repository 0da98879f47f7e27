Partial Public Class maineditor
    Inherits System.Windows.Forms.Form

    Friend WithEvents DicktationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReadTextToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DictationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReadOutLoadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextAlignmentToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LeftToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CentreToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RightToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Public WithEvents maintextbox As System.Windows.Forms.RichTextBox
    Friend WithEvents rightcilcktextbox As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents I2orpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CutToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedoToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FontToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Rightclicknorm As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents StandardToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClassicToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextColourToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents rightclickclassic As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents StandardToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClassicToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TimestablesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReadTimestablesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GhostModeToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OnToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OffToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GhostModeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ONToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OffToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CalculatorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CalculatorToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Clear removes only the text, so the colours are put back here too. Without these two lines,
    ''' a new document would keep the colour picked from the Colour menu.
    ''' </summary>
    Private Sub NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click
        maintextbox.Clear()
        maintextbox.BackColor = Color.White
        maintextbox.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' The user picks an .rtf file and it replaces the whole contents of the box. If the dialog is
    ''' cancelled, nothing changes.
    ''' </summary>
    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        Try
            Dim dlg As New OpenFileDialog()
            dlg.Title = "Open file - Selrovik Notepad Supreme+++"
            dlg.Filter = "rich text files (*.rtf)|*.rtf"
            If dlg.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                ' LoadFile with only a path reads the file as RTF. A file that is not valid RTF
                ' throws, the Catch below ends the handler with no message, and the box keeps its
                ' old contents.
                maintextbox.LoadFile(dlg.FileName)
            End If

        Catch ex As System.Exception


        End Try
    End Sub

    ''' <summary>
    ''' Asks for a path every time and does not remember it, so each save is effectively a Save As.
    ''' </summary>
    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        Try
            Dim sfd As New SaveFileDialog()
            sfd.Title = " Selrovik Notepad Supreme+++"
            sfd.Filter = "rich text files (*.rtf)|*.rtf"
            If sfd.ShowDialog() = System.Windows.Forms.DialogResult.OK Then

                ' RichText keeps fonts and colours, and writes the same format that Open expects.
                ' Plain text here would give files that Open rejects.
                maintextbox.SaveFile(sfd.FileName, RichTextBoxStreamType.RichText)
            End If

        Catch ex As System.Exception


        End Try
    End Sub

    ''' <summary>
    ''' End stops the program at once without raising the form's closing events. No closing handler
    ''' runs and nothing prompts about unsaved text.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        End
    End Sub

    Private Sub UndoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UndoToolStripMenuItem.Click
        maintextbox.Undo()
    End Sub

    Private Sub RedoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RedoToolStripMenuItem.Click
        maintextbox.Redo()
    End Sub

    Private Sub CutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem.Click
        maintextbox.Cut()
    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click
        maintextbox.Copy()
    End Sub

    Private Sub PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem.Click
        maintextbox.Paste()
    End Sub

    Private Sub ClearToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearToolStripMenuItem.Click
        ' Unlike New, this keeps the current background and text colours.
        maintextbox.Clear()
    End Sub

    Private Sub SelectAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem.Click
        maintextbox.SelectAll()
    End Sub

    ''' <summary>
    ''' Font is set on the whole box, not the selection, so every character takes the chosen font.
    ''' </summary>
    Private Sub FontToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FontToolStripMenuItem.Click
        Try
            Dim dlg As New FontDialog()
            ' The dialog is seeded with the current font so it opens showing what is in use.
            ' Cancel leaves the font unchanged.
            dlg.Font = maintextbox.Font
            If dlg.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                maintextbox.Font = dlg.Font
            End If
        Catch ex As System.Exception


        End Try
    End Sub

    Private Sub ColourToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColourToolStripMenuItem.Click
        Try
            Dim dlg As New ColorDialog()
            ' The dialog is seeded with the current colour. As with Font, ForeColor applies to all
            ' the text, and Cancel changes nothing.
            dlg.Color = maintextbox.ForeColor
            If dlg.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                maintextbox.ForeColor = dlg.Color
            End If
        Catch ex As System.Exception


        End Try
    End Sub


    Private Sub BlackDefualtToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The menu and the status bar are set together so both strips always share one colour.
        Standardmenu.BackColor = System.Drawing.Color.Black
        StatusStrip1.BackColor = System.Drawing.Color.Black


    End Sub

    Private Sub BlueToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Standardmenu.BackColor = System.Drawing.Color.Blue
        StatusStrip1.BackColor = System.Drawing.Color.Blue
    End Sub


End Class
