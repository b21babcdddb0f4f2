''' <summary>
''' A full-screen draw: up to 16 picture boxes each hold a covering label, and the box whose label
''' is hidden shows its picture. DRM_Start runs one draw through MAINROLL, a polling loop that steps
''' the state in SyoriNo and calls DoEvents. The timers TMR_SLT1, TMR_SLT2 and TMR_BK3 move the
''' highlighted box or the flash colours on each tick, and they advance SyoriNo at handoff points.
''' Key and mouse handlers run nested inside that loop, so they talk to it only through flags such
''' as KeySX, USETIME and FcEnd. In display mode DISP_TM starts the next draw once the form has been
''' idle for a few ticks.
''' </summary>
Public Class kz_m3
    Dim Test_Run As Boolean
#Region "Public"

#End Region

#Region "Private"

    Dim TxtNam(11) As String
    ''' <summary>
    ''' Set by DRM_Start and cleared when the result is shown, so Escape asks for confirmation, and
    ''' Tab or right-click skip, only while boxes are still moving.
    ''' </summary>
    Dim DRMACT As Boolean       '転送動作中

    ''' <summary>
    ''' NMX is the highlighted box; NMX2 is a candidate drawn by TMR_SLT1_Tick before it replaces
    ''' NMX.
    ''' </summary>
    Dim NMX As Integer
    Dim NMX2 As Integer
    ''' <summary>
    ''' Cycles 0, 1, 2 to pick BCK1/FCK1 entries 6 to 8 during the flash.
    ''' </summary>
    Dim NMX3 As Integer
    ''' <summary>
    ''' Index of the label MGSet3 last hid, which it shows again on its next call.
    ''' </summary>
    Dim PreNMX As Integer

    '経過時間計測用
    Dim 開始, 停止, 経過 '経過時間計測用
    ''' <summary>
    ''' Start, stop and elapsed values for the spin, reach and flash phases, all read from
    ''' timeGetTime in MAINROLL.
    ''' </summary>
    Dim 開始2, 停止2, 経過2 '経過時間計測用
    Dim 開始3, 停止3, 経過3 '経過時間計測用
    ''' <summary>
    ''' Added to the spin's elapsed value; 0 at each start, 1201 after Tab or right-click.
    ''' </summary>
    Dim USETIME As Integer
    Dim StpChkBrk As Boolean   'チェック中ボックスがクリックされたときブレーク

    '動作処理
    Dim SyoriNo As Short
    Dim MSGCNT As Integer
    ''' <summary>
    ''' Stop request from Enter or left-click while UseStop is set; it ends the spin phase the same
    ''' way reaching StpTime does.
    ''' </summary>
    Dim KeySX As Boolean

    Dim FcEnd As Boolean     '強制終了フラグ

    ''' <summary>
    ''' Cell size from the layout routine; every label is sized to it so it covers its picture.
    ''' </summary>
    Dim BoxWidth As Long
    Dim BoxHeight As Long
    ''' <summary>
    ''' Font size per box found by GamenSet_TXT and reused whenever label text is rebuilt.
    ''' </summary>
    Dim PreFTSIZE(15) As Integer

    Dim PreTop(15) As Long
    Dim PreLeft(15) As Long
    ''' <summary>
    ''' UseStart allows a new draw (idle); UseStop allows a stop request (late spin). DRM_Start
    ''' clears both.
    ''' </summary>
    Dim UseStop As Boolean
    Dim UseStart As Boolean
    ''' <summary>
    ''' 1 after start, 2 once the stop cursor is shown, 3 once stopping has begun; it keeps the stop
    ''' cursor from being reloaded on every loop pass.
    ''' </summary>
    Dim Iconlevel As Short

    Dim DispCnt As Long

    ''' <summary>
    ''' Control names PIC0..PIC15 and lb0..lb15 built in Load to look the controls up.
    ''' </summary>
    Dim TxtCtl1(15) As String
    Dim TxtCtl2(15) As String
    Dim TxtCtl3(15) As String

    Dim pics1(15) As PictureBox
    Dim txts2(15) As Label
#End Region

    Private Sub kz_m3_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        KidouMode = 0
    End Sub

    Private Sub kz_m3_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The sound is stopped here so no sound outlives the form.
        Call kuziuty.SndSTP()
    End Sub

    ''' <summary>
    ''' The form is disposed only after the modal loop returns, so a close during a draw does not
    ''' destroy controls that MAINROLL, still running under DoEvents, touches before it exits.
    ''' </summary>
    Public Shadows Function ShowDialog() As DialogResult
        ShowDialog = MyBase.ShowDialog()
        Dispose()       '抽選中に閉じても、ShowDialogが戻ってから破棄する
    End Function

    Private Sub kz_m3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim a As Long
        'ESC（強制終了）
        If e.KeyCode = Keys.Escape Then

            ' During a draw, confirm first; FcEnd makes MAINROLL leave after its current DoEvents.
            If DRMACT Then

                a = MsgBox("強制終了しますか？", vbCritical Or vbQuestion Or vbYesNo, "確認")
                If a = vbYes Then FcEnd = True : Me.Close() : Exit Sub
            Else
                FcEnd = True        '当選表示・フラッシュ中のループも終える
                Me.Close()
                Exit Sub
            End If

        End If

        'UseStartY/N
        If UseStop = True And KeyStpUse = True And e.KeyCode = Keys.Enter Then

            ' Enter requests a stop only when the stop phase is open and KeyStpUse allows keys.
            KeySX = True

            Exit Sub
        End If

        If UseStart = True Then
            'Enter（スタート）
            If e.KeyCode = Keys.Enter And DisPlayMode = False Then
                ' DRM_Start returns only when the whole draw ends; keys pressed meanwhile re-enter
                ' this handler, but UseStart is False so no second draw starts.
                DRM_Start()
                Exit Sub
            End If
            If e.KeyCode = Keys.Space And DisPlayMode = False Then
                ' Space opens Ata_hyo only while idle and not in display mode.
                Ata_hyo.ShowDialog()
                Exit Sub        'Formload用
            End If
        End If

        If StpChkBrk = True Then
            ' Consumes this one key press and clears the flag.
            StpChkBrk = False

            Exit Sub
        End If

        'Tab（一時停止）
        If e.KeyCode = Keys.Tab And DRMACT = True Then

            ' Pushes the spin's elapsed value to at least 1201, so the stop condition fires on the
            ' next pass for any StpTime up to that.
            USETIME = 1201
            If CntiStp = True Then CntiChange()
            Exit Sub
        End If

    End Sub

    Private Sub kz_m3_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim i As Integer
        Dim a As Long

        '画面統一用（描画専用）
        Me.DoubleBuffered = True

        Try

            FcEnd = False

            Call KanriRead()
            Call DataRead()

            For i = 0 To 15

                TxtCtl1(i) = "PIC" & CStr(i)
                TxtCtl2(i) = "lb" & CStr(i)

            Next

            For i = 0 To 15
                ' Lookup is by name among the form's direct children; a missing name yields
                ' Nothing and the next loop throws, which the Catch below reports.
                pics1(i) = CType(Controls.Item(TxtCtl1(i)), System.Windows.Forms.PictureBox)


                txts2(i) = CType(Controls.Item(TxtCtl2(i)), System.Windows.Forms.Label)
            Next

            For i = 0 To 15

                ' Reparenting makes the label's 0,0 the picture's corner, so hiding the label
                ' exposes exactly that picture.
                pics1(i).Controls.Add(txts2(i))

            Next

            Me.Cursor = New System.Windows.Forms.Cursor(My.Application.Info.DirectoryPath & "\go.ico")

            Randomize()                 '乱数の初期化
            ' Rnd is in [0,1), so NMX falls in 0..Kind-1; e.g. Kind 9 and Rnd 0.5 give Int(4.5) =
            ' 4.
            NMX = Int(Kind * Rnd())        '乱数 変数NMX転送文字列種類-1

            'タイマー間隔をセット
            Me.TMR_SLT1.Interval = HyoInt * 10
            Me.TMR_SLT2.Interval = HyoReach * 10
            Me.TMR_BK3.Interval = DINT3 * 10

            Randomize()                 '乱数の初期化
            NMX = Int(Kind * Rnd())        '乱数 変数NMX転送文字列種類-1

            DRMACT = False

            Test_Run = False

            For i = 0 To Kind - 1

                txts2(i).Text = Kcnt1(i)
                txts2(i).ForeColor = System.Drawing.ColorTranslator.FromWin32(C7_Win2)
                txts2(i).BackColor = System.Drawing.ColorTranslator.FromWin32(C7_Win1)
                pics1(i).BackColor = System.Drawing.ColorTranslator.FromWin32(C7_Win1)
            Next

            ' Boxes beyond Kind are hidden, so loops elsewhere touch only indexes 0..Kind-1.
            For i = Kind To 15
                txts2(i).Visible = False
                pics1(i).Visible = False

            Next


            ' A GmType outside 4, 6, 9, 12 and 16 leaves the form and boxes where the designer put
            ' them.
            Select Case GmType

                Case 4
                    GamenSet_BOX4()
                Case 6
                    GamenSet_BOX6()
                Case 9
                    GamenSet_BOX9()
                Case 12
                    GamenSet_BOX12()
                Case 16
                    GamenSet_BOX16()

            End Select

            ' Must follow the layout because it measures against pics1(0) and sizes labels to
            ' BoxWidth/BoxHeight.
            Call GamenSet_TXT()

            Call GamenSet_GRA()

            ' Runs after the labels were moved into the pictures, so the recursion reaches them
            ' too.
            Call SetAll_Click(Me)

            If DisPlayMode = True Then
                a = MsgBox("ディスプレイモードで実行します！" & vbCrLf & "(自動実行)", vbInformation, "動作情報")

                DISP_TM.Enabled = True

            Else
                DISP_TM.Enabled = False

            End If
        Catch ex As Exception
            ' Any failure above is only reported; the start flags below are still set.
            MsgBox(ex.Message, vbCritical, "LOAD ERR")

        End Try

        UseStop = False
        UseStart = True

        If Zansuu <= 0 Then

            a = MsgBox("残り本数がありません。" & vbCrLf & "データをクリアしてください！" & vbCrLf & "ソフトを終了します。", vbInformation, "終了")

            ' Closing is posted so it runs after Load returns and the form has been shown.
            BeginInvoke(New MethodInvoker(AddressOf Close))    'Load中は表示後に閉じる
        End If


    End Sub

    ''' <summary>
    ''' Hooks MouseDown on every descendant, depth first, but not on the form itself.
    ''' </summary>
    Private Sub SetAll_Click(ByVal ctrl As Control)
        If ctrl.HasChildren = True Then
            For Each c As Control In ctrl.Controls
                SetAll_Click(c)
                AddHandler c.MouseDown, AddressOf AllControl_MouseDown
            Next c
        End If
    End Sub
    ''' <summary>
    ''' The mouse counterpart of KeyDown. Left-click starts when idle or requests a stop;
    ''' right-click skips during a draw. Left-click start does not check DisPlayMode.
    ''' </summary>
    Public Sub AllControl_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        'Enter（スタート）

        If StpChkBrk = True Then
            StpChkBrk = False
            Exit Sub
        End If

        If UseStart = True And e.Button = Windows.Forms.MouseButtons.Left Then
            DRM_Start()
            Exit Sub

        End If

        'UseStart&Y/N
        If UseStop = True And e.Button = Windows.Forms.MouseButtons.Left Then

            KeySX = True

            Exit Sub
        End If

        If e.Button = Windows.Forms.MouseButtons.Right And DRMACT = True Then
            USETIME = 1201
            If CntiStp = True Then CntiChange()
            Exit Sub
        End If


        ' Right-click opens Ata_hyo only when idle and MSRight is set.
        If e.Button = Windows.Forms.MouseButtons.Right And UseStart = True And MSRight = True Then
            Ata_hyo.ShowDialog()
            Exit Sub        'Formload用
        End If

    End Sub
    Private Sub GamenSet_GRA()
        Dim i As Integer
        Dim a As Long
        On Error GoTo L0100 ' 10400
        ' All 16 are cleared first so hidden or reused boxes keep no old image.
        For i = 0 To 15
            pics1(i).Image = Nothing
        Next


        For i = 0 To Kind - 1

            pics1(i).Image = System.Drawing.Image.FromFile(PFNM(i))

        Next


        Exit Sub
        '**********************
