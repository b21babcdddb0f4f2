''' <summary>
''' Runs an on-screen draw on a grid of up to 16 picture boxes, each holding a label. The highlight
''' hops at random among the first Kind boxes on TMR_SLT1, may then alternate among SDX, SDX2 and
''' SDX3 on TMR_SLT2, and then lands on SDX and can flash on TMR_BK3. MAINROLL is a polling loop
''' that runs on the UI thread and moves SyoriNo through phases 1 to 9. The timer ticks move some
''' phases forward themselves (2→3, 5→6, 8→9), so the loop and the ticks have to take turns through
''' DoEvents. DRMACT, UseStart, UseStop, KeySX and FcEnd carry input from the key and mouse handlers
''' into the loop. Load must run first, because it fills the control arrays that every other method
''' indexes.
''' </summary>
Public Class kz_m2
    Dim Test_Run As Boolean
    Dim TxtNam(11) As String
    Private DRMACT As Boolean
    Dim NMX As Integer
    Dim NMX2 As Integer
    Dim NMX3 As Integer
    ''' <summary>
    ''' These stay untyped and hold timeGetTime readings and elapsed seconds for three phases:
    ''' hopping (phase 1), reach (phase 4) and flashing (phase 7).
    ''' </summary>
    Dim 開始, 停止, 経過, 開始2, 停止2, 経過2, 開始3, 停止3, 経過3
    ''' <summary>
    ''' Seconds added to the phase-1 elapsed time. Tab or a right click during a draw sets it to
    ''' 1201, so 1201 plus, say, 0.3 s ends phase 1 on the next pass for any StpTime below that.
    ''' </summary>
    Dim USETIME As Integer
    ''' <summary>
    ''' Only cleared here. While it is True, the next mouse press, or a key press that gets as far
    ''' as this check, is used up to clear it.
    ''' </summary>
    Dim StpChkBrk As Boolean

    ''' <summary>
    ''' Phase of the current draw (1–9). MAINROLL and the three timer ticks each move it forward at
    ''' fixed points.
    ''' </summary>
    Dim SyoriNo As Short
    Dim MSGCNT As Integer
    ''' <summary>
    ''' Manual stop request, set by Enter or a left click while UseStop is on. It is read only in
    ''' phase 1.
    ''' </summary>
    Dim KeySX As Boolean
    ''' <summary>
    ''' Forced end. MAINROLL checks it on every pass and closes the form.
    ''' </summary>
    Dim FcEnd As Boolean
    Dim UseStop As Boolean
    Dim UseStart As Boolean
    ''' <summary>
    ''' 1 when a draw starts, 2 once the stop cursor is shown, 3 from phase 2 on. The value 1 makes
    ''' the stop-cursor switch happen once.
    ''' </summary>
    Dim Iconlevel As Short
    ''' <summary>
    ''' Counts DISP_TM ticks while no draw is running.
    ''' </summary>
    Dim DispCnt As Integer

    ''' <summary>
    ''' Names of the controls PIC0–PIC15 and lb0–lb15. Only indexes 0 to 15 are filled.
    ''' </summary>
    Dim TxtCtl1(16) As String
    Dim TxtCtl2(16) As String
    Dim pics1(16) As PictureBox
    Dim txts2(16) As Label

    Private Sub kz_m2_Disposed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Disposed
        ' Clears the shared KidouMode once the form has been disposed.
        KidouMode = 0
    End Sub
    Private Sub kz_m2_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        SndSTP()
    End Sub
    ''' <summary>
    ''' The instance is disposed before this returns, so a caller must not show it again.
    ''' </summary>
    Public Shadows Function ShowDialog() As DialogResult
        ShowDialog = MyBase.ShowDialog()
        Dispose()       '抽選中に閉じても、ShowDialogが戻ってから破棄する
    End Function
    Private Sub kz_m2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        ' During a draw Esc asks for confirmation first. FcEnd lets the running MAINROLL loop stop
        ' on its next pass.
        If e.KeyCode = Keys.Escape Then
            If DRMACT Then
                Dim ANS As Long
                ANS = MsgBox("強制終了しますか？", vbYesNo + vbQuestion + vbCritical, "確認")
                If ANS = vbYes Then
                    FcEnd = True
                    Me.Close()
                    Exit Sub
                Else
                End If
            Else
                FcEnd = True        '当選表示・フラッシュ中のループも終える
                Me.Close() : Exit Sub
            End If
        End If

        ' UseStop is only turned on by MAINROLL after about 1 s of phase 1, and only when
        ' KeyStpUse is set.
        If UseStop And KeyStpUse And e.KeyCode = Keys.Enter Then
            KeySX = True : Exit Sub
        End If

        ' Start keys only act while idle and outside display mode, where DISP_TM starts draws
        ' instead.
        If UseStart Then
            If e.KeyCode = Keys.Enter And DisPlayMode = False Then
                DRM_Start() : Exit Sub
            End If

            If e.KeyCode = Keys.Space And DisPlayMode = False Then
                Ata_hyo.ShowDialog()
                Exit Sub
            End If
        End If
        If StpChkBrk Then
            StpChkBrk = False : Exit Sub
        End If
        ' Forces phase 1 to end through USETIME. It only acts while DRMACT is set.
        If e.KeyCode = Keys.Tab And DRMACT Then
            USETIME = 1201
            If CntiStp Then
                CntiChange() : Exit Sub
            End If
        End If

    End Sub

    Private Sub kz_m2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Cuts flicker, since box colours change on every timer tick.
        SetStyle(ControlStyles.DoubleBuffer, True)
        SetStyle(ControlStyles.UserPaint, True)
        SetStyle(ControlStyles.AllPaintingInWmPaint, True)

        Dim I As Integer
        Dim NX1, NW As Long
        Try

            FcEnd = False
            KanriRead()
            DataRead()

            ' Every control from PIC0 to PIC15 and lb0 to lb15 must exist on the form. If one is
            ' missing, a later step fails and the Catch shows LOAD ERR.
            For I = 0 To 15

                TxtCtl1(I) = "PIC" & (I)
                TxtCtl2(I) = "lb" & (I)

            Next

            For I = 0 To 15
                pics1(I) = Me.Controls.Item(TxtCtl1(I))
                txts2(I) = Me.Controls.Item(TxtCtl2(I))
            Next

            ' Each label moves into its box, so the Left and Top set in GamenSet_TXT are relative
            ' to that box.
            For I = 0 To 15
                pics1(I).Controls.Add(txts2(I))
            Next

            ' Intervals are given in tens of milliseconds: HyoInt 5 gives a hop every 50 ms.
            TMR_SLT1.Interval = HyoInt * 10
            TMR_SLT2.Interval = HyoReach * 10

            Randomize()
            ' The first highlight index is 0 to Kind−1, because Rnd() is below 1.
            NMX = Int(Kind * Rnd())
            TMR_BK3.Interval = DINT3 * 10
            DRMACT = False
            Test_Run = False

            Dim sPath As String
            sPath = My.Application.Info.DirectoryPath

            Me.Cursor = New System.Windows.Forms.Cursor(sPath & "\go.ico")

            ' Boxes from index Kind up are hidden. Kind 9 hides 9 to 15.
            For I = Kind To 15

                pics1(I).Visible = False
                txts2(I).Visible = False

            Next

            For I = 0 To Kind - 1

                txts2(I).Text = Kcnt1(I)
                txts2(I).ForeColor = System.Drawing.ColorTranslator.FromWin32(Col_Win2)
                pics1(I).BackColor = System.Drawing.ColorTranslator.FromWin32(Col_Win1)

            Next

            ' Any other GmType leaves the boxes where the designer placed them.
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

            GamenSet_TXT()

            ' MouseDown is hooked on every child control, so a click on any box or label starts or
            ' stops the draw.
            SetAll_Click(Me)

            If DisPlayMode Then

                NX1 = MsgBox("ディスプレイモードで実行します！" & vbCrLf & "(自動実行)", vbInformation, "情報")

                DISP_TM.Enabled = True
            Else
                DISP_TM.Enabled = False

            End If

        Catch ex As Exception
            NX1 = MsgBox(ex.Message, vbExclamation, "LOAD ERR")
        End Try

        ' These run even after a load error, so the form still accepts a start.
        UseStop = False
        UseStart = True

        If Zansuu <= 0 Then
            NW = MsgBox("残り本数がありません。" & vbCrLf & "データをクリアしてください！" & vbCrLf & "ソフトを終了します。", vbInformation, "終了")
            BeginInvoke(New MethodInvoker(AddressOf Close))    'Load中は表示後に閉じる
        End If

    End Sub

    ''' <summary>
    ''' Fits each label's font to its box. The size grows from 5 pt in 10-pt steps until the label's
    ''' height or width reaches the box, then drops back by HOSEI1. Example: the height is first
    ''' reached at 65 pt, giving 60 (regular) or 45 (italic).
    ''' </summary>
    Private Sub GamenSet_TXT()

        Dim I, K As Integer
        Dim WWW, HHH As Long
        Dim HOSEI1, STSIZEMIN As Integer
        WWW = pics1(0).Width
        HHH = pics1(0).Height

        If BF_Italic(0) = False Then
            HOSEI1 = 5
        Else
            HOSEI1 = 20
        End If

        For I = 0 To Kind - 1

            If BF_Bold(0) Then
                txts2(I).Font = New Font(BF_Name(0), 8, FontStyle.Bold)
            Else
                txts2(I).Font = New Font(BF_Name(0), 8, FontStyle.Regular)

            End If

            txts2(I).Left = 0
            txts2(I).Top = 0

            ' If neither limit is reached by 795, STSIZEMIN keeps the value found for the previous
            ' label.
            For K = 5 To 800 Step 10
                If IsDBNull(txts2(I).Text) Then txts2(I).Text = "*"
                ' Empty text becomes "*" so there is something to measure.
                If txts2(I).Text = "" Then txts2(I).Text = "*"
                txts2(I).Font = New Font(txts2(I).Font.FontFamily, K, txts2(I).Font.Style)

                If txts2(I).Height >= HHH Then
                    STSIZEMIN = K - HOSEI1
                    Exit For
                Else
                    If txts2(I).Width >= WWW Then

                        STSIZEMIN = K - HOSEI1
                        Exit For
                    End If
                End If

            Next

            txts2(I).Font = New Font(txts2(I).Font.FontFamily, STSIZEMIN, txts2(I).Font.Style)
            ' Centres the label in its box. A box 300 wide with a label 200 wide gives Left 50.
            txts2(I).Left = (WWW - txts2(I).Width) / 2
            txts2(I).Top = (HHH - txts2(I).Height) / 2

        Next

    End Sub

    Private Sub GamenSet_BOX4()
        Dim I As Integer
        Dim TW1, TH1 As Long

        Me.Left = 0
        Me.Top = 0
        Me.Width = GAM_W
        Me.Height = GAM_H
        Me.BackColor = System.Drawing.ColorTranslator.FromWin32(Col_Win1)

        ' A Double assigned to Long rounds to even, so a GAM_W of 1025 gives 512.
        TW1 = GAM_W / 2
        TH1 = GAM_H / 2

        For I = 0 To 3
            pics1(I).Width = TW1
            pics1(I).Height = TH1
            pics1(I).BackColor = System.Drawing.ColorTranslator.FromWin32(BF_Bcol(0))
        Next

        ' Indexes are placed out of order. Reading left to right, top row is 0, 2 and bottom row
        ' is 3, 1.
        pics1(0).Top = 0 : pics1(0).Left = 0
        pics1(1).Top = TH1 : pics1(1).Left = TW1
        pics1(2).Top = 0 : pics1(2).Left = TW1
        pics1(3).Top = TH1 : pics1(3).Left = 0

    End Sub

    Private Sub GamenSet_BOX6()
        Dim I As Integer
        Dim TW1, TH1 As Long

        Me.Left = 0
        Me.Top = 0
        Me.Width = GAM_W
        Me.Height = GAM_H
        Me.BackColor = System.Drawing.ColorTranslator.FromWin32(Col_Win1)

        TW1 = GAM_W / 3
        TH1 = GAM_H / 2

        For I = 0 To 5
            pics1(I).Width = TW1
            pics1(I).Height = TH1
            pics1(I).BackColor = System.Drawing.ColorTranslator.FromWin32(BF_Bcol(0))

        Next

        ' Top row is 4, 0, 2 and bottom row is 3, 1, 5, which puts index 0 in the top middle.
        pics1(4).Top = 0 : pics1(4).Left = 0
        pics1(0).Top = 0 : pics1(0).Left = TW1
        pics1(2).Top = 0 : pics1(2).Left = 2 * TW1
        pics1(3).Top = TH1 : pics1(3).Left = 0
        pics1(1).Top = TH1 : pics1(1).Left = TW1
        pics1(5).Top = TH1 : pics1(5).Left = 2 * TW1

    End Sub

    Private Sub GamenSet_BOX9()
        Dim I As Integer
        Dim TW1, TH1 As Long

        Me.Left = 0
        Me.Top = 0
        Me.Width = GAM_W
        Me.Height = GAM_H
        Me.BackColor = System.Drawing.ColorTranslator.FromWin32(Col_Win1)

        TW1 = GAM_W / 3
        TH1 = GAM_H / 3

        For I = 0 To 9
            pics1(I).Width = TW1
            pics1(I).Height = TH1
            pics1(I).BackColor = System.Drawing.ColorTranslator.FromWin32(BF_Bcol(0))

        Next

        ' Rows are 2,5,7 / 3,0,6 / 8,1,4, with index 0 in the centre.
        pics1(2).Top = 0 : pics1(2).Left = 0
        pics1(5).Top = 0 : pics1(5).Left = TW1
        pics1(7).Top = 0 : pics1(7).Left = 2 * TW1
        pics1(3).Top = TH1 : pics1(3).Left = 0
        pics1(0).Top = TH1 : pics1(0).Left = TW1
        pics1(6).Top = TH1 : pics1(6).Left = 2 * TW1
        pics1(8).Top = 2 * TH1 : pics1(8).Left = 0
        pics1(1).Top = 2 * TH1 : pics1(1).Left = TW1
        pics1(4).Top = 2 * TH1 : pics1(4).Left = 2 * TW1

    End Sub

    Private Sub GamenSet_BOX12()
        Dim I As Integer
        Dim TW1, TH1 As Long

        Me.Left = 0
        Me.Top = 0
        Me.Width = GAM_W
        Me.Height = GAM_H
        Me.BackColor = System.Drawing.ColorTranslator.FromWin32(Col_Win1)

        TW1 = GAM_W / 4
        TH1 = GAM_H / 3

        For I = 0 To 11
            pics1(I).Width = TW1
            pics1(I).Height = TH1
            pics1(I).BackColor = System.Drawing.ColorTranslator.FromWin32(BF_Bcol(0))
        Next

        ' Rows are 2,6,10,4 / 9,0,1,7 / 5,11,8,3.
        pics1(2).Top = 0 : pics1(6).Top = 0 : pics1(10).Top = 0 : pics1(4).Top = 0
        pics1(2).Left = 0 : pics1(6).Left = TW1 : pics1(10).Left = 2 * TW1 : pics1(4).Left = 3 * TW1
        pics1(9).Top = TH1 : pics1(0).Top = TH1 : pics1(1).Top = TH1 : pics1(7).Top = TH1
        pics1(9).Left = 0 : pics1(0).Left = TW1 : pics1(1).Left = 2 * TW1 : pics1(7).Left = 3 * TW1
        pics1(5).Top = 2 * TH1 : pics1(11).Top = 2 * TH1 : pics1(8).Top = 2 * TH1 : pics1(3).Top = 2 * TH1
        pics1(5).Left = 0 : pics1(11).Left = TW1 : pics1(8).Left = 2 * TW1 : pics1(3).Left = 3 * TW1

    End Sub

    Private Sub GamenSet_BOX16()
        Dim I As Integer

        Dim TW1, TH1 As Long

        Me.Left = 0
        Me.Top = 0
        Me.Width = GAM_W
        Me.Height = GAM_H
        Me.BackColor = System.Drawing.ColorTranslator.FromWin32(Col_Win1)

        TW1 = GAM_W / 4
        TH1 = GAM_H / 4

        For I = 0 To 15
            pics1(I).Width = TW1
            pics1(I).Height = TH1
            pics1(I).BackColor = System.Drawing.ColorTranslator.FromWin32(BF_Bcol(0))
        Next

        ' Rows are 8,5,6,10 / 14,0,3,13 / 12,2,1,15 / 11,7,4,9.
        pics1(8).Top = 0 : pics1(5).Top = 0 : pics1(6).Top = 0 : pics1(10).Top = 0
        pics1(8).Left = 0 : pics1(5).Left = TW1 : pics1(6).Left = 2 * TW1 : pics1(10).Left = 3 * TW1
        pics1(14).Top = TH1 : pics1(0).Top = TH1 : pics1(3).Top = TH1 : pics1(13).Top = TH1
        pics1(14).Left = 0 : pics1(0).Left = TW1 : pics1(3).Left = 2 * TW1 : pics1(13).Left = 3 * TW1
        pics1(12).Top = 2 * TH1 : pics1(2).Top = 2 * TH1 : pics1(1).Top = 2 * TH1 : pics1(15).Top = 2 * TH1
        pics1(12).Left = 0 : pics1(2).Left = TW1 : pics1(1).Left = 2 * TW1 : pics1(15).Left = 3 * TW1
        pics1(11).Top = 3 * TH1 : pics1(7).Top = 3 * TH1 : pics1(4).Top = 3 * TH1 : pics1(9).Top = 3 * TH1
        pics1(11).Left = 0 : pics1(7).Left = TW1 : pics1(4).Left = 2 * TW1 : pics1(9).Left = 3 * TW1

    End Sub

    ''' <summary>
    ''' Recurses first, then adds the handler to each child. The control passed in, here the form,
    ''' gets no handler of its own.
    ''' </summary>
    Private Sub SetAll_Click(ByVal ctrl As Control)
        Dim sub_ctrl As Control
        If ctrl.HasChildren Then
            For Each sub_ctrl In ctrl.Controls
                SetAll_Click(sub_ctrl)
                AddHandler sub_ctrl.MouseDown, AddressOf AllControl_MouseDown
            Next
        End If
    End Sub

    ''' <summary>
    ''' Checks run in order, and the first match exits: pending StpChkBrk, left-click start,
    ''' left-click stop, right click during a draw, then a right click while idle with MSRight
    ''' showing Ata_hyo.
    ''' </summary>
    Public Sub AllControl_MouseDown(ByVal sender As Object, _
     ByVal e As System.Windows.Forms.MouseEventArgs)

        If StpChkBrk Then
            StpChkBrk = False : Exit Sub
        End If

        If UseStart And e.Button = System.Windows.Forms.MouseButtons.Left Then
            DRM_Start() : Exit Sub
        End If

        If UseStop And e.Button = System.Windows.Forms.MouseButtons.Left Then
            KeySX = True : Exit Sub
        End If

        If e.Button = System.Windows.Forms.MouseButtons.Right And DRMACT Then
            USETIME = 1201 : If CntiStp Then CntiChange()
            Exit Sub
        End If

        If e.Button = System.Windows.Forms.MouseButtons.Right And UseStart And MSRight Then
            Ata_hyo.ShowDialog()
            Exit Sub
        End If


    End Sub

    ''' <summary>
    ''' In demo mode each call shows a notice 20% of the time. MSGCNT is kept for the form's
    ''' lifetime, and the fifth notice closes the form.
    ''' </summary>
    Private Sub MSGHYO()

        Dim NX As Short

        Randomize()

        If DemSet Then
            If Rnd() < 0.2 Then
                NX = MsgBox("このソフトは試用版です。正規のＩＤを取得してください。 " & vbCrLf _
                        & "ＩＤの取得方法はヘルプをご覧ください。", vbCritical, "制限")
                MSGCNT = MSGCNT + 1
                If MSGCNT >= 5 Then
                    NX = MsgBox("試用制限を超えました。処理を終了します。", vbCritical, "制限")
                    Me.Close()
                    Exit Sub
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Loops back to label 10 until SyoriNo is 9, sleeping 10 ms and pumping messages on each pass.
    ''' Phase 1 hops until time or a stop request gives 2. The next TMR_SLT1 tick sets 3. Phase 3
    ''' goes to 6, or to reach phase 4 when StpReach is set. Phase 4 lasts RehTime, then 5. The next
    ''' TMR_SLT2 tick sets 6. Phase 6 lands on SDX and, when StpFrsh is set, flashes in phase 7 for
    ''' FrhTime, then 8. The next TMR_BK3 tick sets 9.
    ''' </summary>
    Private Sub MAINROLL()
        SyoriNo = 1

        開始 = timeGetTime()
        TMR_SLT1.Enabled = True

        SndGO(0)

10:     If SyoriNo = 1 Then
            停止 = timeGetTime()
            経過 = USETIME + TMkeika(開始, 停止) / 1000#
            ' Elapsed milliseconds are divided by 1000 into seconds. For example, 2500 ms with
            ' USETIME 0 compares 2.5 against StpTime.
            If (経過 >= StpTime Or KeySX) And SyoriNo = 1 Then
                SyoriNo = 2
            End If
        End If

        If SyoriNo = 3 Then
            If StpReach = False Then
                SyoriNo = 6
            Else
                開始2 = timeGetTime()
                TMR_SLT2.Enabled = True
                SndSTP()
                SndGO(4)
                SyoriNo = 4
            End If
        End If

        If SyoriNo = 4 Then
            停止2 = timeGetTime()
            経過2 = TMkeika(開始2, 停止2) / 1000#
            If 経過2 >= RehTime Then
                SyoriNo = 5
            End If
        End If

        Dim NUMBER As Long
        ' The box last lit goes back to style 0 unless it already is SDX. SDX then gets style 1,
        ' and the sound index is Kcnt2(SDX)+1.
        If SyoriNo = 6 Then
            TMR_BK3.Enabled = False
            DRMACT = False

            If NMX <> SDX Then
                NUMBER = MGSet(NMX, 0)
            End If

            NMX = SDX
            NUMBER = MGSet(NMX, 1)
            SndSTP()
            SndGO(Kcnt2(SDX) + 1)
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
            経過3 = TMkeika(開始3, 停止3) / 1000#
            If 経過3 >= FrhTime Then
                SyoriNo = 8
            End If
        End If

        ' The loop runs on the UI thread, so without DoEvents no tick or input would run and
        ' phases 2, 5 and 8 would never move on.
        System.Threading.Thread.Sleep(10)
        Application.DoEvents()

        ' Close only closes here. Disposal waits until ShowDialog returns.
        If FcEnd = True Then
            Me.Close() : Exit Sub
        End If

        ' 経過 is only updated in phase 1, so the stop cursor can only appear there, and only once
        ' because Iconlevel moves past 1.
        If 経過 > 1 And Iconlevel = 1 And KeyStpUse Then
            Iconlevel = 2 : UseStop = True
            Dim sPath As String
            sPath = My.Application.Info.DirectoryPath
            Me.Cursor = New System.Windows.Forms.Cursor(sPath & "\stop.ico")
        End If

        If SyoriNo >= 2 Then
            Me.Cursor = System.Windows.Forms.Cursors.No
            Iconlevel = 3 : UseStop = False
        End If
        If SyoriNo <> 9 Then GoTo 10

        Me.Cursor = System.Windows.Forms.Cursors.No

        ' Holds the result for FrzTime seconds, then applies style 2 to the winner and allows a
        ' new start.
        TMwaitMM(1000 * FrzTime)
        NUMBER = MGSet(NMX, 2)
        DRMACT = False : KeySX = False : UseStart = True
        Dim sPath2 As String
        sPath2 = My.Application.Info.DirectoryPath
        Me.Cursor = New System.Windows.Forms.Cursor(sPath2 & "\go.ico")

        DRMACT = False

        ' Display mode restarts its timer so the next draw starts by itself.
        If DisPlayMode = True Then
            DISP_TM.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' MAINROLL runs inside this call, so the key, mouse or timer handler that called it only
    ''' returns when the draw ends. UseStart false keeps events pumped meanwhile from starting a
    ''' second draw.
    ''' </summary>
    Private Sub DRM_Start()

        Dim NX As Long

        DRMACT = True
        UseStart = False : UseStop = False : Iconlevel = 1
        Me.Cursor = Cursors.No

        Randomize()
        If DemSet Then
            ' Int(7*Rnd()) is 0 for one Rnd value in seven. The second notice has odds of
            ' 1/(10−TEST_cnt), for example 1/9 when TEST_cnt is 1. It always shows at 10, and then
            ' End stops the whole program.
            If Int(7 * Rnd()) = 0 Then
                NX = MsgBox("このソフトは試用版です。正規のＩＤを取得してください。 " & vbCrLf _
                        & "ＩＤの取得方法はヘルプをご覧ください。", vbCritical, "制限")
                TEST_cnt = TEST_cnt + 1
                If Int(Rnd() * (10 - TEST_cnt)) = 0 Then
                    NX = MsgBox("このソフトはシェアウェアであり、現在未送金です。" & vbCrLf _
                            & "試用の範囲を越えた使用はできません。", vbCritical, "制限")
                End If
            End If
            If TEST_cnt >= 10 Then
                NX = MsgBox("試用版の連続使用はできません。正規のＩＤを取得してください。 " & vbCrLf _
                        & "使用しない場合はソフトを消去してください。" & vbCrLf _
                        & "処理を終了します。", vbCritical, "制限")
                End
            End If

        End If

        ' Checked on every start, before 確率ADJ and LogWrite.
        If Zansuu <= 0 Then

            NX = MsgBox("残り本数がなくなりました。" & vbCrLf & "ソフトを終了します。", vbInformation, "終了")
            Me.Close()
            Exit Sub

        End If

        確率ADJ()

        If LogUse = True Then
            LogWrite()
        End If

        ' KeySX and USETIME are cleared so a stop press, Tab or right click left from the last run
        ' cannot end this one at once.
        KeySX = False
        USETIME = 0
        MAINROLL()
        If FcEnd = True Then Exit Sub

    End Sub

    Private Sub HowToHyo()
        Dim HW As String
        Dim TXT(5) As String
        Dim NX As Long

        TXT(0) = "停止中のマウス左／ＥＮＴＥＲ（スタート）"
        TXT(1) = "停止中のマウス右／ＳＰＡＣＥ（これまで出た数）"
        If MsLR Then TXT(2) = "動作中のマウス左／ＴＡＢ（手動停止）"
        If MsLR = 0 Then TXT(2) = "動作中のマウス右／ＴＡＢ（手動停止）"
        TXT(3) = "ＥＳＣ（終了）"
        TXT(4) = "'z' 再トライと再トライ解除"

        HW = TXT(0) & vbCrLf & TXT(1) & vbCrLf & TXT(2) & vbCrLf & TXT(3) & vbCrLf & TXT(4)
        NX = MsgBox(HW, vbInformation, "キー説明")

    End Sub
    ''' <summary>
    ''' Applies style set N5 from the BF_ arrays to box NM. It keeps the current font size, so the
    ''' fit from GamenSet_TXT survives. The caller uses 0 to clear, 1 to light and 2 after the
    ''' freeze. It always returns 0.
    ''' </summary>
    Public Function MGSet(ByVal NM As Integer, ByVal N5 As Integer) As Long

        Dim RC1 As Long

        pics1(NM).BackColor = System.Drawing.ColorTranslator.FromWin32(BF_Bcol(N5))
        txts2(NM).ForeColor = System.Drawing.ColorTranslator.FromWin32(BF_Tcol(N5))
        If BF_Bold(N5) Then
            txts2(NM).Font = New Font(BF_Name(N5), txts2(NM).Font.Size, FontStyle.Bold)
        Else
            txts2(NM).Font = New Font(BF_Name(N5), txts2(NM).Font.Size, FontStyle.Regular)
        End If

        RC1 = 0
        Return RC1

    End Function

    Private Sub TMR_BK3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TMR_BK3.Tick
        Dim NUMBER As Long
        ' NMX3 cycles 0, 1, 2, so colour entries 6 to 8 of BCK1 and FCK1 are used in turn.
        If NMX3 < 2 Then
            NMX3 = NMX3 + 1
        Else
            NMX3 = 0
        End If

        pics1(NMX).BackColor = System.Drawing.ColorTranslator.FromWin32(BCK1(NMX3 + 6))
        txts2(NMX).ForeColor = System.Drawing.ColorTranslator.FromWin32(FCK1(NMX3 + 6))
        ' Style 1 is reapplied at the end, so the box ends lit in its normal highlight colours.
        If SyoriNo = 8 Then
            TMR_BK3.Enabled = False
            SyoriNo = 9
            NUMBER = MGSet(NMX, 1)
        End If
    End Sub

    ''' <summary>
    ''' Clears the lit box and picks a different random index, retrying on a repeat. Kind must be at
    ''' least 2, or the retry never ends.
    ''' </summary>
    Private Sub TMR_SLT1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TMR_SLT1.Tick
        Dim NUMBER As Long
        NUMBER = MGSet(NMX, 0)
        Randomize()
10:
        NMX2 = Int(Rnd() * Kind)
        If NMX2 = NMX Then GoTo 10
        NMX = NMX2
        NUMBER = MGSet(NMX, 1)
        ' One more hop happens on the tick after phase 2, so the hopping ends on a random box
        ' before landing on SDX.
        If SyoriNo = 2 Then
            TMR_SLT1.Enabled = False
            SyoriNo = 3
        End If

    End Sub

    ''' <summary>
    ''' With RchUse 0 the highlight alternates between SDX and SDX2. With RchUse 1 it cycles
    ''' SDX→SDX2→SDX3→SDX, and from any other box it jumps to SDX.
    ''' </summary>
    Private Sub TMR_SLT2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TMR_SLT2.Tick
        Dim NUMBER As Long
        NUMBER = MGSet(NMX, 0)

        If RchUse = 0 Then
            If NMX = SDX Then
                NMX = SDX2
            Else
                NMX = SDX
            End If
        End If

        If RchUse = 1 Then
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

        NUMBER = MGSet(NMX, 1)
        If SyoriNo = 5 Then
            TMR_SLT2.Enabled = False
            SyoriNo = 6
        End If
    End Sub

    ''' <summary>
    ''' DispCnt goes 1, 2, 3 on idle ticks, so the fourth idle tick starts a draw. The timer is off
    ''' during the draw, and MAINROLL turns it back on.
    ''' </summary>
    Private Sub DISP_TM_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DISP_TM.Tick

        If DRMACT Then
            DispCnt = 0
        Else
            If DispCnt >= 3 Then
                DISP_TM.Enabled = False
                DRM_Start()
                DispCnt = 0
                Exit Sub
            End If
        End If

        DispCnt = DispCnt + 1

    End Sub

End Class
