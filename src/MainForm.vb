' Runs the main window, where the start page and each document sit in their own tab of the
' Navigator tab control. NewDoc, OpenDoc and StartUp share one pattern: add a tab page, select the
' last tab, then dock a control into the selected tab. NewWindow copies text into a new SubForm
' and then closes this form's selected tab. The window title follows whichever tab is selected.
Imports System.IO.StreamReader
Public Class MainForm
    Friend Sub NewDoc()
        Dim Editor As New TextEditor
        Navigator.TabPages.Add("New Document")
        Editor.Name = "Text Editor"
        Editor.Dock = DockStyle.Fill
        ' Index Count - 1 is the page just added, so the editor lands in the new tab.
        Navigator.SelectTab(Navigator.TabPages.Count - 1)
        Navigator.SelectedTab.Controls.Add(Editor)
    End Sub
    Friend Sub OpenDoc(ByVal FN As String, ByVal SFN As String)
        Dim Editor As New TextEditor
        ' The reader opens before any tab is added, so an unreadable file throws without leaving
        ' an empty tab.
        Dim SR As New System.IO.StreamReader(FN)
        Navigator.TabPages.Add(SFN)
        Editor.Name = "Text Editor"
        Editor.Dock = DockStyle.Fill
        Editor.Document.Text = SR.ReadToEnd
        SR.Close()
        Navigator.SelectTab(Navigator.TabPages.Count - 1)
        Navigator.SelectedTab.Controls.Add(Editor)
    End Sub
    Friend Sub StartUp()
        Dim SP As New StartPage
        Navigator.TabPages.Add("Start Page")
        SP.Name = "SP"
        SP.Dock = DockStyle.Fill
        Navigator.SelectTab(Navigator.TabPages.Count - 1)
        Navigator.SelectedTab.Controls.Add(SP)
    End Sub
    Friend Sub NewWindow(ByVal Text As String, ByVal Title As String)
        Dim NF As New SubForm
        Dim Editor As New TextEditor
        NF.Navigator.TabPages.Add(Title)
        NF.Text = "Arava Writepad - " & Title
        Editor.Name = "Text Editor"
        Editor.Dock = DockStyle.Fill
        Editor.Document.Text = Text
        NF.Navigator.SelectedTab.Controls.Add(Editor)
        ' The new window still opens even when CloseTab keeps the last tab.
        CloseTab()
        NF.Show()
    End Sub
    Friend Sub CloseTab()
        Try
            ' At least one tab always stays open.
            If Navigator.TabPages.Count = 1 Then
                My.Computer.Audio.PlaySystemSound(Media.SystemSounds.Beep)
            Else
                ' Focus leaves the closing tab first: under Mono, removing the tab that holds the
                ' focus hands it to the TabControl while its selection still points past the end.
                Navigator.Focus()
                Navigator.TabPages.RemoveAt(Navigator.SelectedIndex)
                ' Selection jumps to the last tab; closing tab 0 of 4 selects index 2.
                Navigator.SelectTab(Navigator.TabPages.Count - 1)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Arava Writepad", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The start page becomes the first tab.
        StartUp()
    End Sub

    Private Sub Navigator_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Navigator.SelectedIndexChanged
        ' For example, "Arava Writepad - Start Page".
        Me.Text = "Arava Writepad - " & Navigator.SelectedTab.Text
    End Sub
End Class
