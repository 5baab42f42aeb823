' Stand-in for Microsoft.VisualBasic's Shell, compiled into the launcher, where Main's calls find it
' before the imported one. Mono's Shell takes a backslash as part of the file name, so this turns the
' path's separators into this machine's and hands the call on to Interaction.Shell.
Friend Module ShellStandIn

    Function Shell(PathName As String, Style As AppWinStyle) As Integer
        Return Interaction.Shell(PathName.Replace("\"c, IO.Path.DirectorySeparatorChar), Style)
    End Function

End Module
