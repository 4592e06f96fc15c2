''' <summary>
''' The test program: runs each test on this thread, prints a line for each and the count last, and
''' exits non-zero on a failure.
''' </summary>
Module Tests
    Private passed As Integer
    Private failed As Integer

    Sub Main()
        Run("About shows its pictures and icon from its resources", AddressOf AboutShowsPicturesAndIcon)
        Console.WriteLine(passed & " passed, " & failed & " failed")
        If failed > 0 Then Environment.Exit(1)
    End Sub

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

    Private Sub Check(ByVal condition As Boolean, ByVal what As String)
        If Not condition Then Throw New Exception(what)
    End Sub

    Private Sub AboutShowsPicturesAndIcon()
        Dim form As New frmAbout
        Check(form.picAchinForBacon.Image IsNot Nothing, "picAchinForBacon has no image")
        Check(form.picBrisanixInc.Image IsNot Nothing, "picBrisanixInc has no image")
        Check(form.picLORVIVIOLogo.Image IsNot Nothing, "picLORVIVIOLogo has no image")
        Check(form.Icon.ToBitmap().GetPixel(8, 8).ToArgb() = Color.White.ToArgb(), "the icon is not the blank one of the resources")
        form.Dispose()
    End Sub
End Module
