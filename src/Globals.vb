Module Globals
    Structure HighScore    'Variables to store highscore info
        Dim Name As String
        Dim Score As Integer
        Dim Level As Integer
    End Structure
    ''' <summary>
    ''' Upper bound 10 gives eleven entries, indices 0 through 10.
    ''' </summary>
    Public highScores(10) As HighScore    'Array to store highscores

    'Fills highScores(1) to (10), best first, from a file of Write # lines: name, score, level.
    Public Sub LoadHighScores(ByVal fileName As String)
        Dim n As Integer = 1
        Dim file As Integer = FreeFile()
        FileOpen(file, fileName, OpenMode.Input)
        Do While n <= 10 And Not EOF(file)
            Input(file, highScores(n).Name)
            Input(file, highScores(n).Score)
            Input(file, highScores(n).Level)
            n = n + 1
        Loop
        FileClose(file)
    End Sub
End Module
