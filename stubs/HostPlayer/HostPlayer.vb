' Stand-in for the host programs that the player starts and that are not rebuilt here: RealPlayer
' (realplay.exe) and Media Player Classic (MPClassic.exe). It plays nothing and opens no
' connection: it prints the name it was started under and what it was asked to play, and ends.
Module HostPlayer

    Sub Main(ByVal args() As String)
        Console.WriteLine(IO.Path.GetFileName(Environment.GetCommandLineArgs()(0)) & " " & String.Join(" ", args))
    End Sub
End Module
