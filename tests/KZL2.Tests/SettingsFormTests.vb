' The settings dialogs of the menu: each registers what it shows and KanriRead gives it back.
Public Class SettingsFormTests
    <Fact>
    Public Sub TierCountBoxRefusesOutOfRangeAndRegistersEight()
        FreshGame()
        Dim f As New kza_data
        f.Show()
        f.TxtH1.Focus()
        f.TxtH1.Text = ""
        ' An empty count fails validation with the 1-16 range box and leaves Kind at 3.
        Answering(Sub() Assert.False(f.ValidateChildren()))
        Assert.True(Said("範囲外の数字です！(1-16)"))
        Assert.Equal(3, Kind)
        f.TxtH1.Text = "8"
        Assert.True(f.ValidateChildren())
        Answering(Sub() f.CmdUpd.PerformClick())
        Assert.True(Said("種類数が変更になりました"))
        KanriRead()
        Assert.Equal(8, Kind)
        ' Saving 8 tiers also stores GmType 9 and clears GamUpd3.
        Assert.Equal(9, GmType)
        Assert.False(GamUpd3)
    End Sub

    <Fact>
    Public Sub MotionSettingsRegisterWithTheIconsLoaded()
        FreshGame()
        Dim f As New kza_kan
        f.Show()
        Assert.NotNull(f.PIC1.Image)
        f.OPE3.Checked = True
        f.OPA2.Checked = True
        ' The chosen options must come back from KanriRead as KidouMode 2, SndUse off and StpTime
        ' 1.
        Answering(Sub() f.CmdUpdate.PerformClick())
        Assert.False(Said("登録時エラー"))
        KanriRead()
        Assert.Equal(2, KidouMode)
        Assert.False(SndUse)
        Assert.Equal(1, StpTime)
    End Sub

    <Fact>
    Public Sub SoundFileRegisteredInItsSlot()
        FreshGame()
        Dim f As New kza_snd
        f.Show()
        Assert.Equal(SNDX(4), f.TxtS4.Text)
        ' Only slot 3 changes; slot 4 keeps its reach.wav path, so each box maps to its own SNDX
        ' index.
        f.TxtS3.Text = ExeFile("start.wav")
        Answering(Sub() f.CmdUpd.PerformClick())
        KanriRead()
        Assert.Equal(ExeFile("start.wav"), SNDX(3))
        Assert.EndsWith("reach.wav", SNDX(4))
    End Sub

    <Fact>
    Public Sub Draw1ScreenRegistersTheStartHint()
        FreshGame()
        Dim f As New kzb_gam
        f.Show()
        f.OP1.Checked = True
        Answering(Sub() f.CmdUpd.PerformClick())
        KanriRead()
        Assert.False(Msghyo_1)
    End Sub

    <Fact>
    Public Sub MotionColoursAndIntervalsRegisterForEachDraw()
        FreshGame()
        Dim bck = BCK1(4)
        For syu As Short = 1 To 3
            ' OpSyu selects which draw the shared dialog edits, so it is set before each New.
            OpSyu = syu
            Dim f As New kzb_frs
            f.Show()
            Assert.Equal("抽選" & syu & " - 動作", f.Text)
            f.TR1.Value = 30 + syu
            Answering(Sub() f.CmdUpd.PerformClick())
            KanriRead()
            Assert.Equal(30 + syu, DINT1)
            ' BCK1(4) must stay as it was whichever draw is edited.
            Assert.Equal(bck, BCK1(4))
        Next
    End Sub

    <Fact>
    Public Sub BoxAndPictureScreensRegisterTheirColours()
        FreshGame()
        BF_Bcol(1) = 255 : C7_Win1 = 65280 : KanriSet()
        ' This change is not saved, so the dialog must show and save the stored 255, which reads
        ' back as 255 and not 0.
        BF_Bcol(1) = 0      '登録していない変更
        Dim f As New kzc_gam
        f.Show()
        Assert.Equal(ColorTranslator.FromWin32(255).ToArgb(), f.PIC2.BackColor.ToArgb())
        Answering(Sub() f.CmdUpd.PerformClick())
        For syu As Short = 3 To 5
            ' kzd301_gam is opened for draws 3 to 5 in turn, and saving each must keep C7_Win1.
            OpSyu = syu
            Dim g As New kzd301_gam
            g.Show()
            Assert.Equal("抽選" & syu & " - 画面", g.Text)
            Answering(Sub() g.CmdUpd.PerformClick())
        Next
        KanriRead()
        Assert.Equal(255L, BF_Bcol(1))
        Assert.Equal(65280L, C7_Win1)
    End Sub

    <Fact>
    Public Sub PicturesRegisteredForDraw3AndDrumBuiltForDraw45()
        FreshGame()
        ' Both picture flags are cleared first, so the asserts below show which dialog sets them.
        GamUpd3 = False : GamUpd5 = False : KanriSet()
        Dim f As New kkk_gamset1
        f.Show()
        Assert.NotNull(CType(f.Controls("PIC0"), PictureBox).Image)
        Answering(Sub() f.CmdUpd.PerformClick())
        Dim built = File.GetLastWriteTime(ExeFile("drmwork.bmp"))
        ' The one-second sleep makes a later write to the drum image show a newer time.
        Threading.Thread.Sleep(1100)
        OpSyu = 5
        ' The immutable drum image makes the save fail, and the Finally clears the flag even if
        ' the click throws.
        Process.Start("chattr", "+i " & ExeFile("drmwork.bmp")).WaitForExit()     '保存できないドラム画像
        Dim h As New kkk_gamset2
        h.Show()
        Try
            Answering(Sub() h.CmdUpd.PerformClick())
        Finally
            Process.Start("chattr", "-i " & ExeFile("drmwork.bmp")).WaitForExit()
        End Try
        Assert.True(Said("保存できません"))
        Assert.False(Said("登録しました"))
        KanriRead()
        ' The failed save leaves GamUpd5 false.
        Assert.False(GamUpd5)
        h.Close()
        Dim g As New kkk_gamset2
        g.Show()
        Assert.Equal("抽選5 - 画像", g.Text)
        Answering(Sub() g.CmdUpd.PerformClick())
        Assert.False(Said("保存できません"))
        ' The retry must rewrite drmwork.bmp and set both flags.
        Assert.True(File.GetLastWriteTime(ExeFile("drmwork.bmp")) > built)
        KanriRead()
        Assert.True(GamUpd3)
        Assert.True(GamUpd5)
    End Sub

    <Fact>
    Public Sub PictureDialogsShowThePicturesOwnSize()
        FreshGame()
        Using b As New Bitmap(320, 256)
            b.Save(ExeFile("p320.bmp"))
        End Using
        ' The 320 by 256 bitmap is stored as slot 0 in both picture name lists.
        PFNM(0) = ExeFile("p320.bmp") : PFNM2(0) = PFNM(0) : KanriSet()
        Dim onMouseClick = GetType(Control).GetMethod("OnMouseClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        For Each f As Form In {New kkk_gamset1, My.Forms.kkk_gamset2}
            f.Show()
            ' A right click on PIC0 fills the size labels, and the scale is the width over GAM_W
            ' to three decimals; with a width of 640 it reads 0.500.
            onMouseClick.Invoke(f.Controls("PIC0"), {New MouseEventArgs(MouseButtons.Right, 1, 5, 5, 0)})
            Assert.Equal("横 : 320 dot", f.Controls.Find("LB13", True)(0).Text)
            Assert.Equal("縦 : 256 dot", f.Controls.Find("LB14", True)(0).Text)
            Assert.Equal("横 : " & Format(320 / GAM_W, "0.000") & " 倍", f.Controls.Find("LB15", True)(0).Text)
            f.Close()
            ' Each dialog must be disposed on close, including the default instance from My.Forms.
            Assert.True(f.IsDisposed)
        Next
    End Sub

    <Fact>
    Public Sub Draw4MotionRegistersAndItsFlashTestRuns()
        FreshGame()
        Dim f As New kzd403_frs
        f.Show()
        f.TR1.Value = 40
        f.TR3.Value = 7
        Dim seen As String = ""
        Answering(Sub() f.CmdTst3.PerformClick(), closer:=Sub(g)
                                                              If TypeOf g Is KZ_M4 Then
                                                                  ' The test screen's flash timer is recorded before
                                                                  ' closing it: it must be enabled at 70 ms, ten times
                                                                  ' TR3's 7.
                                                                  seen = CType(g, KZ_M4).TMR_BK3.Enabled & ":" & CType(g, KZ_M4).TMR_BK3.Interval
                                                                  g.Close()
                                                              End If
                                                          End Sub)
        Assert.Equal("True:70", seen)
        Answering(Sub() f.CmdUpd.PerformClick())
        KanriRead()
        Assert.Equal(40, GInt4)
        Assert.Equal(7, DINT9)
    End Sub

    <Fact>
    Public Sub Draw5MotionCalibratesAndRegisters()
        FreshGame()
        Dim kze504_frs = My.MyProject.Forms.kze504_frs
        kze504_frs.Show()
        ' LBN3 is preset to ** so the assert shows that CmdSet wrote GReach6 into it.
        kze504_frs.LBN3.Text = "**"
        Answering(Sub() kze504_frs.CmdSet.PerformClick())
        Assert.Equal(CStr(GReach6), kze504_frs.LBN3.Text)
        kze504_frs.TR1.Value = 33
        Answering(Sub() kze504_frs.CmdUpdate.PerformClick())
        KanriRead()
        Assert.Equal(33, GInt5)
    End Sub

    <Fact>
    Public Sub Draw5MotionTestsEndOnAClickWithTheDialogOpen()
        FreshGame()
        DINT10 = 23 : KanriSet()
        Dim f As New kze504_frs
        f.Show()
        Assert.Equal("23/100秒", f.LB3.Text)
        For Each b In {f.CmdTst1, f.CmdTst2, f.CmdTst3}
            ' A left click ends each test screen; the settings dialog must stay open and every
            ' FlgTst5 flag must be cleared.
            Answering(Sub() b.PerformClick(), closer:=Sub(g)
                                                          If TypeOf g Is KZ_M5 Then CType(g, KZ_M5).AllControl_MouseDown(g, New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
                                                      End Sub)
        Next
        Assert.True(f.Visible)
        Assert.False(FlgTst51 Or FlgTst52 Or FlgTst53)
        f.Close()
    End Sub

    <Fact>
    Public Sub FactoryResetIsAskedForTheNextStart()
        FreshGame()
        Dim f As New kza_init
        f.Show()
        ' CmdInit stays disabled until CK1 confirms the reset.
        Assert.False(f.CmdInit.Enabled)
        f.CK1.Checked = True
        Answering(Sub() f.CmdInit.PerformClick())
        KanriRead()
        ' The reset is saved as the 初回登録 and InitEndFlg flags.
        Assert.True(初回登録)
        Assert.True(InitEndFlg)
    End Sub

    <Fact>
    Public Sub VersionShowsTrialTextAndDisplayModeSwitches()
        FreshGame()
        Dim v As New kz_ver
        v.Show()
        Assert.Contains("シェアウェア", v.TXT1.Text)
        v.Close()
        Dim f As New kza_dsp
        f.Show()
        ' OP2 together with CK1 turns display mode on once CmdSet saves it.
        f.OP2.Checked = True
        f.CK1.Checked = True
        Answering(Sub() f.CmdSet.PerformClick())
        KanriRead()
        Assert.True(DisPlayMode)
    End Sub
End Class
