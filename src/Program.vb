''' <summary>
''' The start: loads the high scores, then shows the About window, How to Play and the high-score
''' table one after the other; each runs until it is closed, and the program ends with the table.
''' </summary>
Module Program
    Sub Main()
        LoadHighScores(IO.Path.Combine(Application.StartupPath, "highscores.txt"))
        Application.Run(New frmAbout)
        Application.Run(New frmInstructions)
        Application.Run(New frmScores)
    End Sub
End Module