L0100:    '10400
        ' Reports the failing file's 1-based position (i = 2 shows 3); files after it are not
        ' loaded.
        a = MsgBox("画像ファイルが不正です！" & vbCrLf & Str(i + 1) & "個目の読み込みでエラーになりました！", vbCritical, "読込エラー")
    End Sub
    Private Sub GamenSet_TXT()
        Dim i As Integer
        Dim j As Integer
        Dim BoxAry As Long
        Dim BoxH As Long
        Dim DiffH As Integer
        Dim TmpFSize As Integer

        ' pics1(0) stands for all cells, since each layout gives every box the same size.
        BoxAry = pics1(0).Width
        BoxH = pics1(0).Height
        DiffH = 10

        For i = 0 To Kind - 1


            If C7_Win_Bold = True Then
                txts2(i).Font = New System.Drawing.Font(C7_Win_Name, 8, FontStyle.Bold)
            Else
                txts2(i).Font = New System.Drawing.Font(C7_Win_Name, 8, FontStyle.Regular)

            End If

            txts2(i).Left = 0
            txts2(i).Top = 0
            ' AutoSize makes Width and Height track the text at each trial font size.
            txts2(i).AutoSize = True
            txts2(i).TextAlign = ContentAlignment.TopLeft

            ' Trial sizes 5, 15, 25 … 495 until the text reaches the cell's height or width.
            For j = 5 To 500 Step 10


                If IsDBNull(txts2(i).Text) = True Then
                    txts2(i).Text = "*"

                End If

                ' Empty text becomes "*" so there is something to measure.
                If txts2(i).Text = "" Then
                    txts2(i).Text = "*"

                End If



                txts2(i).Font = New System.Drawing.Font(txts2(i).Font.FontFamily, j, txts2(i).Font.Style)


                If txts2(i).Height >= BoxH Then
                    ' One step is 10, so this keeps the last trial that fit: fits at 45, overflows
                    ' at 55, giving 45.
                    TmpFSize = j - DiffH
                    Exit For
                End If

                If txts2(i).Width >= BoxAry Then
                    TmpFSize = j - DiffH
                    Exit For
                End If


            Next


            txts2(i).Font = New System.Drawing.Font(txts2(i).Font.FontFamily, TmpFSize, txts2(i).Font.Style)
            ' The label then stops growing, fills the cell and centres the text.
            txts2(i).AutoSize = False
            txts2(i).TextAlign = ContentAlignment.MiddleCenter

            txts2(i).Left = 0
            txts2(i).Top = 0
            txts2(i).Width = BoxWidth
            txts2(i).Height = BoxHeight

            PreFTSIZE(i) = TmpFSize

        Next


    End Sub

    ''' <summary>
    ''' Gives each box back its own text, font size and base colours, undoing the previous result's
    ''' GamenSet_TxtAll and flash; DRM_Start calls it first.
    ''' </summary>
    Private Sub GamenSet_Str()
        Dim i As Integer
        For i = 0 To Kind - 1

            If C7_Win_Bold = True Then
                txts2(i).Font = New System.Drawing.Font(C7_Win_Name, PreFTSIZE(i), FontStyle.Bold)
            Else
                txts2(i).Font = New System.Drawing.Font(C7_Win_Name, PreFTSIZE(i), FontStyle.Regular)

            End If

            txts2(i).BackColor = System.Drawing.ColorTranslator.FromWin32(C7_Win1)
            txts2(i).ForeColor = System.Drawing.ColorTranslator.FromWin32(C7_Win2)

            txts2(i).Text = Kcnt1(i)
            txts2(i).Top = 0
            txts2(i).Left = 0
            txts2(i).Width = BoxWidth
            txts2(i).Height = BoxHeight
        Next

    End Sub

    ''' <summary>
    ''' Every label shows the result box's text at that box's font size; the hidden label stays
    ''' hidden.
    ''' </summary>
    Private Sub GamenSet_TxtAll()

        Dim i As Integer

        For i = 0 To Kind - 1

            If C7_Win_Bold = True Then
                txts2(i).Font = New System.Drawing.Font(C7_Win_Name, PreFTSIZE(NMX), FontStyle.Bold)
            Else
                txts2(i).Font = New System.Drawing.Font(C7_Win_Name, PreFTSIZE(NMX), FontStyle.Regular)

            End If

            txts2(i).Text = Kcnt1(NMX)
            txts2(i).Top = 0
            txts2(i).Left = 0
            txts2(i).Width = BoxWidth
            txts2(i).Height = BoxHeight
        Next

    End Sub

    ''' <summary>
    ''' "/" divides as floating point and the Long assignment rounds half to even: GAM_W 1025 gives
    ''' 512.5 and then 512. Index order: top row 0, 2; bottom row 3, 1.
    ''' </summary>
    Private Sub GamenSet_BOX4()
        Dim i As Integer

        Dim BoxW As Long
        Dim BoxH As Long
        Me.Left = 0
        Me.Top = 0
        Me.Width = GAM_W
        Me.Height = GAM_H
        Me.BackColor = System.Drawing.ColorTranslator.FromWin32(C7_Win1)

        BoxW = GAM_W / 2
        BoxH = GAM_H / 2

        BoxWidth = BoxW
        BoxHeight = BoxH

        For i = 0 To 3

            pics1(i).Width = BoxW
            pics1(i).Height = BoxH

        Next

        pics1(0).Top = 0
        pics1(0).Left = 0
        pics1(1).Top = BoxH
        pics1(1).Left = BoxW
        pics1(2).Top = 0
        pics1(2).Left = BoxW
        pics1(3).Top = BoxH
        pics1(3).Left = 0

    End Sub
    ''' <summary>
    ''' Three by two; top row 4, 0, 2; bottom row 3, 1, 5.
    ''' </summary>
    Private Sub GamenSet_BOX6()

        Dim i As Integer

        Dim BoxW As Long
        Dim BoxH As Long
        Me.Left = 0
        Me.Top = 0
        Me.Width = GAM_W
        Me.Height = GAM_H
        Me.BackColor = System.Drawing.ColorTranslator.FromWin32(C7_Win1)

        BoxW = GAM_W / 3
        BoxH = GAM_H / 2

        BoxWidth = BoxW
        BoxHeight = BoxH

        For i = 0 To 5

            pics1(i).Width = BoxW
            pics1(i).Height = BoxH

        Next
        pics1(4).Top = 0
        pics1(4).Left = 0
        pics1(0).Top = 0
        pics1(0).Left = BoxW
        pics1(2).Top = 0
        pics1(2).Left = BoxW * 2
        pics1(3).Top = BoxH
        pics1(3).Left = 0
        pics1(1).Top = BoxH
        pics1(1).Left = BoxW
        pics1(5).Top = BoxH
        pics1(5).Left = BoxW * 2

    End Sub
    ''' <summary>
    ''' Three by three; rows 2, 5, 7 / 3, 0, 6 / 8, 1, 4.
    ''' </summary>
    Private Sub GamenSet_BOX9()

        Dim i As Integer

        Dim BoxW As Long
        Dim BoxH As Long
        Me.Left = 0
        Me.Top = 0
        Me.Width = GAM_W
        Me.Height = GAM_H
        Me.BackColor = System.Drawing.ColorTranslator.FromWin32(C7_Win1)

        BoxW = GAM_W / 3
        BoxH = GAM_H / 3
        BoxWidth = BoxW
        BoxHeight = BoxH

        For i = 0 To 9

            pics1(i).Width = BoxW
            pics1(i).Height = BoxH

        Next
        pics1(2).Top = 0
        pics1(2).Left = 0
        pics1(5).Top = 0
        pics1(5).Left = BoxW
        pics1(7).Top = 0
        pics1(7).Left = BoxW * 2
        pics1(3).Top = BoxH
        pics1(3).Left = 0
        pics1(0).Top = BoxH
        pics1(0).Left = BoxW
        pics1(6).Top = BoxH
        pics1(6).Left = BoxW * 2
        pics1(8).Top = BoxH * 2
        pics1(8).Left = 0
        pics1(1).Top = BoxH * 2
        pics1(1).Left = BoxW
        pics1(4).Top = BoxH * 2
        pics1(4).Left = BoxW * 2
    End Sub

    ''' <summary>
    ''' Four by three; rows 2, 6, 10, 4 / 9, 0, 1, 7 / 5, 11, 8, 3.
    ''' </summary>
    Private Sub GamenSet_BOX12()

        Dim i As Integer

        Dim BoxW As Long
        Dim BoxH As Long
        Me.Left = 0
        Me.Top = 0
        Me.Width = GAM_W
        Me.Height = GAM_H
        Me.BackColor = System.Drawing.ColorTranslator.FromWin32(C7_Win1)

        BoxW = GAM_W / 4
        BoxH = GAM_H / 3


        BoxWidth = BoxW
        BoxHeight = BoxH


        For i = 0 To 11

            pics1(i).Width = BoxW
            pics1(i).Height = BoxH

        Next

        pics1(2).Top = 0
        pics1(6).Top = 0
        pics1(10).Top = 0
        pics1(4).Top = 0

        pics1(2).Left = 0
        pics1(6).Left = BoxW
        pics1(10).Left = BoxW * 2
        pics1(4).Left = BoxW * 3

        pics1(9).Top = BoxH
        pics1(0).Top = BoxH
        pics1(1).Top = BoxH
        pics1(7).Top = BoxH
        pics1(9).Left = 0
        pics1(0).Left = BoxW
        pics1(1).Left = BoxW * 2
        pics1(7).Left = BoxW * 3

        pics1(5).Top = BoxH * 2
        pics1(11).Top = BoxH * 2
        pics1(8).Top = BoxH * 2
        pics1(3).Top = BoxH * 2
        pics1(5).Left = 0
        pics1(11).Left = BoxW
        pics1(8).Left = BoxW * 2
        pics1(3).Left = BoxW * 3
    End Sub

    ''' <summary>
    ''' Four by four; rows 8, 5, 6, 10 / 14, 0, 3, 13 / 12, 2, 1, 15 / 11, 7, 4, 9.
    ''' </summary>
    Private Sub GamenSet_BOX16()

        Dim i As Integer

        Dim BoxW As Long
        Dim BoxH As Long
        Me.Left = 0
        Me.Top = 0
        Me.Width = GAM_W
        Me.Height = GAM_H
        Me.BackColor = System.Drawing.ColorTranslator.FromWin32(C7_Win1)

        BoxW = GAM_W / 4
        BoxH = GAM_H / 4


        BoxWidth = BoxW
        BoxHeight = BoxH


        For i = 0 To 15

            pics1(i).Width = BoxW
            pics1(i).Height = BoxH

        Next


        pics1(8).Top = 0
        pics1(5).Top = 0
        pics1(6).Top = 0
        pics1(10).Top = 0

        pics1(8).Left = 0
        pics1(5).Left = BoxW
        pics1(6).Left = BoxW * 2
        pics1(10).Left = BoxW * 3

        pics1(14).Top = BoxH
        pics1(0).Top = BoxH
        pics1(3).Top = BoxH
        pics1(13).Top = BoxH
        pics1(14).Left = 0
        pics1(0).Left = BoxW
        pics1(3).Left = BoxW * 2
        pics1(13).Left = BoxW * 3

        pics1(12).Top = BoxH * 2
        pics1(2).Top = BoxH * 2
        pics1(1).Top = BoxH * 2
        pics1(15).Top = BoxH * 2
        pics1(12).Left = 0
        pics1(2).Left = BoxW
        pics1(1).Left = BoxW * 2
        pics1(15).Left = BoxW * 3

        pics1(11).Top = BoxH * 3
        pics1(7).Top = BoxH * 3
        pics1(4).Top = BoxH * 3
        pics1(9).Top = BoxH * 3
        pics1(11).Left = 0
        pics1(7).Left = BoxW
        pics1(4).Left = BoxW * 2
        pics1(9).Left = BoxW * 3


    End Sub

    Private Sub DRM_Start()
        Dim a As Long

        ' The flags go first, so input arriving during the draw is routed to stop or skip
        ' handling, not a restart.
        DRMACT = True           '転送動作中フラグ
        UseStart = False
        UseStop = False

        Iconlevel = 1
        Me.Cursor = System.Windows.Forms.Cursors.No

        Call GamenSet_Str()


        Randomize()
        ' Each draw has a one-in-seven chance of a notice and of incrementing TEST_cnt; at 10 or
        ' more the program ends.
        If DemSet Then
            If Int(7 * Rnd()) = 0 Then
                a = MsgBox("このソフトは試用版です。正規のＩＤを取得してください。 " & vbCrLf & "ＩＤの取得方法はヘルプをご覧ください。", vbCritical, "制限")
                TEST_cnt = TEST_cnt + 1

                If Int(Rnd() * (10 - TEST_cnt)) = 0 Then
                    a = MsgBox("このソフトはシェアウェアであり、現在未送金です。" & vbCrLf & "試用の範囲を越えた使用はできません。", vbCritical, "制限")
                End If

            End If

            If TEST_cnt >= 10 Then
                a = MsgBox("試用版の連続使用はできません。正規のＩＤを取得してください。 " & vbCrLf & "使用しない場合はソフトを消去してください。" & vbCrLf & "処理を終了します。", vbCritical, "制限")
                End
            End If
        End If

        ' Checked again before every draw, not only at load.
        If Zansuu <= 0 Then
            a = MsgBox("残り本数がなくなりました。" & vbCrLf & "ソフトを終了します。", vbInformation, "終了")
            Me.Close()
            Exit Sub
        End If


        Call 確率ADJ()

        If LogUse = True Then
            Call LogWrite()
        End If

        KeySX = False
        ' Also clears KeySX so a stop request from the last draw does not end this one at once.
        USETIME = 0     '前回のTab・右クリック分を戻す

        Call MAINROLL()       '転送動作メインルーチンへ

        If FcEnd = True Then Exit Sub


    End Sub
    Private Sub MAINROLL()

        ' States: 1 spin, 2 stop requested, 3 stopped, 4 and 5 reach, 6 show result, 7 and 8
        ' flash, 9 done. The loop handles 1, 3, 4, 6 and 7; timer ticks turn 2, 5 and 8 into 3, 6
        ' and 9.
        SyoriNo = 1
        開始 = timeGetTime()
        TMR_SLT1.Enabled = True
        Call SndGO(0)


