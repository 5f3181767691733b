<Assembly: CollectionBehavior(DisableTestParallelization:=True, MaxParallelThreads:=1)>

''' <summary>
''' Drives the program as a user would: the main window as the program makes it, and the modal
''' dialogs it opens, answered by a timer while they wait.
''' </summary>
Module UI
    ''' <summary>
    ''' Closes what an earlier test left open and shows the default MainForm, as the program's start does.
    ''' </summary>
    Function Start() As MainForm
        For Each F In Application.OpenForms.Cast(Of Form)().ToList()
            F.Dispose()
        Next
        Global.TEP.My.Forms.MainForm.Show()
        Application.DoEvents()
        Return Global.TEP.My.Forms.MainForm
    End Function

    Function Editor(ByVal F As MainForm) As TextEditor
        Return CType(F.Navigator.SelectedTab.Controls(0), TextEditor)
    End Function

    Function Within(ByVal C As Control) As List(Of Control)
        Dim All As New List(Of Control)
        For Each K As Control In C.Controls
            All.Add(K)
            All.AddRange(Within(K))
        Next
        Return All
    End Function

    Sub Press(ByVal Dialog As Form, ByVal Caption As String)
        Within(Dialog).OfType(Of Button)().First(Function(B) B.Text = Caption).PerformClick()
    End Sub

    ''' <summary>
    ''' Runs Open, which shows modal dialogs, and answers each with the next of Replies once it is up.
    ''' A reply that fails closes its dialog, and the failure comes back when Open returns.
    ''' </summary>
    Sub Answer(ByVal Open As Action, ByVal ParamArray Replies As Action(Of Form)())
        Dim Answered As New List(Of Form)
        Dim Failure As Exception = Nothing
        Dim Wait As New Timer With {.Interval = 200}
        AddHandler Wait.Tick, Sub()
                                  Dim Dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(F) F.Modal AndAlso Not Answered.Contains(F))
                                  If Dialog Is Nothing OrElse Answered.Count = Replies.Length Then Return
                                  Answered.Add(Dialog)
                                  Try
                                      Replies(Answered.Count - 1)(Dialog)
                                  Catch ex As Exception
                                      Failure = ex
                                      Dialog.Close()
                                  End Try
                              End Sub
        Wait.Start()
        Open()
        Wait.Dispose()
        If Failure IsNot Nothing Then Throw Failure
    End Sub

    ''' <summary>
    ''' Types a path into a file dialog's name box and confirms it; gives the name it suggested.
    ''' </summary>
    Function ChooseFile(ByVal Open As Action, ByVal Path As String, ByVal Confirm As String) As String
        Dim Suggested As String = Nothing
        Answer(Open, Sub(Dialog)
                         Dim Name = Within(Dialog).OfType(Of ComboBox)().First(Function(C) C.DropDownStyle = ComboBoxStyle.DropDown)
                         Suggested = Name.Text
                         Name.Text = Path
                         Press(Dialog, Confirm)
                     End Sub)
        Return Suggested
    End Function
End Module
