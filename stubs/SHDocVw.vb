' Stand-in for the Internet Explorer COM interop type (SHDocVw). Internet Explorer is a host
' program and is not rebuilt here: Navigate writes the address it is asked to open to standard
' output, so that a run shows it.
Namespace Global.SHDocVw
    Public Interface InternetExplorer
        Sub Navigate(ByVal URL As String)
    End Interface

    Public Class InternetExplorerClass
        Implements InternetExplorer

        Public Sub Navigate(ByVal URL As String) Implements InternetExplorer.Navigate
            System.Console.WriteLine(URL)
        End Sub
    End Class
End Namespace
