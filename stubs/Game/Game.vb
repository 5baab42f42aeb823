' Stand-in for the launcher's 18 games, which are separate programs not in this repository. The
' build copies it into the launcher's games folder under each game's name. Started, it records that
' it ran in a log named after its own file, beside it (games/air1.log for games/air1.exe), and ends.
Module Game

    Sub Main()
        Dim self As String = Reflection.Assembly.GetEntryAssembly().Location
        IO.File.AppendAllText(IO.Path.ChangeExtension(self, ".log"), String.Format("{0:s} {1} ran{2}", Date.Now, IO.Path.GetFileName(self), Environment.NewLine))
    End Sub

End Module
