' Machine identification, ID registration (the trial stays: no ID is accepted) and the help menu.
Public Class IdTests
    <Fact>
    Public Sub StartFormsAnIdentificationCode()
        Get_WMI()
        Assert.True(SikiSet())
        ' DemID is four groups of four uppercase hex digits joined by hyphens.
        Assert.Matches("^[0-9A-F]{4}(-[0-9A-F]{4}){3}$", DemID)
        Assert.True(VolSet())
    End Sub

    <Fact>
    Public Sub RegistrationRefusesATypedIdAndAsksWhenEmpty()
        FreshGame()
        Get_WMI() : SikiSet()
        Dim f As New kuzi_evn
        f.Show()
        Assert.Equal(DemID, f.TXT1.Text)
        ' A typed ID is refused, KANRI.REC keeps its five lines, and DemSet stays true.
        f.TXT4.Text = "ABCD-1234"
        Answering(Sub() f.Cmdsss.PerformClick())
        Assert.True(Said("ＩＤが正しくありません！"))
        Assert.False(Said("kuzi_dlg"))
        Assert.Equal(5, File.ReadAllLines(ExeFile("KANRI.REC")).Length)
        EnvRead()
        Assert.True(DemSet)

        f = New kuzi_evn
        f.Show()
        f.TXT4.Text = ""
        Answering(Sub() f.Cmdsss.PerformClick())
        ' With an empty ID box, kuzi_dlg is reported instead.
        Assert.True(Said("kuzi_dlg"))
        Assert.True(DemSet)
    End Sub

    <Fact>
    Public Sub HelpOpensThePdfThroughComSpec()
        Dim args = Path.GetTempFileName()
        Dim cmd = Path.GetTempFileName()
        ' ComSpec is pointed at a shell script that writes each argument it receives on its own
        ' line to args.
        File.WriteAllText(cmd, "#!/bin/sh" & vbLf & "printf '%s\n' ""$@"" > " & args & vbLf)
        Process.Start("chmod", "+x " & cmd).WaitForExit()
        Dim m As New kmenu
        Environment.SetEnvironmentVariable("ComSpec", cmd)
        Answering(Sub() m.MN801.PerformClick())
        Dim t = Date.Now
        ' The help command runs separately, so the test waits up to 5 seconds for the script to
        ' write.
        Do While New FileInfo(args).Length = 0 AndAlso (Date.Now - t).TotalSeconds < 5
            Threading.Thread.Sleep(100)
        Loop
        Dim got = File.ReadAllLines(args)
        ' The expected call is /c start with an empty title, then the PDF path, whose slashes are
        ' converted to check that it exists.
        Assert.Equal({"/c", "start", ""}, got.Take(3).ToArray())
        Assert.True(File.Exists(got(3).Replace("\", "/")))
        Assert.False(Said("ヘルプファイルが見つかりません"))

        ' A ComSpec that cannot run must produce the help-not-found box.
        Environment.SetEnvironmentVariable("ComSpec", "/nonexistent/cmd")
        Answering(Sub() m.MN801.PerformClick())
        Assert.True(Said("ヘルプファイルが見つかりません"))
    End Sub
End Class
