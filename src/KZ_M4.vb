' Runs a full-screen draw on a tall picture strip: DrmHyo shifts PIC1 upward by whole frames of
' height GAM_H, so exactly one frame of the Kind+2-frame image shows. A draw starts in DRM_Start,
' which applies the usage limits and then enters MAINROLL. MAINROLL is a polling loop over the
' stage number SyoriNo (1 to 9). The loop and three timers hand the stage back and forth: random
' shuffling, then an optional alternation between SDX candidates, then the SDX frame with its
' label and sound, then an optional flash, then a freeze. Key and mouse handlers only set shared
' flags (KeySX, USETIME, FcEnd), which the loop reads on its next pass.
Imports System.IO

Public Class KZ_M4
    Dim HeGK As Long
    Dim HeSig As Long
    Dim Test_Run As Boolean
    ''' <summary>
    ''' Sized for up to 16 entries: PreFTSIZE receives one font size per index 0..Kind-1 in
    ''' GamenSet_AtaTxt.
    ''' </summary>
    Dim TxtNam(15) As String
    Dim DRMACT As Boolean
    Dim NMX As Integer
    Dim NMX2 As Integer
    Dim NMX3 As Integer
    Dim PreNMX As Integer

    Dim PreFTSIZE(15) As Integer
    Dim PreTop(15) As Long
    Dim PreLeft(15) As Long
    Dim PreWidth(15) As Long
    Dim PreHeight(15) As Long

    ''' <summary>
    ''' Hold timeGetTime readings for stage 1 (shuffle), stage 4 (candidate alternation) and stage 7
    ''' (flash). In VB.NET all nine are Object, not only the last.
    ''' </summary>
    Dim 開始, 停止, 経過, 開始2, 停止2, 経過2, 開始3, 停止3, 経過3 As Object


    ''' <summary>
    ''' Stage number shared by MAINROLL and the timer Tick handlers. 1 shuffle, 2 stop requested, 3
    ''' choose, 4 alternate, 5 alternation over, 6 show result, 7 flash, 8 flash over, 9 done.
    ''' </summary>
    Dim SyoriNo As Short
    ''' <summary>
    ''' Seconds added to stage 1's elapsed time. Tab or right-click sets it to 1201, so the StpTime
    ''' test passes on the next loop pass for any StpTime up to 1201.
    ''' </summary>
    Dim USETIME As Long
    Dim StpChkBrk As Boolean
    Dim KeySX As Boolean
    Dim DispCnt As Long
    Dim AtaTxt As Boolean
    Dim FcEnd As Boolean
    Dim UseStart As Boolean
    Dim UseStop As Boolean

    Dim Iconlevel As Short

    Private Sub DRM_Start()
        DRMACT = True
        UseStart = False
        UseStop = False
        Iconlevel = 1
        Cursor = Cursors.No
        Randomize()
        ' Trial check: each start has a 1-in-7 chance of a notice, and each notice raises
        ' TEST_cnt. The second notice has chance 1/(10-TEST_cnt), so at TEST_cnt 9 Int(Rnd()*1) is
        ' always 0. Once the count reaches 10, End terminates the process at once.
        If demSet = True Then
            If Int(7 * Rnd()) = 0 Then
                Dim intRetCode As Integer
                intRetCode = MsgBox("このソフトは試用版です。正規のＩＤを取得してください。 " & Chr(13) & Chr(10) & "ＩＤの取得方法はヘルプをご覧ください。", MsgBoxStyle.Critical, "制限")
                TEST_cnt = TEST_cnt + 1
                If Int(Rnd() * (10 - TEST_cnt)) = 0 Then
                    intRetCode = MsgBox("このソフトはシェアウェアであり、現在未送金です。" & Chr(13) & Chr(10) & "試用の範囲を越えた使用はできません。", MsgBoxStyle.Critical, "制限")
                End If
            End If
            If TEST_cnt >= 10 Then
                Dim intRetCode As Integer
                intRetCode = MsgBox("試用版の連続使用はできません。正規のＩＤを取得してください。 " & Chr(13) & Chr(10) & "使用しない場合はソフトを消去してください。" & Chr(13) & Chr(10) & "処理を終了します。", MsgBoxStyle.Critical, "制限")
                End
            End If
        End If
        ' With no remaining count, the form closes before any draw state changes.
        If Zansuu <= 0 Then
            Dim intRetCode As Integer
            intRetCode = MsgBox("残り本数がなくなりました。" & vbCrLf & "ソフトを終了します。", MsgBoxStyle.Information, "終了")
            Me.Close()
            Exit Sub
        End If
        Call 確率ADJ()
        If LogUse = True Then Call LogWrite()
        KeySX = False
        ' Clears the skip offset left by a previous Tab or right-click, so the new draw runs its
        ' full StpTime.
        USETIME = 0     '前回のTab・右クリック分を戻す
        Call MAINROLL()
        If FcEnd = True Then Exit Sub
    End Sub
    ''' <summary>
    ''' Blocks inside the caller's event handler until the stage reaches 9. Sleep(10) plus DoEvents
    ''' on every pass lets the timers tick and the key and mouse handlers run while it waits.
    ''' </summary>
    Private Sub MAINROLL()
        SyoriNo = 1
        開始 = timeGetTime
        ' Stage 1 shuffling happens in TMR_SLT1_Tick. Only that tick moves the stage from 2 to 3,
        ' so the stop waits for one more shuffle frame.
        TMR_SLT1.Enabled = True
        Call SndGO(0)
