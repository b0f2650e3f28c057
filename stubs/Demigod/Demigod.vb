' Stand-in for the game's executable bin\Demigod.exe, which cannot be had here. It only records that it
' was started, as a line in started.log in the current directory (the game folder), and exits.
Module Demigod

    Sub Main()
        System.IO.File.AppendAllText("started.log", "started" & vbLf)
    End Sub
End Module
