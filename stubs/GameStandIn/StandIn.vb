' Stand-in for the game's single-player and multiplayer programs (jasp.exe, jamp.exe) and for the
' web browser (iexplore.exe), none of which can be had here. It appends one line to standin.log in
' its working folder, holding the name it was started as and the arguments it received, then exits.
Module StandIn

    Sub Main()
        Dim name As String = System.IO.Path.GetFileName(System.Reflection.Assembly.GetEntryAssembly().Location)
        System.IO.File.AppendAllText("standin.log", name & " " & Command() & Environment.NewLine)
    End Sub

End Module
