' Stand-in for the emulator (C:\adamem\adamem), a host program that can't be had here. It runs
' inside the DOSBox stand-in, whose C:\ is its working folder. It reads adamem.cfg beside it and
' its own arguments; opens each media file that -tapea..-taped, -da..-dd and -cv name and stops
' with a message naming any that is missing; with -printer writes to that file a line for each
' media it booted; leaves one screenshot picture in C:\Temp (ADAMEM.B00); with -autosnap 1 reads
' and writes a saved state beside the first media (its name with .SNP); with -snap reads the
' file named when it is there, starts without it when it is not, and leaves the state it saves
' for the user under that name with .S00.
Module Adamem

    Function Main(ByVal Args() As String) As Integer
        Dim Options As New List(Of String)
        For Each CfgLine As String In File.ReadAllLines(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "adamem.cfg"))
            Options.AddRange(CfgLine.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries))
        Next
        Options.AddRange(Args)
        Dim Media As New List(Of String)
        Dim Printer As String = Nothing
        Dim Snap As String = Nothing
        Dim AutoSnap As Boolean = False
        For Item As Integer = 0 To Options.Count - 2
            Select Case Options(Item).ToLower()
                Case "-cv", "-da", "-db", "-dc", "-dd", "-tapea", "-tapeb", "-tapec", "-taped"
                    Media.Add(Options(Item + 1))
                Case "-printer"
                    Printer = Options(Item + 1)
                Case "-snap"
                    Snap = Options(Item + 1)
                Case "-autosnap"
                    AutoSnap = Options(Item + 1) = "1"
            End Select
        Next

        Dim Root As String = Directory.GetCurrentDirectory()
        Dim Booted As New List(Of String)
        If AutoSnap And Media.Count > 0 Then Snap = Path.ChangeExtension(Media(0), ".SNP")
        For Each Name As String In Media
            Dim Found As String = DosPath.Resolve(Root, Name)
            If Not File.Exists(Found) Then
                Console.WriteLine("adamem: cannot open " & Name)
                Return 1
            End If
            Booted.Add("Booted " & Name & ": " & New FileInfo(Found).Length & " bytes")
        Next
        ' A state that isn't there yet is made on exit; one that is there is resumed.
        Dim State As New List(Of String)
        If Snap IsNot Nothing AndAlso File.Exists(DosPath.Resolve(Root, Snap)) Then
            State.Add("Resumed " & Snap & ": " & File.ReadAllBytes(DosPath.Resolve(Root, Snap)).Length & " bytes")
        End If
        State.AddRange(Booted)

        If Printer IsNot Nothing Then File.WriteAllLines(DosPath.Resolve(Root, Printer), Booted)
        Using Screen As New System.Drawing.Bitmap(256, 192)
            Using Paint As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(Screen)
                Paint.Clear(System.Drawing.Color.DarkBlue)
            End Using
            Screen.Save(Path.Combine(DosPath.Resolve(Root, "C:\Temp"), "ADAMEM.B00"), System.Drawing.Imaging.ImageFormat.Png)
        End Using
        If AutoSnap And Media.Count > 0 Then
            File.WriteAllLines(DosPath.Resolve(Root, Snap), State)
        ElseIf Snap IsNot Nothing Then
            File.WriteAllLines(DosPath.Resolve(Root, Snap & ".S00"), State)
        End If
        Return 0
    End Function

End Module
