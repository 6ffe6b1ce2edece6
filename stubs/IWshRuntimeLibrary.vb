' Stand-in for the Windows Script Host COM interop type (IWshRuntimeLibrary). Exec starts the
' given command line as a process and returns without waiting for it, as the real one does; the
' WshExec it returns tells by its Status whether that process still runs.
Namespace Global.IWshRuntimeLibrary
    Public Class WshShellClass
        Public Function Exec(ByVal Command As String) As WshExec
            Dim line As String = Command.Trim()
            Dim program As String
            Dim arguments As String = ""
            Dim ending As Integer
            If line.StartsWith("""") Then
                ending = line.IndexOf(""""c, 1)
                If ending < 0 Then ending = line.Length
                program = line.Substring(1, ending - 1)
                ending += 1
            Else
                ending = line.IndexOf(" "c)
                If ending < 0 Then ending = line.Length
                program = line.Substring(0, ending)
            End If
            If ending < line.Length Then arguments = line.Substring(ending).Trim()
            Dim info As New System.Diagnostics.ProcessStartInfo(program, arguments)
            info.UseShellExecute = False
            Return New WshExec(System.Diagnostics.Process.Start(info))
        End Function
    End Class

    Public Class WshExec
        Private ReadOnly started As System.Diagnostics.Process

        Friend Sub New(ByVal started As System.Diagnostics.Process)
            Me.started = started
        End Sub

        ' 0 (WshRunning) while the process runs, 1 (WshFinished) once it has ended.
        Public ReadOnly Property Status As Integer
            Get
                If started.HasExited Then Return 1
                Return 0
            End Get
        End Property
    End Class
End Namespace
