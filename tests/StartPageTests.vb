Imports System.IO

''' <summary>
''' Jobs 1 to 4 and 16: the main window, as the program starts it, and its Start Page's buttons.
''' </summary>
Public Class StartPageTests
    ''' <summary>
    ''' The Start Page is taken to be the first control of the first tab, which holds only while
    ''' that tab is still open.
    ''' </summary>
    Private Function Page(ByVal F As MainForm) As StartPage
        Return CType(F.Navigator.TabPages(0).Controls(0), StartPage)
    End Function

    <Fact>
    Public Sub StartShowsTheStartPage()
        Dim F = Start()
        Assert.Equal(1, F.Navigator.TabPages.Count)
        Assert.Equal("Start Page", F.Navigator.SelectedTab.Text)
        Assert.IsType(Of StartPage)(F.Navigator.SelectedTab.Controls(0))
        Assert.EndsWith(" - Start Page", F.Text)
    End Sub

    <Fact>
    Public Sub NewDocumentAddsAndSelectsAnEmptyEditor()
        Dim F = Start()
        ' Button2 is the new-document button: one tab is added to the Start Page, and it is
        ' selected.
        Page(F).Button2.PerformClick()
        Assert.Equal(2, F.Navigator.TabPages.Count)
        Assert.Equal("New Document", F.Navigator.SelectedTab.Text)
        Assert.Equal("", Editor(F).Document.Text)
    End Sub

    <Fact>
    Public Sub OpenSavedDocumentShowsTheFileInATabNamedByIt()
        Dim F = Start()
        Dim Saved = Path.Combine(Path.GetTempPath(), "tep-open.txt")
        ' The file is written with a line feed, and the editor's Lines must split it back into two
        ' entries.
        File.WriteAllText(Saved, "first line" & vbLf & "second line")
        ChooseFile(Sub() Page(F).Button3.PerformClick(), Saved, "Open")
        ' The tab takes the file's name without its folder.
        Assert.Equal("tep-open.txt", F.Navigator.SelectedTab.Text)
        Assert.Equal({"first line", "second line"}, Editor(F).Document.Lines)
    End Sub

    <Fact>
    Public Sub CloseRemovesTheSelectedTabButNeverTheLast()
        Dim F = Start()
        ' With the Start Page as the only tab, the close button must leave it in place.
        Page(F).Button1.PerformClick()
        Assert.Equal(1, F.Navigator.TabPages.Count)

        Page(F).Button2.PerformClick()
        F.Navigator.SelectedIndex = 0
        ' After two adds, the tabs are Start Page, the first document and the second, with the
        ' Start Page selected before each click.
        Page(F).Button2.PerformClick()
        F.Navigator.SelectedIndex = 0
        Dim Kept = F.Navigator.TabPages(1)
        ' Closing the selected Start Page shifts the first document to index 0, and the selection
        ' moves to the second, at index 1.
        Page(F).Button1.PerformClick()
        Assert.Equal(2, F.Navigator.TabPages.Count)
        Assert.Same(Kept, F.Navigator.TabPages(0))
        Assert.Equal(1, F.Navigator.SelectedIndex)
    End Sub

    <Fact>
    Public Sub CaptionFollowsTheSelectedTab()
        Dim F = Start()
        Page(F).Button2.PerformClick()
        Assert.EndsWith(" - New Document", F.Text)
        ' Changing SelectedIndex alone must update the caption, with no button pressed.
        F.Navigator.SelectedIndex = 0
        Assert.EndsWith(" - Start Page", F.Text)
    End Sub
End Class
