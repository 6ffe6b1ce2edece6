''' <summary>
''' About box: the program's name, its version as the assembly reports it, what it does and the
''' site address.
''' </summary>
Public Class about
    Private Sub about_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label2.Text = "Версия " & GetType(about).Assembly.GetName().Version.ToString(3)
    End Sub
End Class
