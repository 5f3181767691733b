''' <summary>
''' A text editor form whose menu items and tool bar buttons act on one rich text box, Document, or
''' hand work to MainForm. The tab handlers are New, Close Tab, Open and Open in New Window, and
''' their effects depend on MainForm. Saving and opening each take two steps. A click shows the Save
''' or Open dialog, and only that dialog's FileOk event does the work. Edit, find, font and colour
''' commands all act on Document. A timer started at load keeps a clock label up to date.
''' </summary>
Public Class TextEditor

    Private Sub FileToolbarToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles FileToolbarToolStripMenuItem.Click
        ' Each click flips the file tool bar, so a shown bar is hidden and a hidden bar is shown.
        If (FileBar.Visible) Then
            FileBar.Visible = False
        Else
            FileBar.Visible = True
        End If


    End Sub

    Private Sub EditToolbarToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EditToolbarToolStripMenuItem.Click
        If (EditBar.Visible) Then
            EditBar.Visible = False
        Else
            EditBar.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' This one handler serves both the menu item and the tool bar button, so the two always behave
    ''' alike.
    ''' </summary>
    Private Sub NewToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles NewToolStripMenuItem.Click, NewToolStripButton.Click
        MainForm.NewDoc()

    End Sub

    Private Sub SaveToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles SaveToolStripMenuItem.Click, SaveToolStripButton.Click
        ' The dialog suggests the selected tab's caption as the file name. Nothing is written
        ' here, and cancelling the dialog writes nothing.
        Save.FileName = MainForm.Navigator.SelectedTab.Text
        Save.ShowDialog()
    End Sub

    Private Sub Save_FileOk(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles Save.FileOk
        ' The file is written as plain text, so the font and colour set through this form are not
        ' stored in it.
        Document.SaveFile(Save.FileName, RichTextBoxStreamType.PlainText)
    End Sub

    Private Sub OpenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles OpenToolStripMenuItem.Click, OpenToolStripButton.Click
        Open.ShowDialog()
    End Sub

    Private Sub Open_FileOk(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles Open.FileOk
        ' MainForm receives the full path and also SafeFileName, which holds only the file's name
        ' and extension, without its folders.
        MainForm.OpenDoc(Open.FileName, Open.SafeFileName)
    End Sub

    Private Sub CloseTabToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CloseTabToolStripMenuItem.Click
        MainForm.CloseTab()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        End
    End Sub

    Private Sub CutToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CutToolStripMenuItem.Click, ToolStripButton1.Click
        ' Cut, Copy and Paste act on Document's current selection and the clipboard.
        Document.Cut()

    End Sub

    Private Sub CopyToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles CopyToolStripMenuItem.Click, ToolStripButton2.Click
        Document.Copy()

    End Sub

    Private Sub PasteToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PasteToolStripMenuItem.Click, ToolStripButton3.Click
        Document.Paste()
    End Sub

    Private Sub SelectAllToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SelectAllToolStripMenuItem.Click
        Document.SelectAll()
    End Sub

    Private Sub OpenInNewWindowToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles OpenInNewWindowToolStripMenuItem.Click
        ' MainForm receives Document's whole text and the caption of the selected tab.
        MainForm.NewWindow(Document.Text, MainForm.Navigator.SelectedTab.Text)
    End Sub

    ''' <summary>
    ''' This tool bar button does the same as Close Tab in the menu.
    ''' </summary>
    Private Sub ToolStripButton5_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton5.Click
        MainForm.CloseTab()
    End Sub

    Private Sub ToolStripButton4_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton4.Click
        MainForm.NewDoc()
    End Sub

    Private Sub FileToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles FileToolStripMenuItem.Click

    End Sub

    Private Sub OpenNewTabToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles OpenNewTabToolStripMenuItem.Click
        MainForm.NewDoc()
    End Sub

    Private Sub AboutToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles AboutToolStripMenuItem1.Click
        About.Show()
    End Sub

    Private Sub UndoToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles UndoToolStripMenuItem.Click
        Document.Undo()
    End Sub

    Private Sub RedoToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RedoToolStripMenuItem.Click
        Document.Redo()
    End Sub

    Private Sub FindToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles FindToolStripMenuItem.Click
        Dim teks, Hasil As String
        teks = InputBox("Enter text to be found")
        ' InStr counts from 1 and gives 0 when nothing matches; Hasil holds that number as a
        ' string and is turned back into a Boolean here. For example, finding "lo" in "hello"
        ' gives 4, so the selection starts at 3.
        Hasil = InStr(Document.Text, teks)
        If Hasil Then
            ' Focus comes first because a rich text box, by default, hides its selection highlight
            ' while it lacks focus.
            Document.Focus()
            Document.SelectionStart = Hasil - 1
            ' The selection spans the length of the searched text, so searching "lo" selects two
            ' characters from index 3.
            Document.SelectionLength = Len(teks)
        Else
            ' Only the first match from the start of the text is selected, so searching again
            ' lands on the same place.
            MsgBox("Text not found.")
        End If

    End Sub

    Private Sub FontToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles FontToolStripMenuItem.Click
        Try
            Dim FD As New FontDialog
            ' A new dialog opens on each click, starting from the current font.
            FD.Font = Document.Font
            ' The font is set on the whole box rather than on the selection, so all text changes
            ' at once.
            If FD.ShowDialog = Windows.Forms.DialogResult.OK Then Document.Font = FD.Font
        Catch ex As Exception

        End Try

    End Sub

    Private Sub ColorToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ColorToolStripMenuItem.Click
        Try
            Dim CD As New ColorDialog
            CD.Color = Document.ForeColor
            ' As with the font, the colour applies to every character in Document, not to the
            ' selection.
            If CD.ShowDialog = Windows.Forms.DialogResult.OK Then Document.ForeColor = CD.Color
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TextEditor_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        time.Start()
        ' Under Mono an auto-sized panel stays one row tall and hides the tool bar row under the
        ' document; without AutoSize it takes the height of its rows.
        ToolStripContainer1.TopToolStripPanel.AutoSize = False
    End Sub

    Private Sub time_Tick(sender As System.Object, e As System.EventArgs) Handles time.Tick
        ' Each Tick puts the current local time into the label, so the clock updates at the
        ' timer's interval.
        lblTime.Text = My.Computer.Clock.LocalTime
    End Sub

End Class
