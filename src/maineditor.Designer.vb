<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class maineditor
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(maineditor))
        Me.Standardmenu = New System.Windows.Forms.MenuStrip
        Me.Rightclicknorm = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.StandardToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ClassicToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuButtonToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UndoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RedoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ClearToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InsertToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BulletPointToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FormatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FontToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ColourToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BackgroundColourToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TextAlignmentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LeftToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.CentreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RightToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.DictationToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ReadTextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TimestablesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AppearanceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolbarPositionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LeftToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RightToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BottomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolbarModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StandardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ClassicToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ColourSchemeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.BlackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BlueToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.GreenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.WindowsNativeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.CustomToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.GhostModeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.OnToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.OffToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpAndSupportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FullScreenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.classicmenu = New System.Windows.Forms.MenuStrip
        Me.rightclickclassic = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.StandardToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ClassicToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.FileToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.NewToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.FullScreenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.EditToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.UndoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.RedoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.CutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.CopyToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.PasteToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.ClearToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.SelectAllToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.InsertToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.BulletPointToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.FormatToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.SizeAndFontToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TextColourToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BackgroundColourToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.TextAlignmentToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.LeftToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.CentreToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.RightToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.DictationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReadOutLoudToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReadTimestablesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AppearanceToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuBarPositionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TopToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.LeftToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.RightToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.BottomToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ClassicToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.StandardToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ColourSchemeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BlackDefaultToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BlueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GreenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WindowsNativeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CustomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GhostModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ONToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OffToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.maintextbox = New System.Windows.Forms.RichTextBox
        Me.rightclicktextbox = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.RedoToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.UndoToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.CutToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.CopyToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.PasteToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.FontToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.TextColourToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CalculatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.CalculatorToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.Standardmenu.SuspendLayout()
        Me.Rightclicknorm.SuspendLayout()
        Me.classicmenu.SuspendLayout()
        Me.rightclickclassic.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.rightclicktextbox.SuspendLayout()
        Me.SuspendLayout()
        '
        'Standardmenu
        '
        Me.Standardmenu.BackColor = System.Drawing.Color.Black
        Me.Standardmenu.ContextMenuStrip = Me.Rightclicknorm
        Me.Standardmenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuButtonToolStripMenuItem})
        Me.Standardmenu.Location = New System.Drawing.Point(0, 24)
        Me.Standardmenu.Name = "Standardmenu"
        Me.Standardmenu.Size = New System.Drawing.Size(809, 38)
        Me.Standardmenu.TabIndex = 0
        Me.Standardmenu.Text = "MenuStrip1"
        '
        'Rightclicknorm
        '
        Me.Rightclicknorm.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StandardToolStripMenuItem2, Me.ClassicToolStripMenuItem2})
        Me.Rightclicknorm.Name = "Rightclicknorm"
        Me.Rightclicknorm.Size = New System.Drawing.Size(122, 48)
        '
        'StandardToolStripMenuItem2
        '
        Me.StandardToolStripMenuItem2.Checked = True
        Me.StandardToolStripMenuItem2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.StandardToolStripMenuItem2.Name = "StandardToolStripMenuItem2"
        Me.StandardToolStripMenuItem2.Size = New System.Drawing.Size(121, 22)
        Me.StandardToolStripMenuItem2.Text = "Standard"
        '
        'ClassicToolStripMenuItem2
        '
        Me.ClassicToolStripMenuItem2.Name = "ClassicToolStripMenuItem2"
        Me.ClassicToolStripMenuItem2.Size = New System.Drawing.Size(121, 22)
        Me.ClassicToolStripMenuItem2.Text = "Classic"
        '
        'MenuButtonToolStripMenuItem
        '
        Me.MenuButtonToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem, Me.InsertToolStripMenuItem, Me.FormatToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.DictationToolStripMenuItem1, Me.AppearanceToolStripMenuItem, Me.HelpAndSupportToolStripMenuItem, Me.FullScreenToolStripMenuItem})
        Me.MenuButtonToolStripMenuItem.Image = CType(resources.GetObject("MenuButtonToolStripMenuItem.Image"), System.Drawing.Image)
        Me.MenuButtonToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MenuButtonToolStripMenuItem.Name = "MenuButtonToolStripMenuItem"
        Me.MenuButtonToolStripMenuItem.Size = New System.Drawing.Size(112, 34)
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.OpenToolStripMenuItem, Me.SaveToolStripMenuItem, Me.ToolStripSeparator5, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.NewToolStripMenuItem.Text = "New"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.OpenToolStripMenuItem.Text = "Open"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.SaveToolStripMenuItem.Text = "Save"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(143, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UndoToolStripMenuItem, Me.RedoToolStripMenuItem, Me.ToolStripSeparator1, Me.CutToolStripMenuItem, Me.CopyToolStripMenuItem, Me.PasteToolStripMenuItem, Me.ToolStripSeparator2, Me.ClearToolStripMenuItem, Me.SelectAllToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.EditToolStripMenuItem.Text = "Edit"
        '
        'UndoToolStripMenuItem
        '
        Me.UndoToolStripMenuItem.Name = "UndoToolStripMenuItem"
        Me.UndoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.UndoToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.UndoToolStripMenuItem.Text = "Undo"
        '
        'RedoToolStripMenuItem
        '
        Me.RedoToolStripMenuItem.Name = "RedoToolStripMenuItem"
        Me.RedoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.RedoToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.RedoToolStripMenuItem.Text = "Redo"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(159, 6)
        '
        'CutToolStripMenuItem
        '
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        Me.CutToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.CutToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.CutToolStripMenuItem.Text = "Cut"
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.CopyToolStripMenuItem.Text = "Copy"
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.PasteToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.PasteToolStripMenuItem.Text = "Paste"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(159, 6)
        '
        'ClearToolStripMenuItem
        '
        Me.ClearToolStripMenuItem.Name = "ClearToolStripMenuItem"
        Me.ClearToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.ClearToolStripMenuItem.Text = "Clear"
        '
        'SelectAllToolStripMenuItem
        '
        Me.SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem"
        Me.SelectAllToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.SelectAllToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.SelectAllToolStripMenuItem.Text = "Select all"
        '
        'InsertToolStripMenuItem
        '
        Me.InsertToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BulletPointToolStripMenuItem})
        Me.InsertToolStripMenuItem.Name = "InsertToolStripMenuItem"
        Me.InsertToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.InsertToolStripMenuItem.Text = "Insert"
        '
        'BulletPointToolStripMenuItem
        '
        Me.BulletPointToolStripMenuItem.Name = "BulletPointToolStripMenuItem"
        Me.BulletPointToolStripMenuItem.Size = New System.Drawing.Size(135, 22)
        Me.BulletPointToolStripMenuItem.Text = "Bullet point"
        '
        'FormatToolStripMenuItem
        '
        Me.FormatToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FontToolStripMenuItem, Me.ColourToolStripMenuItem, Me.BackgroundColourToolStripMenuItem, Me.TextAlignmentToolStripMenuItem})
        Me.FormatToolStripMenuItem.Name = "FormatToolStripMenuItem"
        Me.FormatToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.FormatToolStripMenuItem.Text = "Format"
        '
        'FontToolStripMenuItem
        '
        Me.FontToolStripMenuItem.Name = "FontToolStripMenuItem"
        Me.FontToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.FontToolStripMenuItem.Text = "Size and font..."
        '
        'ColourToolStripMenuItem
        '
        Me.ColourToolStripMenuItem.Name = "ColourToolStripMenuItem"
        Me.ColourToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.ColourToolStripMenuItem.Text = "Text colour..."
        '
        'BackgroundColourToolStripMenuItem
        '
        Me.BackgroundColourToolStripMenuItem.Name = "BackgroundColourToolStripMenuItem"
        Me.BackgroundColourToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.BackgroundColourToolStripMenuItem.Text = "Background colour..."
        '
        'TextAlignmentToolStripMenuItem
        '
        Me.TextAlignmentToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LeftToolStripMenuItem2, Me.CentreToolStripMenuItem, Me.RightToolStripMenuItem2})
        Me.TextAlignmentToolStripMenuItem.Name = "TextAlignmentToolStripMenuItem"
        Me.TextAlignmentToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.TextAlignmentToolStripMenuItem.Text = "Text alignment"
        '
        'LeftToolStripMenuItem2
        '
        Me.LeftToolStripMenuItem2.Name = "LeftToolStripMenuItem2"
        Me.LeftToolStripMenuItem2.Size = New System.Drawing.Size(109, 22)
        Me.LeftToolStripMenuItem2.Text = "Left"
        '
        'CentreToolStripMenuItem
        '
        Me.CentreToolStripMenuItem.Name = "CentreToolStripMenuItem"
        Me.CentreToolStripMenuItem.Size = New System.Drawing.Size(109, 22)
        Me.CentreToolStripMenuItem.Text = "Centre"
        '
        'RightToolStripMenuItem2
        '
        Me.RightToolStripMenuItem2.Name = "RightToolStripMenuItem2"
        Me.RightToolStripMenuItem2.Size = New System.Drawing.Size(109, 22)
        Me.RightToolStripMenuItem2.Text = "Right"
        '
        'DictationToolStripMenuItem1
        '
        Me.DictationToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReadTextToolStripMenuItem, Me.TimestablesToolStripMenuItem})
        Me.DictationToolStripMenuItem1.Name = "DictationToolStripMenuItem1"
        Me.DictationToolStripMenuItem1.Size = New System.Drawing.Size(156, 22)
        Me.DictationToolStripMenuItem1.Text = "Dictation "
        '
        'ReadTextToolStripMenuItem
        '
        Me.ReadTextToolStripMenuItem.Name = "ReadTextToolStripMenuItem"
        Me.ReadTextToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.ReadTextToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.ReadTextToolStripMenuItem.Text = "Read out load"
        '
        'TimestablesToolStripMenuItem
        '
        Me.TimestablesToolStripMenuItem.Name = "TimestablesToolStripMenuItem"
        Me.TimestablesToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.TimestablesToolStripMenuItem.Text = "Read timestables..."
        '
        'AppearanceToolStripMenuItem
        '
        Me.AppearanceToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolbarPositionToolStripMenuItem, Me.ToolbarModeToolStripMenuItem, Me.ColourSchemeToolStripMenuItem1, Me.GhostModeToolStripMenuItem1})
        Me.AppearanceToolStripMenuItem.Name = "AppearanceToolStripMenuItem"
        Me.AppearanceToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.AppearanceToolStripMenuItem.Text = "Appearance "
        '
        'ToolbarPositionToolStripMenuItem
        '
        Me.ToolbarPositionToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TopToolStripMenuItem, Me.LeftToolStripMenuItem, Me.RightToolStripMenuItem, Me.BottomToolStripMenuItem})
        Me.ToolbarPositionToolStripMenuItem.Name = "ToolbarPositionToolStripMenuItem"
        Me.ToolbarPositionToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.ToolbarPositionToolStripMenuItem.Text = "Toolbar position"
        '
        'TopToolStripMenuItem
        '
        Me.TopToolStripMenuItem.Checked = True
        Me.TopToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TopToolStripMenuItem.Name = "TopToolStripMenuItem"
        Me.TopToolStripMenuItem.Size = New System.Drawing.Size(114, 22)
        Me.TopToolStripMenuItem.Text = "Top"
        '
        'LeftToolStripMenuItem
        '
        Me.LeftToolStripMenuItem.Name = "LeftToolStripMenuItem"
        Me.LeftToolStripMenuItem.Size = New System.Drawing.Size(114, 22)
        Me.LeftToolStripMenuItem.Text = "Left"
        '
        'RightToolStripMenuItem
        '
        Me.RightToolStripMenuItem.Name = "RightToolStripMenuItem"
        Me.RightToolStripMenuItem.Size = New System.Drawing.Size(114, 22)
        Me.RightToolStripMenuItem.Text = "Right"
        '
        'BottomToolStripMenuItem
        '
        Me.BottomToolStripMenuItem.Name = "BottomToolStripMenuItem"
        Me.BottomToolStripMenuItem.Size = New System.Drawing.Size(114, 22)
        Me.BottomToolStripMenuItem.Text = "Bottom"
        '
        'ToolbarModeToolStripMenuItem
        '
        Me.ToolbarModeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StandardToolStripMenuItem, Me.ClassicToolStripMenuItem})
        Me.ToolbarModeToolStripMenuItem.Name = "ToolbarModeToolStripMenuItem"
        Me.ToolbarModeToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.ToolbarModeToolStripMenuItem.Text = "Menu mode"
        '
        'StandardToolStripMenuItem
        '
        Me.StandardToolStripMenuItem.Checked = True
        Me.StandardToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.StandardToolStripMenuItem.Name = "StandardToolStripMenuItem"
        Me.StandardToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.StandardToolStripMenuItem.Text = "Standard"
        '
        'ClassicToolStripMenuItem
        '
        Me.ClassicToolStripMenuItem.Name = "ClassicToolStripMenuItem"
        Me.ClassicToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ClassicToolStripMenuItem.Text = "Classic"
        '
        'ColourSchemeToolStripMenuItem1
        '
        Me.ColourSchemeToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BlackToolStripMenuItem, Me.BlueToolStripMenuItem1, Me.GreenToolStripMenuItem1, Me.WindowsNativeToolStripMenuItem1, Me.CustomToolStripMenuItem1})
        Me.ColourSchemeToolStripMenuItem1.Name = "ColourSchemeToolStripMenuItem1"
        Me.ColourSchemeToolStripMenuItem1.Size = New System.Drawing.Size(161, 22)
        Me.ColourSchemeToolStripMenuItem1.Text = "Colour scheme"
        '
        'BlackToolStripMenuItem
        '
        Me.BlackToolStripMenuItem.Checked = True
        Me.BlackToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.BlackToolStripMenuItem.Name = "BlackToolStripMenuItem"
        Me.BlackToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.BlackToolStripMenuItem.Text = "Black (Default)"
        '
        'BlueToolStripMenuItem1
        '
        Me.BlueToolStripMenuItem1.Name = "BlueToolStripMenuItem1"
        Me.BlueToolStripMenuItem1.Size = New System.Drawing.Size(158, 22)
        Me.BlueToolStripMenuItem1.Text = "Blue"
        '
        'GreenToolStripMenuItem1
        '
        Me.GreenToolStripMenuItem1.Name = "GreenToolStripMenuItem1"
        Me.GreenToolStripMenuItem1.Size = New System.Drawing.Size(158, 22)
        Me.GreenToolStripMenuItem1.Text = "Green"
        '
        'WindowsNativeToolStripMenuItem1
        '
        Me.WindowsNativeToolStripMenuItem1.Name = "WindowsNativeToolStripMenuItem1"
        Me.WindowsNativeToolStripMenuItem1.Size = New System.Drawing.Size(158, 22)
        Me.WindowsNativeToolStripMenuItem1.Text = "Windows native"
        '
        'CustomToolStripMenuItem1
        '
        Me.CustomToolStripMenuItem1.Name = "CustomToolStripMenuItem1"
        Me.CustomToolStripMenuItem1.Size = New System.Drawing.Size(158, 22)
        Me.CustomToolStripMenuItem1.Text = "Custom..."
        '
        'GhostModeToolStripMenuItem1
        '
        Me.GhostModeToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OnToolStripMenuItem1, Me.OffToolStripMenuItem1})
        Me.GhostModeToolStripMenuItem1.Name = "GhostModeToolStripMenuItem1"
        Me.GhostModeToolStripMenuItem1.Size = New System.Drawing.Size(161, 22)
        Me.GhostModeToolStripMenuItem1.Text = "Ghost mode"
        '
        'OnToolStripMenuItem1
        '
        Me.OnToolStripMenuItem1.Name = "OnToolStripMenuItem1"
        Me.OnToolStripMenuItem1.Size = New System.Drawing.Size(91, 22)
        Me.OnToolStripMenuItem1.Text = "On"
        '
        'OffToolStripMenuItem1
        '
        Me.OffToolStripMenuItem1.Checked = True
        Me.OffToolStripMenuItem1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.OffToolStripMenuItem1.Name = "OffToolStripMenuItem1"
        Me.OffToolStripMenuItem1.Size = New System.Drawing.Size(91, 22)
        Me.OffToolStripMenuItem1.Text = "Off"
        '
        'HelpAndSupportToolStripMenuItem
        '
        Me.HelpAndSupportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem})
        Me.HelpAndSupportToolStripMenuItem.Name = "HelpAndSupportToolStripMenuItem"
        Me.HelpAndSupportToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.HelpAndSupportToolStripMenuItem.Text = "Help "
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'FullScreenToolStripMenuItem
        '
        Me.FullScreenToolStripMenuItem.Name = "FullScreenToolStripMenuItem"
        Me.FullScreenToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F11
        Me.FullScreenToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.FullScreenToolStripMenuItem.Text = "Full Screen"
        '
        'classicmenu
        '
        Me.classicmenu.BackColor = System.Drawing.Color.Black
        Me.classicmenu.ContextMenuStrip = Me.rightclickclassic
        Me.classicmenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem1, Me.EditToolStripMenuItem1, Me.InsertToolStripMenuItem1, Me.FormatToolStripMenuItem1, Me.ToolsToolStripMenuItem1, Me.DictationToolStripMenuItem, Me.AppearanceToolStripMenuItem1, Me.HelpToolStripMenuItem})
        Me.classicmenu.Location = New System.Drawing.Point(0, 0)
        Me.classicmenu.Name = "classicmenu"
        Me.classicmenu.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.classicmenu.Size = New System.Drawing.Size(809, 24)
        Me.classicmenu.TabIndex = 3
        Me.classicmenu.Text = "MenuStrip2"
        Me.classicmenu.Visible = False
        '
        'rightclickclassic
        '
        Me.rightclickclassic.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StandardToolStripMenuItem3, Me.ClassicToolStripMenuItem3})
        Me.rightclickclassic.Name = "rightclickclassic"
        Me.rightclickclassic.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.rightclickclassic.Size = New System.Drawing.Size(122, 48)
        '
        'StandardToolStripMenuItem3
        '
        Me.StandardToolStripMenuItem3.Name = "StandardToolStripMenuItem3"
        Me.StandardToolStripMenuItem3.Size = New System.Drawing.Size(121, 22)
        Me.StandardToolStripMenuItem3.Text = "Standard"
        '
        'ClassicToolStripMenuItem3
        '
        Me.ClassicToolStripMenuItem3.Checked = True
        Me.ClassicToolStripMenuItem3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ClassicToolStripMenuItem3.Name = "ClassicToolStripMenuItem3"
        Me.ClassicToolStripMenuItem3.Size = New System.Drawing.Size(121, 22)
        Me.ClassicToolStripMenuItem3.Text = "Classic"
        '
        'FileToolStripMenuItem1
        '
        Me.FileToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem1, Me.OpenToolStripMenuItem1, Me.SaveToolStripMenuItem1, Me.ToolStripSeparator6, Me.FullScreenToolStripMenuItem1, Me.ExitToolStripMenuItem1})
        Me.FileToolStripMenuItem1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.FileToolStripMenuItem1.Name = "FileToolStripMenuItem1"
        Me.FileToolStripMenuItem1.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem1.Text = "File"
        '
        'NewToolStripMenuItem1
        '
        Me.NewToolStripMenuItem1.Name = "NewToolStripMenuItem1"
        Me.NewToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem1.Size = New System.Drawing.Size(156, 22)
        Me.NewToolStripMenuItem1.Text = "New"
        '
        'OpenToolStripMenuItem1
        '
        Me.OpenToolStripMenuItem1.Name = "OpenToolStripMenuItem1"
        Me.OpenToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenToolStripMenuItem1.Size = New System.Drawing.Size(156, 22)
        Me.OpenToolStripMenuItem1.Text = "Open"
        '
        'SaveToolStripMenuItem1
        '
        Me.SaveToolStripMenuItem1.Name = "SaveToolStripMenuItem1"
        Me.SaveToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem1.Size = New System.Drawing.Size(156, 22)
        Me.SaveToolStripMenuItem1.Text = "Save"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(153, 6)
        '
        'FullScreenToolStripMenuItem1
        '
        Me.FullScreenToolStripMenuItem1.Name = "FullScreenToolStripMenuItem1"
        Me.FullScreenToolStripMenuItem1.ShortcutKeys = System.Windows.Forms.Keys.F11
        Me.FullScreenToolStripMenuItem1.Size = New System.Drawing.Size(156, 22)
        Me.FullScreenToolStripMenuItem1.Text = "Full Screen"
        '
        'ExitToolStripMenuItem1
        '
        Me.ExitToolStripMenuItem1.Name = "ExitToolStripMenuItem1"
        Me.ExitToolStripMenuItem1.Size = New System.Drawing.Size(156, 22)
        Me.ExitToolStripMenuItem1.Text = "Exit"
        '
        'EditToolStripMenuItem1
        '
        Me.EditToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UndoToolStripMenuItem1, Me.RedoToolStripMenuItem1, Me.ToolStripSeparator7, Me.CutToolStripMenuItem1, Me.CopyToolStripMenuItem1, Me.PasteToolStripMenuItem1, Me.ToolStripSeparator8, Me.ClearToolStripMenuItem1, Me.SelectAllToolStripMenuItem1})
        Me.EditToolStripMenuItem1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.EditToolStripMenuItem1.Name = "EditToolStripMenuItem1"
        Me.EditToolStripMenuItem1.Size = New System.Drawing.Size(39, 20)
        Me.EditToolStripMenuItem1.Text = "Edit"
        '
        'UndoToolStripMenuItem1
        '
        Me.UndoToolStripMenuItem1.Name = "UndoToolStripMenuItem1"
        Me.UndoToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.UndoToolStripMenuItem1.Size = New System.Drawing.Size(162, 22)
        Me.UndoToolStripMenuItem1.Text = "Undo"
        '
        'RedoToolStripMenuItem1
        '
        Me.RedoToolStripMenuItem1.Name = "RedoToolStripMenuItem1"
        Me.RedoToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.RedoToolStripMenuItem1.Size = New System.Drawing.Size(162, 22)
        Me.RedoToolStripMenuItem1.Text = "Redo"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(159, 6)
        '
        'CutToolStripMenuItem1
        '
        Me.CutToolStripMenuItem1.Name = "CutToolStripMenuItem1"
        Me.CutToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.CutToolStripMenuItem1.Size = New System.Drawing.Size(162, 22)
        Me.CutToolStripMenuItem1.Text = "Cut"
        '
        'CopyToolStripMenuItem1
        '
        Me.CopyToolStripMenuItem1.Name = "CopyToolStripMenuItem1"
        Me.CopyToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CopyToolStripMenuItem1.Size = New System.Drawing.Size(162, 22)
        Me.CopyToolStripMenuItem1.Text = "Copy"
        '
        'PasteToolStripMenuItem1
        '
        Me.PasteToolStripMenuItem1.Name = "PasteToolStripMenuItem1"
        Me.PasteToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.PasteToolStripMenuItem1.Size = New System.Drawing.Size(162, 22)
        Me.PasteToolStripMenuItem1.Text = "Paste"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(159, 6)
        '
        'ClearToolStripMenuItem1
        '
        Me.ClearToolStripMenuItem1.Name = "ClearToolStripMenuItem1"
        Me.ClearToolStripMenuItem1.Size = New System.Drawing.Size(162, 22)
        Me.ClearToolStripMenuItem1.Text = "Clear"
        '
        'SelectAllToolStripMenuItem1
        '
        Me.SelectAllToolStripMenuItem1.Name = "SelectAllToolStripMenuItem1"
        Me.SelectAllToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.SelectAllToolStripMenuItem1.Size = New System.Drawing.Size(162, 22)
        Me.SelectAllToolStripMenuItem1.Text = "Select all"
        '
        'InsertToolStripMenuItem1
        '
        Me.InsertToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BulletPointToolStripMenuItem1})
        Me.InsertToolStripMenuItem1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.InsertToolStripMenuItem1.Name = "InsertToolStripMenuItem1"
        Me.InsertToolStripMenuItem1.Size = New System.Drawing.Size(48, 20)
        Me.InsertToolStripMenuItem1.Text = "Insert"
        '
        'BulletPointToolStripMenuItem1
        '
        Me.BulletPointToolStripMenuItem1.Name = "BulletPointToolStripMenuItem1"
        Me.BulletPointToolStripMenuItem1.Size = New System.Drawing.Size(135, 22)
        Me.BulletPointToolStripMenuItem1.Text = "Bullet point"
        '
        'FormatToolStripMenuItem1
        '
        Me.FormatToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SizeAndFontToolStripMenuItem, Me.TextColourToolStripMenuItem, Me.BackgroundColourToolStripMenuItem1, Me.TextAlignmentToolStripMenuItem1})
        Me.FormatToolStripMenuItem1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.FormatToolStripMenuItem1.Name = "FormatToolStripMenuItem1"
        Me.FormatToolStripMenuItem1.Size = New System.Drawing.Size(57, 20)
        Me.FormatToolStripMenuItem1.Text = "Format"
        '
        'SizeAndFontToolStripMenuItem
        '
        Me.SizeAndFontToolStripMenuItem.Name = "SizeAndFontToolStripMenuItem"
        Me.SizeAndFontToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.SizeAndFontToolStripMenuItem.Text = "Size and font..."
        '
        'TextColourToolStripMenuItem
        '
        Me.TextColourToolStripMenuItem.Name = "TextColourToolStripMenuItem"
        Me.TextColourToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.TextColourToolStripMenuItem.Text = "Text colour..."
        '
        'BackgroundColourToolStripMenuItem1
        '
        Me.BackgroundColourToolStripMenuItem1.Name = "BackgroundColourToolStripMenuItem1"
        Me.BackgroundColourToolStripMenuItem1.Size = New System.Drawing.Size(184, 22)
        Me.BackgroundColourToolStripMenuItem1.Text = "Background colour..."
        '
        'TextAlignmentToolStripMenuItem1
        '
        Me.TextAlignmentToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LeftToolStripMenuItem3, Me.CentreToolStripMenuItem1, Me.RightToolStripMenuItem3})
        Me.TextAlignmentToolStripMenuItem1.Name = "TextAlignmentToolStripMenuItem1"
        Me.TextAlignmentToolStripMenuItem1.Size = New System.Drawing.Size(184, 22)
        Me.TextAlignmentToolStripMenuItem1.Text = "Text alignment"
        '
        'LeftToolStripMenuItem3
        '
        Me.LeftToolStripMenuItem3.Name = "LeftToolStripMenuItem3"
        Me.LeftToolStripMenuItem3.Size = New System.Drawing.Size(109, 22)
        Me.LeftToolStripMenuItem3.Text = "Left"
        '
        'CentreToolStripMenuItem1
        '
        Me.CentreToolStripMenuItem1.Name = "CentreToolStripMenuItem1"
        Me.CentreToolStripMenuItem1.Size = New System.Drawing.Size(109, 22)
        Me.CentreToolStripMenuItem1.Text = "Centre"
        '
        'RightToolStripMenuItem3
        '
        Me.RightToolStripMenuItem3.Name = "RightToolStripMenuItem3"
        Me.RightToolStripMenuItem3.Size = New System.Drawing.Size(109, 22)
        Me.RightToolStripMenuItem3.Text = "Right"
        '
        'DictationToolStripMenuItem
        '
        Me.DictationToolStripMenuItem.BackColor = System.Drawing.Color.Transparent
        Me.DictationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReadOutLoudToolStripMenuItem, Me.ReadTimestablesToolStripMenuItem})
        Me.DictationToolStripMenuItem.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.DictationToolStripMenuItem.Name = "DictationToolStripMenuItem"
        Me.DictationToolStripMenuItem.Size = New System.Drawing.Size(70, 20)
        Me.DictationToolStripMenuItem.Text = "Dictation "
        '
        'ReadOutLoudToolStripMenuItem
        '
        Me.ReadOutLoudToolStripMenuItem.Name = "ReadOutLoudToolStripMenuItem"
        Me.ReadOutLoudToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.ReadOutLoudToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.ReadOutLoudToolStripMenuItem.Text = "Read out load"
        '
        'ReadTimestablesToolStripMenuItem
        '
        Me.ReadTimestablesToolStripMenuItem.Name = "ReadTimestablesToolStripMenuItem"
        Me.ReadTimestablesToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.ReadTimestablesToolStripMenuItem.Text = "Read timestables..."
        '
        'AppearanceToolStripMenuItem1
        '
        Me.AppearanceToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuBarPositionToolStripMenuItem, Me.ModeToolStripMenuItem, Me.ColourSchemeToolStripMenuItem, Me.GhostModeToolStripMenuItem})
        Me.AppearanceToolStripMenuItem1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.AppearanceToolStripMenuItem1.Name = "AppearanceToolStripMenuItem1"
        Me.AppearanceToolStripMenuItem1.Size = New System.Drawing.Size(85, 20)
        Me.AppearanceToolStripMenuItem1.Text = "Appearance "
        '
        'MenuBarPositionToolStripMenuItem
        '
        Me.MenuBarPositionToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TopToolStripMenuItem1, Me.LeftToolStripMenuItem1, Me.RightToolStripMenuItem1, Me.BottomToolStripMenuItem1})
        Me.MenuBarPositionToolStripMenuItem.Name = "MenuBarPositionToolStripMenuItem"
        Me.MenuBarPositionToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.MenuBarPositionToolStripMenuItem.Text = "Menu bar position"
        '
        'TopToolStripMenuItem1
        '
        Me.TopToolStripMenuItem1.Checked = True
        Me.TopToolStripMenuItem1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TopToolStripMenuItem1.Name = "TopToolStripMenuItem1"
        Me.TopToolStripMenuItem1.Size = New System.Drawing.Size(114, 22)
        Me.TopToolStripMenuItem1.Text = "Top"
        '
        'LeftToolStripMenuItem1
        '
        Me.LeftToolStripMenuItem1.Name = "LeftToolStripMenuItem1"
        Me.LeftToolStripMenuItem1.Size = New System.Drawing.Size(114, 22)
        Me.LeftToolStripMenuItem1.Text = "Left"
        '
        'RightToolStripMenuItem1
        '
        Me.RightToolStripMenuItem1.Name = "RightToolStripMenuItem1"
        Me.RightToolStripMenuItem1.Size = New System.Drawing.Size(114, 22)
        Me.RightToolStripMenuItem1.Text = "Right"
        '
        'BottomToolStripMenuItem1
        '
        Me.BottomToolStripMenuItem1.Name = "BottomToolStripMenuItem1"
        Me.BottomToolStripMenuItem1.Size = New System.Drawing.Size(114, 22)
        Me.BottomToolStripMenuItem1.Text = "Bottom"
        '
        'ModeToolStripMenuItem
        '
        Me.ModeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ClassicToolStripMenuItem1, Me.StandardToolStripMenuItem1})
        Me.ModeToolStripMenuItem.Name = "ModeToolStripMenuItem"
        Me.ModeToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.ModeToolStripMenuItem.Text = "Menu mode"
        '
        'ClassicToolStripMenuItem1
        '
        Me.ClassicToolStripMenuItem1.Checked = True
        Me.ClassicToolStripMenuItem1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ClassicToolStripMenuItem1.Name = "ClassicToolStripMenuItem1"
        Me.ClassicToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.ClassicToolStripMenuItem1.Text = "Classic"
        '
        'StandardToolStripMenuItem1
        '
        Me.StandardToolStripMenuItem1.Name = "StandardToolStripMenuItem1"
        Me.StandardToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.StandardToolStripMenuItem1.Text = "Standard"
        '
        'ColourSchemeToolStripMenuItem
        '
        Me.ColourSchemeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BlackDefaultToolStripMenuItem, Me.BlueToolStripMenuItem, Me.GreenToolStripMenuItem, Me.WindowsNativeToolStripMenuItem, Me.CustomToolStripMenuItem})
        Me.ColourSchemeToolStripMenuItem.Name = "ColourSchemeToolStripMenuItem"
        Me.ColourSchemeToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.ColourSchemeToolStripMenuItem.Text = "Colour scheme"
        '
        'BlackDefaultToolStripMenuItem
        '
        Me.BlackDefaultToolStripMenuItem.Checked = True
        Me.BlackDefaultToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.BlackDefaultToolStripMenuItem.Name = "BlackDefaultToolStripMenuItem"
        Me.BlackDefaultToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.BlackDefaultToolStripMenuItem.Text = "Black (Default)"
        '
        'BlueToolStripMenuItem
        '
        Me.BlueToolStripMenuItem.Name = "BlueToolStripMenuItem"
        Me.BlueToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.BlueToolStripMenuItem.Text = "Blue"
        '
        'GreenToolStripMenuItem
        '
        Me.GreenToolStripMenuItem.Name = "GreenToolStripMenuItem"
        Me.GreenToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.GreenToolStripMenuItem.Text = "Green"
        '
        'WindowsNativeToolStripMenuItem
        '
        Me.WindowsNativeToolStripMenuItem.Name = "WindowsNativeToolStripMenuItem"
        Me.WindowsNativeToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.WindowsNativeToolStripMenuItem.Text = "Windows native"
        '
        'CustomToolStripMenuItem
        '
        Me.CustomToolStripMenuItem.Name = "CustomToolStripMenuItem"
        Me.CustomToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.CustomToolStripMenuItem.Text = "Custom..."
        '
        'GhostModeToolStripMenuItem
        '
        Me.GhostModeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ONToolStripMenuItem, Me.OffToolStripMenuItem})
        Me.GhostModeToolStripMenuItem.Name = "GhostModeToolStripMenuItem"
        Me.GhostModeToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.GhostModeToolStripMenuItem.Text = "Ghost mode"
        '
        'ONToolStripMenuItem
        '
        Me.ONToolStripMenuItem.Name = "ONToolStripMenuItem"
        Me.ONToolStripMenuItem.Size = New System.Drawing.Size(91, 22)
        Me.ONToolStripMenuItem.Text = "On"
        '
        'OffToolStripMenuItem
        '
        Me.OffToolStripMenuItem.Checked = True
        Me.OffToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.OffToolStripMenuItem.Name = "OffToolStripMenuItem"
        Me.OffToolStripMenuItem.Size = New System.Drawing.Size(91, 22)
        Me.OffToolStripMenuItem.Text = "Off"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem1})
        Me.HelpToolStripMenuItem.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem1
        '
        Me.AboutToolStripMenuItem1.Name = "AboutToolStripMenuItem1"
        Me.AboutToolStripMenuItem1.Size = New System.Drawing.Size(107, 22)
        Me.AboutToolStripMenuItem1.Text = "About"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.ForeColor = System.Drawing.Color.White
        Me.ToolStripStatusLabel1.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(0, 17)
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.Black
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 321)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.StatusStrip1.Size = New System.Drawing.Size(809, 22)
        Me.StatusStrip1.Stretch = False
        Me.StatusStrip1.TabIndex = 2
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'maintextbox
        '
        Me.maintextbox.AcceptsTab = True
        Me.maintextbox.AutoWordSelection = True
        Me.maintextbox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.maintextbox.ContextMenuStrip = Me.rightclicktextbox
        Me.maintextbox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.maintextbox.EnableAutoDragDrop = True
        Me.maintextbox.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.maintextbox.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.maintextbox.Location = New System.Drawing.Point(0, 62)
        Me.maintextbox.Name = "maintextbox"
        Me.maintextbox.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedBoth
        Me.maintextbox.ShowSelectionMargin = True
        Me.maintextbox.Size = New System.Drawing.Size(809, 259)
        Me.maintextbox.TabIndex = 4
        Me.maintextbox.Text = resources.GetString("maintextbox.Text")
        '
        'rightclicktextbox
        '
        Me.rightclicktextbox.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RedoToolStripMenuItem2, Me.UndoToolStripMenuItem2, Me.ToolStripSeparator3, Me.CutToolStripMenuItem2, Me.CopyToolStripMenuItem2, Me.PasteToolStripMenuItem2, Me.ToolStripSeparator4, Me.FontToolStripMenuItem1, Me.TextColourToolStripMenuItem1})
        Me.rightclicktextbox.Name = "rightclicktextbox"
        Me.rightclicktextbox.Size = New System.Drawing.Size(152, 170)
        '
        'RedoToolStripMenuItem2
        '
        Me.RedoToolStripMenuItem2.Name = "RedoToolStripMenuItem2"
        Me.RedoToolStripMenuItem2.Size = New System.Drawing.Size(151, 22)
        Me.RedoToolStripMenuItem2.Text = "Redo"
        '
        'UndoToolStripMenuItem2
        '
        Me.UndoToolStripMenuItem2.Name = "UndoToolStripMenuItem2"
        Me.UndoToolStripMenuItem2.Size = New System.Drawing.Size(151, 22)
        Me.UndoToolStripMenuItem2.Text = "Undo"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(148, 6)
        '
        'CutToolStripMenuItem2
        '
        Me.CutToolStripMenuItem2.Name = "CutToolStripMenuItem2"
        Me.CutToolStripMenuItem2.Size = New System.Drawing.Size(151, 22)
        Me.CutToolStripMenuItem2.Text = "Cut"
        '
        'CopyToolStripMenuItem2
        '
        Me.CopyToolStripMenuItem2.Name = "CopyToolStripMenuItem2"
        Me.CopyToolStripMenuItem2.Size = New System.Drawing.Size(151, 22)
        Me.CopyToolStripMenuItem2.Text = "Copy"
        '
        'PasteToolStripMenuItem2
        '
        Me.PasteToolStripMenuItem2.Name = "PasteToolStripMenuItem2"
        Me.PasteToolStripMenuItem2.Size = New System.Drawing.Size(151, 22)
        Me.PasteToolStripMenuItem2.Text = "Paste"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(148, 6)
        '
        'FontToolStripMenuItem1
        '
        Me.FontToolStripMenuItem1.Name = "FontToolStripMenuItem1"
        Me.FontToolStripMenuItem1.Size = New System.Drawing.Size(151, 22)
        Me.FontToolStripMenuItem1.Text = "Size and font..."
        '
        'TextColourToolStripMenuItem1
        '
        Me.TextColourToolStripMenuItem1.Name = "TextColourToolStripMenuItem1"
        Me.TextColourToolStripMenuItem1.Size = New System.Drawing.Size(151, 22)
        Me.TextColourToolStripMenuItem1.Text = "Text colour..."
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CalculatorToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.ToolsToolStripMenuItem.Text = "Tools"
        '
        'CalculatorToolStripMenuItem
        '
        Me.CalculatorToolStripMenuItem.Name = "CalculatorToolStripMenuItem"
        Me.CalculatorToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CalculatorToolStripMenuItem.Text = "Calculator"
        '
        'ToolsToolStripMenuItem1
        '
        Me.ToolsToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CalculatorToolStripMenuItem1})
        Me.ToolsToolStripMenuItem1.ForeColor = System.Drawing.Color.White
        Me.ToolsToolStripMenuItem1.Name = "ToolsToolStripMenuItem1"
        Me.ToolsToolStripMenuItem1.Size = New System.Drawing.Size(48, 20)
        Me.ToolsToolStripMenuItem1.Text = "Tools"
        '
        'CalculatorToolStripMenuItem1
        '
        Me.CalculatorToolStripMenuItem1.Name = "CalculatorToolStripMenuItem1"
        Me.CalculatorToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.CalculatorToolStripMenuItem1.Text = "Calculator"
        '
        'maineditor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(809, 343)
        Me.Controls.Add(Me.maintextbox)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Standardmenu)
        Me.Controls.Add(Me.classicmenu)
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.Standardmenu
        Me.Name = "maineditor"
        Me.Text = "Notepad Supreme "
        Me.TransparencyKey = System.Drawing.Color.Red
        Me.Standardmenu.ResumeLayout(False)
        Me.Standardmenu.PerformLayout()
        Me.Rightclicknorm.ResumeLayout(False)
        Me.classicmenu.ResumeLayout(False)
        Me.classicmenu.PerformLayout()
        Me.rightclickclassic.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.rightclicktextbox.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Standardmenu As System.Windows.Forms.MenuStrip
    Friend WithEvents MenuButtonToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UndoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ClearToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InsertToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BulletPointToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FormatToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FontToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColourToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackgroundColourToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AppearanceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolbarPositionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TopToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LeftToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RightToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BottomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColourSchemeToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BlackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BlueToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GreenToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WindowsNativeToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpAndSupportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FullScreenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents classicmenu As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InsertToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FormatToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AppearanceToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuBarPositionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColourSchemeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TopToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LeftToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RightToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BottomToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BlackDefaultToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolbarModeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StandardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClassicToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StandardToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClassicToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents UndoToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedoToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CutToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClearToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectAllToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BulletPointToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SizeAndFontToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextColourToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackgroundColourToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BlueToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GreenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WindowsNativeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FullScreenToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextAlignmentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LeftToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CentreToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RightToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
End Class
