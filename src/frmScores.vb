Public Class frmScores

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    'place the controls in arrays for easy access.
    Private scores(10) As Label
    Private names(10) As Label
    Private levels(10) As Label
    ''' <summary>
    ''' Arrays sized (10) have 11 slots; slot 0 stays Nothing so the indexes match the printed ranks
    ''' 1 to 10.
    ''' </summary>
    Private Sub frmScores_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'place all labels in arrays.
        names(1) = Me.lblName1
        names(2) = Me.lblName2
        names(3) = Me.lblName3
        names(4) = Me.lblName4
        names(5) = Me.lblName5
        names(6) = Me.lblName6
        names(7) = Me.lblName7
        names(8) = Me.lblName8
        names(9) = Me.lblName9
        names(10) = Me.lblName10

        levels(1) = Me.lblLevel1
        levels(2) = Me.lblLevel2
        levels(3) = Me.lblLevel3
        levels(4) = Me.lblLevel4
        levels(5) = Me.lblLevel5
        levels(6) = Me.lblLevel6
        levels(7) = Me.lblLevel7
        levels(8) = Me.lblLevel8
        levels(9) = Me.lblLevel9
        levels(10) = Me.lblLevel10

        scores(1) = Me.lblScore1
        scores(2) = Me.lblScore2
        scores(3) = Me.lblScore3
        scores(4) = Me.lblScore4
        scores(5) = Me.lblScore5
        scores(6) = Me.lblScore6
        scores(7) = Me.lblScore7
        scores(8) = Me.lblScore8
        scores(9) = Me.lblScore9
        scores(10) = Me.lblScore10

        'go into a loop that set's each label's .text to the name of person in score rank X
        Dim n As Integer
        ' highScores must hold entries at 1 through 10, and rank n shows highScores(n), so the
        ' list must already be ordered best first.
        For n = 1 To 10
            names(n).Text = highScores(n).Name
            'if the score's actually been played, as opposed to having no score, show score and level
            If Not highScores(n).Score = 0 Then
                scores(n).Text = highScores(n).Score.ToString
                levels(n).Text = highScores(n).Level.ToString
            End If
        Next n

    End Sub
End Class
