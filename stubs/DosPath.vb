' Part of the host stand-ins in stubs/ (the DOSBox and emulator stand-ins): reads a DOS path on
' drive C: as a path of this machine.
Module DosPath

    ''' <summary>
    ''' C:\ is Root, and each part of the path is matched without regard to case, as DOS does. A
    ''' part that does not exist keeps the spelling given.
    ''' </summary>
    Function Resolve(ByVal Root As String, ByVal DosName As String) As String
        Dim Found As String = Root
        For Each Part As String In DosName.Replace("/", "\").Split("\"c)
            If Part = "" OrElse Part.EndsWith(":") Then Continue For
            Dim Match As String = Path.Combine(Found, Part)
            If Directory.Exists(Found) Then
                For Each Entry As String In Directory.GetFileSystemEntries(Found)
                    If String.Equals(Path.GetFileName(Entry), Part, StringComparison.OrdinalIgnoreCase) Then Match = Entry : Exit For
                Next
            End If
            Found = Match
        Next
        Return Found
    End Function

End Module
