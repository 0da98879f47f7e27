' Main window of a rich text editor. Nearly every command acts on one RichTextBox, maintextbox,
' and the window has two menu bars, Standardmenu and classicmenu, plus context menus, all driven
' through Click handlers. Most commands appear in more than one menu. One handler then lists
' several items in its Handles clause, or a twin handler repeats the same body. The handlers keep
' no fields of their own: the shared state is the controls themselves, above all the Checked marks
' that the theme, docking and ghost mode handlers set in both menus so the menus agree. Documents
' are opened and saved only as RTF, and open or save failures end in a message box instead of an
' unhandled exception.
Partial Public Class maineditor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Items whose names differ only by a trailing number usually stand for one command in
    ''' different menus. They are either listed together in one Handles clause or served by twin
    ''' handlers with the same body, so a change to one command has to reach every copy.
    ''' </summary>
    Friend WithEvents DictationToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReadTextToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DictationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReadOutLoudToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The alignment items LeftToolStripMenuItem3, CentreToolStripMenuItem1 and
    ''' RightToolStripMenuItem3 are wired to the alignment handlers. They have nothing to do with
    ''' the docking handlers, whose Left and Right item names look much the same.
    ''' </summary>
    Friend WithEvents TextAlignmentToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LeftToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CentreToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RightToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' StatusStrip1 takes the same back colour as the menu bars in every theme handler, so it
    ''' counts as part of the theme.
    ''' </summary>
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    ''' <summary>
    ''' The document itself, declared Public while the other controls are Friend, so code outside
    ''' this assembly can reach it too. Every edit, file, formatting and speech command below reads
    ''' or changes this box.
    ''' </summary>
    Public WithEvents maintextbox As System.Windows.Forms.RichTextBox
    Friend WithEvents rightclicktextbox As System.Windows.Forms.ContextMenuStrip
    ''' <summary>
    ''' UndoToolStripMenuItem2 through FontToolStripMenuItem1 have no handlers of their own; their
    ''' Click events are listed in the Handles clauses of the shared edit and font handlers.
    ''' </summary>
    Friend WithEvents UndoToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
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
    ''' <summary>
    ''' There are two On/Off pairs, one per menu, and both ghost mode handlers set all four marks.
    ''' </summary>
    Friend WithEvents GhostModeToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OnToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OffToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GhostModeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ONToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OffToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The two calculator items share one handler, as do the two timestables items above.
    ''' </summary>
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CalculatorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CalculatorToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem

    Private Sub maineditor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Clear empties the text, but control-wide colours chosen through the colour commands survive
    ''' it, so New puts back black text on white. The font stays as chosen.
    ''' NewToolStripMenuItem1_Click does the same for the other menu.
    ''' </summary>
    Private Sub NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click
        maintextbox.Clear()
        maintextbox.BackColor = Color.White
        maintextbox.ForeColor = Color.Black
    End Sub

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        Try
            Dim dlg As New OpenFileDialog()
            dlg.Title = "Open file - Selrovik Notepad Supreme+++"
            ' Only .rtf files are listed, but a typed name can still point at any file. The check
            ' below catches such a file before LoadFile runs.
            dlg.Filter = "rich text files (*.rtf)|*.rtf"
            ' On Cancel nothing is read and no message is shown.
            If dlg.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                ' LoadFile with only a path reads the file as RTF. A file that is not valid RTF
                ' throws, the Catch below says why, and the box keeps its old contents.
                ' Mono reads a file that is not RTF as plain text instead of throwing, hence this check.
                If Not IO.File.ReadAllText(dlg.FileName).StartsWith("{\rtf") Then Throw New ArgumentException("File format is not valid.")
                maintextbox.LoadFile(dlg.FileName)
            End If

        Catch ex As System.Exception
            ' ex.Message carries the reason: for a file that does not start as RTF it is the
            ' ArgumentException text raised above, otherwise whatever the file read or LoadFile
            ' threw.
            MsgBox("The file was not opened: " & ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Writes the box as RTF, the only format the Open items accept, so a saved file can be opened
    ''' again through either Open item. SaveToolStripMenuItem1_Click repeats this for the other
    ''' menu.
    ''' </summary>
    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        Try
            Dim sfd As New SaveFileDialog()
            sfd.Title = " Selrovik Notepad Supreme+++"
            sfd.Filter = "rich text files (*.rtf)|*.rtf"
            ' SaveFileDialog asks before replacing an existing file by default, so a confirmed
            ' name overwrites that file.
            If sfd.ShowDialog() = System.Windows.Forms.DialogResult.OK Then

                ' RichText keeps fonts, colours and alignment with the text. Bullets that
                ' BulletWhereNotKept added as characters are saved as ordinary text.
                maintextbox.SaveFile(sfd.FileName, RichTextBoxStreamType.RichText)
            End If

        Catch ex As System.Exception
            ' Any failure to write ends here with the reason shown, and the document in the box
            ' stays as it was.
            MsgBox("The file was not saved: " & ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' The End statement stops the program at once, without raising FormClosing or FormClosed, so
    ''' no closing code of any form gets to run.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        End
    End Sub

    ''' <summary>
    ''' Undo and Redo use the RichTextBox's own history. UndoToolStripMenuItem1 has a separate
    ''' handler with the same body, so all three Undo items act alike.
    ''' </summary>
    Private Sub UndoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UndoToolStripMenuItem.Click, UndoToolStripMenuItem2.Click
        maintextbox.Undo()
    End Sub

    ''' <summary>
    ''' RedoToolStripMenuItem1_Click does the same for the third Redo item.
    ''' </summary>
    Private Sub RedoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RedoToolStripMenuItem.Click, RedoToolStripMenuItem2.Click
        maintextbox.Redo()
    End Sub

    ''' <summary>
    ''' Cut and Copy act on the current selection. CutToolStripMenuItem1_Click and
    ''' CopyToolStripMenuItem1_Click cover the third copy of each item.
    ''' </summary>
    Private Sub CutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem.Click, CutToolStripMenuItem2.Click
        maintextbox.Cut()
    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click, CopyToolStripMenuItem2.Click
        maintextbox.Copy()
    End Sub

    ''' <summary>
    ''' Paste puts the clipboard contents at the caret, replacing any selection.
    ''' </summary>
    Private Sub PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem.Click, PasteToolStripMenuItem2.Click
        maintextbox.Paste()
    End Sub

    ''' <summary>
    ''' Unlike New, Clear leaves the back and text colours as they are.
    ''' </summary>
    Private Sub ClearToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearToolStripMenuItem.Click
        maintextbox.Clear()
    End Sub

    ''' <summary>
    ''' With everything selected, Bullet point and the alignment items act on every paragraph of the
    ''' document.
    ''' </summary>
    Private Sub SelectAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem.Click
        maintextbox.SelectAll()
    End Sub

    ''' <summary>
    ''' The dialog opens on the current font, so OK with no change keeps it. The font is set on the
    ''' whole control, not on SelectionFont, so all the text takes it at once.
    ''' SizeAndFontToolStripMenuItem_Click does the same for the other menu.
    ''' </summary>
    Private Sub FontToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FontToolStripMenuItem.Click, FontToolStripMenuItem1.Click
        Try
            Dim dlg As New FontDialog()
            dlg.Font = maintextbox.Font
            If dlg.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                maintextbox.Font = dlg.Font
            End If
        Catch ex As System.Exception


        End Try
    End Sub

    ''' <summary>
    ''' Text colour also goes on the control's ForeColor, not on SelectionColor, and New sets it
    ''' back to black. TextColourToolStripMenuItem_Click is the twin for the other menu.
    ''' </summary>
    Private Sub ColourToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColourToolStripMenuItem.Click, TextColourToolStripMenuItem1.Click
        Try
            Dim dlg As New ColorDialog()
            dlg.Color = maintextbox.ForeColor
            If dlg.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                maintextbox.ForeColor = dlg.Color
            End If
        Catch ex As System.Exception


        End Try
    End Sub


    Private Sub BlackDefualtToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Standardmenu.BackColor = System.Drawing.Color.Black
        StatusStrip1.BackColor = System.Drawing.Color.Black


    End Sub

    Private Sub BlueToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Standardmenu.BackColor = System.Drawing.Color.Blue
        StatusStrip1.BackColor = System.Drawing.Color.Blue
    End Sub


    Private Sub GreenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Standardmenu.BackColor = Color.Green
        StatusStrip1.BackColor = Color.Green
    End Sub

    Private Sub PinkToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Standardmenu.BackColor = Color.Pink
        StatusStrip1.BackColor = Color.Pink
    End Sub

    Private Sub OrangeToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
        Standardmenu.BackColor = Color.Orange
        StatusStrip1.BackColor = Color.Orange
    End Sub


    Private Sub WhiteToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
        Standardmenu.BackColor = Color.White
        StatusStrip1.BackColor = Color.White
    End Sub


    Private Sub YellowToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
        Standardmenu.BackColor = Color.Yellow
        StatusStrip1.BackColor = Color.Yellow
    End Sub


    Private Sub RedToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
        Standardmenu.BackColor = Color.Red
        StatusStrip1.BackColor = Color.Red
    End Sub


    ''' <summary>
    ''' Show opens aboutscreen without blocking, so the editor stays usable while it is open.
    ''' AboutToolStripMenuItem1_Click does the same.
    ''' </summary>
    Private Sub AboutToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        aboutscreen.Show()
    End Sub

    Private Sub FullScreenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles FullScreenToolStripMenuItem.Click, FullScreenToolStripMenuItem1.Click

        ' The Checked mark of FullScreenToolStripMenuItem is the only record of the mode. Both
        ' items read and flip that one mark, so either item toggles the same state.
        If FullScreenToolStripMenuItem.Checked = False Then
            ' The border is removed before maximizing so the maximized window fills the screen
            ' with no title bar, and TopMost keeps it above other windows.
            Me.FormBorderStyle = FormBorderStyle.None
            Me.WindowState = FormWindowState.Maximized
            Me.TopMost = True
            FullScreenToolStripMenuItem.Checked = True

        Else
            ' Leaving full screen restores Normal rather than the state before it, so a window
            ' that was maximized before entering full screen comes back at its normal size.
            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
            Me.WindowState = FormWindowState.Normal
            Me.TopMost = False
            FullScreenToolStripMenuItem.Checked = False

        End If

    End Sub



    Private Sub TopToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
        Standardmenu.Dock = DockStyle.Top
    End Sub

    Private Sub BottomToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
        Standardmenu.Dock = DockStyle.Bottom
    End Sub

    Private Sub LeftToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
        Standardmenu.Dock = DockStyle.Left
    End Sub

    Private Sub RightToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
        Standardmenu.Dock = DockStyle.Right
    End Sub

    Private Sub maintextbox_TextChanged(sender As System.Object, e As System.EventArgs) Handles maintextbox.TextChanged

    End Sub

    Private Sub ClassicModeToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)

        maintextbox.EnableAutoDragDrop = True

    End Sub

    Private Sub MenuButtonToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles MenuButtonToolStripMenuItem.Click


    End Sub

    ''' <summary>
    ''' Only the box's BackColor changes. It stays until New or another pick.
    ''' BackgroundColourToolStripMenuItem1_Click repeats this for the other menu.
    ''' </summary>
    Private Sub BackgroundColourToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles BackgroundColourToolStripMenuItem.Click


        Try
            Dim p As New ColorDialog
            p.Color = maintextbox.BackColor
            If p.ShowDialog = Windows.Forms.DialogResult.OK Then

                maintextbox.BackColor = p.Color


            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CustomToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
        Try
            Dim p As New ColorDialog
            p.Color = Standardmenu.BackColor
            p.Color = StatusStrip1.BackColor
            If p.ShowDialog = Windows.Forms.DialogResult.OK Then

                Standardmenu.BackColor = p.Color
                StatusStrip1.BackColor = p.Color

            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub PrintToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' SelectionBullet is set first, and BulletWhereNotKept then reads it back and adds bullet
    ''' characters only when the setting did not take. Swapping the two lines would add characters
    ''' even where real bullets work.
    ''' </summary>
    Private Sub BulletPointToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles BulletPointToolStripMenuItem.Click
        maintextbox.SelectionBullet = True
        BulletWhereNotKept()
    End Sub

    ''' <summary>
    ''' Mono's RichTextBox keeps no bullets, so where SelectionBullet did not take, each paragraph of
    ''' the selection starts with a bullet character instead.
    ''' </summary>
    Private Sub BulletWhereNotKept()
        ' Where the box kept the bullet, adding characters as well would give each paragraph two
        ' bullets.
        If maintextbox.SelectionBullet Then Return
        ' text is a copy taken before any insert. Bullets go in from the last paragraph back to
        ' the first, so each index found in this copy still points at the same place in the box
        ' when it is used.
        Dim text As String = maintextbox.Text
        Dim first As Integer = maintextbox.SelectionStart
        ' Mono counts each line break twice in SelectionLength, but not in Select or SelectedText.
        Dim length As Integer = maintextbox.SelectedText.Length
        ' Searching starts from the selection's end, so the paragraph holding that end gets its
        ' bullet first.
        Dim at As Integer = first + length
        Dim bullets As Integer = 0
        Do
            ' LastIndexOf from at - 1 finds the line feed before the paragraph that holds position
            ' at, and + 1 gives that paragraph's start; with no earlier line feed it returns -1
            ' and the start becomes 0. at = 0 is handled apart because LastIndexOf with a start of
            ' -1 throws on non-empty text.
            at = If(at = 0, 0, text.LastIndexOf(vbLf, at - 1) + 1)
            ' Select with length 0 puts the caret at the paragraph start. Setting SelectedText
            ' there inserts the bullet and a space, two characters in all.
            maintextbox.Select(at, 0)
            maintextbox.SelectedText = ChrW(8226) & " "
            bullets += 1
            ' Stepping to just before this paragraph's start makes the next search find the
            ' previous paragraph. Once at falls below first, every paragraph the selection touches
            ' has its bullet.
            at -= 1
        Loop While at >= first
        ' The selection is put back around the text it held.
        maintextbox.Select(first + 2, length + 2 * (bullets - 1))
    End Sub

    ''' <summary>
    ''' Like Bullet point, alignment applies to the paragraphs in the selection or at the caret.
    ''' </summary>
    Private Sub LeftToolStripMenuItem2_Click(sender As System.Object, e As System.EventArgs) Handles LeftToolStripMenuItem2.Click, LeftToolStripMenuItem3.Click
        maintextbox.SelectionAlignment = HorizontalAlignment.Left
    End Sub

    Private Sub CentreToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CentreToolStripMenuItem.Click, CentreToolStripMenuItem1.Click
        maintextbox.SelectionAlignment = HorizontalAlignment.Center
    End Sub

    Private Sub RightToolStripMenuItem2_Click(sender As System.Object, e As System.EventArgs) Handles RightToolStripMenuItem2.Click, RightToolStripMenuItem3.Click
        maintextbox.SelectionAlignment = HorizontalAlignment.Right
    End Sub

    ''' <summary>
    ''' Speaks the whole text of the box, the way the timestables window speaks its table.
    ''' </summary>
    Private Sub ReadTextToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ReadTextToolStripMenuItem.Click, ReadOutLoudToolStripMenuItem.Click
        ' The voice is made through late binding from its COM name, so this needs Option Strict
        ' Off and a registered speech object on the machine. A new voice is created on every
        ' click.
        Dim voice As Object
        voice = CreateObject("sapi.spvoice")
        ' Speak with no flags returns only when the whole text has been spoken, so the editor does
        ' not respond while it talks.
        voice.speak(maintextbox.Text)
    End Sub

    ''' <summary>
    ''' Both timestables items open the same window with Show, so the editor stays usable beside it.
    ''' </summary>
    Private Sub TimestablesToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles TimestablesToolStripMenuItem.Click, ReadTimestablesToolStripMenuItem.Click
        timestables.Show()
    End Sub

    ''' <summary>
    ''' Ghost mode makes the editor half see-through. As the theme handlers do, On and Off set the
    ''' check marks of both menus.
    ''' </summary>
    Private Sub ONToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ONToolStripMenuItem.Click, OnToolStripMenuItem1.Click
        Me.Opacity = 0.5

        ONToolStripMenuItem.Checked = True
        OffToolStripMenuItem.Checked = False
        OnToolStripMenuItem1.Checked = True
        OffToolStripMenuItem1.Checked = False
    End Sub

    Private Sub OffToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles OffToolStripMenuItem.Click, OffToolStripMenuItem1.Click
        Me.Opacity = 1

        ONToolStripMenuItem.Checked = False
        OffToolStripMenuItem.Checked = True
        OnToolStripMenuItem1.Checked = False
        OffToolStripMenuItem1.Checked = True
    End Sub

    ''' <summary>
    ''' Starts the calculator as a separate process found by name. The editor neither waits for it
    ''' nor keeps the returned process.
    ''' </summary>
    Private Sub CalculatorToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click, CalculatorToolStripMenuItem1.Click
        Process.Start("calc.exe")
    End Sub

    Private Sub RffToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub FileToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles FileToolStripMenuItem1.Click

    End Sub

    ''' <summary>
    ''' Same as NewToolStripMenuItem_Click, for the other menu.
    ''' </summary>
    Private Sub NewToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles NewToolStripMenuItem1.Click

        maintextbox.Clear()

        maintextbox.BackColor = System.Drawing.Color.White
        maintextbox.ForeColor = System.Drawing.Color.Black

    End Sub

    ''' <summary>
    ''' Only one menu bar is visible and enabled at a time, and the hidden one is disabled as well
    ''' as hidden. Every docking handler moves both bars to the same side, so switching style keeps
    ''' the menu where it was.
    ''' </summary>
    Private Sub ClassicToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ClassicToolStripMenuItem.Click, ClassicToolStripMenuItem2.Click

        Standardmenu.Hide()
        Standardmenu.Enabled = False
        classicmenu.Show()
        classicmenu.Enabled = True

    End Sub

    ''' <summary>
    ''' Reverse of ClassicToolStripMenuItem_Click; three items lead here.
    ''' </summary>
    Private Sub StandardToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles StandardToolStripMenuItem1.Click, StandardToolStripMenuItem3.Click, StandardToolStripMenuItem.Click

        classicmenu.Hide()
        classicmenu.Enabled = False
        Standardmenu.Show()
        Standardmenu.Enabled = True

    End Sub

    ''' <summary>
    ''' Blue theme: blue back on both menu bars and the status strip, and white text on the bars and
    ''' on the named top-level items, which get their colour one by one.
    ''' BlueToolStripMenuItem_Click_1 is the twin for the item in the other menu and must stay in
    ''' step with this list.
    ''' </summary>
    Private Sub BlueToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles BlueToolStripMenuItem1.Click

        Standardmenu.BackColor = Color.Blue
        Standardmenu.ForeColor = Color.White
        StatusStrip1.BackColor = Color.Blue
        classicmenu.BackColor = Color.Blue
        classicmenu.ForeColor = Color.White

        classicmenu.ForeColor = Color.White

        ToolsToolStripMenuItem1.ForeColor = Color.White

        FileToolStripMenuItem1.ForeColor = Color.White

        InsertToolStripMenuItem1.ForeColor = Color.White

        EditToolStripMenuItem1.ForeColor = Color.White
        FormatToolStripMenuItem1.ForeColor = Color.White
        AppearanceToolStripMenuItem1.ForeColor = Color.White
        HelpToolStripMenuItem.ForeColor = Color.White
        DictationToolStripMenuItem.ForeColor = Color.White

        ' Theme check marks come in pairs, one item in each menu: BlackDefault/Black, Blue/Blue1,
        ' Green/Green1, WindowsNative/WindowsNative1 and Custom/Custom1. Each theme handler sets all
        ' ten, so exactly one pair stays checked. A new theme item has to be added to every one of
        ' these lists.
        BlackDefaultToolStripMenuItem.Checked = False
        BlueToolStripMenuItem.Checked = True
        GreenToolStripMenuItem.Checked = False
        WindowsNativeToolStripMenuItem.Checked = False
        BlackToolStripMenuItem.Checked = False
        BlueToolStripMenuItem1.Checked = True
        GreenToolStripMenuItem1.Checked = False
        WindowsNativeToolStripMenuItem1.Checked = False
        CustomToolStripMenuItem.Checked = False
        CustomToolStripMenuItem1.Checked = False

    End Sub

    ''' <summary>
    ''' Green theme, with the same steps as the blue one. GreenToolStripMenuItem1_Click is its twin,
    ''' and both check the Green pair.
    ''' </summary>
    Private Sub GreenToolStripMenuItem_Click_1(sender As System.Object, e As System.EventArgs) Handles GreenToolStripMenuItem.Click

        ToolsToolStripMenuItem1.ForeColor = Color.White
        Standardmenu.BackColor = Color.Green
        Standardmenu.ForeColor = Color.White
        StatusStrip1.BackColor = Color.Green
        classicmenu.BackColor = Color.Green
        classicmenu.ForeColor = Color.White

        FileToolStripMenuItem1.ForeColor = Color.White
        InsertToolStripMenuItem1.ForeColor = Color.White
        EditToolStripMenuItem1.ForeColor = Color.White
        FormatToolStripMenuItem1.ForeColor = Color.White
        AppearanceToolStripMenuItem1.ForeColor = Color.White
        HelpToolStripMenuItem.ForeColor = Color.White
        DictationToolStripMenuItem.ForeColor = Color.White

        BlackDefaultToolStripMenuItem.Checked = False
        BlueToolStripMenuItem.Checked = False
        GreenToolStripMenuItem.Checked = True
        WindowsNativeToolStripMenuItem.Checked = False
        BlackToolStripMenuItem.Checked = False
        BlueToolStripMenuItem1.Checked = False
        GreenToolStripMenuItem1.Checked = True
        WindowsNativeToolStripMenuItem1.Checked = False
        CustomToolStripMenuItem.Checked = False
        CustomToolStripMenuItem1.Checked = False

    End Sub

    ''' <summary>
    ''' On failure, such as a file that is not valid RTF, a message says why and the editor keeps
    ''' its current text.
    ''' </summary>
    Private Sub OpenToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles OpenToolStripMenuItem1.Click


        Try

            Dim p As New OpenFileDialog
            p.Title = " Selrovik Notepad Supreme+++"
            p.Filter = "rich text files (*.rtf)|*.rtf"

            If p.ShowDialog = Windows.Forms.DialogResult.OK Then

                ' Same RTF check as OpenToolStripMenuItem_Click, so the two open handlers must
                ' change together.
                If Not IO.File.ReadAllText(p.FileName).StartsWith("{\rtf") Then Throw New ArgumentException("File format is not valid.")
                maintextbox.LoadFile(p.FileName)

            End If


        Catch ex As Exception
            MsgBox("The file was not opened: " & ex.Message)

        End Try


    End Sub

    ''' <summary>
    ''' Twin of SaveToolStripMenuItem_Click, with the same RTF output and the same message on
    ''' failure.
    ''' </summary>
    Private Sub SaveToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles SaveToolStripMenuItem1.Click
        Try
            Dim p As New SaveFileDialog
            p.Title = " Selrovik Notepad Supreme+++"
            p.Filter = "rich text files (*.rtf)|*.rtf"
            If p.ShowDialog = Windows.Forms.DialogResult.OK Then

                maintextbox.SaveFile(p.FileName, RichTextBoxStreamType.RichText)

            End If
        Catch ex As Exception
            MsgBox("The file was not saved: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same immediate stop as ExitToolStripMenuItem_Click.
    ''' </summary>
    Private Sub ExitToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles ExitToolStripMenuItem1.Click

        End

    End Sub

    Private Sub UndoToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles UndoToolStripMenuItem1.Click

        maintextbox.Undo()

    End Sub

    Private Sub RedoToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles RedoToolStripMenuItem1.Click

        maintextbox.Redo()

    End Sub

    Private Sub CutToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles CutToolStripMenuItem1.Click

        maintextbox.Cut()

    End Sub

    Private Sub CopyToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles CopyToolStripMenuItem1.Click

        maintextbox.Copy()

    End Sub

    Private Sub PasteToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles PasteToolStripMenuItem1.Click

        maintextbox.Paste()
    End Sub

    Private Sub ClearToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles ClearToolStripMenuItem1.Click

        maintextbox.Clear()

    End Sub

    Private Sub SelectAllToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles SelectAllToolStripMenuItem1.Click

        maintextbox.SelectAll()

    End Sub

    ''' <summary>
    ''' Same two steps as BulletPointToolStripMenuItem_Click, in the same order.
    ''' </summary>
    Private Sub BulletPointToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles BulletPointToolStripMenuItem1.Click

        maintextbox.SelectionBullet = True
        BulletWhereNotKept()

    End Sub

    ''' <summary>
    ''' Twin of FontToolStripMenuItem_Click: the chosen font applies to the whole box.
    ''' </summary>
    Private Sub SizeAndFontToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SizeAndFontToolStripMenuItem.Click


        Try
            Dim p As New FontDialog
            p.Font = maintextbox.Font
            If p.ShowDialog = Windows.Forms.DialogResult.OK Then

                maintextbox.Font = p.Font

            End If
        Catch ex As Exception
        End Try


    End Sub

    ''' <summary>
    ''' Twin of ColourToolStripMenuItem_Click.
    ''' </summary>
    Private Sub TextColourToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles TextColourToolStripMenuItem.Click

        Try
            Dim p As New ColorDialog
            p.Color = maintextbox.ForeColor
            If p.ShowDialog = Windows.Forms.DialogResult.OK Then

                maintextbox.ForeColor = p.Color


            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Twin of BackgroundColourToolStripMenuItem_Click.
    ''' </summary>
    Private Sub BackgroundColourToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles BackgroundColourToolStripMenuItem1.Click

        Try

            Dim p As New ColorDialog
            p.Color = maintextbox.BackColor
            If p.ShowDialog = Windows.Forms.DialogResult.OK Then

                maintextbox.BackColor = p.Color


            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Both menu bars move together, so the bar shown after a style switch sits on the same side.
    ''' All eight side marks, four per menu, are set, which leaves exactly one side checked in each
    ''' menu. The other seven docking handlers follow this pattern, and a new side has to be added
    ''' to all eight.
    ''' </summary>
    Private Sub TopToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles TopToolStripMenuItem1.Click

        Standardmenu.Dock = DockStyle.Top
        classicmenu.Dock = DockStyle.Top

        TopToolStripMenuItem.Checked = True
        LeftToolStripMenuItem.Checked = False
        RightToolStripMenuItem.Checked = False
        BottomToolStripMenuItem.Checked = False

        TopToolStripMenuItem1.Checked = True
        LeftToolStripMenuItem1.Checked = False
        RightToolStripMenuItem1.Checked = False
        BottomToolStripMenuItem1.Checked = False


    End Sub

    Private Sub LeftToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles LeftToolStripMenuItem1.Click

        Standardmenu.Dock = DockStyle.Left
        classicmenu.Dock = DockStyle.Left

        TopToolStripMenuItem.Checked = False
        LeftToolStripMenuItem.Checked = True
        RightToolStripMenuItem.Checked = False
        BottomToolStripMenuItem.Checked = False

        TopToolStripMenuItem1.Checked = False
        LeftToolStripMenuItem1.Checked = True
        RightToolStripMenuItem1.Checked = False
        BottomToolStripMenuItem1.Checked = False

    End Sub

    Private Sub RightToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles RightToolStripMenuItem1.Click

        Standardmenu.Dock = DockStyle.Right
        classicmenu.Dock = DockStyle.Right

        TopToolStripMenuItem.Checked = False
        LeftToolStripMenuItem.Checked = False
        RightToolStripMenuItem.Checked = True
        BottomToolStripMenuItem.Checked = False

        TopToolStripMenuItem1.Checked = False
        LeftToolStripMenuItem1.Checked = False
        RightToolStripMenuItem1.Checked = True
        BottomToolStripMenuItem1.Checked = False

    End Sub

    Private Sub BottomToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles BottomToolStripMenuItem1.Click

        Standardmenu.Dock = DockStyle.Bottom
        classicmenu.Dock = DockStyle.Bottom

        TopToolStripMenuItem.Checked = False
        LeftToolStripMenuItem.Checked = False
        RightToolStripMenuItem.Checked = False
        BottomToolStripMenuItem.Checked = True

        TopToolStripMenuItem1.Checked = False
        LeftToolStripMenuItem1.Checked = False
        RightToolStripMenuItem1.Checked = False
        BottomToolStripMenuItem1.Checked = True

    End Sub

    ''' <summary>
    ''' Twin of LeftToolStripMenuItem1_Click for the item in the other menu.
    ''' </summary>
    Private Sub LeftToolStripMenuItem_Click_1(sender As System.Object, e As System.EventArgs) Handles LeftToolStripMenuItem.Click

        Standardmenu.Dock = DockStyle.Left
        classicmenu.Dock = DockStyle.Left

        TopToolStripMenuItem.Checked = False
        LeftToolStripMenuItem.Checked = True
        RightToolStripMenuItem.Checked = False
        BottomToolStripMenuItem.Checked = False

        TopToolStripMenuItem1.Checked = False
        LeftToolStripMenuItem1.Checked = True
        RightToolStripMenuItem1.Checked = False
        BottomToolStripMenuItem1.Checked = False

    End Sub

    ''' <summary>
    ''' Twin of TopToolStripMenuItem1_Click for the item in the other menu.
    ''' </summary>
    Private Sub TopToolStripMenuItem_Click_1(sender As System.Object, e As System.EventArgs) Handles TopToolStripMenuItem.Click

        Standardmenu.Dock = DockStyle.Top
        classicmenu.Dock = DockStyle.Top

        TopToolStripMenuItem.Checked = True
        LeftToolStripMenuItem.Checked = False
        RightToolStripMenuItem.Checked = False
        BottomToolStripMenuItem.Checked = False

        TopToolStripMenuItem1.Checked = True
        LeftToolStripMenuItem1.Checked = False
        RightToolStripMenuItem1.Checked = False
        BottomToolStripMenuItem1.Checked = False


    End Sub

    ''' <summary>
    ''' Twin of RightToolStripMenuItem1_Click for the item in the other menu.
    ''' </summary>
    Private Sub RightToolStripMenuItem_Click_1(sender As System.Object, e As System.EventArgs) Handles RightToolStripMenuItem.Click

        Standardmenu.Dock = DockStyle.Right
        classicmenu.Dock = DockStyle.Right

        TopToolStripMenuItem.Checked = False
        LeftToolStripMenuItem.Checked = False
        RightToolStripMenuItem.Checked = True
        BottomToolStripMenuItem.Checked = False

        TopToolStripMenuItem1.Checked = False
        LeftToolStripMenuItem1.Checked = False
        RightToolStripMenuItem1.Checked = True
        BottomToolStripMenuItem1.Checked = False

    End Sub

    ''' <summary>
    ''' Twin of BottomToolStripMenuItem1_Click for the item in the other menu.
    ''' </summary>
    Private Sub BottomToolStripMenuItem_Click_1(sender As System.Object, e As System.EventArgs) Handles BottomToolStripMenuItem.Click
        Standardmenu.Dock = DockStyle.Bottom
        classicmenu.Dock = DockStyle.Bottom

        TopToolStripMenuItem.Checked = False
        LeftToolStripMenuItem.Checked = False
        RightToolStripMenuItem.Checked = False
        BottomToolStripMenuItem.Checked = True

        TopToolStripMenuItem1.Checked = False
        LeftToolStripMenuItem1.Checked = False
        RightToolStripMenuItem1.Checked = False
        BottomToolStripMenuItem1.Checked = True

    End Sub

    ''' <summary>
    ''' The Black item here and BlackDefault in the other menu give the same dark theme and check
    ''' the same pair, BlackDefault with Black.
    ''' </summary>
    Private Sub BlackToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles BlackToolStripMenuItem.Click

        Standardmenu.BackColor = Color.Black
        Standardmenu.ForeColor = Color.White

        StatusStrip1.BackColor = Color.Black


        classicmenu.BackColor = Color.Black
        classicmenu.ForeColor = Color.White

        classicmenu.ForeColor = Color.White

        FileToolStripMenuItem1.ForeColor = Color.White
        InsertToolStripMenuItem1.ForeColor = Color.White
        EditToolStripMenuItem1.ForeColor = Color.White
        FormatToolStripMenuItem1.ForeColor = Color.White
        AppearanceToolStripMenuItem1.ForeColor = Color.White
        ToolsToolStripMenuItem1.ForeColor = Color.White
        HelpToolStripMenuItem.ForeColor = Color.White
        DictationToolStripMenuItem.ForeColor = Color.White

        BlackDefaultToolStripMenuItem.Checked = True
        BlueToolStripMenuItem.Checked = False
        GreenToolStripMenuItem.Checked = False
        WindowsNativeToolStripMenuItem.Checked = False
        BlackToolStripMenuItem.Checked = True
        BlueToolStripMenuItem1.Checked = False
        GreenToolStripMenuItem1.Checked = False
        WindowsNativeToolStripMenuItem1.Checked = False
        CustomToolStripMenuItem.Checked = False
        CustomToolStripMenuItem1.Checked = False



    End Sub

    ''' <summary>
    ''' Only back colours change here, so text colours stay as the last fixed theme set them: white
    ''' after a dark theme, black after WindowsNative.
    ''' </summary>
    Private Sub CustomToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles CustomToolStripMenuItem1.Click

        Try
            Dim p As New ColorDialog
            ' Each of these assignments replaces the one before, so the dialog opens on
            ' classicmenu's back colour.
            p.Color = Standardmenu.BackColor
            p.Color = StatusStrip1.BackColor
            p.Color = classicmenu.BackColor
            ' One chosen colour goes to both menu bars and the status strip, so they stay matched.
            If p.ShowDialog = Windows.Forms.DialogResult.OK Then

                Standardmenu.BackColor = p.Color
                StatusStrip1.BackColor = p.Color
                classicmenu.BackColor = p.Color


            End If
        Catch ex As Exception
        End Try

        ' These marks are set after the Try, so the Custom pair is checked once the dialog closes,
        ' whether OK or Cancel was chosen.
        BlackDefaultToolStripMenuItem.Checked = False
        BlueToolStripMenuItem.Checked = False
        GreenToolStripMenuItem.Checked = False
        WindowsNativeToolStripMenuItem.Checked = False
        BlackToolStripMenuItem.Checked = False
        BlueToolStripMenuItem1.Checked = False
        GreenToolStripMenuItem1.Checked = False
        WindowsNativeToolStripMenuItem1.Checked = False
        CustomToolStripMenuItem.Checked = True
        CustomToolStripMenuItem1.Checked = True

    End Sub

    ''' <summary>
    ''' Twin of GreenToolStripMenuItem_Click_1 for the item in the other menu.
    ''' </summary>
    Private Sub GreenToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles GreenToolStripMenuItem1.Click

        Standardmenu.BackColor = Color.Green
        Standardmenu.ForeColor = Color.White
        StatusStrip1.BackColor = Color.Green
        classicmenu.BackColor = Color.Green

        classicmenu.ForeColor = Color.White

        classicmenu.ForeColor = Color.White
        ToolsToolStripMenuItem1.ForeColor = Color.White
        FileToolStripMenuItem1.ForeColor = Color.White
        InsertToolStripMenuItem1.ForeColor = Color.White
        EditToolStripMenuItem1.ForeColor = Color.White
        FormatToolStripMenuItem1.ForeColor = Color.White
        AppearanceToolStripMenuItem1.ForeColor = Color.White
        HelpToolStripMenuItem.ForeColor = Color.White
        DictationToolStripMenuItem.ForeColor = Color.White

        BlackDefaultToolStripMenuItem.Checked = False
        BlueToolStripMenuItem.Checked = False
        GreenToolStripMenuItem.Checked = True
        WindowsNativeToolStripMenuItem.Checked = False
        BlackToolStripMenuItem.Checked = False
        BlueToolStripMenuItem1.Checked = False
        GreenToolStripMenuItem1.Checked = True
        WindowsNativeToolStripMenuItem1.Checked = False
        CustomToolStripMenuItem.Checked = False
        CustomToolStripMenuItem1.Checked = False

    End Sub

    ''' <summary>
    ''' The light theme: WhiteSmoke back with black text, the reverse of the white text the dark
    ''' themes use.
    ''' </summary>
    Private Sub WindowsNativeToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles WindowsNativeToolStripMenuItem1.Click

        Standardmenu.BackColor = Color.WhiteSmoke
        Standardmenu.ForeColor = Color.Black
        StatusStrip1.BackColor = Color.WhiteSmoke
        classicmenu.BackColor = Color.WhiteSmoke
        classicmenu.ForeColor = Color.Black

        ToolsToolStripMenuItem1.ForeColor = Color.Black

        FileToolStripMenuItem1.ForeColor = Color.Black
        InsertToolStripMenuItem1.ForeColor = Color.Black
        EditToolStripMenuItem1.ForeColor = Color.Black
        FormatToolStripMenuItem1.ForeColor = Color.Black
        AppearanceToolStripMenuItem1.ForeColor = Color.Black
        HelpToolStripMenuItem.ForeColor = Color.Black
        DictationToolStripMenuItem.ForeColor = Color.Black

        BlackDefaultToolStripMenuItem.Checked = False
        BlueToolStripMenuItem.Checked = False
        GreenToolStripMenuItem.Checked = False
        WindowsNativeToolStripMenuItem.Checked = True
        BlackToolStripMenuItem.Checked = False
        BlueToolStripMenuItem1.Checked = False
        GreenToolStripMenuItem1.Checked = False
        WindowsNativeToolStripMenuItem1.Checked = True
        CustomToolStripMenuItem.Checked = False
        CustomToolStripMenuItem1.Checked = False

    End Sub

    ''' <summary>
    ''' Same dark theme as BlackToolStripMenuItem_Click, reached from the other menu.
    ''' </summary>
    Private Sub BlackDefaultToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles BlackDefaultToolStripMenuItem.Click

        ToolsToolStripMenuItem1.ForeColor = Color.White
        Standardmenu.BackColor = Color.Black
        Standardmenu.ForeColor = Color.White
        StatusStrip1.BackColor = Color.Black
        classicmenu.BackColor = Color.Black

        classicmenu.ForeColor = Color.White

        classicmenu.ForeColor = Color.White

        FileToolStripMenuItem1.ForeColor = Color.White
        InsertToolStripMenuItem1.ForeColor = Color.White
        EditToolStripMenuItem1.ForeColor = Color.White
        FormatToolStripMenuItem1.ForeColor = Color.White
        AppearanceToolStripMenuItem1.ForeColor = Color.White
        HelpToolStripMenuItem.ForeColor = Color.White
        DictationToolStripMenuItem.ForeColor = Color.White

        BlackDefaultToolStripMenuItem.Checked = True
        BlueToolStripMenuItem.Checked = False
        GreenToolStripMenuItem.Checked = False
        WindowsNativeToolStripMenuItem.Checked = False
        BlackToolStripMenuItem.Checked = True
        BlueToolStripMenuItem1.Checked = False
        GreenToolStripMenuItem1.Checked = False
        WindowsNativeToolStripMenuItem1.Checked = False
        CustomToolStripMenuItem.Checked = False
        CustomToolStripMenuItem1.Checked = False

    End Sub

    ''' <summary>
    ''' Twin of BlueToolStripMenuItem1_Click, with the same colours and the same checked pair.
    ''' </summary>
    Private Sub BlueToolStripMenuItem_Click_1(sender As System.Object, e As System.EventArgs) Handles BlueToolStripMenuItem.Click

        ToolsToolStripMenuItem1.ForeColor = Color.White
        Standardmenu.BackColor = Color.Blue
        Standardmenu.ForeColor = Color.White
        StatusStrip1.BackColor = Color.Blue
        classicmenu.BackColor = Color.Blue
        classicmenu.ForeColor = Color.White

        classicmenu.ForeColor = Color.White

        FileToolStripMenuItem1.ForeColor = Color.White
        InsertToolStripMenuItem1.ForeColor = Color.White
        EditToolStripMenuItem1.ForeColor = Color.White
        FormatToolStripMenuItem1.ForeColor = Color.White
        AppearanceToolStripMenuItem1.ForeColor = Color.White
        DictationToolStripMenuItem.ForeColor = Color.White
        HelpToolStripMenuItem.ForeColor = Color.White

        BlackDefaultToolStripMenuItem.Checked = False
        BlueToolStripMenuItem.Checked = True
        GreenToolStripMenuItem.Checked = False
        WindowsNativeToolStripMenuItem.Checked = False
        BlackToolStripMenuItem.Checked = False
        BlueToolStripMenuItem1.Checked = True
        GreenToolStripMenuItem1.Checked = False
        WindowsNativeToolStripMenuItem1.Checked = False
        CustomToolStripMenuItem.Checked = False
        CustomToolStripMenuItem1.Checked = False

    End Sub

    ''' <summary>
    ''' Matches WindowsNativeToolStripMenuItem1_Click and checks the same pair, so either item gives
    ''' the same look.
    ''' </summary>
    Private Sub WindowsNativeToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles WindowsNativeToolStripMenuItem.Click

        ToolsToolStripMenuItem1.ForeColor = Color.Black
        Standardmenu.BackColor = Color.WhiteSmoke
        Standardmenu.ForeColor = Color.Black
        StatusStrip1.BackColor = Color.WhiteSmoke
        classicmenu.BackColor = Color.WhiteSmoke
        classicmenu.ForeColor = Color.Black

        FileToolStripMenuItem1.ForeColor = Color.Black
        InsertToolStripMenuItem1.ForeColor = Color.Black
        EditToolStripMenuItem1.ForeColor = Color.Black
        FormatToolStripMenuItem1.ForeColor = Color.Black
        AppearanceToolStripMenuItem1.ForeColor = Color.Black
        HelpToolStripMenuItem.ForeColor = Color.Black
        DictationToolStripMenuItem.ForeColor = Color.Black

        BlackDefaultToolStripMenuItem.Checked = False
        BlueToolStripMenuItem.Checked = False
        GreenToolStripMenuItem.Checked = False
        WindowsNativeToolStripMenuItem.Checked = True
        BlackToolStripMenuItem.Checked = False
        BlueToolStripMenuItem1.Checked = False
        GreenToolStripMenuItem1.Checked = False
        WindowsNativeToolStripMenuItem1.Checked = True
        CustomToolStripMenuItem.Checked = False
        CustomToolStripMenuItem1.Checked = False

    End Sub

    ''' <summary>
    ''' Twin of CustomToolStripMenuItem1_Click: one colour for both bars and the status strip, with
    ''' the Custom pair checked after the dialog closes.
    ''' </summary>
    Private Sub CustomToolStripMenuItem_Click_1(sender As System.Object, e As System.EventArgs) Handles CustomToolStripMenuItem.Click
        Try
            Dim p As New ColorDialog
            p.Color = Standardmenu.BackColor
            p.Color = StatusStrip1.BackColor
            p.Color = classicmenu.BackColor
            If p.ShowDialog = Windows.Forms.DialogResult.OK Then

                Standardmenu.BackColor = p.Color
                StatusStrip1.BackColor = p.Color
                classicmenu.BackColor = p.Color


            End If
        Catch ex As Exception
        End Try

        BlackDefaultToolStripMenuItem.Checked = False
        BlueToolStripMenuItem.Checked = False
        GreenToolStripMenuItem.Checked = False
        WindowsNativeToolStripMenuItem.Checked = False
        BlackToolStripMenuItem.Checked = False
        BlueToolStripMenuItem1.Checked = False
        GreenToolStripMenuItem1.Checked = False
        WindowsNativeToolStripMenuItem1.Checked = False
        CustomToolStripMenuItem.Checked = True
        CustomToolStripMenuItem1.Checked = True

    End Sub

    ''' <summary>
    ''' Same as AboutToolStripMenuItem_Click, for the other menu.
    ''' </summary>
    Private Sub AboutToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles AboutToolStripMenuItem1.Click
        aboutscreen.Show()
    End Sub

End Class
