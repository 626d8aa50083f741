' Stand-in for the game that the launcher starts, which is made elsewhere: it appends the arguments
' that it received, joined by single spaces, as one line to game.log in its working directory.
Module Program
    Sub Main(args As String())
        IO.File.AppendAllText("game.log", String.Join(" ", args) & Environment.NewLine)
    End Sub
End Module
