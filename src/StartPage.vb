' A start-screen control whose buttons pass each action to the MainForm default instance: Button2
' asks for a new document, Button1 closes the current tab and Button3 shows the Open dialog.
Imports System.ComponentModel

Public Class StartPage


    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        MainForm.NewDoc()
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Open.ShowDialog()
    End Sub

    Private Sub Open_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Open.FileOk
        ' FileOk fires only once a file is confirmed, and it passes both the full path and the
        ' bare file name.
        MainForm.OpenDoc(Open.FileName, Open.SafeFileName)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        MainForm.CloseTab()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        MainForm.NewDoc()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Open.ShowDialog()
    End Sub
End Class
