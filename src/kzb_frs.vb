''' <summary>
''' Lets the user edit nine text and background colour pairs and five timing values for three
''' preview lines, LX1 to LX3, try them out with timers, and write them back to kzmain. Load fills
''' the Picx and Pidx swatches (held in PicBK and PicCK) and the track bars from kzmain after
''' KanriRead. OpSyu sets the caption and decides which controls are visible. Each test button
''' toggles a TstR flag and starts timers whose interval is the track bar value times 10 ms. TMR1 to
''' TMR3 cycle each line through its three swatch pairs, while TMR5 and TMR6 show random labels and,
''' in modes 2 and 3, alternate colours or blink. CmdUpd copies the swatches and track bars back
''' into kzmain and calls KanriSet.
''' </summary>
Public Class kzb_frs

    ''' <summary>
    ''' Foreground colour swatches, the Picx0 to Picx8 controls, bound in Load; entries 0 to 2
    ''' belong to LX1, 3 to 5 to LX2 and 6 to 8 to LX3, and their colours are saved to kzmain.FCK1.
    ''' </summary>
    Dim PicBK(8) As PictureBox
    ''' <summary>
    ''' Background colour swatches, the Pidx0 to Pidx8 controls, grouped like PicBK and saved to
    ''' kzmain.BCK1.
    ''' </summary>
    Dim PicCK(8) As PictureBox
    Dim TestMov As Boolean
    ''' <summary>
    ''' Position 0 to 2 within each line's group of three swatches; TMR1 to TMR3 advance them, and
    ''' they keep their value from one test run to the next.
    ''' </summary>
    Dim HyoIK1 As Integer
    Dim HyoIK2 As Integer
    Dim HyoIK3 As Integer
    ''' <summary>
    ''' True while the matching test runs; the CmdTst buttons toggle them, and TMR5 and TMR6 read
    ''' TstR1 and TstR2 as their signal to stop.
    ''' </summary>
    Dim TstR1 As Boolean
    Dim TstR2 As Boolean
    Dim TstR3 As Boolean
    ''' <summary>
    ''' Label texts that TMR5 and TMR6 pick from at random.
    ''' </summary>
    Dim HyoDat(4) As String
    ''' <summary>
    ''' Phase for the mode 2 colour switching in TMR5 and TMR6, reset to False when a test stops, so
    ''' each run starts on BF_ pair 1.
    ''' </summary>
    Dim Tflg5 As Boolean
    Dim Tflg6 As Boolean
    Dim Tflg15 As Boolean
    Dim Tflg16 As Boolean
    Private Sub kzb_frs_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub CmdUpd_Click(sender As Object, e As EventArgs) Handles CmdUpd.Click
        ' Any error from here on, including one from KanriSet, jumps to L0, which reports it and
        ' leaves the form open.
        On Error GoTo L0
        Dim yn As Short, L1 As Integer
        yn = MsgBox("設定を登録しますか？", MsgBoxStyle.YesNo + MsgBoxStyle.Information, "確認")
        If yn <> MsgBoxResult.Yes Then
            Exit Sub
        End If

        ' Colours go back as OLE colour integers, the format FromWin32 reads in Load, so a save
        ' and a reload show the same colours.
        For L1 = 0 To 8
            kzmain.FCK1(L1) = ColorTranslator.ToOle(PicBK(L1).BackColor)
            kzmain.BCK1(L1) = ColorTranslator.ToOle(PicCK(L1).BackColor)
        Next
        ' Track bar values are stored in hundredths of a second, the unit the labels show.
        kzmain.DINT1 = TR1.Value
        kzmain.DINT2 = TR2.Value
        kzmain.DINT3 = TR3.Value
        kzmain.HyoInt = Me.TR5.Value
        kzmain.HyoReach = Me.TR6.Value
        ' KanriSet runs only after every field above is assigned, so it sees the complete new
        ' settings.
        kzmain.KanriSet()
        yn = MsgBox("登録しました！", MsgBoxStyle.Information, "動作設定")
        Me.Close()
        Exit Sub

L0:
        yn = MsgBox("登録時エラー！ " & vbCrLf & Err.Description, MsgBoxStyle.Exclamation, "動作設定")
    End Sub

    Private Sub Picx5_Click(sender As Object, e As EventArgs) Handles Picx5.Click

    End Sub

    Private Sub Picx7_Click(sender As Object, e As EventArgs) Handles Picx7.Click

    End Sub

    Private Sub kzb_frs_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim Fnam As String, L1 As Integer
        ' OpSyu 1, 2 or 3 picks the caption here and, further down, the visible controls; any
        ' other value keeps the designer caption and the mode 1 layout.
        If kzmain.OpSyu = 1 Then
            Text = "抽選1 - 動作"
        End If
        If kzmain.OpSyu = 2 Then
            Text = "抽選2 - 動作"
        End If
        If kzmain.OpSyu = 3 Then
            Text = "抽選3 - 動作"
        End If
        Try
            ' Stored settings are read into kzmain before anything is displayed; if this throws,
            ' the rest of the Try block is skipped.
            kzmain.KanriRead()
            '設定値を表示
            For L1 = 0 To 8
                Fnam = "Picx" & L1
                Me.Controls.Item(Fnam).BackColor = ColorTranslator.FromWin32(kzmain.BCK1(L1))
                Fnam = "Pidx" & L1
                Me.Controls.Item(Fnam).BackColor = ColorTranslator.FromWin32(kzmain.FCK1(L1))
            Next
            '最大数は9コ
            For L1 = 0 To 8
                ' PicBK is bound to the Picx controls and PicCK to the Pidx controls, so the rest
                ' of the form can address swatches by index.
                Fnam = "Picx" & L1
                PicBK(L1) = Controls(Fnam)
                Fnam = "Pidx" & L1
                PicCK(L1) = Controls(Fnam)
            Next
            For L1 = 0 To 8
                ' One shared handler serves each array; it works out which swatch was clicked from
                ' the sender's position in that array.
                AddHandler PicBK(L1).Click, New System.EventHandler(AddressOf Picbk_Click)
                AddHandler PicCK(L1).Click, New System.EventHandler(AddressOf PicCk_Click)
            Next
            '表示を設定
            For L1 = 0 To 8
                ' This pass decides the colours shown: Picx takes FCK1, the text colour, and Pidx
                ' takes BCK1, matching what CmdUpd saves back.
                PicBK(L1).BackColor = ColorTranslator.FromWin32(kzmain.FCK1(L1))
                PicCK(L1).BackColor = ColorTranslator.FromWin32(kzmain.BCK1(L1))
            Next
            '感じをあわせる
            LX1.ForeColor = PicBK(0).BackColor
            LX1.BackColor = PicCK(0).BackColor
            ' As LX1 does with swatch 0, LX2 and LX3 start with the first pair of their groups,
            ' swatches 3 and 6.
            LX2.ForeColor = PicBK(3).BackColor
            LX2.BackColor = PicCK(3).BackColor
            LX3.ForeColor = PicBK(6).BackColor
            LX3.BackColor = PicCK(6).BackColor

            ' Labels show the raw value with its unit; for example, DINT1 of 30 shows 30/100秒 and
            ' later gives a 300 ms timer.
            LB1.Text = kzmain.DINT1 & "/100秒"
            LB2.Text = kzmain.DINT2 & "/100秒"
            LB3.Text = kzmain.DINT3 & "/100秒"
            LB5.Text = kzmain.HyoInt & "/100秒"
            LB6.Text = kzmain.HyoReach & "/100秒"

            HyoDat(0) = "大当"
            HyoDat(1) = "１等"
            HyoDat(2) = "２等"
            HyoDat(3) = "３等"
            HyoDat(4) = "スカ"


            ' Values of zero or less become 1, and the corrected value is also written back to
            ' kzmain, so a loaded delay gives an interval of at least 10 ms.
            If kzmain.DINT1 <= 0 Then
                kzmain.DINT1 = 1
            End If

            If kzmain.DINT2 <= 0 Then
                kzmain.DINT2 = 1
            End If

            If kzmain.DINT3 <= 0 Then
                kzmain.DINT3 = 1
            End If

            ' Assigning Value does not raise Scroll, so these lines do not touch the labels; a
            ' value outside a bar's range throws, and the Catch reports it.
            TR1.Value = kzmain.DINT1
            TR2.Value = kzmain.DINT2
            TR3.Value = kzmain.DINT3
            TR5.Value = kzmain.HyoInt
            TR6.Value = kzmain.HyoReach


            TstR1 = False
            TstR2 = False
            TstR3 = False

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "LOAD ERR")

        End Try

        ' This block sits outside the Try, so it runs even after a load error. In modes 2 and 3
        ' only the third group and TR3 stay visible, and LX1 and LX2 take the first BF_ colour
        ' pair instead of swatch colours.
        If kzmain.OpSyu = 2 Or kzmain.OpSyu = 3 Then
            For L1 = 0 To 5
                Me.PicBK(L1).Visible = False
                Me.PicCK(L1).Visible = False
            Next
            Me.LB1.Visible = False
            Me.LB2.Visible = False
            Me.TR1.Visible = False
            Me.TR2.Visible = False
            Me.LB10.Visible = True
            Me.LB11.Visible = True
            Me.LB12.Visible = True
            Me.LB13.Visible = True
            Me.LX1.BackColor = ColorTranslator.FromWin32(kzmain.BF_Bcol(0))
            Me.LX1.ForeColor = ColorTranslator.FromWin32(kzmain.BF_Tcol(0))
            Me.LX2.BackColor = ColorTranslator.FromWin32(kzmain.BF_Bcol(0))
            Me.LX2.ForeColor = ColorTranslator.FromWin32(kzmain.BF_Tcol(0))
        End If

        ' Mode 3 places PIC1 and PIC2 exactly over LX1 and LX2.
        If kzmain.OpSyu = 3 Then
            Me.PIC1.Visible = True
            Me.PIC2.Visible = True
            Me.PIC1.Left = Me.LX1.Left
            Me.PIC1.Top = Me.LX1.Top
            Me.PIC2.Left = Me.LX2.Left
            Me.PIC2.Top = Me.LX2.Top
        End If

    End Sub

    ''' <summary>
    ''' Handles clicks on any Picx swatch: its index in PicBK gives the control name, and the dialog
    ''' opens on the current colour. Cancel leaves the colour unchanged, and a new colour reaches
    ''' kzmain only through CmdUpd.
    ''' </summary>
    Private Sub Picbk_Click(sender As Object, e As EventArgs)
        Dim inx As Integer, Fnam As String
        inx = kuzisys.CtrlArr.GetIndex(sender, PicBK)
        Fnam = "Picx" & inx
        With ColorDialog1
            .AllowFullOpen = True
            .Color = Me.Controls.Item(Fnam).BackColor
            If .ShowDialog() = DialogResult.OK Then
                Me.Controls.Item(Fnam).BackColor = .Color
            End If
        End With
    End Sub

    ''' <summary>
    ''' Same as Picbk_Click, but for the Pidx background swatches in PicCK.
    ''' </summary>
    Private Sub PicCk_Click(sender As Object, e As EventArgs)
        Dim inx As Integer, Fnam As String
        inx = kuzisys.CtrlArr.GetIndex(sender, PicCK)
        Fnam = "Pidx" & inx
        With ColorDialog1
            .AllowFullOpen = True
            .Color = Me.Controls.Item(Fnam).BackColor
            If .ShowDialog() = DialogResult.OK Then
                Me.Controls.Item(Fnam).BackColor = .Color
            End If
        End With
    End Sub

    ''' <summary>
    ''' Toggles the LX1 test. Intervals are read from TR1 and TR5 at start as value times 10 ms, so
    ''' 30 gives 300 ms; the TMR1 colour cycle runs only in mode 1, while the TMR5 random text runs
    ''' in every mode.
    ''' </summary>
    Private Sub CmdTst1_Click(sender As Object, e As EventArgs) Handles CmdTst1.Click
        If TstR1 = False Then
            TstR1 = True
            Me.TMR1.Interval = Me.TR1.Value * 10
            Me.TMR5.Interval = Me.TR5.Value * 10
            If kzmain.OpSyu = 1 Then
                Me.TMR1.Enabled = True
            End If
            Me.TMR5.Enabled = True
            Me.CmdTst1.Text = "STOP"
        Else
            TstR1 = False
            ' TMR5 is not stopped here. Its next tick sees TstR1 False, stops itself and makes LX1
            ' visible again; LX1 is shown here too, as the flash test may have stopped TMR5.
            If kzmain.OpSyu = 1 Then
                Me.TMR1.Enabled = False
            End If
            Me.LX1.Visible = True
            Me.CmdTst1.Text = "テスト(&Q)"
        End If

    End Sub

    ''' <summary>
    ''' Steps HyoIK1 through 1, 2, 0, 1 and so on, then paints LX1 with that swatch pair; starting
    ''' from 0, the first tick shows pair 1.
    ''' </summary>
    Private Sub TMR1_Tick(sender As Object, e As EventArgs) Handles TMR1.Tick
        If HyoIK1 < 2 Then
            HyoIK1 = HyoIK1 + 1
        Else
            HyoIK1 = 0
        End If
        LX1.ForeColor = PicBK(HyoIK1).BackColor
        LX1.BackColor = PicCK(HyoIK1).BackColor
        Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Same as CmdTst1, but for LX2 with TMR2 and TMR6. Stopping leaves TMR6 running until its next
    ''' tick sees TstR2 False and restores LX2.
    ''' </summary>
    Private Sub CmdTst2_Click(sender As Object, e As EventArgs) Handles CmdTst2.Click
        If TstR2 = False Then
            TstR2 = True
            Me.TMR2.Interval = Me.TR2.Value * 10
            Me.TMR6.Interval = Me.TR6.Value * 10
            If kzmain.OpSyu = 1 Then
                Me.TMR2.Enabled = True
            End If
            Me.TMR6.Enabled = True
            Me.CmdTst2.Text = "STOP"
        Else
            TstR2 = False

            If kzmain.OpSyu = 1 Then
                Me.TMR2.Enabled = False
            End If
            Me.CmdTst2.Text = "テスト(&R)"

        End If
    End Sub

    ''' <summary>
    ''' Like TMR1_Tick, but offset by 3, so LX2 cycles through swatches 3, 4 and 5.
    ''' </summary>
    Private Sub TMR2_Tick(sender As Object, e As EventArgs) Handles TMR2.Tick
        If HyoIK2 < 2 Then
            HyoIK2 = HyoIK2 + 1
        Else
            HyoIK2 = 0
        End If
        LX2.BackColor = PicCK(HyoIK2 + 3).BackColor
        LX2.ForeColor = PicBK(HyoIK2 + 3).BackColor
        Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Starting the LX3 test also stops TMR5 without clearing TstR1, so CmdTst1 keeps showing STOP
    ''' until it is clicked.
    ''' </summary>
    Private Sub CmdTst3_Click(sender As Object, e As EventArgs) Handles CmdTst3.Click
        If TstR3 = False Then
            TstR3 = True
            Me.TMR3.Interval = Me.TR3.Value * 10
            Me.TMR3.Enabled = True
            Me.TMR5.Enabled = False
            Me.CmdTst3.Text = "STOP"
        Else
            TstR3 = False
            Me.TMR3.Enabled = False
            Me.CmdTst3.Text = "テスト(&S)"
        End If
    End Sub

    ''' <summary>
    ''' Offset by 6, so LX3 cycles through swatches 6, 7 and 8.
    ''' </summary>
    Private Sub TMR3_Tick(sender As Object, e As EventArgs) Handles TMR3.Tick
        If HyoIK3 < 2 Then
            HyoIK3 = HyoIK3 + 1
        Else
            HyoIK3 = 0
        End If
        LX3.BackColor = PicCK(HyoIK3 + 6).BackColor
        LX3.ForeColor = PicBK(HyoIK3 + 6).BackColor
        Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Moving a track bar retimes its timer at once, even during a running test; the value reaches
    ''' kzmain only through CmdUpd.
    ''' </summary>
    Private Sub TR1_Scroll(sender As Object, e As EventArgs) Handles TR1.Scroll
        LB1.Text = TR1.Value & "/100秒"
        TMR1.Interval = 10 * TR1.Value
    End Sub

    Private Sub TR2_Scroll(sender As Object, e As EventArgs) Handles TR2.Scroll
        LB2.Text = TR2.Value & "/100秒"
        TMR2.Interval = 10 * TR2.Value
    End Sub

    Private Sub TR3_Scroll(sender As Object, e As EventArgs) Handles TR3.Scroll
        LB3.Text = TR3.Value & "/100秒"
        TMR3.Interval = 10 * TR3.Value
    End Sub

    ''' <summary>
    ''' Restores the default timings and colours on screen only; kzmain stays unchanged until
    ''' CmdUpd. Labels are set directly because assigning Value does not raise Scroll, and timer
    ''' intervals keep their old values until a test starts or a bar is moved.
    ''' </summary>
    Private Sub CmdInit_Click(sender As Object, e As EventArgs) Handles CmdInit.Click
        Me.TR1.Value = 30
        Me.TR2.Value = 20
        Me.TR3.Value = 3
        Me.TR5.Value = 20
        Me.TR6.Value = 20
        Me.LB1.Text = "30/100秒"
        Me.LB2.Text = "20/100秒"
        Me.LB3.Text = "3/100秒"
        Me.LB5.Text = "20/100秒"
        Me.LB6.Text = "20/100秒"

        '8388608,16711680,8404992,255,8404992
        '16512,128,16711680,255

        PicCK(0).BackColor = ColorTranslator.FromWin32(8388608)
        PicCK(1).BackColor = ColorTranslator.FromWin32(16711680)
        PicCK(2).BackColor = ColorTranslator.FromWin32(8404992)
        PicCK(3).BackColor = ColorTranslator.FromWin32(255)
        PicCK(4).BackColor = ColorTranslator.FromWin32(8404992)
        PicCK(5).BackColor = ColorTranslator.FromWin32(16512)
        PicCK(6).BackColor = ColorTranslator.FromWin32(128)
        PicCK(7).BackColor = ColorTranslator.FromWin32(16711680)
        PicCK(8).BackColor = ColorTranslator.FromWin32(255)

        '文字
        '16777215,16777215,16777215,8454143,16777215
        '16777088,16777215,16777215,16777215
        PicBK(0).BackColor = ColorTranslator.FromWin32(16777215)
        PicBK(1).BackColor = ColorTranslator.FromWin32(16777215)
        PicBK(2).BackColor = ColorTranslator.FromWin32(16777215)
        PicBK(3).BackColor = ColorTranslator.FromWin32(8454143)
        PicBK(4).BackColor = ColorTranslator.FromWin32(16777215)
        PicBK(5).BackColor = ColorTranslator.FromWin32(16777088)
        PicBK(6).BackColor = ColorTranslator.FromWin32(16777215)
        PicBK(7).BackColor = ColorTranslator.FromWin32(16777215)
        PicBK(8).BackColor = ColorTranslator.FromWin32(16777215)


        ' Previews show the first pair of each group, as they do after Load.
        LX1.BackColor = PicCK(0).BackColor
        LX1.ForeColor = PicBK(0).BackColor
        LX2.BackColor = PicCK(3).BackColor
        LX2.ForeColor = PicBK(3).BackColor
        LX3.BackColor = PicCK(6).BackColor
        LX3.ForeColor = PicBK(6).BackColor
        ' In modes 2 and 3 the LX1 and LX2 previews use the BF_ colours, not the swatch defaults
        ' just set, as in Load.
        If kzmain.OpSyu = 2 Or kzmain.OpSyu = 3 Then
            Me.LX1.BackColor = ColorTranslator.FromWin32(kzmain.BF_Bcol(0))
            Me.LX1.ForeColor = ColorTranslator.FromWin32(kzmain.BF_Tcol(0))
            Me.LX2.BackColor = ColorTranslator.FromWin32(kzmain.BF_Bcol(0))
            Me.LX2.ForeColor = ColorTranslator.FromWin32(kzmain.BF_Tcol(0))
        End If
    End Sub

    ''' <summary>
    ''' Drives the LX1 text preview: each tick shows one of the five HyoDat labels, as Int(Rnd() *
    ''' 5) gives 0 to 4. On the first tick after TstR1 turns False, it stops itself, resets Tflg5
    ''' and leaves LX1 visible.
    ''' </summary>
    Private Sub TMR5_Tick(sender As Object, e As EventArgs) Handles TMR5.Tick
        Dim L1 As Short

        If TstR1 = False Then
            TMR5.Enabled = False
            Tflg5 = False
            Me.LX1.Visible = True
            Exit Sub

        ElseIf TstR1 Then
            L1 = Int(Rnd() * 5)
            LX1.Text = HyoDat(L1)
            If kzmain.OpSyu <> 1 Then       'モード1の色はTMR1が変える
                LX1.BackColor = ColorTranslator.FromWin32(kzmain.BF_Bcol(0))
                LX1.ForeColor = ColorTranslator.FromWin32(kzmain.BF_Tcol(0))
            End If

        End If


        ' Mode 2 alternates the BF_ pairs and overrides the pair 0 colours set above: with Tflg5
        ' False the first tick shows pair 1, the next pair 0, and so on.
        If kzmain.OpSyu = 2 Then
            If Tflg5 Then
                LX1.BackColor = ColorTranslator.FromWin32(kzmain.BF_Bcol(0))
                LX1.ForeColor = ColorTranslator.FromWin32(kzmain.BF_Tcol(0))
            Else
                LX1.BackColor = ColorTranslator.FromWin32(kzmain.BF_Bcol(1))
                LX1.ForeColor = ColorTranslator.FromWin32(kzmain.BF_Tcol(1))
            End If
            Tflg5 = Not (Tflg5)
        End If

        ' Mode 3 blinks LX1 by flipping its visibility on each tick.
        If kzmain.OpSyu = 3 Then
            LX1.Visible = Not (LX1.Visible)
        End If

        Application.DoEvents()
    End Sub

    Private Sub TR5_Scroll(sender As Object, e As EventArgs) Handles TR5.Scroll
        LB5.Text = TR5.Value & "/100秒"
        TMR5.Interval = 10 * TR5.Value
    End Sub

    ''' <summary>
    ''' TMR6 is retimed at once, just as the other bars retime their timers.
    ''' </summary>
    Private Sub TR6_Scroll(sender As Object, e As EventArgs) Handles TR6.Scroll
        LB6.Text = TR6.Value & "/100秒"
        TMR6.Interval = 10 * TR6.Value

    End Sub

    ''' <summary>
    ''' LX2 version of TMR5_Tick; Int(Rnd() * 4) gives 0 to 3, so only the first four HyoDat labels
    ''' appear. Unlike TMR5, it sets no colours in mode 3.
    ''' </summary>
    Private Sub TMR6_Tick(sender As Object, e As EventArgs) Handles TMR6.Tick
        Dim L1 As Short
        If TstR2 = False Then
            TMR6.Enabled = False
            Tflg6 = False
            Me.LX2.Visible = True
            Exit Sub

        ElseIf TstR2 Then
            L1 = Int(Rnd() * 4)
            LX2.Text = HyoDat(L1)

        End If

        If kzmain.OpSyu = 2 Then
            If Tflg6 Then
                LX2.BackColor = ColorTranslator.FromWin32(kzmain.BF_Bcol(0))
                LX2.ForeColor = ColorTranslator.FromWin32(kzmain.BF_Tcol(0))
            Else
                LX2.BackColor = ColorTranslator.FromWin32(kzmain.BF_Bcol(1))
                LX2.ForeColor = ColorTranslator.FromWin32(kzmain.BF_Tcol(1))
            End If
            Tflg6 = Not (Tflg6)
        End If

        If kzmain.OpSyu = 3 Then
            LX2.Visible = Not (LX2.Visible)
        End If

        Application.DoEvents()

    End Sub

End Class
