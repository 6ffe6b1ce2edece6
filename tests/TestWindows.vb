''' <summary>
''' Opens the main window as the program makes it (its default instance) and answers the modal
''' dialogs that the code under test opens.
''' </summary>
Friend Module TestWindows
    Public Function OpenMain() As Errorer_Home.Main
        ' Takes in what an earlier test left in the message queue, such as the quit message of
        ' Application.Exit, which would end the next modal dialog at once.
        Application.DoEvents()
        Errorer_Home.My.MyProject.Forms.Main = Nothing
        Dim form = Errorer_Home.My.MyProject.Forms.Main
        form.Show()
        Return form
    End Function

    ''' <summary>
    ''' A timer ticks inside the dialog's modal loop and hands the first visible form other than
    ''' the main window to answer.
    ''' </summary>
    Public Sub Answer(ByVal answerDialog As Action(Of Form))
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                For Each open As Form In Application.OpenForms
                    If open.Visible AndAlso Not TypeOf open Is Errorer_Home.Main Then
                        timer.Dispose()
                        answerDialog(open)
                        Return
                    End If
                Next
            End Sub
        timer.Start()
    End Sub
End Module