L300:
        If SyoriNo = 1 Then
            停止 = timeGetTime()
            経過 = USETIME + TMkeika(開始, 停止) / 1000

            If (経過 >= StpTime Or KeySX = True) And SyoriNo = 1 Then SyoriNo = 2
        End If
        If SyoriNo = 3 Then

            ' Without reach the loop goes straight to the result at SDX.
            If StpReach = False Then
                NMX = SDX
                SyoriNo = 6
            Else
                開始2 = timeGetTime()
                ' The reach timer alternates boxes until RehTime passes; the loop then sets 5 and
                ' the next tick ends it.
                TMR_SLT2.Enabled = True
                Call SndSTP()
                Call SndGO(4)
                SyoriNo = 4
            End If

        End If
        If SyoriNo = 4 Then
            停止2 = timeGetTime()
            経過2 = TMkeika(開始2, 停止2) / 1000
            If 経過2 >= RehTime Then SyoriNo = 5
        End If

        If SyoriNo = 6 Then

            ' Stopped before any restart so the flash begins from a fresh timer.
            TMR_BK3.Enabled = False
            DRMACT = False
            NMX = SDX
            Call MGSet3(NMX)
            Call GamenSet_TxtAll()
            Call SndSTP()
            ' The result sound index is Kcnt2(SDX) + 1; index 0 is the spin sound and 4 the reach
            ' sound.
            Call SndGO(Kcnt2(SDX) + 1)
            ' Without StpFrsh, the loop skips the flash and ends.
            If StpFrsh Then
                開始3 = timeGetTime()
                TMR_BK3.Enabled = True
                SyoriNo = 7
            Else
                SyoriNo = 9
            End If

        End If
        If SyoriNo = 7 Then
            停止3 = timeGetTime()
            経過3 = TMkeika(開始3, 停止3) / 1000
            ' The flash lasts FrhTime; the next TMR_BK3 tick restores colours and sets 9.
            If 経過3 >= (FrhTime) Then SyoriNo = 8
        End If

        ' Timer Tick events are dispatched only through DoEvents here, so this line is what lets
        ' the timers advance.
        Threading.Thread.Sleep(10)
        Application.DoEvents()

        ' A key or mouse handler run from DoEvents may have closed the form; leave here so no
        ' later step runs on the closed form.
        If FcEnd = True Then
            Me.Close()
            Exit Sub
        End If


        ' After more than one second of spin, stop input opens and the stop cursor appears once.
        If 経過 > 1 And Iconlevel = 1 And KeyStpUse = True Then

            Iconlevel = 2
            UseStop = True
            Me.Cursor = New System.Windows.Forms.Cursor(My.Application.Info.DirectoryPath & "\stop.ico")

        End If

        ' From state 2 on, stop input closes and the cursor returns to No.
        If SyoriNo >= 2 Then
            Me.Cursor = System.Windows.Forms.Cursors.No
            Iconlevel = 3
            UseStop = False

        End If

        If SyoriNo <> 9 Then GoTo L300

        Me.Cursor = System.Windows.Forms.Cursors.No
        ' Holds the result FrzTime × 1000 before start input reopens.
        TMwaitMM(FrzTime * 1000)
        Call MGSet3(NMX)

        DRMACT = False
        KeySX = False

        ' Idle state restored; the next Enter or left-click starts a new draw.
        UseStart = True
        Me.Cursor = New System.Windows.Forms.Cursor(My.Application.Info.DirectoryPath & "\go.ico")
        DRMACT = False

        ' Display mode re-arms DISP_TM for the next automatic start.
        If DisPlayMode = True Then
            'ディスプレイモードの場合は再スタート
            DISP_TM.Enabled = True

        End If

    End Sub
    ''' <summary>
    ''' Shows the previously hidden label and hides NM's. E.g. PreNMX 2, NM 5: label 2 shown, 5
    ''' hidden, PreNMX becomes 5. Calling again with 5 leaves 5 hidden. Always returns 0.
    ''' </summary>
    Public Function MGSet3(ByVal NM As Integer) As Long
        MGSet3 = 0

        txts2(PreNMX).Visible = True
        txts2(NM).Visible = False
        PreNMX = NM

    End Function


    Private Sub TMR_SLT1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TMR_SLT1.Tick

        ' PreNMX already equals NMX here, so this call leaves that label hidden; the visible
        ' change comes from the second call.
        MGSet3(NMX)       'Label.Captionの表示を消す
        Randomize()                                 '乱数の初期化
