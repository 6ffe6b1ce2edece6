Imports System.Net
Imports System.Net.Sockets

''' <summary>
''' Checks for updates against a version file served on 127.0.0.1, its address saved through
''' Update settings as the user does.
''' </summary>
Public Class UpdateTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit creates one instance per test, so the settings file is read before each test and
    ''' written back by Dispose. An address saved in one test therefore does not carry over.
    ''' </summary>
    Private ReadOnly settings As String = IO.File.ReadAllText("Data/update.xml")

    Public Sub Dispose() Implements IDisposable.Dispose
        IO.File.WriteAllText("Data/update.xml", settings)
    End Sub

    ''' <summary>Answers each request with Body until it is stopped.</summary>
    Private Class VersionServer
        ''' <summary>
        ''' Port 0 lets the system choose a free port. Address reads the real port from
        ''' LocalEndpoint after Start.
        ''' </summary>
        Private ReadOnly listener As New TcpListener(IPAddress.Loopback, 0)
        ''' <summary>
        ''' Body is public so a test can change the answer while the server runs.
        ''' </summary>
        Public Body As String

        Public Sub New(ByVal body As String)
            Me.Body = body
            listener.Start()
            ' The thread is a background thread, so a server left running cannot keep the test
            ' process alive.
            Dim thread As New Threading.Thread(AddressOf Serve) With {.IsBackground = True}
            thread.Start()
        End Sub

        Public ReadOnly Property Address As String
            Get
                Return "http://127.0.0.1:" & CType(listener.LocalEndpoint, IPEndPoint).Port & "/version.txt"
            End Get
        End Property

        Private Sub Serve()
            Try
                Do
                    ' Header lines are read up to the blank line that ends the request, and then a
                    ' bare HTTP/1.0 reply is written. Content-Length counts characters, which
                    ' matches bytes for ASCII bodies: "3.7.0" plus vbLf gives 6.
                    Using client = listener.AcceptTcpClient(), stream = client.GetStream()
                        Dim request As New IO.StreamReader(stream)
                        Do While request.ReadLine() <> ""
                        Loop
                        Dim answer = Text.Encoding.ASCII.GetBytes("HTTP/1.0 200 OK" & vbCrLf & "Content-Length: " & Body.Length & vbCrLf & vbCrLf & Body)
                        stream.Write(answer, 0, answer.Length)
                    End Using
                Loop
            Catch ex As SocketException
                ' Stopped.
            End Try
        End Sub

        ''' <summary>
        ''' Stopping the listener makes the blocked AcceptTcpClient throw a SocketException, and
        ''' that ends Serve.
        ''' </summary>
        Public Sub [Stop]()
            listener.Stop()
        End Sub
    End Class

    ''' <summary>
    ''' With accept, OK writes the address to the file. Otherwise Cancel closes the dialog and
    ''' leaves the file unchanged.
    ''' </summary>
    Private Sub SaveAddress(ByVal form As Errorer_Home.Main, ByVal address As String, ByVal accept As Boolean)
        Answer(Sub(dialog)
                   CType(dialog, Errorer_Home.premium).TextBox1.Text = address
                   If accept Then dialog.AcceptButton.PerformClick() Else dialog.CancelButton.PerformClick()
               End Sub)
        form.НастройкиОбновленияToolStripMenuItem.PerformClick()
    End Sub

    Private Function Check(ByVal form As Errorer_Home.Main) As String
        Dim result As String = Nothing
        Answer(Sub(dialog)
                   ' update_Load has already set Label1 by the time the dialog is visible, so the
                   ' result can be read at this point.
                   result = CType(dialog, Errorer_Home.update).Label1.Text
                   dialog.Close()
               End Sub)
        form.ПроверитьОбновлениеToolStripMenuItem.PerformClick()
        Return result
    End Function

    <Fact>
    Public Sub NewerVersionIsReportedFromTheSavedAddress()
        ' The update check trims the trailing newline before parsing, and 3.7.0 is greater than
        ' 3.6.2.
        Dim server As New VersionServer("3.7.0" & vbLf)
        Dim form = OpenMain()
        SaveAddress(form, server.Address, True)
        ' The check still reaches the server after this cancelled save, which shows that Cancel
        ' did not write the other address.
        SaveAddress(form, "http://127.0.0.1:1/version.txt", False)
        Dim result = Check(form)
        server.Stop()
        Assert.Contains("новая версия 3.7.0", result)
        Assert.Contains("http://www.bsodhelp.example", result)
    End Sub

    <Fact>
    Public Sub SameVersionIsTheLatestAndNoAnswerFailsTheCheck()
        Dim server As New VersionServer("3.6.2")
        Dim form = OpenMain()
        SaveAddress(form, server.Address, True)
        Assert.Equal("У вас последняя версия 3.6.2.", Check(form))
        ' A body that is not a version makes TryParse fail, so latest stays Nothing.
        server.Body = "<html>not found</html>"
        Assert.Equal("Не удалось проверить обновление.", Check(form))
        server.Stop()
        ' Once the server has stopped, the download throws, the exception is caught, and the check
        ' shows the same failure text.
        Assert.Equal("Не удалось проверить обновление.", Check(form))
    End Sub
End Class
