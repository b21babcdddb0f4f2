''' <summary>
''' Checks that a fresh start leaves the drum image and settings file, and that PrevInstance reports
''' another copy only while it runs.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub FirstStartBuildsDrumAndCalibratesSpeed()
        FreshGame()
        Assert.True(File.Exists(ExeFile("drmwork.bmp")))
        Assert.True(File.Exists(ExeFile("KANKYOU.REC")))
        Assert.True(GInt5 >= 0 AndAlso GReach6 > 0)
        Answering(Sub() DataInit())
        ' Honsuu must equal the six KAK1 tiers added up.
        Assert.Equal(KAK1(0) + KAK1(1) + KAK1(2) + KAK1(3) + KAK1(4) + KAK1(5), Honsuu)
        Assert.Equal(Honsuu, Zansuu)
    End Sub

    <Fact>
    Public Sub SecondCopyIsRefusedWhileTheFirstRuns()
        FreshGame()
        Dim first = Process.Start("mono", ExeFile("KZL2.exe"))
        Try
            Dim t = Date.Now
            ' Polls for up to 30 s until /proc/locks lists the child's id, so PrevInstance is not
            ' asked before the lock exists.
            Do Until File.ReadAllText("/proc/locks").Contains(" " & first.Id & " ") OrElse (Date.Now - t).TotalSeconds > 30
                Threading.Thread.Sleep(200)
            Loop
            Assert.True(PrevInstance())
        Finally
            first.Kill()
            first.WaitForExit()
        End Try
        ' The child has exited, so its lock is gone.
        Assert.False(PrevInstance())
    End Sub
End Class
