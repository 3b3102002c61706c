' Stand-in for the Windows command interpreter (cmd.exe), a host program that can't be had
' here. "cmd /c FILE" runs each command line of the batch file FILE: a quoted program and its
' arguments, with the Windows paths in it read as this machine's paths.
Module Cmd

    Function Main(ByVal Args() As String) As Integer
        Dim ExitCode As Integer = 0
        For Each CommandLine As String In File.ReadAllLines(Args(Args.Length - 1))
            Dim Line As String = CommandLine.Trim().Replace("\", "/")
            If Line = "" Then Continue For
            Dim ProgramEnd As Integer = (Line & " ").IndexOf(" "c)
            Dim Program As String = Line.Substring(0, ProgramEnd)
            If Line.StartsWith("""") Then
                ProgramEnd = Line.IndexOf(""""c, 1) + 1
                Program = Line.Substring(1, ProgramEnd - 2)
            End If
            Dim Run As Process = Process.Start(New ProcessStartInfo(Program, Mid(Line, ProgramEnd + 1).Trim()) With {.UseShellExecute = False})
            Run.WaitForExit()
            ExitCode = Run.ExitCode
        Next
        Return ExitCode
    End Function

End Module
