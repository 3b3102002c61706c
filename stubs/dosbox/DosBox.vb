' Stand-in for DOSBox 0.72 (DOSBox-0.72\DosBox.exe), a host program that can't be had here. It
' reads the file given with -Conf; in its [autoexec] section it mounts C: at the folder named by
' "mount c" and runs the lines after it as DOS would: C:\ is the mounted folder, names match
' without regard to case, and a program named without extension is found as .exe or .com.
Module DosBox

    Function Main(ByVal Args() As String) As Integer
        Dim Conf As String = Args(Array.FindIndex(Args, Function(Arg) Arg.ToLower() = "-conf") + 1)
        Dim Root As String = Nothing
        Dim InAutoexec As Boolean = False
        For Each ConfLine As String In File.ReadAllLines(Conf)
            Dim Line As String = ConfLine.Trim()
            Dim Command As String = (Line & " ").Split(" "c)(0)
            If Line.StartsWith("[") Then
                InAutoexec = Line.ToLower() = "[autoexec]"
            ElseIf Not InAutoexec Or Line = "" Or Command.ToLower() = "cls" Or Command.ToLower() = "echo" Then
            ElseIf Line.ToLower().StartsWith("mount c ") Then
                Root = Line.Substring(8).Trim().Trim(""""c).Replace("\", "/")
            ElseIf Command.ToLower() = "exit" Then
                Exit For
            Else
                Dim Found As String = DosPath.Resolve(Root, Command)
                If Not File.Exists(Found) Then Found = DosPath.Resolve(Root, Command & ".exe")
                If Not File.Exists(Found) Then Found = DosPath.Resolve(Root, Command & ".com")
                If Not File.Exists(Found) Then
                    Console.WriteLine("Illegal command: " & Command)
                Else
                    ' The program runs with C:\ as its working folder. Mono reads "\" in arguments as
                    ' an escape, so each is doubled to reach the program as written.
                    Dim Arguments As String = Line.Substring(Command.Length).Trim().Replace("\", "\\")
                    Dim Run As Process = Process.Start(New ProcessStartInfo(Found, Arguments) With {.UseShellExecute = False, .WorkingDirectory = Root})
                    Run.WaitForExit()
                End If
            End If
        Next
        Return 0
    End Function

End Module
