''' <summary>
''' Finds a stop code: hands the typed code to the main window as BOG, which selects it in the
''' BSoD tab.
''' </summary>
Public Class Find
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Main.BOG = TextBox1.Text
        Main.SelectBOG()
        Me.Close()
    End Sub
End Class
