''' <summary>
''' Runs an instructions screen where a pig picture walks back and forth and can be shot for sound
''' effects. Load starts Timer1 and shows the left-facing image; each tick moves the pig 2 pixels,
''' turns it at the form edges and counts down deathcounter. Clicking the pig plays a scream, hides
''' it and sets deathcounter to 50, so it reappears 50 ticks later, while clicks on the labels,
''' PictureBox1 or the form play a ricochet.
''' </summary>
Public Class frmInstructions

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    'Sound Modifiers
    Const SND_SYNC = &H0
    Const SND_ASYNC = &H1
    Const SND_NODEFAULT = &H2
    Const SND_LOOP = &H8
    Const SND_NOSTOP = &H10

    'Sound initializer
    Private Declare Function sndPlaySound Lib "winmm.dll" Alias "sndPlaySoundA" _
    (ByVal lpszSoundName As String, ByVal uFlags As Integer) As Integer
    ''' <summary>
    ''' Both images are read from files beside the executable when the form is constructed.
    ''' </summary>
    Private imgLeft As Image = Image.FromFile(IO.Path.Combine(Application.StartupPath, "piganim.gif"))
    Private imgRight As Image = Image.FromFile(IO.Path.Combine(Application.StartupPath, "pigrightanim.gif"))
    ''' <summary>
    ''' -1 moves the pig left and 1 moves it right.
    ''' </summary>
    Private direction As Integer = -1
    ''' <summary>
    ''' Ticks left until a hidden pig is shown again; 0 means no countdown is running.
    ''' </summary>
    Private deathcounter As Integer

    'Plays Wave Sounds
    Private Function PlayWaveSound(ByVal soundName As String)


        Dim strSoundName As String = IO.Path.Combine(Application.StartupPath, soundName)
        ' Plays without blocking the UI, and plays nothing rather than a default sound if the file
        ' cannot be played.
        Dim uFlags As Integer = SND_ASYNC Or SND_NODEFAULT
        sndPlaySound(strSoundName, uFlags)
    End Function

    Private Sub btnContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnContinue.Click
        Me.Close()
    End Sub

    Private Sub frmInstructions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer1.Enabled = True
        picPig.Image = imgLeft

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Static values are taken from picPig only on the first tick, then carry the position
        ' between ticks.
        Static x As Integer = picPig.Left
        Static y As Integer = picPig.Top

        Select Case direction
            Case -1
                ' Stepping left from 2 gives 0, then -2; at -2 the pig turns instead of moving, so
                ' it can sit 2 pixels past the edge.
                If x >= 0 Then
                    x = x - 2
                Else
                    direction = 1
                    picPig.Image = imgRight
                End If
            Case 1
                If x <= Me.Width - picPig.Width Then
                    x = x + 2
                Else
                    direction = -1
                    picPig.Image = imgLeft
                End If
        End Select
        picPig.SetBounds(x, y, picPig.Width, picPig.Height)
        ' The pig keeps moving while hidden, so it reappears further along its path.
        If deathcounter <> 0 Then
            deathcounter = deathcounter - 1
            If deathcounter = 0 Then
                picPig.Visible = True
            End If
        End If
    End Sub

    Private Sub picPig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picPig.Click
        PlayWaveSound("gunscream.wav")
        picPig.Visible = False
        deathcounter = 50
    End Sub

    Private Sub Miss_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click, _
    PictureBox1.Click, Label1.Click, Label2.Click, _
    MyBase.Click

        PlayWaveSound("ricochet.wav")

    End Sub
End Class
