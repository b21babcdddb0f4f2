' Runs a full-screen number draw. Sixteen labels (LBB0–LBB15) are sized to fill the form, and
' during a draw MAINROLL flashes them at random. A busy loop in MAINROLL works with the timer Tick
' handlers through the shared phase number SyoriNO: the loop moves the phase forward on elapsed
' time, and the timers move it forward on their next tick. The draw can stop at a near-miss stage,
' then always lands on label SDX, can flash, and then holds the win colours. Mouse and key
' handlers start or stop a draw by setting the UseStart, UseStop, KeySX and USETIME flags. Display
' mode starts draws on its own from DISP_TM.
Option Explicit On

Public Class KZ_M1
    Dim BKGCOL(4) As Long
    Dim STRCOL(4) As Long
    Dim cik As Integer
    Dim NM1(2) As Integer
    Dim NM2(2) As Integer
    Dim STOPMOUSE As Boolean
    Dim STOPAUTO As Boolean
    Dim USETIME As Integer
    Dim GOSOUND As String
    Dim STSOUND As String
    Dim MAXNM As Integer
    Dim SEIFLG As Boolean
    Dim SeedDat As Integer
    Dim FONTFL As Integer
    Dim fntsze As Integer
    Dim EndFlgX As Boolean
    Dim StpChkBrk As Boolean
    ''' <summary>
    ''' Draw phase, 1 to 9. Phase 1 is the timed spin, 2→3 is set by TMR_SLT1, 4→5 is the near-miss
    ''' timeout, 5→6 is set by TMR_SLT2, 7→8 is the flash timeout and 8→9 is set by TMR_BK3.
    ''' MAINROLL loops until the phase reaches 9.
    ''' </summary>
    Dim SyoriNO As Short
    Dim MSGCNT As Integer
    Dim Test_Run As Boolean
    Dim TxtNam(11) As String
    Dim DRMACT As Boolean
    Dim NMX As Integer  '//手前表示前の表示ラベル番号を格納
    Dim NMX2 As Integer '//表示ラベル番号の格納
    Dim NMX3 As Integer '//背景色変化用サブルーチンに渡す変数
    Dim 開始 'タイマー1回目関連
    Dim 停止
    Dim 経過
    Dim 開始2 'タイマー２回目関連
    Dim 停止2
    Dim 経過2
    Dim 開始3 'タイマー手前関連
    Dim 停止3
    Dim 経過3
    Dim KeySX As Boolean 'キー停止
    Dim FcEnd As Boolean '強制終了時True
    Dim UseStop As Boolean  '使用可能or不可
    Dim UseStart As Boolean
    Dim Iconlevel As Short  '0:初期化中　1:表示中 2:途中 3:止め
    Dim DispCnt As Integer  'ディスプレイモード回数
    Dim LbCtl(15) As String
    ''' <summary>
    ''' Labels LBB0–LBB15, looked up by name in Load. Only the first Kind entries are sized and
    ''' shuffled, and the index NMX points into this array.
    ''' </summary>
    Dim Lbbs(15) As Label

    Private Sub KZ_M1_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        KidouMode = 0
    End Sub

    Private Sub KZ_M1_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        SndSTP()
    End Sub

    Public Shadows Function ShowDialog() As DialogResult
        ShowDialog = MyBase.ShowDialog()
        ' Disposing here instead of in FormClosed means a close requested from inside MAINROLL's
        ' DoEvents loop does not free the controls while that loop is still using them.
        Dispose()       '抽選中に閉じても、ShowDialogが戻ってから破棄する
    End Function

    ''' <summary>
    ''' Walks the control tree depth-first so that every nested child control, not just the
    ''' top-level ones, routes its MouseDown to AllControl_MouseDown.
    ''' </summary>
    Private Sub SetAll_Click(ByVal ctrl As Control)
        For Each c As Control In ctrl.Controls
            If c.HasChildren = True Then SetAll_Click(c)
            AddHandler c.MouseDown, AddressOf AllControl_MouseDown
        Next
    End Sub


    Public Sub AllControl_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Left click starts a draw when idle and requests a stop once UseStop is enabled. Right
        ' click during a draw skips the remaining spin time. Right click when idle (with MSRight
        ' set) shows Ata_hyo.
        If UseStart And e.Button = Windows.Forms.MouseButtons.Left Then
            DRM_Start()
        ElseIf UseStop And e.Button = Windows.Forms.MouseButtons.Left Then
            KeySX = True
        ElseIf e.Button = Windows.Forms.MouseButtons.Right And DRMACT = True Then
            ' USETIME is added to the elapsed seconds in MAINROLL phase 1, so this makes the
            ' spin-time check pass on the next loop pass. DRM_Start resets it to 0.
            USETIME = 1201              ' 押すと残り全表示
            If CntiStp Then CntiChange()
        ElseIf e.Button = Windows.Forms.MouseButtons.Right And UseStart And MSRight = True Then
            Ata_hyo.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' With DemSet, each call has a 20% chance of showing the trial notice. After the fifth notice
    ''' the form closes.
    ''' </summary>
    Private Sub MSGHYO()        'メッセージ表示し、停止　①
        Dim MSX As Short
        Randomize()
        If DemSet = True Then
            If Rnd() < 0.2 Then
                MSX = MsgBox("このソフトは試用版です。正規のＩＤを取得してください。 " & vbCrLf & "ＩＤの取得方法はヘルプをご覧ください。", MsgBoxStyle.Critical, "制限")
                MSGCNT = MSGCNT + 1
                If MSGCNT >= 5 Then
                    MSX = MsgBox("試用制限を超えました。処理を終了します。", MsgBoxStyle.Critical, "制限")
                    Me.Close()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Draws numbers from 1 to USENM until one is not found in Predat(1..MAXNM-1). If 1,000,000
    ''' draws in a row all hit, it reports that the range cannot be narrowed and ends the whole
    ''' process with End.
    ''' </summary>
    Private Sub DataChk()       '内部番号エラーチェック　②
        Dim RND1 As Integer
        Dim RND2 As Integer
        Dim RNDL As Long
        Dim FGX As Boolean
        Dim CHX As Short
        RNDL = 0
