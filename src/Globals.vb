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
End Module
