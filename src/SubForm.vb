Public Class SubForm
    Friend Sub NewDoc()
        Dim ALR As New TextEditor
        Navigator.TabPages.Add("New Document")
        ALR.Name = "Text Editor"
        ALR.Dock = DockStyle.Fill
        ' The new tab is last, so Count - 1 selects it; the editor is added through SelectedTab,
        ' so this must run first.
        Navigator.SelectTab(Navigator.TabPages.Count - 1)
        Navigator.SelectedTab.Controls.Add(ALR)
    End Sub
    Friend Sub OpenDoc(ByVal FN As String, ByVal SFN As String)
        Dim ALW = New TextEditor
        ' The reader opens before the tab is added, so a missing file throws without leaving an
        ' empty tab.
        Dim AL = New System.IO.StreamReader(FN)
        Navigator.TabPages.Add(SFN)
        ALW.Name = "Text Editor"
        ALW.Dock = DockStyle.Fill
        ALW.Document.Text = AL.ReadToEnd
        AL.Close()
        Navigator.SelectTab(Navigator.TabPages.Count - 1)
        Navigator.SelectedTab.Controls.Add(ALW)
    End Sub
    Friend Sub StartUp()
        Dim ALD As New StartPage
        Navigator.TabPages.Add("Start Page")
        ALD.Name = "SP"
        ALD.Dock = DockStyle.Fill
        Navigator.SelectTab(Navigator.TabPages.Count - 1)
        Navigator.SelectedTab.Controls.Add(ALD)
    End Sub
    ''' <summary>
    ''' Title becomes both the tab text and the window caption; the new window's only tab is
    ''' selected, so SelectedTab is that tab.
    ''' </summary>
    Friend Sub NewWindow(ByVal Text As String, ByVal Title As String)
        Dim AR As New MainForm
        Dim AC As New TextEditor
        AR.Navigator.TabPages.Add(Title)
        AR.Text = "Callaria Writepad - " & Title
        AC.Name = "Text Editor"
        AC.Dock = DockStyle.Fill
        AC.Document.Text = Text
        AR.Navigator.SelectedTab.Controls.Add(AC)
        AR.Show()
        ' CloseTab ends the program on the last tab, which would take the new window too; this window
        ' closes alone instead.
        If Navigator.TabPages.Count = 1 Then Close() Else CloseTab()
    End Sub
    Friend Sub CloseTab()
        Try
            ' With one tab left, End stops the process at once, skipping form closing events.
            If Navigator.TabPages.Count = 1 Then
                End
            Else
                Navigator.TabPages.RemoveAt(Navigator.SelectedIndex)
                Navigator.SelectTab(Navigator.TabPages.Count - 1)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Callaria Writepad", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Navigator_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Navigator.SelectedIndexChanged
        Me.Text = "Callaria Writepad - " & Navigator.SelectedTab.Text
    End Sub
End Class
