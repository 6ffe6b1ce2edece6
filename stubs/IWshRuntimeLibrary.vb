' Stand-in for the Windows Script Host COM interop type (IWshRuntimeLibrary). Exec starts the
' given command line as a process and returns without waiting for it, as the real one does.
Namespace Global.IWshRuntimeLibrary
    Public Class WshShellClass
        Public Function Exec(ByVal Command As String) As System.Diagnostics.Process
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
            Return System.Diagnostics.Process.Start(info)
        End Function
    End Class
End Namespace
