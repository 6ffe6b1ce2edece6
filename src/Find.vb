''' <summary>
''' Finds a stop code: hands the typed code to the main window as StopCode, which selects it in
''' the BSoD tab.
''' </summary>
Public Class Find
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Main.StopCode = TextBox1.Text
        Main.SelectStopCode()
        Me.Close()
    End Sub
End Class
