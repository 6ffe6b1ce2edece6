Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Errorer_Home.Main
        End Sub
    End Class
End Namespace
