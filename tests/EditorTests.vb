Imports System.IO
Imports System.Reflection

''' <summary>
''' Jobs 5 and 7 to 15: the editor's own menu items and buttons, in a tab that the main window made.
''' </summary>
Public Class EditorTests
    Private Function Opened(ByVal Text As String) As TextEditor
        Dim F = Start()
        F.NewDoc()
        Editor(F).Document.Text = Text
        Return Editor(F)
    End Function

    <Fact>
    Public Sub SaveWritesThePlainTextUnderTheTabsTitle()
        Dim E = Opened("first line" & vbLf & "second line")
        Dim Target = Path.Combine(Path.GetTempPath(), "tep-save.txt")
        ' File.Delete does nothing if the file is missing, and clearing it first means the read
        ' below can only pass on what this save wrote, not on a file left by an earlier run.
        File.Delete(Target)
        ' ChooseFile types Target into the save dialog's name box and presses "Save", and returns
        ' the name the box held before that, which should be the tab's title.
        Dim Suggested = ChooseFile(Sub() E.SaveToolStripMenuItem.PerformClick(), Target, "Save")
        Assert.Equal("New Document", Suggested)
        ' ReadAllLines splits on the line feed, so the two lines joined with vbLf come back as two
        ' entries with no trailing break.
        Assert.Equal({"first line", "second line"}, File.ReadAllLines(Target))
    End Sub

    <Fact>
    Public Sub UndoTakesAnEditBackAndRedoDoesItAgain()
        Dim E = Opened("")
        ' The text goes in through SelectedText, at the caret of the empty document, as an edit
        ' rather than as a new Text value, so the undo item has an edit to take back.
        E.Document.SelectedText = "typed"
        E.UndoToolStripMenuItem.PerformClick()
        Assert.Equal("", E.Document.Text)
        E.RedoToolStripMenuItem.PerformClick()
        Assert.Equal("typed", E.Document.Text)
    End Sub

    <Fact>
    Public Sub CutCopyAndPasteGoThroughTheClipboard()
        Dim E = Opened("cut me")
        ' Selecting 4 characters from 0 takes "cut " with its space, which leaves "me".
        E.Document.Select(0, 4)
        E.CutToolStripMenuItem.PerformClick()
        Assert.Equal("me", E.Document.Text)
        ' A zero-length selection at 2 puts the caret after "me", so the paste appends "cut "
        ' there.
        E.Document.Select(2, 0)
        E.PasteToolStripMenuItem.PerformClick()
        ' Mono's RichTextBox pastes the clipboard's RTF, whose paragraph ends in a line break.
        Assert.Equal("mecut ", E.Document.Text.Replace(vbLf, ""))

        ' Text is reset to strip the pasted line break, so the positions below count from a known
        ' six-character string.
        E.Document.Text = "mecut "
        E.Document.Select(0, 2)
        ' The unchanged text shows that the toolbar's second button copies "me" without cutting
        ' it, and the paste below proves it reached the clipboard.
        E.ToolStripButton2.PerformClick()
        Assert.Equal("mecut ", E.Document.Text)
        ' Position 6 is the end of "mecut ", so the pasted "me" lands last.
        E.Document.Select(6, 0)
        E.ToolStripButton3.PerformClick()
        Assert.Equal("mecut me", E.Document.Text.Replace(vbLf, ""))
    End Sub

    <Fact>
    Public Sub SelectAllSelectsTheWholeText()
        Dim E = Opened("all of it")
        E.SelectAllToolStripMenuItem.PerformClick()
        Assert.Equal(0, E.Document.SelectionStart)
        ' "all of it" has 9 characters, so a full selection runs from 0 for 9.
        Assert.Equal(9, E.Document.SelectionLength)
    End Sub

    <Fact>
    Public Sub FindSelectsTheFirstMatchOrSaysItIsNotFound()
        Dim E = Opened("hello")
        ' Ask builds a reply for Answer that fills the dialog's one TextBox and presses OK; Single
        ' throws if there is not exactly one box, and Answer then closes the dialog and rethrows.
        Dim Ask = Function(Text As String) New Action(Of Form)(Sub(D)
                                                                   Within(D).OfType(Of TextBox)().Single().Text = Text
                                                                   Press(D, "OK")
                                                               End Sub)
        Answer(Sub() E.FindToolStripMenuItem.PerformClick(), Ask("lo"))
        ' "lo" starts at index 3 of "hello", after "hel", and is 2 long.
        Assert.Equal(3, E.Document.SelectionStart)
        Assert.Equal(2, E.Document.SelectionLength)

        ' Mono's message box draws its text, which it keeps in this field.
        Dim Said As String = Nothing
        ' Two replies are queued: the first answers the find dialog, the second the message box
        ' that the failed search opens after it.
        Answer(Sub() E.FindToolStripMenuItem.PerformClick(), Ask("absent"),
               Sub(D)
                   ' The message box's text is read from its non-public instance field by
                   ' reflection, since it is not exposed as a control's Text.
                   Said = CStr(D.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(D))
                   Press(D, "OK")
               End Sub)
        Assert.Equal("Text not found.", Said)
        ' A failed search must leave the earlier selection of "lo" as it was.
        Assert.Equal(3, E.Document.SelectionStart)
        Assert.Equal(2, E.Document.SelectionLength)
    End Sub

    <Fact>
    Public Sub ToolbarItemsShowAndHideTheirBars()
        Dim E = Opened("")
        ' DoEvents lets the window lay out, so FileBar's Bottom is measured after the container
        ' has arranged its top panel.
        Application.DoEvents()
        ' A Bottom from 1 up to the panel's height means the bar sits inside the top tool strip
        ' panel and is not squashed to nothing.
        Assert.InRange(E.FileBar.Bottom, 1, E.ToolStripContainer1.TopToolStripPanel.Height)
        Assert.True(E.FileBar.Visible)
        Assert.False(E.EditBar.Visible)
        ' Each click toggles the bar, so two clicks must bring back the starting state.
        E.FileToolbarToolStripMenuItem.PerformClick()
        Assert.False(E.FileBar.Visible)
        E.FileToolbarToolStripMenuItem.PerformClick()
        Assert.True(E.FileBar.Visible)
        E.EditToolbarToolStripMenuItem.PerformClick()
        Assert.True(E.EditBar.Visible)
        E.EditToolbarToolStripMenuItem.PerformClick()
        Assert.False(E.EditBar.Visible)
    End Sub

    <Fact>
    Public Sub ChosenColourAndFontApplyToTheDocument()
        Dim E = Opened("coloured")
        Dim Chosen As Color
        Answer(Sub() E.ColorToolStripMenuItem.PerformClick(),
               Sub(D)
                   ' Within lists the dialog's controls depth first, so ElementAt(27) is the 28th
                   ' swatch in that order; OnClick is Protected and is called by reflection to
                   ' click it.
                   Dim Swatch = Within(D).Where(Function(C) C.GetType().Name = "SmallColorControl").ElementAt(27)
                   GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Swatch, {EventArgs.Empty})
                   ' The first plain Panel is read as the dialog's preview, which holds the colour
                   ' the swatch click chose.
                   Chosen = Within(D).First(Function(C) C.GetType() Is GetType(Panel)).BackColor
                   Press(D, "OK")
               End Sub)
        ' Ruling out black makes sure a colour was really picked, so the equality below shows the
        ' choice reached the document.
        Assert.NotEqual(Color.Black.ToArgb(), Chosen.ToArgb())
        Assert.Equal(Chosen.ToArgb(), E.Document.ForeColor.ToArgb())

        Answer(Sub() E.FontToolStripMenuItem.PerformClick(),
               Sub(D)
                   ' Of the dialog's list boxes, only the size list is expected to hold "20", so
                   ' First finds it there.
                   Within(D).OfType(Of ListBox)().First(Function(L) L.Items.Contains("20")).SelectedItem = "20"
                   Press(D, "OK")
               End Sub)
        Assert.Equal(20, E.Document.Font.Size)
    End Sub

    <Fact>
    Public Sub OpenInANewWindowMovesTheTabUnlessItIsTheLast()
        ' The window is built by hand, not through Opened, because F itself is needed to check its
        ' tabs afterwards.
        Dim F = Start()
        F.NewDoc()
        Editor(F).Document.Text = "moved"
        Editor(F).OpenInNewWindowToolStripMenuItem.PerformClick()
        ' Single requires exactly one SubForm, the window the tab moved into.
        Dim W = Application.OpenForms.OfType(Of SubForm)().Single()
        Assert.Equal("New Document", W.Navigator.SelectedTab.Text)
        Assert.EndsWith(" - New Document", W.Text)
        Assert.Equal("moved", CType(W.Navigator.SelectedTab.Controls(0), TextEditor).Document.Text)
        ' Once the tab has moved out, only the Start Page is left in the main window.
        Assert.Equal("Start Page", F.Navigator.TabPages.Cast(Of TabPage)().Single().Text)

        F.NewDoc()
        F.Navigator.SelectedIndex = 0
        ' Closing the selected Start Page leaves the new editor as the only tab, which sets up the
        ' "last tab" case.
        F.CloseTab()
        ' With a single tab, the item is expected to open a second window but keep the tab in
        ' place.
        Editor(F).OpenInNewWindowToolStripMenuItem.PerformClick()
        Assert.Equal(2, Application.OpenForms.OfType(Of SubForm)().Count())
        Assert.Equal("New Document", F.Navigator.TabPages.Cast(Of TabPage)().Single().Text)

        ' NewWindow on W is expected to dispose W and bring the count of MainForm windows to two.
        W.NewWindow("again", "New Document")
        Assert.True(W.IsDisposed)
        Assert.Equal(2, Application.OpenForms.OfType(Of MainForm)().Count())
    End Sub

    <Fact>
    Public Sub CloseTabWorksWithTheCaretInTheDocument()
        Dim F = Start()
        F.NewDoc()
        ' Focus puts the caret in the document, which is the case this close must handle.
        Editor(F).Document.Focus()
        Dim Said As String = Nothing
        ' The reply records the title of any dialog that appears and closes it; Said staying
        ' Nothing means no dialog showed up.
        Answer(Sub() Editor(F).CloseTabToolStripMenuItem.PerformClick(), Sub(D)
                                                                           Said = D.Text
                                                                           D.Close()
                                                                       End Sub)
        Assert.Null(Said)
        Assert.Equal("Start Page", F.Navigator.SelectedTab.Text)
    End Sub

    <Fact>
    Public Sub AboutShowsItsPictureAndNotice()
        Dim E = Opened("")
        E.AboutToolStripMenuItem1.PerformClick()
        ' My.Forms.About returns the default instance, the same one the menu item shows.
        Dim A = Global.TEP.My.Forms.About
        Assert.True(A.Visible)
        Assert.NotNull(A.PictureBox1.Image)
        Assert.NotEmpty(A.RichTextBox1.Text)
    End Sub

    <Fact>
    Public Sub ClockShowsTheLocalTime()
        Dim E = Opened("")
        ' The loop pumps messages for half a second so that whatever updates lblTime gets to run.
        Dim Until = Now.AddMilliseconds(500)
        While Now < Until
            Application.DoEvents()
        End While
        ' The parsed label time must lie between one second ahead of now and five seconds behind
        ' it.
        Assert.InRange((Now - CDate(E.lblTime.Text)).TotalSeconds, -1, 5)
    End Sub
End Class