Sun01:
        FGX = False
        RND1 = Int((USENM * Rnd()) + 1)
        For RND2 = 1 To MAXNM - 1
            If RND1 = Predat(RND2) Then
                FGX = True
                Exit For
            End If
        Next RND2
        If FGX = False Then Exit Sub
        RNDL = RNDL + 1
        If RNDL > 1000000 Then              '１００万回を超えたらエラー
            CHX = MsgBox("絞込みできません！" & vbCrLf & "当たり本数を減らしてください！", MsgBoxStyle.Exclamation, "設定エラー")
            End
        End If
        GoTo Sun01
    End Sub

    ''' <summary>
    ''' Entry point for one draw, used by click, Enter and display mode. It blocks both start and
    ''' stop input, runs the trial and remaining-count checks, adjusts the odds, logs if enabled,
    ''' then runs MAINROLL synchronously.
    ''' </summary>
    Private Sub DRM_Start()         '③
        Dim RSLT As Long

        DRMACT = True
        UseStart = False
        UseStop = False


        Me.Cursor = Cursors.No
        Iconlevel = 1

        Randomize()
        If DemSet = True Then
            If Int(7 * Rnd()) = 0 Then
                RSLT = MsgBox("このソフトは試用版です。正規のＩＤを取得してください。 " & vbCrLf & "ＩＤの取得方法はヘルプをご覧ください。", MsgBoxStyle.Critical, "制限")
                TEST_cnt = TEST_cnt + 1
                ' The chance of the second notice grows with TEST_cnt. At TEST_cnt = 9 the
                ' expression is Int(Rnd()*1), which is always 0, so the notice always shows.
                If Int(Rnd() * (10 - TEST_cnt)) = 0 Then
                    RSLT = MsgBox("このソフトはシェアウェアであり、現在未送金です。" & vbCrLf & "試用の範囲を越えた使用はできません。", MsgBoxStyle.Critical, "制限")
                End If
            End If
            If TEST_cnt >= 10 Then
                RSLT = MsgBox("試用版の連続使用はできません。正規のＩＤを取得してください。 " & vbCrLf & "使用しない場合はソフトを消去してください。" & vbCrLf & "処理を終了します。", MsgBoxStyle.Critical, "制限")
                End
            End If
        End If

        ' Zansuu is the remaining count. At zero or below, no draw runs and the form closes.
        If Zansuu <= 0 Then
            RSLT = MsgBox("残り本数がなくなりました。" & vbCrLf & "ソフトを終了します。", MsgBoxStyle.Exclamation, "終了")
            Me.Close()
            Exit Sub
        End If

        確率ADJ()    '引き出し確率計算関数

        If LogUse Then LogWrite()

        KeySX = False
        USETIME = 0     '前回のTab・右クリック分を戻す

        MAINROLL()        '④メインサブルーチン

        If FcEnd = True Then Exit Sub   'フォームが閉じていたら終了
    End Sub

    ''' <summary>
    ''' Runs on the UI thread as a polling loop. Each pass checks elapsed time for the current
    ''' phase, sleeps 10 ms, then calls DoEvents so the timer Tick handlers, key and mouse events,
    ''' and close requests get processed. Without DoEvents the phases that timers advance (2, 5, 8)
    ''' would never move on.
    ''' </summary>
    Private Sub MAINROLL()          '④
        SyoriNO = 1
        開始 = timeGetTime()        ' ディレーに始まる時間を登録------------------------------------------------------------
        TMR_BK1.Enabled = True      '背景色変化タイマースタート
        TMR_SLT1.Enabled = True     '番号切替表示タイマースタート
        SndGO(0)
LOOP1:                              '開始直後に止める対策
        If SyoriNO = 1 Then                                          'ディレーループ部分()
            停止 = timeGetTime()    ' 終了時間を格納---------------------------------------
            経過 = USETIME + TMkeika(開始, 停止) / 1000           '経過時間を計算
            ' Example: with StpTime 5 the spin ends about 5 s after 開始. An Enter key press or left
            ' click (KeySX) ends it at once, and Tab or right click (USETIME) ends it on the next
            ' pass.
            If 経過 >= StpTime Or KeySX = True Then SyoriNO = 2
        End If
        If SyoriNO = 3 Then
            TMR_BK1.Enabled = False '背景色変化タイマーをストップ
            If StpReach = False Then
                ' Without the near-miss stage, the phase jumps straight to 6, which displays SDX.
                NMX = SDX   '表示ラベル番号を格納
                SyoriNO = 6
            Else
                開始2 = timeGetTime()        ' ディレーに始まる時間を登録------------------------------------------------------------
                Lbbs(NMX).Visible = True
                TMR_SLT2.Enabled = True     '第２停止時表示切替タイマースタート
                TMR_BK2.Enabled = True      '第２停止時背景色変化タイマースタート
                SndSTP()            'ＳＴＰ音を停止
                SndGO(4)             '第2停止を示す音を再生
                SyoriNO = 4
            End If
        End If
        If SyoriNO = 4 Then
            停止2 = timeGetTime()
            経過2 = TMkeika(開始2, 停止2) / 1000           '経過時間を計算
            If 経過2 >= RehTime Then
                SyoriNO = 5
            Else
                Lbbs(NMX).Visible = True '（動き制限時間内で実行）
            End If
        End If
        If SyoriNO = 6 Then
            TMR_BK2.Enabled = False     '第２停止時背景色変化タイマー停止
            Lbbs(NMX).Visible = False
            DRMACT = False
            NMX = SDX                    '表示ラベル番号を格納
            Lbbs(NMX).Visible = True     '第２停止しなくても、番号表示
            SndSTP()
            ' The sound chosen depends on the winning label: Kcnt2(SDX)+1 is passed to SndGO as
            ' the sound number.
            SndGO(Kcnt2(SDX) + 1)
            If StpFrsh = True Then
                開始3 = timeGetTime()
                TMR_BK3.Enabled = True
                SyoriNO = 7
            Else
                SyoriNO = 9
            End If
        End If
        If SyoriNO = 7 Then                                          'ディレーループ部分()
            停止3 = timeGetTime()       ' 終了時間を格納---------------------------------------
            経過3 = TMkeika(開始3, 停止3) / 1000           '経過時間を計算
            If 経過3 >= FrhTime Then SyoriNO = 8
        End If
        System.Threading.Thread.Sleep(10)    ' 10msec待機
        ' Escape sets FcEnd during this call, and the check below then leaves the loop and closes
        ' the form.
        Application.DoEvents()      '閉じた場合ループを終息

        If FcEnd = True Then
            Me.Close()
            Exit Sub
        ElseIf 経過 > 1 And Iconlevel = 1 And KeyStpUse = True Then
            Iconlevel = 2
            UseStop = True
            Me.Cursor = New Cursor(My.Application.Info.DirectoryPath & "\stop.ico")
        End If
        If (SyoriNO >= 2 And Iconlevel = 2) Then
            Me.Cursor = Cursors.No
            Iconlevel = 3
            UseStop = False
        End If
        If SyoriNO <> 9 Then
            GoTo LOOP1
        End If
        Me.Cursor = Cursors.No
        'その後、背景色変化
        Me.BackColor = ColorTranslator.FromWin32(CInt(Col_Win1))
        Lbbs(NMX).ForeColor = ColorTranslator.FromWin32(CInt(Col_Win2))
        ' Holds the final win screen for FrzTime seconds before another draw can start.
        TMwaitMM(1000 * FrzTime)     ' 待機
        If Not Visible Then Exit Sub   '待機中に閉じていたら終了

        DRMACT = False
        KeySX = False

        UseStart = True
        Me.Cursor = New Cursor(My.Application.Info.DirectoryPath & "\go.ico")
        DRMACT = False
        If DisPlayMode = True Then DISP_TM.Enabled = True       '5/13追加　ディスプレイモード
    End Sub

    ''' <summary>
    ''' Sizes each of the first Kind labels by growing its font in steps of 10 points from 30.
    ''' Single-character text grows until its height reaches GAM_H; longer text grows until its
    ''' width reaches GAM_W. The label then uses the last size that fitted and is stretched over the
    ''' whole form with centred text.
    ''' </summary>
    Private Sub GAMEN_SET()
        On Error GoTo err
        Me.Left = 0
        Me.Top = 0
        Me.Height = GAM_H
        Me.Width = GAM_W
        Me.BackColor = ColorTranslator.FromWin32(CInt(Col_Win1))
        Application.DoEvents()
        Dim fntsze As Integer
        Dim FSZX As Object
        ' FSZX is set only once, before the label loop. A label whose loop never exits (or whose
        ' text is empty) keeps the size chosen for the previous label, or 10 for the first one.
        FSZX = 10
        For cik As Integer = 0 To Kind - 1         '15/02/09修正
            Lbbs(cik).Left = 0
            Lbbs(cik).Top = 0    '必要かもしれない
            Lbbs(cik).AutoSize = True
            Lbbs(cik).TextAlign = ContentAlignment.TopLeft
            If Col_Win_Bold = True Then
                Lbbs(cik).Font = New Font(Col_Win_Name, 8.0, FontStyle.Bold)
            Else
                Lbbs(cik).Font = New Font(Col_Win_Name, 8.0, FontStyle.Regular)
            End If
            For fntsze = 30 To 1000 Step 10
                Dim AX As Integer = Len(Lbbs(cik).Text)
                Lbbs(cik).Font = New Font(Lbbs(cik).Font.FontFamily, fntsze, Lbbs(cik).Font.Style)
                If AX = 0 Then Exit For                 'あたり用ドットを非表示にしてるため
                If AX = 1 Then                          '１文字
                    If Lbbs(cik).Height < GAM_H Then   '枠にまだ入らない
                        GoTo Sun02
                    Else
                        FSZX = fntsze - 10
                        Exit For
                    End If
                End If
                If Lbbs(cik).Width >= GAM_W Then
                    ' Example: if text "12" first reaches GAM_W at 250 points, the label uses 240.
                    FSZX = fntsze - 10
                    Exit For
                End If
Sun02:
            Next fntsze     'サイズ変更
            Lbbs(cik).Font = New Font(Lbbs(cik).Font.FontFamily, FSZX, Lbbs(cik).Font.Style)
            Lbbs(cik).Left = (GAM_W - Lbbs(cik).Width) / 2
            Lbbs(cik).Top = (GAM_H - Lbbs(cik).Height) / 2
            ' Once AutoSize is off, the chosen font size stays and the label can be stretched to
            ' the full form, so MiddleCenter alignment centres the text.
            Lbbs(cik).AutoSize = False                  'サイズを固定
            Lbbs(cik).TextAlign = ContentAlignment.MiddleCenter
            Lbbs(cik).Top = 0       '再び中央寄せ
            Lbbs(cik).Left = 0
            Lbbs(cik).Width = GAM_W     '13/10/16変更
            Lbbs(cik).Height = GAM_H
        Next cik
        If Msghyo_1 = True Then                     'マウスの左ボタンでスタートを表示
            LB2.Text = "マウスの左ボタンでスタート！"       '15/02/09追加
            LB2.ForeColor = ColorTranslator.FromWin32(CInt(Col_Win2))        '15/02/09追加
            LB2.Top = GAM_H - 1.2 * (LB2.Height)
            LB2.Left = GAM_W - 1.1 * (LB2.Width)
        Else
            LB2.Visible = False
        End If

        LBALL.Text = ""             ' 全表示ラベル//15/02/09追加
        LBALL.Left = 0
        LBALL.Top = 0
        LBALL.Width = GAM_W     '13/10/16変更
        LBALL.Height = GAM_H

        Exit Sub
' Any layout failure, such as a bad font name in Col_Win_Name, ends up here; the form still opens.
err:
        MsgBox("画面の設定ができませんでした！" & vbCrLf & "設定-画面(フォントなど)を再確認してください。", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "状態")
    End Sub

    Private Sub KZ_M1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        ' During a draw, Escape asks for confirmation first. When idle it closes at once, and
        ' FcEnd also ends the flash or wait loops.
        If e.KeyCode = Keys.Escape Then
            If DRMACT = True Then
                Dim RSLT As Long
                RSLT = MsgBox("強制終了しますか？", MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo, "確認")
                If RSLT = vbYes Then
                    FcEnd = True        'フラグ終了
                    Me.Close()
                    Exit Sub
                End If
            Else
                FcEnd = True        '当選表示・フラッシュ中のループも終える
                Me.Close()
                Exit Sub
            End If
        End If
        ' The stop request only sets KeySX. MAINROLL reads it on its next pass and ends the spin
        ' phase.
        If UseStop And KeyStpUse And e.KeyCode = Keys.Enter Then
            KeySX = True
            Exit Sub
        End If
        If UseStart = True Then
            ' In display mode Enter and Space are ignored, so draws start only from DISP_TM.
            If e.KeyCode = Keys.Enter And DisPlayMode = False Then
                DRM_Start()
                Exit Sub
            ElseIf e.KeyCode = Keys.Space And DisPlayMode = False Then
                Ata_hyo.ShowDialog()
            End If
        End If
        If e.KeyCode = Keys.Tab And DRMACT = True Then
            USETIME = 1201              ' 押すと残り全表示
            If CntiStp Then CntiChange()
        End If
    End Sub

    Private Sub KZ_M1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.SetStyle(ControlStyles.DoubleBuffer, True)   'ちらつき防止
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        Try
            FcEnd = False    '初期化
            LBALL.Parent = Me
            KanriRead()
            ' Builds the names LBB0–LBB15 and resolves them through the form's Controls
            ' collection, so these labels must be direct children of the form.
            For cik As Integer = 0 To 15               'LBB0-LBB15
                LbCtl(cik) = "LBB" & cik

            Next cik
            For cik As Integer = 0 To 15
                Lbbs(cik) = Controls(LbCtl(cik))
            Next cik

            ' The setting values are multiplied by 10 to give timer intervals in milliseconds.
            ' Example: HyoInt 5 gives 50 ms.
            TMR_SLT1.Interval = HyoInt * 10
            TMR_SLT2.Interval = HyoReach * 10
            Randomize()
            NMX = Int(Kind * Rnd())     'ラベル番号ランダム発生
            TMR_BK1.Interval = DINT1 * 10       ' 色変化タイマー(通常時)
            TMR_BK2.Interval = DINT2 * 10       '色変化タイマー（第2停止時）
            TMR_BK3.Interval = DINT3 * 10       '色変化タイマー（手前停止時）
            DRMACT = False
            Test_Run = False

            For cik As Integer = 0 To 15
                Lbbs(cik).Visible = False
                ' Each label's text comes from Kcnt1 at the same index, and this must happen
                ' before GAMEN_SET, which sizes the font to the text.
                Lbbs(cik).Text = Kcnt1(cik)
                Lbbs(cik).ForeColor = ColorTranslator.FromWin32(CInt(Col_Win2))
                Lbbs(cik).Parent = Me
            Next cik
            GAMEN_SET()

            Me.Cursor = New Cursor(My.Application.Info.DirectoryPath & "\go.ico")

            SetAll_Click(Me)        'マウスイベント
            If DisPlayMode = True Then
                Dim BOX1 As Integer
                BOX1 = MsgBox("ディスプレイモードで実行します！" & vbCrLf & "(自動実行)", MsgBoxStyle.Information, "情報")
                DISP_TM.Enabled = True                      '5/13追加　ディスプレイモード
            Else
                DISP_TM.Enabled = False
            End If


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "LOAD ERR")
        End Try
        UseStop = False     'システム上使用不可
        UseStart = True

        ' This check runs after the Try block, so it still applies when loading failed partway.
        If Zansuu <= 0 Then
            Dim BOX1 As Integer
            BOX1 = MsgBox("残り本数がありません。" & vbCrLf & "データをクリアしてください！" & vbCrLf & "ソフトを終了します。", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "終了")
            FcEnd = True    'フラグ終了
            BeginInvoke(New MethodInvoker(AddressOf Close))    'Load中は表示後に閉じる
            Exit Sub
        End If
    End Sub

    Private Sub TMR_BK1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TMR_BK1.Tick
        ' NMX3 cycles 0, 1, 2, 0 and is shared by all three colour timers. TMR_BK1 uses colour
        ' slots 0–2, TMR_BK2 slots 3–5 and TMR_BK3 slots 6–8 of BCK1 and FCK1.
        If NMX3 < 2 Then
            NMX3 += 1
        Else
            NMX3 = 0
        End If
        Me.BackColor = ColorTranslator.FromWin32(CInt(BCK1(NMX3)))
        Lbbs(NMX).ForeColor = ColorTranslator.FromWin32(CInt(FCK1(NMX3)))
    End Sub

    Private Sub TMR_BK2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TMR_BK2.Tick
        If NMX3 < 2 Then
            NMX3 += 1
        Else
            NMX3 = 0
        End If
        Me.BackColor = ColorTranslator.FromWin32(CInt(BCK1(NMX3 + 3)))
        Lbbs(NMX).ForeColor = ColorTranslator.FromWin32(CInt(FCK1(NMX3 + 3)))
    End Sub

    Private Sub TMR_BK3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TMR_BK3.Tick
        If NMX3 < 2 Then
            NMX3 += 1
        Else
            NMX3 = 0
        End If
        Me.BackColor = ColorTranslator.FromWin32(CInt(BCK1(NMX3 + 6)))
        Lbbs(NMX).ForeColor = ColorTranslator.FromWin32(CInt(FCK1(NMX3 + 6)))
        ' Ends the flash phase. MAINROLL sets phase 8 after FrhTime seconds, and this tick moves
        ' it to 9, which stops MAINROLL's loop, and restores the normal text colour.
        If SyoriNO = 8 Then
            TMR_BK3.Enabled = False
            SyoriNO = 9
            Lbbs(NMX).ForeColor = ColorTranslator.FromWin32(CInt(Col_Win2))
        End If
    End Sub

    Private Sub TMR_SLT1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TMR_SLT1.Tick
        Lbbs(NMX).Visible = False
        ' When phase 2 arrives the label is hidden and the shuffle stops. Phase 3 lets MAINROLL
        ' choose between the near-miss stage and the final result.
        If SyoriNO = 2 Then                                 '引数にしないため、こちらで設定
            TMR_SLT1.Enabled = False '番号切替表示タイマーストップ
            SyoriNO = 3
            Exit Sub
        End If
        Randomize()
        '同じ番号は表示しない
Sun10:
        ' Picks any of the Kind labels except the one just shown. With Kind = 1 a repeat is
        ' allowed, so the retry loop cannot spin forever.
        NMX2 = Int(Rnd() * Kind)     'ラベル番号ランダム発生
        If NMX2 = NMX And Kind > 1 Then
            Application.DoEvents()
            GoTo Sun10
        End If
        Lbbs(NMX2).Visible = True
        NMX = NMX2

    End Sub

    Private Sub TMR_SLT2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TMR_SLT2.Tick
        Lbbs(NMX).Visible = False
        ' Phase 5 is set by MAINROLL after RehTime seconds. This tick hands over to phase 6, which
        ' shows SDX.
        If SyoriNO = 5 Then
            TMR_SLT2.Enabled = False    '第２停止タイマーストップ
            SyoriNO = 6
            Exit Sub
        End If
        ' RchUse 0 alternates SDX and SDX2. RchUse 1 cycles SDX → SDX2 → SDX3 → SDX, and any other
        ' current label jumps to SDX. Other RchUse values leave NMX unchanged.
        If RchUse = 0 Then      '12/10/12追加　手前２
            If NMX = SDX Then
                NMX = SDX2
            Else
                NMX = SDX
            End If
        End If
        If RchUse = 1 Then      '13/03/21追加　手前３
            Select Case NMX
                Case SDX
                    NMX = SDX2
                Case SDX2
                    NMX = SDX3
                Case SDX3
                    NMX = SDX
                Case Else
                    NMX = SDX
            End Select
        End If
        Lbbs(NMX).Visible = True
    End Sub

    Private Sub DISP_TM_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DISP_TM.Tick
        ' Counts idle ticks. The count goes 1, 2, 3, and on the fourth idle tick a draw starts and
        ' the timer disables itself; MAINROLL enables it again at the end of the draw. A tick
        ' during a draw resets the count to 1.
        If DRMACT = False Then
            If DispCnt >= (3) Then
                DISP_TM.Enabled = False     'ディセーブル
                DRM_Start()
                DispCnt = 0
                Exit Sub
            End If
        Else
            DispCnt = 0
        End If
        DispCnt += 1
    End Sub

    Private Sub KZ_M1_MdiChildActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MdiChildActivate
    End Sub
End Class
