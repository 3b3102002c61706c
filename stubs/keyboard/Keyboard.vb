' Stand-in for keyboard.exe, the host's picture of the machine's keyboard, which can't be had
' here. It says what it is and exits.
Module Keyboard

    Sub Main()
        Console.WriteLine("keyboard.exe stand-in: the keyboard picture program is not part of this build.")
    End Sub

End Module