SLT_NM_START:
        If SyoriNo = 1 Then
            停止 = timeGetTime
            経過 = USETIME + TMkeika(開始, 停止) / 1000 ' 計算
            If 経過 >= StpTime Or KeySX = True Then SyoriNo = 2
        End If
        ' When StpReach is off, the final index SDX is shown directly. When it is on, TMR_SLT2
        ' alternates candidates until RehTime seconds pass, and its tick then moves 5 to 6.
        If SyoriNo = 3 Then
            If StpReach = False Then
                NMX = SDX
                SyoriNo = 6
            Else
                開始2 = timeGetTime
                TMR_SLT2.Enabled = True
                Call SndSTP()
                Call SndGO(4)
                SyoriNo = 4
            End If
        End If
        If SyoriNo = 4 Then
            停止2 = timeGetTime
            経過2 = TMkeika(開始2, 停止2) / 1000 ' 計算
            If 経過2 >= RehTime Then SyoriNo = 5
        End If
        Dim DW5 As Long
        ' Stage 6 runs in a single pass. It stops any flash, shows frame SDX and its label, and
        ' plays sound Kcnt2(SDX)+1. It then goes to 7 (flash) if StpFrsh is set, otherwise
        ' straight to 9.
        If SyoriNo = 6 Then
            TMR_BK3.Enabled = False
            DRMACT = False
            NMX = SDX
            DW5 = DrmHyo(NMX)
            LB1.Text = Kcnt1(SDX)
            If C7_Win_Bold = True Then
                ' The label uses the font size found for this index in GamenSet_AtaTxt, so the
                ' text fills the screen without overflowing.
                LB1.Font = New System.Drawing.Font(BF_Name(0), PreFTSIZE(SDX), FontStyle.Bold)
            Else
                LB1.Font = New System.Drawing.Font(BF_Name(0), PreFTSIZE(SDX), FontStyle.Regular)
            End If
            Call SndSTP()
            Call SndGO(Kcnt2(SDX) + 1)
            If StpFrsh = True Then
                開始3 = timeGetTime
                TMR_BK3.Enabled = True
                SyoriNo = 7
            Else
                SyoriNo = 9
            End If
        End If
        If SyoriNo = 7 Then
            停止3 = timeGetTime
            経過3 = TMkeika(開始3, 停止3) / 1000 ' 計算
            If 経過3 >= FrhTime Then
                SyoriNo = 8
            End If
        End If
        System.Threading.Thread.Sleep(10)
        Application.DoEvents()
        ' Escape sets FcEnd from inside DoEvents. Checking it here stops the loop before it
        ' touches a closed form.
        If FcEnd = True Then
            Me.Close()
            Exit Sub
        End If
        ' After more than one second of stage 1, and only once per draw (Iconlevel 1 to 2), the
        ' stop icon appears and clicks or Enter can set KeySX.
        If 経過 > 1 And Iconlevel = 1 And KeyStpUse = True Then
            Iconlevel = 2
            UseStop = True
            Me.Cursor = New Cursor(My.Application.Info.DirectoryPath + "\stop.ico")
        End If
        ' From stage 2 on, stopping is finished, so the stop cursor and UseStop are withdrawn on
        ' every pass.
        If SyoriNo >= 2 Then
            Me.Cursor = Cursors.No
            Iconlevel = 3
            UseStop = False
        End If
        If SyoriNo <> 9 Then GoTo SLT_NM_START

        Cursor = Cursors.No
        ' Holds the result for FrzTime seconds before a new start is accepted. Display mode then
        ' re-arms DISP_TM for the next automatic draw.
        TMwaitMM(1000 * FrzTime)
        DW5 = DrmHyo(NMX)
        DRMACT = False
        KeySX = False
        UseStart = True
        Me.Cursor = New Cursor(My.Application.Info.DirectoryPath + "\go.ico")
        DRMACT = False
        If DisPlayMode = True Then
            DISP_TM.Enabled = True
        End If
    End Sub

    Private Sub KZ_M4_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        KidouMode = 0
    End Sub

    Private Sub KZ_M4_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        SndSTP()
        FlgTst41 = False
        FlgTst42 = False
        FlgTst4 = False
    End Sub

    ''' <summary>
    ''' Disposing after the base ShowDialog returns means a close during a draw still disposes only
    ''' once the modal loop has ended, and the Disposed handler then resets KidouMode.
    ''' </summary>
    Public Shadows Function ShowDialog() As DialogResult
        ShowDialog = MyBase.ShowDialog()
        Dispose()       '抽選中に閉じても、ShowDialogが戻ってから破棄する
    End Function

    Private Sub KZ_M4_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' In any test preview, any key ends the preview by closing the form.
        If FlgTst41 = True Or FlgTst42 = True Or FlgTst4 = True Then
            Me.Close()                                               'テスト中はキーは効かない。
            Exit Sub
        End If
        If e.KeyCode = Keys.Escape Then
            ' During a draw, Escape asks for confirmation first. Outside a draw it closes at once.
            If DRMACT = True Then
                Dim intRetCode As Integer
                intRetCode = MsgBox("強制終了しますか？", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.Question, "確認")
                If intRetCode = vbYes Then
                    FcEnd = True
                    Me.Close()
                    Exit Sub
                End If
            Else
                FcEnd = True        '当選表示・フラッシュ中のループも終える
                Me.Close()
                Exit Sub
            End If
        End If
        If UseStop = True And KeyStpUse = True Then
            If e.KeyCode = Keys.Enter Then KeySX = True
        End If
        ' Enter starts a draw and Space opens Ata_hyo only when idle and not in display mode. In
        ' display mode, draws come only from DISP_TM.
        If UseStart = True Then
            If e.KeyCode = Keys.Enter Then
                If DisPlayMode = False Then
                    DRM_Start()
                    Exit Sub
                End If
            End If
            If e.KeyCode = Keys.Space Then
                If DisPlayMode = False Then
                    Ata_hyo.ShowDialog()
                    Exit Sub
                End If
            End If
        End If
        If StpChkBrk = True Then
            StpChkBrk = False
            Exit Sub
        End If
        ' Tab during a draw jumps stage 1 to its end through USETIME. With CntiStp set it also
        ' calls CntiChange and ignores the rest of the key.
        If e.KeyCode = Keys.Tab Then
            If DRMACT = True Then
                USETIME = 1201
                If CntiStp = True Then
                    Call CntiChange()
                    Exit Sub            'アーム飛ばすぞ 
                End If
            End If
        End If
    End Sub

    Private Sub KZ_M4_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim IRET As Long

        ' 画面のフリッカーを防止する.
        Me.DoubleBuffered = True

        LB1.Parent = Me

        Try
            FcEnd = False

            kzmain.KanriRead()


            kzmain.DataRead()
            If kzmain.Zansuu <= 0 Then
                IRET = MsgBox("残り本数がありません。" & vbCrLf & "データをクリアしてください！" & vbCrLf & "ソフトを終了します。", MsgBoxStyle.Information, "終了")
                ' Close cannot run while Load is still executing, so BeginInvoke queues it to run
                ' after the form is shown.
                BeginInvoke(New MethodInvoker(AddressOf Close))    'Load中は表示後に閉じる
            End If
            Randomize()
            NMX = CInt(Int(Kind * Rnd())) '開始時
            ' Timer intervals come from settings in units of 10 ms; for example, GInt4 = 5 gives a
            ' 50 ms shuffle step.
            TMR_SLT1.Interval = GInt4 * 10               '本体の設定
            TMR_SLT2.Interval = GReach4 * 10
            TMR_BK3.Interval = DINT9 * 10
            'LOAD用のタイマーやら数字
            Randomize()
            ' Picks a random starting frame 0..Kind-1 to show before the first draw. This
            ' overwrites the value chosen just above.
            NMX = CInt(Int(Kind * Rnd()))
            IRET = DrmHyo(NMX)
            DRMACT = False
            Test_Run = False
            Cursor = New Cursor(My.Application.Info.DirectoryPath + "\go.ico")
            Call GamenSet_BOX()
            GamenSet_AtaTxt()
            Call SetAll_Click(Me)
        Catch ERE As Exception
            IRET = MsgBox(ERE.Message, MsgBoxStyle.Critical, "LOAD ERR")
        End Try
        ' Each test flag starts one preview using its own interval: the shuffle, the candidate
        ' alternation, or the flash.
        If FlgTst41 = True Then
            TMR_SLT1.Interval = TstGint4 * 10               '本体の設定
            Call DrmMovTest1()
        End If

        If FlgTst42 = True Then
            TMR_SLT2.Interval = TstGreach4 * 10
            Call DrmMovTest2()
        End If

        If FlgTst4 = True Then
            TMR_BK3.Interval = TstGint9 * 10
            Call DrmMovTest3()
        End If

        If DisPlayMode = True Then
            IRET = MsgBox("ディスプレイモードで実行します！" & vbCrLf &
                                 "(自動実行)", MsgBoxStyle.Information, "情報")
            DISP_TM.Enabled = True
        Else
            DISP_TM.Enabled = False
        End If
        UseStart = True
        UseStop = False
    End Sub

    ''' <summary>
    ''' On any error, such as a missing drmwork.bmp, it shows a message, calls ReMoveDirect and ends
    ''' the process.
    ''' </summary>
    Private Sub GamenSet_BOX()

        On Error GoTo GamenSet_BOX2
        Me.Left = 0
        Me.Top = 0
        Me.Width = GAM_W
        Me.Height = GAM_H
        BackColor = System.Drawing.ColorTranslator.FromWin32(Col_Win1)

        PIC1.Top = 0
        PIC1.Left = 0
        ' Makes the strip Kind+2 frames tall, so offsets for indexes 0..Kind-1 stay inside the
        ' image.
        PIC1.Height = GAM_H * (Kind + 2)
        PIC1.Width = GAM_W
        Dim fs As New FileStream(My.Application.Info.DirectoryPath & "\drmwork.bmp", FileMode.Open)

        Dim img As Image = Image.FromStream(fs)
        PIC1.Image = New Bitmap(img)        '複製してからストリームを閉じる
        img.Dispose()
        fs.Close()
        HeGK = GAM_H * Kind
        HeSig = GAM_H
        Exit Sub
