''' <summary>
''' The test program: runs each test on this thread, prints a line for each and the count last, and
''' exits non-zero on a failure.
''' </summary>
Module Tests
    ''' <summary>
    ''' Running totals for the whole run: Run bumps one of them after each test, and Main prints
    ''' both at the end.
    ''' </summary>
    Private passed As Integer
    Private failed As Integer

    Sub Main()
        Run("About shows its pictures and icon from its resources", AddressOf AboutShowsPicturesAndIcon)
        Run("a shot pig hides, and shows again after 50 ticks", AddressOf ShotPigHidesForFiftyTicks)
        Run("a miss leaves the pig as it is", AddressOf MissLeavesThePig)
        Run("the pig walks 2 px a tick and turns at each edge", AddressOf PigWalksAndTurns)
        Run("the table shows the loaded scores in their ranks", AddressOf TableShowsLoadedScores)
        Run("loading stops after ten entries", AddressOf LoadingStopsAfterTen)
        Console.WriteLine(passed & " passed, " & failed & " failed")
        If failed > 0 Then Environment.Exit(1)
    End Sub

    ''' <summary>
    ''' Catches any exception, so a failing test is counted and reported with its full exception
    ''' text, and the remaining tests still run.
    ''' </summary>
    Private Sub Run(ByVal name As String, ByVal test As Action)
        Try
            test()
            passed = passed + 1
            Console.WriteLine("PASS " & name)
        Catch ex As Exception
            failed = failed + 1
            Console.WriteLine("FAIL " & name & ": " & ex.ToString())
        End Try
    End Sub

    'Raises an event through the control's or timer's protected On... method, as a click or a tick would.
    Private Sub Raise(ByVal target As Object, ByVal method As String)
        ' The search uses the runtime type, so protected handlers inherited from the control or
        ' timer base classes are found. The handler gets EventArgs.Empty, as a plain click or tick
        ' would.
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' A failed check throws an ordinary Exception whose message is the text passed here, which Run
    ''' then prints after FAIL.
    ''' </summary>
    Private Sub Check(ByVal condition As Boolean, ByVal what As String)
        If Not condition Then Throw New Exception(what)
    End Sub

    Private Sub AboutShowsPicturesAndIcon()
        Dim form As New frmAbout
        Check(form.picAchinForBacon.Image IsNot Nothing, "picAchinForBacon has no image")
        Check(form.picBrisanixInc.Image IsNot Nothing, "picBrisanixInc has no image")
        Check(form.picLORVIVIOLogo.Image IsNot Nothing, "picLORVIVIOLogo has no image")
        ' Reads one pixel of the icon's bitmap and compares it with white by ARGB value, since two
        ' Icon objects cannot be compared directly.
        Check(form.Icon.ToBitmap().GetPixel(8, 8).ToArgb() = Color.White.ToArgb(), "the icon is not the blank one of the resources")
        form.Dispose()
    End Sub

    'How to Play, shown as the program shows it; its timer is stopped, so the test gives each tick.
    Private Function ShowInstructions() As frmInstructions
        Dim form As New frmInstructions
        form.Show()
        ' The timer is turned off after Show, once the form has loaded. From then on, only the
        ' test's raised ticks move the pig.
        form.Timer1.Enabled = False
        Return form
    End Function

    Private Sub ShotPigHidesForFiftyTicks()
        Dim form As frmInstructions = ShowInstructions()
        Raise(form.picPig, "OnClick")
        Check(Not form.picPig.Visible, "the shot pig is still visible")
        ' 49 ticks here and one more below: the pig must still be hidden after tick 49 and visible
        ' again after tick 50.
        For tick As Integer = 1 To 49
            Raise(form.Timer1, "OnTick")
        Next
        Check(Not form.picPig.Visible, "the pig is back before 50 ticks")
        Raise(form.Timer1, "OnTick")
        Check(form.picPig.Visible, "the pig is not back after 50 ticks")
        form.Close()
    End Sub

    Private Sub MissLeavesThePig()
        Dim form As frmInstructions = ShowInstructions()
        ' Both the form and Label3 count as misses. The tick afterwards gives a miss a chance to
        ' hide the pig before the check.
        Raise(form, "OnClick")
        Raise(form.Label3, "OnClick")
        Raise(form.Timer1, "OnTick")
        Check(form.picPig.Visible, "a miss hid the pig")
        form.Close()
    End Sub

    Private Sub PigWalksAndTurns()
        Dim form As frmInstructions = ShowInstructions()
        Dim facingLeft As Image = form.picPig.Image
        Dim start As Integer = form.picPig.Left
        Raise(form.Timer1, "OnTick")
        ' One tick moving Left down by 2 shows that the pig starts out facing left.
        Check(form.picPig.Left = start - 2, "the pig did not walk 2 px left")
        ' Ticks until the image changes. The 1000-tick cap stops the loop if the pig never turns,
        ' and the check below then fails.
        For tick As Integer = 1 To 1000
            If form.picPig.Image IsNot facingLeft Then Exit For
            Raise(form.Timer1, "OnTick")
        Next
        Dim turn As Integer = form.picPig.Left
        ' With 2 px steps, the turn must come on the first tick where Left goes below 0, so Left
        ' lies in -2..-1.
        Check(turn < 0 And turn >= -2 And form.picPig.Image IsNot facingLeft, "the pig did not turn right at the left edge")
        Raise(form.Timer1, "OnTick")
        Check(form.picPig.Left = turn + 2, "the pig did not walk 2 px right")
        For tick As Integer = 1 To 1000
            If form.picPig.Image Is facingLeft Then Exit For
            Raise(form.Timer1, "OnTick")
        Next
        ' The turn back must happen once the pig's right side has passed the form's width.
        Check(form.picPig.Image Is facingLeft And form.picPig.Left > form.Width - form.picPig.Width, "the pig did not turn left at the right edge")
        form.Close()
    End Sub

    'Loads highScores as the start does, from a file of these lines.
    Private Sub LoadScores(ByVal lines As String)
        ' LoadHighScores takes a path, so the text goes through a temporary file, which is deleted
        ' after loading.
        Dim path As String = IO.Path.GetTempFileName()
        IO.File.WriteAllText(path, lines)
        LoadHighScores(path)
        IO.File.Delete(path)
    End Sub

    Private Sub TableShowsLoadedScores()
        ' Each line is a quoted name, a score and a level. Cy's 0,0 entry stands for an unplayed
        ' rank.
        LoadScores("""Ann"",1500,4" & vbCrLf & """Bob"",900,2" & vbCrLf & """Cy"",0,0" & vbCrLf)
        Dim form As New frmScores
        form.Show()
        Check(form.lblName1.Text = "Ann" And form.lblScore1.Text = "1500" And form.lblLevel1.Text = "4", "rank 1 is not Ann, 1500, 4")
        Check(form.lblName2.Text = "Bob" And form.lblScore2.Text = "900" And form.lblLevel2.Text = "2", "rank 2 is not Bob, 900, 2")
        Check(form.lblName3.Text = "Cy" And form.lblScore3.Text = "" And form.lblLevel3.Text = "", "the unplayed rank 3 is not Cy with blank score and level")
        form.Close()
    End Sub

    Private Sub LoadingStopsAfterTen()
        Dim lines As String = ""
        For rank As Integer = 1 To 11
            ' Rank r writes "Pr" with score 1200 - 100r. Rank 10 gets 200 and the eleventh line
            ' gets P11 with 100.
            lines = lines & """P" & rank & """," & (1200 - rank * 100) & ",1" & vbCrLf
        Next
        LoadScores(lines)
        ' Index 10 must still hold the tenth line, P10 with 200, so the eleventh line must not
        ' have been loaded over it.
        Check(highScores(10).Name = "P10" And highScores(10).Score = 200, "rank 10 is not the tenth entry")
    End Sub
End Module
