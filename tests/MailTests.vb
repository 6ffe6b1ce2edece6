Imports System.Text.RegularExpressions

''' <summary>
''' Sends a dump through Button2 to the mail server stand-in (stubs/mail.sh), whose output the
''' test command keeps in the file named by MAIL_LOG. The stand-in takes a message only after
''' STARTTLS and a login with the password in ERRORER_SMTP_PASSWORD, which the test command sets.
''' </summary>
Public Class MailTests
    Private Const Follows As String = "---------- MESSAGE FOLLOWS ----------"

    Private Function Received() As String
        Return IO.File.ReadAllText(Environment.GetEnvironmentVariable("MAIL_LOG"))
    End Function

    Private Function Send(ByVal address As String, ByVal dump As String) As Errorer_Home.Main
        Dim form = OpenMain()
        form.TabControl1.SelectedTab = form.TabPage2
        form.TextBox1.Text = address
        Answer(Sub(dialog)
                   form.stFileName = dump
                   dialog.CancelButton.PerformClick()
               End Sub)
        form.Button2.PerformClick()
        Return form
    End Function

    ' The stand-in prints the last message it received up to its END MESSAGE line.
    Private Function Message(ByVal log As String) As String
        Dim text = log.Substring(log.LastIndexOf(Follows))
        Return text.Substring(0, text.IndexOf("------------ END MESSAGE"))
    End Function

    Private Function QuotedPrintable(ByVal encoded As String) As String
        Dim bytes As New List(Of Byte)
        Dim i = 0
        Do While i < encoded.Length
            If encoded(i) = "="c Then
                bytes.Add(Convert.ToByte(encoded.Substring(i + 1, 2), 16))
                i += 3
            Else
                bytes.Add(CByte(AscW(encoded(i))))
                i += 1
            End If
        Loop
        Return Text.Encoding.UTF8.GetString(bytes.ToArray())
    End Function

    <Fact>
    Public Sub DumpIsMailedWithTheUserAddress()
        Dim dump = IO.Path.Combine(IO.Path.GetTempPath(), "crash-test.dmp")
        IO.File.WriteAllBytes(dump, New Byte() {77, 68, 77, 80, 0, 255})
        Dim count = Regex.Matches(Received(), Follows).Count

        Dim form = Send("user.name@example.com", dump)

        Dim log = Received()
        Assert.Equal(count + 1, Regex.Matches(log, Follows).Count)
        Dim mail = Message(log)
        Assert.Contains("To: bsod.reports@mail.example", mail)
        Dim subject = Regex.Match(mail, "Subject: =\?utf-8\?Q\?(.*)\?=").Groups(1).Value
        Assert.Equal("Ошибка BSoD", QuotedPrintable(subject))
        Assert.Contains(vbLf & "E-mail: user.name@example.com" & vbLf, mail)
        Assert.Contains("filename=crash-test.dmp", mail)
        Assert.Contains(vbLf & Convert.ToBase64String(IO.File.ReadAllBytes(dump)) & vbLf, mail)
        Assert.Equal("Файл отправлен", form.Label1.Text)
    End Sub

    <Fact>
    Public Sub BadAddressSendsNothing()
        Dim dump = IO.Path.Combine(IO.Path.GetTempPath(), "crash-test.dmp")
        IO.File.WriteAllBytes(dump, New Byte() {1})
        Dim count = Regex.Matches(Received(), Follows).Count
        Dim form = Send("", dump)
        Assert.Equal(count, Regex.Matches(Received(), Follows).Count)
        Assert.NotEqual("Файл отправлен", form.Label1.Text)
    End Sub
End Class
