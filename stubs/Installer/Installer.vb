' Stand-in for the program's installer (gds.exe on its web server), which can't be had here. It
' only says what it is and exits.

Module Installer

    Sub Main()
        Console.WriteLine("gds.exe: stand-in for the program's installer; nothing is installed.")
    End Sub

End Module
