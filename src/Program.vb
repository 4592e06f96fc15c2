''' <summary>
''' The start: the About window, then How to Play, then the high-score table; each runs until it is
''' closed, and the program ends with the table.
''' </summary>
Module Program
    Sub Main()
        Application.Run(New frmAbout)
        Application.Run(New frmInstructions)
        Application.Run(New frmScores)
    End Sub
End Module
