' One draw on each draw screen, started by a left click as the screen's own handler takes it.
Public Class DrawTests
    Private Shared Function Click() As MouseEventArgs
        ' A single left click at (10, 10), which starts a draw on each screen.
        Return New MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0)
    End Function

    Private Shared Sub AssertOneDrawSaved()
        Assert.Equal(9L, Zansuu)
        Assert.Equal(1L, KAK2(SDX))
        ' Rereading from the file proves the draw was saved and not only held in memory.
        DataRead()
        Assert.Equal(9L, Zansuu)
    End Sub

    <Fact>
    Public Sub Draw1ShowsTheWinnerText()
        FreshGame()
        Dim f As New KZ_M1
        f.Show()
        ' The shared mouse handler is called directly, as a click on any control would call it.
        Answering(Sub() f.AllControl_MouseDown(f, Click()))
        AssertOneDrawSaved()
        Assert.True(f.Controls("LBB" & SDX).Visible)
        Assert.Equal(Kcnt1(SDX), f.Controls("LBB" & SDX).Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub Draw2LightsTheWinnerBox()
        FreshGame()
        Dim f As New kz_m2
        f.Show()
        Answering(Sub() f.AllControl_MouseDown(f, Click()))
        AssertOneDrawSaved()
        ' BF_Bcol holds a Win32 colour value, which is converted before it is compared as ARGB.
        Assert.Equal(ColorTranslator.FromWin32(BF_Bcol(2)).ToArgb(), f.Controls("PIC" & SDX).BackColor.ToArgb())
        f.Close()
    End Sub

    <Fact>
    Public Sub Draw3UncoversTheWinnerPicture()
        FreshGame()
        Dim f As New kz_m3
        f.Show()
        Assert.NotNull(f.PIC0.Image)
        Answering(Sub() f.AllControl_MouseDown(f, Click()))
        AssertOneDrawSaved()
        Assert.False(f.Controls.Find("lb" & SDX, True)(0).Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub Draw4StopsTheDrumOnTheWinner()
        FreshGame()
        Dim f As New KZ_M4
        f.Show()
        Answering(Sub() f.AllControl_MouseDown(f, Click()))
        AssertOneDrawSaved()
        ' The strip moves up one screen height per tier, so with a height of 240, tier 2 stops at
        ' -480.
        Assert.Equal(-SDX * CInt(GAM_H), f.PIC1.Top)
        f.Close()
    End Sub

    <Fact>
    Public Sub Draw1WithOneTierAndNoStopSound()
        FreshGame()
        Kind = 1 : KAK1(0) = 10 : Kcnt2(0) = 99 : SndUse = True
        ' The single tier of ten tickets is recalculated and saved before the screen opens.
        CL_KEISAN_SOK() : DataSet() : KanriSet()
        Dim f As New KZ_M1
        f.Show()
        Answering(Sub() f.AllControl_MouseDown(f, Click()))
        AssertOneDrawSaved()
        Assert.True(f.Controls("LBB0").Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub Draw5StopsTheReelOnTheWinner()
        FreshGame()
        DINT9 = 30 : DINT10 = 23 : KanriSet()
        Dim f As New KZ_M5
        f.Show()
        ' The stored DINT10 of 23 must become a 230 ms interval, ten times the stored value.
        Assert.Equal(230, f.TMR_BK3.Interval)
        Answering(Sub()
                      f.AllControl_MouseDown(f, Click())
                      Dim t = Date.Now
                      ' Messages are pumped for 3 seconds so the reel's timers can run to the stop
                      ' inside Answering.
                      Do While (Date.Now - t).TotalSeconds < 3
                          Application.DoEvents()
                      Loop
                  End Sub)
        AssertOneDrawSaved()
        Assert.Equal(Kcnt1(SDX), f.LB1.Text)
        Assert.Equal(-SDX * CInt(GAM_H), f.PIC1.Top)
        f.Close()
    End Sub

    <Fact>
    Public Sub Draw5ReachWithFlashEndsTheDrawOnce()
        FreshGame()
        FrhTime = 3 : RchUse = 0
        For i = 0 To 2
            ' Every tier gets Kcnt3 and Kcnt4, so the drawn tier has both whichever it is.
            Kcnt3(i) = True : Kcnt4(i) = True
        Next
        KanriSet()
        Dim f As New KZ_M5
        f.Show()
        Answering(Sub() f.AllControl_MouseDown(f, Click()))
        Assert.True(f.TMR_BK3.Enabled)
        ' The cursor is Cursors.No while the flash timer runs, and the loop waits up to 8 seconds
        ' for it to change back.
        Assert.Same(Cursors.No, f.Cursor)
        Answering(Sub()
                      Dim t = Date.Now
                      Do While f.Cursor Is Cursors.No AndAlso (Date.Now - t).TotalSeconds < 8
                          Application.DoEvents()
                      Loop
                  End Sub)
        ' The flash timer must stop by itself, and the draw must be saved exactly once: 9 left,
        ' not 8.
        Assert.False(f.TMR_BK3.Enabled)
        AssertOneDrawSaved()
        f.Close()
    End Sub

    <Fact>
    Public Sub Draw5ReversePassSlowsDownOnlyInItsLastFrames()
        FreshGame()
        Dim f As New KZ_M5
        f.Show()
        GReach5 = 0
        Dim flags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        Dim top = CInt(GetType(KZ_M5).GetField("TopSpeed", flags).GetValue(f))
        ' At full speed, two steps before frame 1: the second step lands on it exactly.
        GetType(KZ_M5).GetField("NTopAdd", flags).SetValue(f, CSng(top))
        GetType(KZ_M5).GetField("NTop", flags).SetValue(f, -CLng(GAM_H) - 2 * top)
        f.PIC1.Top = -CInt(GAM_H) - 2 * top
        Dim halfSpeed = 0
        Dim last = f.PIC1.Top
        AddHandler f.PIC1.LocationChanged, Sub()
                                               Dim d = Math.Abs(f.PIC1.Top - last)
                                               ' This counts moves between a quarter and three
                                               ' quarters of full speed; with a top speed of 20,
                                               ' moves of 6 to 14 count.
                                               If d > top / 4 AndAlso d < top * 3 / 4 Then halfSpeed += 1
                                               last = f.PIC1.Top
                                           End Sub
        GetType(KZ_M5).GetMethod("ReachPt3", flags).Invoke(f, {0, 1})
        Assert.Equal(-CInt(GAM_H), f.PIC1.Top)
        ' The slowed steps must fit in one and a half frame heights at half speed; with a height
        ' of 240 and a top speed of 20, that allows at most 36.
        Assert.True(halfSpeed <= 1.5 * GAM_H / (top / 2), CStr(halfSpeed))
        f.Close()
    End Sub

    ' Shows a draw screen as the menu does and presses Escape when pressNow says so (a 強制終了 box is
    ' answered Yes). A ShowDialog still waiting after 20 s is ended by an exception.
    Private Shared Sub ShowAndEscape(ByVal f As Object, ByVal pressNow As Func(Of Boolean))
        ' OnKeyDown is protected and is reached through reflection, so Escape goes through the
        ' form's own key handling.
        Dim onKeyDown = GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Dim started = Date.Now
        Dim pressed = False
        Using esc As New Timer With {.Interval = 50}
            AddHandler esc.Tick, Sub()
                                     If (Date.Now - started).TotalSeconds > 20 Then
                                         esc.Stop() : Throw New TimeoutException("ShowDialog が戻らない")
                                     ElseIf Not pressed AndAlso f.Visible AndAlso pressNow() Then
                                         pressed = True : onKeyDown.Invoke(f, {New KeyEventArgs(Keys.Escape)})
                                     End If
                                 End Sub
            esc.Start()
            Answering(Sub() f.ShowDialog())
        End Using
        ' Closing a modal form does not dispose it, so IsDisposed shows that the screen disposed
        ' itself.
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub EscapeDuringADrawClosesEachDrawScreen()
        For Each f As Object In {New KZ_M1, New kz_m2, New kz_m3, New KZ_M4, New KZ_M5}
            FreshGame()
            ' BeginInvoke defers the click until the dialog's message loop runs, so the draw
            ' starts after the form is shown.
            AddHandler CType(f, Form).Shown, Sub() f.BeginInvoke(New MethodInvoker(Sub() f.AllControl_MouseDown(f, Click())))
            ' Escape is pressed once the draw has taken a ticket, when Zansuu is 9.
            ShowAndEscape(f, Function() Zansuu = 9)
            Assert.True(Said("強制終了しますか？"))
        Next
    End Sub

    <Fact>
    Public Sub EscapeInTheFlashClosesEachDrawScreenAtOnce()
        For Each f As Object In {New KZ_M1, New kz_m2, New kz_m3, New KZ_M4}
            FreshGame()
            FrhTime = 10
            For i = 0 To 2
                Kcnt3(i) = True : Kcnt4(i) = False
            Next
            KanriSet()
            AddHandler CType(f, Form).Shown, Sub() f.BeginInvoke(New MethodInvoker(Sub() f.AllControl_MouseDown(f, Click())))
            ' A WithEvents control is a property in VB, so the flash timer is fetched with
            ' GetProperty.
            Dim flash = CType(f.GetType().GetProperty("TMR_BK3", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f), Timer)
            Dim t = Date.Now
            ShowAndEscape(f, Function() flash.Enabled)
            ' Escape during the flash must close the screen in under 7 seconds although FrhTime is
            ' 10.
            Assert.True((Date.Now - t).TotalSeconds < 7, f.Name)
        Next
    End Sub

    <Fact>
    Public Sub RightClickInOneDrawLeavesTheNextDrawItsSpin()
        For Each f As Object In {New KZ_M1, New kz_m2, New kz_m3, New KZ_M4}
            FreshGame()
            ' With StpTime 4 and no reach flags, the next draw is timed against four seconds.
            StpTime = 4 : FrzTime = 0
            For i = 0 To 2
                Kcnt3(i) = False : Kcnt4(i) = False
            Next
            KanriSet()
            f.Show()
            Using rc As New Timer With {.Interval = 300}
                AddHandler rc.Tick, Sub()
                                        rc.Stop()
                                        ' A right click arrives 300 ms into the first draw.
                                        f.AllControl_MouseDown(f, New MouseEventArgs(MouseButtons.Right, 1, 10, 10, 0))
                                    End Sub
                rc.Start()
                Answering(Sub() f.AllControl_MouseDown(f, Click()))
            End Using
            Dim t = Date.Now
            Answering(Sub() f.AllControl_MouseDown(f, Click()))
            ' The second draw must still spin for the full StpTime, and both draws count: 10 - 2 =
            ' 8.
            Assert.True((Date.Now - t).TotalSeconds >= 4, f.Name)
            Assert.Equal(8L, Zansuu)
            f.Close()
        Next
    End Sub

    <Fact>
    Public Sub Draw1DisplayModeEscapeInThePauseStopsTheDraws()
        FreshGame()
        DisPlayMode = True : FrzTime = 3 : KanriSet()
        Dim f As New KZ_M1
        Dim drawing = GetType(KZ_M1).GetField("DRMACT", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        ' Escape waits until one draw has finished and the next has not begun, that is, while
        ' DRMACT is false.
        ShowAndEscape(f, Function() Zansuu = 9 AndAlso Not drawing.GetValue(f))
        ' Escape in that pause asks no 強制終了 question and leaves exactly one draw saved.
        Assert.False(Said("強制終了しますか？"))
        Assert.Equal(9L, Zansuu)
    End Sub
End Class
