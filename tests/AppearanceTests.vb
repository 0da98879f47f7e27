''' <summary>
''' Drives the editor's appearance items from both the standard and the classic menu, and checks
''' that each choice reaches both menu strips at once. Every test clicks items with PerformClick on
''' the live window that EditorTest shows, so each click starts from the state the one before it
''' left. AssertChecked compares the whole group's check marks, so one stray or missing check in
''' either menu fails the test.
''' </summary>
Public Class AppearanceTests
    Inherits EditorTest

    ''' <summary>Checks that of the group exactly the items named are checked.</summary>
    Private Shared Sub AssertChecked(group As ToolStripMenuItem(), ParamArray checked As ToolStripMenuItem())
        ' Sorting both name lists makes order irrelevant, and Equal on the sequences fails on any
        ' extra or missing checked item.
        Assert.Equal(checked.Select(Function(i) i.Name).OrderBy(Function(n) n),
                     group.Where(Function(i) i.Checked).Select(Function(i) i.Name).OrderBy(Function(n) n))
    End Sub

    <Fact>
    Sub PositionInEitherMenuDocksBothMenusWithTheCheckMarksInStep()
        Dim standard = {editor.TopToolStripMenuItem, editor.LeftToolStripMenuItem, editor.RightToolStripMenuItem, editor.BottomToolStripMenuItem}
        Dim classic = {editor.TopToolStripMenuItem1, editor.LeftToolStripMenuItem1, editor.RightToolStripMenuItem1, editor.BottomToolStripMenuItem1}
        Dim sides = {DockStyle.Top, DockStyle.Left, DockStyle.Right, DockStyle.Bottom}
        For Each menu In {standard, classic}
            ' The three arrays line up by index, so i = 1 pairs the two Left items with
            ' DockStyle.Left; counting down from Bottom to Top visits each side once per menu.
            For i = 3 To 0 Step -1
                menu(i).PerformClick()
                Assert.Equal(sides(i), editor.Standardmenu.Dock)
                Assert.Equal(sides(i), editor.classicmenu.Dock)
                ' Whichever menu was clicked, only the matching side in both menus may stay
                ' checked, e.g. i = 2 leaves the two Right items checked out of eight.
                AssertChecked(standard.Concat(classic).ToArray(), standard(i), classic(i))
            Next
        Next
    End Sub

    <Fact>
    Sub MenuModeInTheMenusAndInTheirRightClickMenusSwitchesToClassicAndBack()
        ' Each pair switches to classic and then back to standard, so the next pair starts from
        ' the standard menu again.
        For Each items In {New ToolStripMenuItem() {editor.ClassicToolStripMenuItem, editor.StandardToolStripMenuItem1},
                           New ToolStripMenuItem() {editor.ClassicToolStripMenuItem2, editor.StandardToolStripMenuItem3}}
            items(0).PerformClick()
            Assert.False(editor.Standardmenu.Visible)
            Assert.True(editor.classicmenu.Visible And editor.classicmenu.Enabled)
            items(1).PerformClick()
            Assert.True(editor.Standardmenu.Visible And editor.Standardmenu.Enabled)
            Assert.False(editor.classicmenu.Visible)
        Next
    End Sub

    <Fact>
    Sub ColourSchemeInEitherMenuColoursBothMenusAndTheStatusBarWithTheCheckMarksInStep()
        Dim standard = {editor.BlackDefaultToolStripMenuItem, editor.BlueToolStripMenuItem, editor.GreenToolStripMenuItem, editor.WindowsNativeToolStripMenuItem, editor.CustomToolStripMenuItem}
        Dim classic = {editor.BlackToolStripMenuItem, editor.BlueToolStripMenuItem1, editor.GreenToolStripMenuItem1, editor.WindowsNativeToolStripMenuItem1, editor.CustomToolStripMenuItem1}
        Dim all = standard.Concat(classic).ToArray()
        ' Only four fixed colours: index 4 is the custom item, which goes through the colour
        ' dialog below.
        Dim colours = {Color.Black, Color.Blue, Color.Green, Color.WhiteSmoke}
        For Each menu In {standard, classic}
            ' The order 3, 0, 1, 2 starts with the light WhiteSmoke scheme, the one case where the
            ' dictation item's text is expected black rather than white.
            For Each i In {3, 0, 1, 2}
                menu(i).PerformClick()
                Assert.Equal(colours(i), editor.Standardmenu.BackColor)
                Assert.Equal(colours(i), editor.classicmenu.BackColor)
                Assert.Equal(colours(i), editor.StatusStrip1.BackColor)
                Assert.Equal(If(i = 3, Color.Black, Color.White), editor.DictationToolStripMenuItem.ForeColor)
                AssertChecked(all, standard(i), classic(i))
            Next
        Next

        For Each menu In {standard, classic}
            ' The dialog blocks PerformClick until it closes, so Answer arms its timer before the
            ' click; setUp picks purple and OK accepts it.
            Answer("OK", Sub(d) DialogOf(Of ColorDialog)(d).Color = Color.Purple)
            menu(4).PerformClick()
            ' ToArgb compares only the channel values, so a colour built from numbers still
            ' matches the named purple.
            Assert.Equal(Color.Purple.ToArgb(), editor.classicmenu.BackColor.ToArgb())
            Assert.Equal(Color.Purple.ToArgb(), editor.StatusStrip1.BackColor.ToArgb())
            ' Black is set first so that the cancelled custom dialog can be seen to keep the
            ' colour, while the custom items still take the check marks.
            menu(0).PerformClick()
            Answer("Cancel")
            menu(4).PerformClick()
            Assert.Equal(Color.Black, editor.Standardmenu.BackColor)
            AssertChecked(all, standard(4), classic(4))
        Next
    End Sub

    <Fact>
    Sub GhostModeOnAndOffInEitherMenuWithTheCheckMarksInStep()
        Dim all = {editor.ONToolStripMenuItem, editor.OffToolStripMenuItem, editor.OnToolStripMenuItem1, editor.OffToolStripMenuItem1}
        editor.ONToolStripMenuItem.PerformClick()
        Assert.Equal(0.5, editor.Opacity)
        AssertChecked(all, editor.ONToolStripMenuItem, editor.OnToolStripMenuItem1)
        ' Turning on from one pair and off from the other shows both menus following a change made
        ' in either.
        editor.OffToolStripMenuItem1.PerformClick()
        Assert.Equal(1.0, editor.Opacity)
        AssertChecked(all, editor.OffToolStripMenuItem, editor.OffToolStripMenuItem1)
    End Sub

    <Fact>
    Sub FullScreenInEitherMenuTogglesBorderlessFullScreenAndBack()
        ' Each item is clicked twice, on and then off; the check mark read is always the first
        ' item's, so clicks in the other menu must update it too.
        For Each item In {editor.FullScreenToolStripMenuItem, editor.FullScreenToolStripMenuItem1}
            item.PerformClick()
            Assert.Equal(FormBorderStyle.None, editor.FormBorderStyle)
            Assert.True(editor.TopMost And editor.FullScreenToolStripMenuItem.Checked)
            item.PerformClick()
            Assert.Equal(FormBorderStyle.Sizable, editor.FormBorderStyle)
            Assert.False(editor.TopMost Or editor.FullScreenToolStripMenuItem.Checked)
        Next
    End Sub
End Class
