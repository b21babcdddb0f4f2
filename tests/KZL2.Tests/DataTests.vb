' The settings and draw data files, the draw itself, and the screens that read or reset the draw data.
Public Class DataTests
    <Fact>
    Public Sub SettingsRoundTripThroughKankyouRec()
        FreshGame()
        ' Values of several kinds are saved and then overwritten, so the asserts can pass only if
        ' KanriRead brings back what KanriSet wrote.
        StpTime = 7 : SNDX(2) = "/tmp/x.wav" : Kcnt1(1) = "特賞" : Kcnt3(1) = False : LogUse = True : DoPlayST = 12
        KanriSet()
        StpTime = 1 : SNDX(2) = "" : Kcnt1(1) = "" : Kcnt3(1) = True : LogUse = False
        KanriRead()
        Assert.Equal(7, StpTime)
        Assert.Equal("/tmp/x.wav", SNDX(2))
        Assert.Equal("特賞", Kcnt1(1))
        Assert.False(Kcnt3(1))
        Assert.True(LogUse)
        ' mlml5 is not set in this test, yet it must read back as 4.
        Assert.Equal(4L, mlml5)
    End Sub

    <Fact>
    Public Sub AnUnwritableSettingsFileIsResetOnlyOnce()
        FreshGame()
        ' chattr +i makes the file immutable, so every write to it fails; the Finally clears the
        ' flag so that later tests can write it again.
        Process.Start("chattr", "+i " & ExeFile("KANKYOU.REC")).WaitForExit()     '書き込めない設定ファイル
        Try
            Using guard As New Timer With {.Interval = 50}
                AddHandler guard.Tick, Sub()
                                           ' More than five recorded messages mentioning KANRISET
                                           ' mean it keeps retrying, and the exception stops the
                                           ' test instead of letting it hang.
                                           If Boxes.FindAll(Function(b) b.Contains("KANRISET")).Count > 5 Then
                                               guard.Stop() : Throw New InvalidOperationException("KanriSet が繰り返す")
                                           End If
                                       End Sub
                guard.Start()
                Answering(Sub() KanriSet())
            End Using
            Assert.True(Said("KANRISET"))
        Finally
            Process.Start("chattr", "-i " & ExeFile("KANKYOU.REC")).WaitForExit()
        End Try
    End Sub

    <Fact>
    Public Sub DrawDataRoundTripThroughKakurituRec()
        FreshGame()
        ' Each value is zeroed again before DataRead, so the asserts prove it came back from the
        ' file.
        KAK2(1) = 1 : KAK4(2) = 0.25! : Zansuu = 9 : Kakhen1 = 1
        DataSet()
        KAK2(1) = 0 : KAK4(2) = 0 : Zansuu = 0 : Kakhen1 = 0
        DataRead()
        Assert.Equal(1L, KAK2(1))
        Assert.Equal(0.25!, KAK4(2))
        Assert.Equal(9L, Zansuu)
        Assert.Equal(1, Kakhen1)
    End Sub

    <Fact>
    Public Sub OneDrawCountsItsTierAndSavesTheRest()
        FreshGame()
        確率ADJ()
        ' One draw from the fresh game's ten tickets; rereading afterwards shows the count and the
        ' remainder were written to the file.
        Assert.Equal(1L, KAK2(SDX))
        Assert.Equal(9L, Zansuu)
        DataRead()
        Assert.Equal(9L, Zansuu)
        ' The sum over the three tiers shows that no other tier was counted.
        Assert.Equal(1L, KAK2(0) + KAK2(1) + KAK2(2))
    End Sub

    <Fact>
    Public Sub AMissedSecondDrawStillLeavesTheFlashToTheMainDraw()
        FreshGame()
        Kind = 1 : KAK1(0) = 10 : Kcnt3(0) = True : SetRchUse = 0 : RchUse = 0
        CL_KEISAN_SOK()
        確率ADJ()
        Assert.Equal(2, RchUse)
        Assert.True(StpFrsh)
    End Sub

    <Fact>
    Public Sub SimulationDrawsEveryTicketAndLeavesTheGame()
        FreshGame()
        確率ADJ() : RchUse = 0
        ' The file is captured after the first draw, so the trial must leave it unchanged byte for
        ' byte.
        Dim before = File.ReadAllBytes(ExeFile("KAKURITU.REC"))
        Dim f As New k_tr2
        f.Show()
        Answering(Sub() f.CmdRun.PerformClick())
        ' List1 has one line per remaining ticket.
        Assert.Equal(9, f.List1.Items.Count)
        For n = 0 To 2
            ' The summary shows the restored remaining count for each tier.
            Assert.Contains(" / " & (KAK1(n) - KAK2(n)), f.List2.Items(n).ToString())
        Next
        Assert.Equal(before, File.ReadAllBytes(ExeFile("KAKURITU.REC")))
        Assert.Equal(9L, Zansuu)
        ' RchUse was set to 0 after the draw, and the trial must put that value back too.
        Assert.Equal(0, RchUse)

        ' With no tickets left, the run stops at the box and adds no lines.
        Zansuu = 0 : DataSet()
        f.List1.Items.Clear()
        Answering(Sub() f.CmdRun.PerformClick())
        Assert.True(Said("残り本数がありません"))
        Assert.Equal(0, f.List1.Items.Count)
        f.Close()
    End Sub

    <Fact>
    Public Sub TicketCountsAreRegisteredAndBadEntriesRefused()
        FreshGame()
        Dim f As New kz_rnd1
        f.Show()
        ' A non-numeric third entry stops registration before anything is stored.
        f.DGV1.Rows(0).Cells(1).Value = "1" : f.DGV1.Rows(1).Cells(1).Value = "1" : f.DGV1.Rows(2).Cells(1).Value = "x"
        Answering(Sub() f.CmdUpd.PerformClick())
        Assert.True(Said("本数が不正です"))
        f.DGV1.Rows(0).Cells(1).Value = "0" : f.DGV1.Rows(1).Cells(1).Value = "0" : f.DGV1.Rows(2).Cells(1).Value = "0"
        Answering(Sub() f.CmdUpd.PerformClick())
        Assert.True(Said("合計が０"))
        DataRead()
        ' After both refusals, the stored data still holds the fresh game's 10 tickets with 3 in
        ' the first tier.
        Assert.Equal(10L, Honsuu)
        Assert.Equal(3L, KAK1(0))

        f.DGV1.Rows(0).Cells(1).Value = "2" : f.DGV1.Rows(1).Cells(1).Value = "3" : f.DGV1.Rows(2).Cells(1).Value = "5"
        Answering(Sub() f.CmdUpd.PerformClick())
        Assert.True(Said("登録しました"))
        DataRead()
        ' 2 + 3 + 5 keeps Honsuu at 10, the ratio KAK3(0) becomes 2/10 = 0.2, and KAK4 follows the
        ' counts as 0.3 and 0.5.
        Assert.Equal(10L, Honsuu)
        Assert.Equal(10L, Zansuu)
        Assert.Equal(0.2!, KAK3(0), 3)
        Assert.Equal(0.3!, KAK4(1), 3)
        Assert.Equal(0.5!, KAK4(2), 3)
    End Sub

    <Fact>
    Public Sub ChosenProbabilitiesLeaveTheRemainderToTheLastTier()
        FreshGame()
        Dim f As New kz_rnd1
        f.Show()
        f.CK1.Checked = True
        ' Only the first two probabilities are entered; the third row is not summed.
        f.DGV1.Rows(0).Cells(4).Value = "0.5" : f.DGV1.Rows(1).Cells(4).Value = "0.1"
        Answering(Sub() f.CmdUpd.PerformClick())
        DataRead()
        Assert.Equal(1, Kakhen1)
        Assert.Equal(0.5!, KAK4(0), 3)
        ' The last tier gets the remainder 1 - 0.5 - 0.1 = 0.4, while KAK3(0) still comes from the
        ' counts, 3/10 = 0.3.
        Assert.Equal(0.4!, KAK4(2), 3)
        Assert.Equal(0.3!, KAK3(0), 3)

        f = New kz_rnd1
        f.Show()
        ' This form opens with CK1 checked because Kakhen1 is now 1, so 0.9 + 0.9 = 1.8 is summed
        ' and refused.
        f.DGV1.Rows(0).Cells(4).Value = "0.9" : f.DGV1.Rows(1).Cells(4).Value = "0.9"
        Answering(Sub() f.CmdUpd.PerformClick())
        Assert.True(Said("確率の合計が１を超えています"))
        DataRead()
        ' The refused entry left the earlier 0.5 in place.
        Assert.Equal(0.5!, KAK4(0), 3)
    End Sub

    <Fact>
    Public Sub NewGameClearsTheDrawnCountsAndTheLog()
        FreshGame()
        LogUse = True : KanriSet()
        確率ADJ()
        LogWrite()
        Dim f As New kz_sok
        f.Show()
        Assert.Contains("(1/10)", f.LBNM.Text)
        f.CheckBox1.Checked = True
        Answering(Sub() f.CmdClr1.PerformClick())
        DataRead()
        Assert.Equal(10L, Zansuu)
        Assert.Equal(0L, KAK2(SDX))
        ' The log path is stored with backslashes, which are turned into slashes for the file
        ' check.
        Assert.False(File.Exists(LogFlName.Replace("\", "/")))
    End Sub

    <Fact>
    Public Sub WinnersTableShowsCountsAndDrawnAndClosesOnTheRelease()
        FreshGame()
        KAK2(1) = 1
        Dim f As New Ata_hyo
        f.Show()
        Assert.Equal("２等", f.HYO1.Text)
        ' The count 2 is padded to width 4, followed by the drawn count 1 in parentheses.
        Assert.Equal("   2 (   1)", f.HYY1.Text)
        Assert.False(f.HYO3.Visible)
        ' A right click closes it on the release: the press alone, on the form or a label, does not.
        Dim flags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        Dim right As New MouseEventArgs(MouseButtons.Right, 1, 5, 5, 0)
        ' OnMouseDown is protected, so reflection calls it directly on the form and on a label.
        GetType(Control).GetMethod("OnMouseDown", flags).Invoke(f, {right})
        GetType(Control).GetMethod("OnMouseDown", flags).Invoke(f.HYO1, {right})
        Assert.False(f.IsDisposed)
        GetType(Control).GetMethod("OnMouseUp", flags).Invoke(f.HYY1, {right})
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub DrawLogListsClearsAndSwitchesOff()
        FreshGame()
        LogUse = True : KanriSet()
        LogClr()
        SDX = 1 : LogWrite()
        SDX = 2 : LogWrite()
        Dim f As New k_tr1
        f.Show()
        Assert.Equal(2, f.List1.Items.Count)
        ' The second entry, written with SDX = 2, must contain はずれ.
        Assert.Contains("はずれ", f.List1.Items(1).ToString())
        f.SaveFileDialog1.FileName = ExeFile("log.csv")
        Answering(Sub() f.CmdCsv.PerformClick(), closer:=Sub(g) g.Close())
        ' Two log entries give exactly two CSV lines.
        Assert.Equal(2, File.ReadAllLines(ExeFile("log.csv")).Length)
        Answering(Sub() f.CmdClr.PerformClick())
        Assert.Equal(0, f.List1.Items.Count)
        ' OP2 switches logging off, and KanriRead confirms the change was saved.
        f.OP2.Checked = True
        Answering(Sub() f.CmdUpd.PerformClick())
        KanriRead()
        Assert.False(LogUse)
    End Sub
End Class
