''' <summary>
''' Reads the latest version number published at the update address (Data/update.xml) and tells
''' whether it is newer than the program's own version.
''' </summary>
Public Class update
    Private Sub update_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim own As Version = GetType(update).Assembly.GetName().Version
        own = New Version(own.Major, own.Minor, own.Build)
        Dim latest As Version = Nothing

        ' An address that cannot be read, or that holds no version number, leaves latest empty.
        Try
            Dim web As New System.Net.WebClient
            Version.TryParse(web.DownloadString(premium.UpdateAddress()).Trim(), latest)
        Catch ex As Exception
        End Try

        If latest Is Nothing Then
            Label1.Text = "Не удалось проверить обновление."
        ElseIf latest > own Then
            Label1.Text = "Вышла новая версия " & latest.ToString() & ". Загрузите её с сайта http://www.bsodhelp.example"
        Else
            Label1.Text = "У вас последняя версия " & own.ToString() & "."
        End If
    End Sub
End Class
