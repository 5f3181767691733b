''' <summary>
''' Hosts documents as pages of the Navigator tab control: NewDoc, OpenDoc and StartUp each add a
''' page, select it as the last one, then fill it with a docked editor or start page. NewWindow
''' copies text into a fresh MainForm, then drops the current tab or window. CloseTab removes the
''' selected page, and the window title follows the selected tab's caption.
''' </summary>
Public Class SubForm
    Friend Sub NewDoc()
        Dim Editor As New TextEditor
        Navigator.TabPages.Add("New Document")
        Editor.Name = "Text Editor"
        Editor.Dock = DockStyle.Fill
        ' Selecting the new last page first makes SelectedTab refer to it when the editor is
        ' added.
        Navigator.SelectTab(Navigator.TabPages.Count - 1)
        Navigator.SelectedTab.Controls.Add(Editor)
    End Sub
    Friend Sub OpenDoc(ByVal FN As String, ByVal SFN As String)
        Dim Editor = New TextEditor
        Dim SR = New System.IO.StreamReader(FN)
        Navigator.TabPages.Add(SFN)
        Editor.Name = "Text Editor"
        Editor.Dock = DockStyle.Fill
        ' The whole file is read at once into the editor as one string.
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
        Dim NF As New MainForm
        Dim Editor As New TextEditor
        NF.Navigator.TabPages.Add(Title)
        NF.Text = "Callaria Writepad - " & Title
        Editor.Name = "Text Editor"
        Editor.Dock = DockStyle.Fill
        Editor.Document.Text = Text
        NF.Navigator.SelectedTab.Controls.Add(Editor)
        NF.Show()
        ' CloseTab ends the program on the last tab, which would take the new window too; this window
        ' closes alone instead.
        If Navigator.TabPages.Count = 1 Then Close() Else CloseTab()
    End Sub
    Friend Sub CloseTab()
        Try
            ' With a single page left, End stops the whole program rather than leaving an empty
            ' window.
            If Navigator.TabPages.Count = 1 Then
                End
            Else
                Navigator.TabPages.RemoveAt(Navigator.SelectedIndex)
                ' After removal the last remaining page is selected, not the neighbour of the
                ' closed one.
                Navigator.SelectTab(Navigator.TabPages.Count - 1)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Callaria Writepad", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub SubForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Navigator_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Navigator.SelectedIndexChanged
        ' Also runs when closing a tab shifts the selection.
        Me.Text = "Callaria Writepad - " & Navigator.SelectedTab.Text
    End Sub
End Class
