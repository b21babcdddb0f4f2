Public Class StartTests
    <Fact>
    Public Sub FirstStartBuildsDrumAndCalibratesSpeed()
        FreshGame()
        Assert.True(File.Exists(ExeFile("drmwork.bmp")))
        Assert.True(File.Exists(ExeFile("KANKYOU.REC")))
        Assert.True(GInt5 >= 0 AndAlso GReach6 > 0)
    End Sub
End Class