GamenSet_BOX2:
        Dim IRET As Long
        IRET = MsgBox("画像が見つかりません！" & vbCrLf &
                      "再設定してください。", MsgBoxStyle.Critical, "ERROR")
        Call ReMoveDirect()
        End
    End Sub
    ''' <summary>
    ''' For each entry index, grows an auto-sized label's font until the text reaches the screen
    ''' height or width. It then backs off 20 points and stores that size in PreFTSIZE. For example,
    ''' if size 170 is the first to overflow, the stored size is 150.
    ''' </summary>
    Private Sub GamenSet_AtaTxt()
        Dim BsH As Long
        Dim BsW As Long
        Dim Nx As Integer

        Dim i As Integer
        Dim Ttrim As Short
        Dim StpV As Short

        BsW = GAM_W
        BsH = GAM_H
        Ttrim = 20

        Me.BackColor = System.Drawing.ColorTranslator.FromWin32(C7_Win1)
        LB1.ForeColor = System.Drawing.ColorTranslator.FromWin32(C7_Win2)

        ' テキストの背景を透過とする場合　によるデザインミス対策
        For Nx = 0 To Kind - 1
            LB1.Text = Kcnt1(Nx)
            If C7_Win_Bold = True Then
                LB1.Font = New System.Drawing.Font(C7_Win_Name, 8, FontStyle.Bold)
            Else
                LB1.Font = New System.Drawing.Font(C7_Win_Name, 8, FontStyle.Regular)
            End If
            LB1.Left = 0
            LB1.Top = 0
            LB1.AutoSize = True
            LB1.TextAlign = ContentAlignment.TopLeft
            ' フォントを大きくして最適なフォントサイズを検索する
            For i = 50 To 800 Step 20
                If IsDBNull(LB1.Text) Then LB1.Text = "*"
                ' Empty text gets a placeholder so the auto-sized label still has measurable
                ' height and width.
                If LB1.Text = "" Then LB1.Text = "*"
                LB1.Font = New Font(LB1.Font.FontFamily, i, LB1.Font.Style)
                If (LB1.Height >= BsH) Then
                    StpV = i - Ttrim
                    Exit For
                End If
                If (LB1.Width >= BsW) Then
                    StpV = i - Ttrim
                    Exit For
                End If
            Next
            ' Leaves the label full-screen and centred once measuring ends, so later text changes
            ' need only a font and text update.
            LB1.Font = New Font(LB1.Font.FontFamily, StpV, LB1.Font.Style)
            'ラベルサイズ設定
            LB1.AutoSize = False
            LB1.TextAlign = ContentAlignment.MiddleCenter
            LB1.Left = 0
            LB1.Top = 0
            LB1.Width = GAM_W
            LB1.Height = GAM_H
            PreFTSIZE(Nx) = StpV
        Next
    End Sub

    ''' <summary>
    ''' Walks every descendant control recursively and attaches AllControl_MouseDown to each one
    ''' except the form itself. A second call would attach the handler twice.
    ''' </summary>
    Private Sub SetAll_Click(ByVal ctrl As Control)
        Dim subctrl As Control

        If ctrl.HasChildren Then
            For Each subctrl In ctrl.Controls
                SetAll_Click(subctrl)
                AddHandler subctrl.MouseDown, AddressOf AllControl_MouseDown
            Next
        End If
    End Sub

    Public Sub AllControl_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If FlgTst41 = True Or FlgTst42 = True Or FlgTst4 = True Then
            Me.Close()                                               'テスト中はキーは効かない。
            Exit Sub
        End If
        If StpChkBrk = True Then
            StpChkBrk = False
            Exit Sub
        End If
        ' A left click starts a draw when idle, or requests the stop when UseStop is set. A right
        ' click mirrors Tab during a draw, or opens Ata_hyo when idle and MSRight is set.
        If UseStart = True And e.Button = Windows.Forms.MouseButtons.Left Then
            DRM_Start()
            Exit Sub
        End If
        If UseStop = True And e.Button = Windows.Forms.MouseButtons.Left Then
            KeySX = True
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            If DRMACT = True Then
                USETIME = 1201
                If CntiStp = True Then
                    Call CntiChange()
                    Exit Sub            'アーム飛ばすぞ 
                End If
            ElseIf UseStart = True Then
                If MSRight = True Then
                    Ata_hyo.ShowDialog()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' In display mode a draw starts on the fourth idle tick: DispCnt counts 0→1→2→3 and fires when
    ''' it reaches 3. The timer is disabled first because DRM_Start blocks until the draw ends.
    ''' </summary>
    Private Sub DISP_TM_Tick(sender As Object, e As EventArgs) Handles DISP_TM.Tick
        If DRMACT = False Then
            If DispCnt >= 3 Then
                DISP_TM.Enabled = False
                DRM_Start()
                DispCnt = 0
                Exit Sub
            End If
        Else
            DispCnt = 0
        End If
        DispCnt = DispCnt + 1
    End Sub

    ''' <summary>
    ''' RchUse 0 toggles between SDX and SDX2. RchUse 1 cycles SDX→SDX2→SDX3→SDX, and any other
    ''' shown index restarts the cycle at SDX.
    ''' </summary>
    Private Sub TMR_SLT2_Tick(sender As Object, e As EventArgs) Handles TMR_SLT2.Tick
        Dim IRET As Long
        If RchUse = 0 Then
            If NMX = SDX Then
                NMX = SDX2
            Else
                NMX = SDX
            End If
        End If
        If RchUse = 1 Then
            Select Case NMX
                Case Is = SDX
                    NMX = SDX2
                Case Is = SDX2
                    NMX = SDX3
                Case Is = SDX3
                    NMX = SDX
                Case Else
                    NMX = SDX
            End Select
        End If
        If SyoriNo = 5 Then
            TMR_SLT2.Enabled = False
            SyoriNo = 6
        End If
        IRET = DrmHyo(NMX)
    End Sub

    ''' <summary>
    ''' Toggles PIC1 visibility on each tick to flash the result. At stage 8 it stops and leaves the
    ''' picture visible.
    ''' </summary>
    Private Sub TMR_BK3_Tick(sender As Object, e As EventArgs) Handles TMR_BK3.Tick
        If PIC1.Visible = True Then
            PIC1.Visible = False
        Else
            PIC1.Visible = True
        End If
        If SyoriNo = 8 Then
            TMR_BK3.Enabled = False
            SyoriNo = 9
            PIC1.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Shows frame NM by moving the strip up NM frame heights; for example, NM = 3 with GAM_H = 600
    ''' sets Top to -1800. It always returns 0.
    ''' </summary>
    Private Function DrmHyo(ByVal NM As Integer) As Long
        PIC1.Left = 0
        PIC1.Top = -NM * GAM_H
        DrmHyo = 0
    End Function

    Private Sub KZ_M4_LocationChanged(sender As Object, e As EventArgs) Handles Me.LocationChanged
    End Sub

    Private Sub TMR_SLT1_Tick(sender As Object, e As EventArgs) Handles TMR_SLT1.Tick
        Dim IRET As Long
        Randomize()
SLT1_RETRY:
        ' Redraws until the new index differs from the shown one, so every tick changes the frame.
        NMX2 = CInt(Int(Rnd() * Kind))
        If NMX2 = NMX Then GoTo SLT1_RETRY
        NMX = NMX2
        IRET = DrmHyo(NMX)
        If SyoriNo = 2 Then
            TMR_SLT1.Enabled = False
            SyoriNo = 3
        End If
    End Sub

    ''' <summary>
    ''' Shuffles with no end, because SyoriNo is never set to 2 here. The preview lasts until a key
    ''' or click closes the form.
    ''' </summary>
    Private Sub DrmMovTest1()
        TMR_SLT1.Enabled = True
        UseStop = True
        Me.Cursor = New Cursor(My.Application.Info.DirectoryPath + "\stop.ico")
    End Sub

    Private Sub DrmMovTest2()
        ' Forces the two-index alternation between the first and last frames.
        RchUse = 0
        SDX = 0
        SDX2 = Kind - 1
        TMR_SLT2.Enabled = True
        UseStop = True
        Me.Cursor = New Cursor(My.Application.Info.DirectoryPath + "\stop.ico")
    End Sub

    ''' <summary>
    ''' Shows frame 0 with its label at its stored size, then flashes it without end.
    ''' </summary>
    Private Sub DrmMovTest3()
        DrmHyo(0)
        LB1.Text = Kcnt1(0)
        If C7_Win_Bold = True Then
            LB1.Font = New System.Drawing.Font(BF_Name(0), PreFTSIZE(0), FontStyle.Bold)
        Else
            LB1.Font = New System.Drawing.Font(BF_Name(0), PreFTSIZE(0), FontStyle.Regular)
        End If
        TMR_BK3.Enabled = True
        UseStop = True
        Me.Cursor = New Cursor(My.Application.Info.DirectoryPath + "\stop.ico")
    End Sub
End Class
