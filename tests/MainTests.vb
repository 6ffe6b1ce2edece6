<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test opens a fresh main window with OpenMain. Answer has to be called before the click that
''' opens a modal dialog, because that click does not return until the dialog closes and the timer
''' is what closes it.
''' </summary>
Public Class MainTests
    <Fact>
    Public Sub StopCodeShowsItsDescription()
        Dim form = OpenMain()
        ' Setting SelectedItem raises the selection change, so the description is expected to be
        ' in RichTextBox1 at once, with no further call.
        form.ComboBox1.SelectedItem = "0x0000000A"
        Assert.StartsWith("Была сделана попытка затронуть виртуальную память", form.RichTextBox1.Text)
        form.ComboBox1.SelectedItem = "0x0000011"
        Assert.StartsWith("Это очень часто встречающаяся ошибка", form.RichTextBox1.Text)
    End Sub

    <Fact>
    Public Sub ProcessShowsItsOwnDescription()
        Dim form = OpenMain()
        ' Three entries in a row check that RichTextBox2 follows each new selection rather than
        ' keeping the text of an earlier one.
        form.ListBox1.SelectedItem = "jusched.exe"
        Assert.StartsWith("jusched.exe (Sun Java Update Scheduler)", form.RichTextBox2.Text)
        form.ListBox1.SelectedItem = "mmc.exe"
        Assert.StartsWith("Консоль управления Microsoft Management Console", form.RichTextBox2.Text)
        form.ListBox1.SelectedItem = "wmiapsrv.exe"
        Assert.StartsWith("wmiapsrv.exe", form.RichTextBox2.Text)
    End Sub

    <Fact>
    Public Sub VisitSiteHandsTheAddressToTheBrowser()
        Dim form = OpenMain()
        Dim output As New IO.StringWriter
        Dim standard = Console.Out
        Console.SetOut(output)
        Try
            form.ПосетитьWebсайтToolStripMenuItem.PerformClick()
        Finally
            Console.SetOut(standard)
        End Try
        Assert.Equal("http://www.bsodhelp.example", output.ToString().Trim())
    End Sub

    <Fact>
    Public Sub AboutShowsTheVersion()
        Dim form = OpenMain()
        ' Label2 is read inside the timer callback while the about box is still open, because
        ' PerformClick only returns after the dialog has closed.
        Dim version As String = Nothing
        Answer(Sub(dialog)
                   version = CType(dialog, Errorer_Home.about).Label2.Text
                   dialog.Close()
               End Sub)
        form.ОПрограммеToolStripMenuItem.PerformClick()
        ' Version.ToString(3) keeps major, minor and build, so an assembly version of 3.6.2.x
        ' shows as "Версия 3.6.2".
        Assert.Equal("Версия 3.6.2", version)
    End Sub

    ''' <summary>
    ''' The answer types the code into Find and presses Button1, which stores it in Main.StopCode,
    ''' calls SelectStopCode and closes the dialog.
    ''' </summary>
    Private Sub FindCode(ByVal form As Errorer_Home.Main, ByVal code As String)
        Answer(Sub(dialog)
                   Dim find = CType(dialog, Errorer_Home.Find)
                   find.TextBox1.Text = code
                   find.Button1.PerformClick()
               End Sub)
        form.ПоискToolStripMenuItem.PerformClick()
    End Sub

    <Fact>
    Public Sub FindSelectsTheCodeInFront()
        Dim form = OpenMain()
        ' Starting from TabPage3 shows that a found code also brings TabPage1 to the front.
        form.TabControl1.SelectedTab = form.TabPage3
        FindCode(form, "0x0000000A")
        Assert.Equal("0x0000000A", form.ComboBox1.SelectedItem)
        Assert.Same(form.TabPage1, form.TabControl1.SelectedTab)
        Assert.StartsWith("Была сделана попытка", form.RichTextBox1.Text)
    End Sub

    <Fact>
    Public Sub FindWithAnEmptyOrUnknownCodeChangesNothing()
        Dim form = OpenMain()
        form.ComboBox1.SelectedItem = "0x00000001"
        form.TabControl1.SelectedTab = form.TabPage3
        ' Neither an empty code nor one missing from the list may change the selection or the tab.
        FindCode(form, "")
        FindCode(form, "0x12345678")
        Assert.Equal("0x00000001", form.ComboBox1.SelectedItem)
        Assert.Same(form.TabPage3, form.TabControl1.SelectedTab)
    End Sub

    <Fact>
    Public Sub ClosingPutsTheWindowInTheTrayAndRestoreBringsItBack()
        Dim form = OpenMain()
        ' Closing is expected to hide the window and show the tray icon rather than end the
        ' program.
        form.Close()
        Assert.False(form.Visible)
        Assert.True(form.NotifyIcon1.Visible)
        form.ВосстановитьсяToolStripMenuItem.PerformClick()
        Assert.True(form.Visible)
        Assert.False(form.NotifyIcon1.Visible)
    End Sub

    <Fact>
    Public Sub TrayExitEndsTheProgramWithTheIconHidden()
        Dim form = OpenMain()
        form.Close()
        ' The tray menu's exit has to dispose the form and hide the icon, so no icon is left in
        ' the tray.
        form.ВыходToolStripMenuItem1.PerformClick()
        Assert.True(form.IsDisposed)
        Assert.False(form.NotifyIcon1.Visible)
    End Sub

    <Fact>
    Public Sub FileExitEndsTheProgram()
        Dim form = OpenMain()
        form.ВыходToolStripMenuItem.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

    Private Function Run(ByVal program As String, ByVal arguments As String) As String
        ' ReadToEnd returns only once the program has closed its output, so Run also waits for the
        ' program to finish.
        Dim info As New ProcessStartInfo(program, arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Return Process.Start(info).StandardOutput.ReadToEnd()
    End Function

    <Fact>
    Public Sub PrintPrintsTheDescriptionOnlyWhenTheDialogIsAccepted()
        Dim folder = IO.Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
        ' The length of lpstat's job listing is compared before and after the cancelled print to
        ' show that no job was queued.
        Dim jobs = Run("lpstat", "-W all -o").Length
        Dim form = OpenMain()
        form.ComboBox1.SelectedItem = "0x00000081"
        Answer(Sub(dialog) dialog.CancelButton.PerformClick())
        form.ПечатьToolStripMenuItem.PerformClick()
        Assert.Equal(jobs, Run("lpstat", "-W all -o").Length)

        ' An accepted print is expected to leave a new file in the PDF folder under HOME. The
        ' count taken beforehand tells the new file apart from older ones.
        Dim before = If(IO.Directory.Exists(folder), IO.Directory.GetFiles(folder).Length, 0)
        Answer(Sub(dialog) dialog.AcceptButton.PerformClick())
        form.ПечатьToolStripMenuItem.PerformClick()
        Dim text = ""
        ' Printing completes on its own schedule, so the folder is polled every 500 ms for up to
        ' 60 seconds. The newest file by write time goes through pdftotext, and "-" sends the text
        ' to standard output.
        Dim deadline = DateTime.Now.AddSeconds(60)
        Do While text = "" AndAlso DateTime.Now < deadline
            Threading.Thread.Sleep(500)
            If IO.Directory.Exists(folder) AndAlso IO.Directory.GetFiles(folder).Length > before Then
                Dim printed = IO.Directory.GetFiles(folder).OrderBy(Function(f) IO.File.GetLastWriteTime(f)).Last()
                text = Run("pdftotext", """" & printed & """ -")
            End If
        Loop
        Assert.StartsWith("Эта ошибка возникает в процессе загрузки", text)
    End Sub
End Class