L0100:    '  10140
        ' Redrawn until different, so consecutive ticks never highlight the same box twice.
        NMX2 = Int(Rnd() * Kind)                                '乱数 変数NMX転送文字列種類-1
        If NMX2 = NMX Then GoTo L0100

        NMX = NMX2

        MGSet3(NMX)          'Label.Captionを表示する

        ' The stop takes effect only after a final box is drawn; MAINROLL then replaces it with
        ' SDX.
        If SyoriNo = 2 Then
            TMR_SLT1.Enabled = False
            SyoriNo = 3
        End If

    End Sub

    Private Sub TMR_SLT2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TMR_SLT2.Tick
        'REACH、またはREACH～RCH1（フラッシュするセル）順番に変化
        '２ＣのREACH、またはREACH～RCH1（フラッシュするセル）順番に変化


        MGSet3(NMX)       'Label.Captionの表示を消す

        ' RchUse 0 alternates SDX and SDX2; RchUse 1 cycles SDX, SDX2, SDX3; any other current box
        ' jumps to SDX.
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
        MGSet3(NMX)          'Label.Captionを表示する

        ' Ends the reach after one more move; MAINROLL then overwrites NMX with SDX.
        If SyoriNo = 5 Then
            TMR_SLT2.Enabled = False
            SyoriNo = 6
        End If

    End Sub

    Private Sub TMR_BK3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TMR_BK3.Tick

        ' From 0 the phases run 1, 2, 0, 1 …
        If NMX3 < 2 Then
            NMX3 = NMX3 + 1
        Else
            NMX3 = 0
        End If


        For i As Integer = 0 To Kind - 1

            txts2(i).BackColor = System.Drawing.ColorTranslator.FromWin32(BCK1(NMX3 + 6))
            txts2(i).ForeColor = System.Drawing.ColorTranslator.FromWin32(FCK1(NMX3 + 6))

        Next

        ' The final tick restores base colours and re-hides the result label.
        If SyoriNo = 8 Then
            TMR_BK3.Enabled = False
            SyoriNo = 9

            For i As Integer = 0 To Kind - 1

                txts2(i).ForeColor = System.Drawing.ColorTranslator.FromWin32(C7_Win2)
                txts2(i).BackColor = System.Drawing.ColorTranslator.FromWin32(C7_Win1)

            Next
            MGSet3(NMX)
        End If

    End Sub

    ''' <summary>
    ''' DispCnt counts idle ticks from 0; on the fourth idle tick it is 3, and the timer stops and a
    ''' draw starts. Any tick during a draw resets the count.
    ''' </summary>
    Private Sub DISP_TM_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DISP_TM.Tick

        If DRMACT = False Then
            If DispCnt >= 3 Then

                DISP_TM.Enabled = False
                Call DRM_Start()
                DispCnt = 0
                Exit Sub
            End If
        Else
            DispCnt = 0

        End If
        DispCnt = DispCnt + 1

    End Sub

End Class
