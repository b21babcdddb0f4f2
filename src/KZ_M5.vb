' Runs a full-screen drum drawing on a form: a tall picture strip in PIC1 is scrolled by changing
' its Top in busy loops that call Application.DoEvents between steps. A start from a left click,
' Enter or the display timer reaches DRM_Start, which spins the drum with DrmMovAct until the stop
' time or a stop request. It then either stops through DRM_Stop or runs ReachACT, whose passes
' swing between two candidate frames using ReachPt1 (forward), ReachPt3 (reverse) or ReachPt2 (a
' sideways slide of the two-picture image that PicRchSet puts in PIC2), lands on SDX and may flash
' through TMR_BK3. All movers share NTop, NTopAdd, the frame offsets in Vdat and the abort flag
' FcEnd, which the input handlers set so each loop leaves on its next pass. Load must run
' GamenSet_BOX, which loads the strip and derives the geometry, and GamenSet_AtaTxt, which fits a
' font size per result, before any move, and it runs speed calibration and the test modes inside
' its own body.
Imports System.IO


Public Class KZ_M5

    Dim WaitDM As Double
    Dim ReachSTP2 As Boolean

    'ドラム移動に関する変数群
    Private NTop As Long         'ドラムのトップ位置
    ''' <summary>
    ''' Amount NTop moves per step; every mover adds it to or subtracts it from NTop, a Long, so
    ''' fractional values such as TopSpeed / 8 are rounded when applied. It carries over between
    ''' moves, so each move's acceleration starts from whatever the last move left, which is 0 after
    ''' a full stop.
    ''' </summary>
    Private NTopAdd As Single    '移動加速度
    ''' <summary>
    ''' Horizontal offset of the reach picture in ReachPt2; PIC2 is placed at Mleft - 1, and Mleft +
    ''' GAM_W is the screen x of the right-hand picture.
    ''' </summary>
    Private Mleft As Long        '文字移動のための変数 
    Private Madd As Integer      'MLeftの加速度
    ''' <summary>
    ''' Frame the first spin stops on. With StpReach it is SDX or SDX2 at random and TSdx2 holds the
    ''' other, so the reach passes swing between the two before ending on SDX.
    ''' </summary>
    Private TSdx As Integer
    Private TSdx2 As Integer
    ''' <summary>
    ''' Kept across starts, so in the type-2 reach each pass, and each new drawing, alternates
    ''' between a reverse spin (ReachPt3) and a forward spin (ReachPt1).
    ''' </summary>
    Private RchFL3 As Integer
    ''' <summary>
    ''' One lap of the strip in pixels (GAM_H * Kind); the movers wrap NTop by this amount, which
    ''' keeps it in (-HeGK, 0].
    ''' </summary>
    Private HeGK As Long         'アニメーションの全高さ（全てのコマの高さ）
    Private HeSig As Single      'ドラム１コマの高さ
    ''' <summary>
    ''' Cruise step in pixels, HeSig / 10 rounded to Integer; for GAM_H 480 it is 48, so one frame
    ''' passes in 10 steps.
    ''' </summary>
    Private TopSpeed As Integer  '移動スピードの最高値
    Private TopSH As Integer
    ''' <summary>
    ''' Added to NTopAdd each step while accelerating: Int(HeSig / 200), at least 1. For GAM_H 480
    ''' it is 2, so reaching a cruise step of 48 from 0 takes 24 steps.
    ''' </summary>
    Private TopINC As Single     '加速度
    Private TopDEC As Single     '減速度
    ''' <summary>
    ''' DrmMovAct also raises it to 3 once the stop phase starts, which takes the stop cursor away
    ''' again.
    ''' </summary>
    Private IconLevel As Integer '0:表示なし 1:STOPアイコン 2:スタートアイコン
    Private TxtNam(15) As String ' 1:リーチ引き当て用
    ''' <summary>
    ''' True from DRM_Start until DRM_Stop; the input handlers use it to tell a spin in progress
    ''' from idle.
    ''' </summary>
    Private DRMACT As Boolean
    ''' <summary>
    ''' Frame index; at Load it picks the random frame shown first, and in ReachACT it is the target
    ''' of the current pass.
    ''' </summary>
    Private NMX As Integer       ' 現状態　ドラム１内部セグナル
    Private PreNMX As Integer    '前の状態　ドラム１内部セグナル 5/3

    ''' <summary>
    ''' Filled by GamenSet_AtaTxt with one entry per result index and read when the result text is
    ''' put into LB1; with 16 slots, indices must stay in 0 to 15.
    ''' </summary>
    Private PreFTSIZE(15) As Integer '各コマのフォントサイズ
    Private PreTop(15) As Long
    Private PreLeft(15) As Long
    Private PreWidth(15) As Long
    Private PreHeight(15) As Long

    'キー,マウスクリック時間
    Dim 開始 As Object
    ''' <summary>
    ''' timeGetTime readings held as Object, so the elapsed-time arithmetic is late bound. 開始 is set
    ''' at spin start, 開始2 at reach start and 開始3 at flash start, and each elapsed value is TMkeika
    ''' of a pair divided by 1000 before it is compared with StpTime, RehTime or FrhTime.
    ''' </summary>
    Dim 停止 As Object
    Dim 経過 As Object
    Dim 開始2 As Object
    Dim 停止2 As Object
    Dim 経過2 As Object
    Dim 開始3 As Object
    Dim 停止3 As Object
    Dim 経過3 As Object

    ''' <summary>
    ''' Phase of DrmMovAct: 1 accelerate, 2 cruise, 3 wait to pass the target, 4 to 10 slow down in
    ''' stages, 11 stopped; DRM_Stop resets it to 0.
    ''' </summary>
    Dim DrmActLevel As Integer '状態スイッチ
    ''' <summary>
    ''' Phase counter shared by ReachPt1, ReachPt2 and ReachPt3; each resets it to 1 on entry, so
    ''' only one of them can run at a time.
    ''' </summary>
    Dim DrmActLevel2 As Integer '状態スイッチ
    ''' <summary>
    ''' Stop request set by Enter or a left click while UseStop is on; DrmMovAct leaves cruise when
    ''' it is set, and DRM_Start and DRM_Stop clear it.
    ''' </summary>
    Dim KeySX As Boolean
    ''' <summary>
    ''' Vdat(i) = GAM_H * i, the strip offset of frame i; frame i is in view when NTop = -Vdat(i).
    ''' </summary>
    Dim Vdat(15) As Long


    Dim Wt_ix As Integer


    Dim cnm1 As Integer    'AD転送内部信号１
    Dim cnm2 As Integer    'AD転送内部信号２
    Dim cnm3 As Integer    'AD転送内部信号３


    Dim AD1 As Integer    '寄与率１　パーセント
    Dim AD2 As Integer    '寄与率２　パーセント
    Dim AD3 As Integer    '寄与率３　パーセント
    Dim AD4 As Integer    '最大遷移寄与率　パーセント


    Dim ADn1 As Single    '寄与率１、２をオーバーする遷移数
    Dim ADn2 As Single    '寄与率１、２をオーバーする遷移数
    Dim ADn3 As Single    '寄与率１、２をオーバーする遷移数
    Dim ADn4 As Single    '寄与率１、２をオーバーする遷移数

    Dim LOWTOP As Integer
    Dim ND1 As Integer       ' 現状態　ドラム１内部セグナル

    Dim nn1 As Integer       ' 現状態　ドラム１内部セグナル
    Dim DRMACT1 As Boolean   ' ドラム　ランの時は TRUE それいがいは　ＦＡＬＳＥ
    Dim STP_CNT1 As Integer  ' ドラム１　位置でのストップカウント
    Dim RE_START As Boolean

    Dim DRMSTR As Long       'ドラム回転中はそのときのタイマー値を格納する またタイムオーバーを判断する
    Dim DRMSTP As Boolean   ' ドラム　ストップセット
    Dim REACH_STP As Boolean   'リーチ演出があった場合 ドラムを止めない

    Dim SND_IK As Integer '	木枠　ランプ用信号

    Dim SD1 As Integer    '次ストップ位置１−４
    Dim SDnum As Integer  	'一旦置き場所
    Dim SDD1 As Integer    '次ストップ位置２−１
    Dim SDD2 As Integer    '次ストップ位置３−２
    Dim SDD3 As Integer    '次ストップ位置３−２

    Dim Reach As Boolean  　'ストップカウント　１７フルの場合　ロジック設定あっているかチェック
    Dim RE_CNT As Integer 　'リーチ２カウンター
    Dim TEST_cnt As Integer

    Dim ReachACT2 As Integer 　' ハズレリーチ用　17Fitのステータス値
    'ACT2=1 ３moji ON
    'ACT2=2  17キャラ画像を移動　1オン
    'ACT2=3 ３moji OFF
    'ACT2=4 　ACT2 = 0にする
    Dim ReachACT3 As Integer 　' ハズレリーチ用　17Fitのステータス値
    Dim ReachACT4 As Integer '	フェイント用
    Dim ReachPer As Integer 'リーチ当たり　リーチハズレが決定する


    Dim BotNow As String
    Dim WaitCnt As Long
    ''' <summary>
    ''' Counts DISP_TM ticks while idle in display mode.
    ''' </summary>
    Dim DispCnt As Long
    ''' <summary>
    ''' While True, the next key or click only clears it and does nothing else.
    ''' </summary>
    Dim AtaTxt As Boolean
    ''' <summary>
    ''' Abort flag: Escape, or any input in a test mode, sets it. Every move loop checks it each
    ''' pass and returns at once, and Load queues a close after the tests when it is set; Load
    ''' resets it to False first.
    ''' </summary>
    Dim FcEnd As Boolean
    Dim USETIME As Long
    Dim TEST_RUN As Boolean


    Dim SyoriNo As Short

    Dim N35 As Long

    Dim ReachSyoriNO As Short
    ''' <summary>
    ''' While True, a left click, or Enter when KeyStpUse allows it, requests a stop; only DrmMovAct
    ''' turns it on during a spin, for the cruise phase.
    ''' </summary>
    Dim UseStop As Boolean
    ''' <summary>
    ''' While True, a left click or Enter starts a spin; Load and DRM_Stop set it and DRM_Start
    ''' clears it.
    ''' </summary>
    Dim UseStart As Boolean
    ''' <summary>
    ''' Per-step delay for DrmMovTest1, taken from TstGint5 or TstGreach5 according to the test
    ''' mode.
    ''' </summary>
    Dim TstWait As Integer


    'お使いの環境で必要な場合にコンストラクタを定義してください。
    Public Sub New()
        MyBase.New()

        InitializeComponent()

        '初期化処理をInitializeComponent() 呼び出しの後に追加しました。

    End Sub

    ''' <summary>
    ''' Walks the control tree depth first and attaches AllControl_MouseDown to every descendant but
    ''' not to the control passed in, so SetAll_Click(Me) covers the child controls but not the form
    ''' surface. A second call would attach the handler a second time, so Load calls it once.
    ''' </summary>
    Private Sub SetAll_Click(ByVal ctrl As Control)
        Dim c As Control
        If ctrl.HasChildren = True Then
            For Each c In ctrl.Controls
                SetAll_Click(c)
                AddHandler c.MouseDown, AddressOf AllControl_MouseDown
            Next c
        End If
    End Sub

    ''' <summary>
    ''' Checks run in a fixed priority: test mode, pending AtaTxt, start, stop request, then the
    ''' right-button actions, and each earlier match ends the handler.
    ''' </summary>
    Sub AllControl_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' In any test mode a click only closes the form. FcEnd makes the running test loops leave;
        ' those loops run in Load, which then closes the form once it is shown.
        If (FlgTst5 Or FlgTst51 Or FlgTst52 Or FlgTst53) = True Then
            FcEnd = True
            If FlgTst5 = True Then Me.Close()
            Exit Sub
        End If

        If AtaTxt = True Then
            AtaTxt = False
            Exit Sub
        End If

        If UseStart And e.Button = MouseButtons.Left Then
            DRM_Start()
            Exit Sub
        End If

        If UseStop And e.Button = MouseButtons.Left Then
            KeySX = True
            Exit Sub
        End If

        ' A right click during a spin sets USETIME to 1201 and, when CntiStp is on, calls
        ' CntiChange; when idle it opens Ata_hyo only if UseStart and MSRight are both on.
        If (e.Button = MouseButtons.Right) And DRMACT = True Then     ' 変動中    
            '************************************
            ' 	CntiStpは演出後ストップScren用なのサ
            '************************************
            USETIME = 1201
            If CntiStp = True Then
                CntiChange()
            End If
        ElseIf (e.Button = MouseButtons.Right) And UseStart And MSRight = True Then
            Ata_hyo.ShowDialog()
        End If

    End Sub

    ''' <summary>
    ''' Runs when the ShowDialog below disposes the form, so KidouMode returns to 0 after every
    ''' session, including a close in the middle of a drawing.
    ''' </summary>
    Private Sub KZ_M5_Disposed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Disposed
        '引数で渡されたForm（frmChild)を閉じた
        KidouMode = 0
    End Sub

    ''' <summary>
    ''' Clearing the four test flags here makes the next opening of the form start in normal mode,
    ''' since Load and both input handlers read them.
    ''' </summary>
    Private Sub KZ_M5_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        SndSTP()
        FlgTst5 = False
        FlgTst51 = False
        FlgTst52 = False
        FlgTst53 = False
    End Sub

    ''' <summary>
    ''' Shadows rather than Overrides, so the dispose after return applies only when the call is
    ''' made through a KZ_M5 reference.
    ''' </summary>
    Public Shadows Function ShowDialog() As DialogResult
        ShowDialog = MyBase.ShowDialog()
        Dispose()       '抽選中に閉じても、ShowDialogが戻ってから破棄する
    End Function

    ''' <summary>
    ''' Same priority order as the mouse handler; Escape during a spin asks for confirmation and, on
    ''' Yes, sets FcEnd before Close so the running loop leaves on its next pass.
    ''' </summary>
    Private Sub KZ_M5_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If (FlgTst5 Or FlgTst51 Or FlgTst52 Or FlgTst53) = True Then
            FcEnd = True
            If FlgTst5 = True Then Me.Close()    'ほかのテストはLoad中のループが閉じる
            Exit Sub
        End If
        If AtaTxt = True Then
            AtaTxt = False
            Exit Sub
        End If

        If e.KeyCode = Keys.Escape Then
            If DRMACT = True Then
                Dim MesNo As Long
                MesNo = MsgBox("強制終了しますか？", MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.Question, "確認")
                If MesNo = vbYes Then
                    FcEnd = True
                    Me.Close()
                    Exit Sub
                End If
            Else
                Me.Close()
                Exit Sub
            End If
        End If
        ' Enter counts as a stop request only when KeyStpUse allows key stops and DrmMovAct has
        ' opened the stop window through UseStop.
        If (UseStop And KeyStpUse) And e.KeyCode = Keys.Enter Then
            KeySX = True
        End If
        If UseStart = True Then
            If e.KeyCode = Keys.Enter And DisPlayMode = False Then
                DRM_Start()
                Exit Sub
            End If
            ' Space while idle opens Ata_hyo instead of starting.
            If e.KeyCode = Keys.Space And DisPlayMode = False Then
                Ata_hyo.ShowDialog()
                Exit Sub
            End If
        End If


        ' Also reached when UseStart is off, so Enter still starts when idle; Tab during a spin
        ' does the same as a right click.
        If e.KeyCode = Keys.Enter And DRMACT = False And DisPlayMode = False Then
            DRM_Start()
        ElseIf e.KeyCode = Keys.Tab And DRMACT = True Then ' 変動中    
            '************************************
            ' 	CntiStpは演出後ストップScren用なのサ
            '************************************
            USETIME = 1201
            If CntiStp = True Then
                CntiChange()
            End If
        End If
    End Sub


    ''' <summary>
    ''' Order matters: settings are read, then GamenSet_BOX sizes the drum from them,
    ''' GamenSet_AtaTxt fits the fonts, and only then do calibration or test loops run, all inside
    ''' Load. Any Close asked for here goes through BeginInvoke so it runs after the form has been
    ''' shown.
    ''' </summary>
    Private Sub KZ_M5_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Double buffering with all painting in WM_PAINT cuts flicker while PIC1 is moved every
        ' step.
        Me.SetStyle(ControlStyles.ResizeRedraw, True)
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)

        PIC1.Parent = Me   'Pic-Boxは背景色を持たず親コントロールの背景色をそのまま
        PIC2.Parent = Me
        LB1.Parent = Me

        Me.BackColor = Color.Black

        Application.DoEvents()

        Try

            FcEnd = False
            KanriRead()
            DataRead()

            ' With no remaining count the message shows and the close is queued, but the rest of
            ' Load still runs before the form closes.
            If Zansuu <= 0 Then
                Dim MesNo As Long
                MesNo = MsgBox("残り本数がありません。" & vbCrLf & "データをクリアしてください！" & vbCrLf & "ソフトを終了します。", MsgBoxStyle.Information, "終了")
                BeginInvoke(New MethodInvoker(AddressOf Close))    'Load中は表示後に閉じる
            End If

            Randomize()
            ' Kind * Rnd() lies in [0, Kind), so Int gives 0 to Kind - 1; the second draw below
            ' replaces this one, and GamenSet_BOX shows the frame it picks.
            NMX = Int(Kind * Rnd())    '常に引き当てを行う

            TMR_BK3.Interval = DINT10 * 10

            Randomize()
            NMX = Int(Kind * Rnd())

            DRMACT = False

            TEST_RUN = False

            Me.Cursor = New Cursor(My.Application.Info.DirectoryPath & "\go.ico")    '選択大丈夫

            GamenSet_BOX()    'ドラム画面セット

            GamenSet_AtaTxt()


            SetAll_Click(Me)

        Catch ex As Exception
            Dim MesNo As Long
            MesNo = MsgBox(ex.Message, MsgBoxStyle.Critical, "LOAD ERR")
        End Try

        ' Speed calibration: DrmMovTest runs three times and each run overwrites GInt5, GReach5
        ' and GReach6, so the last run's values are kept. RollCall then decides whether KanriSet
        ' runs or the values are copied into kze504_frs, and the form closes once shown.
        If RollSpeedCheck = True Then
            RollSpeedCheck = False

            For j As Int16 = 0 To 2
                DrmMovTest()

                TMwaitMM(500)
                Application.DoEvents()
            Next


            If RollCall = 0 Then
                Dim MesNo As Long
                MesNo = MsgBox("ドラム回転スピードを設定しました。", MsgBoxStyle.Information, "起動時設定")
                KanriSet()
            End If

            If RollCall = 1 Then
                Dim MesNo As Long
                MesNo = MsgBox("ドラム回転スピードを設定しました。", MsgBoxStyle.Information, "自動設定")
                kze504_frs.LBN1.Text = GInt5
                kze504_frs.LBN2.Text = GReach5
                kze504_frs.LBN3.Text = GReach6
                kze504_frs.TR1.Value = GInt5
                kze504_frs.TR2.Value = GReach5
                kze504_frs.TR3.Value = GReach6

            End If

            BeginInvoke(New MethodInvoker(AddressOf Close))    'Load中は表示後に閉じる

        End If
        ' FlgTst5 only starts the flash timer through DrmMovTest9, at TstGint10 * 10 ms, and
        ' returns; FlgTst51, 52 and 53 run loops that hold Load until input sets FcEnd.
        If FlgTst5 = True Then

            TMR_BK3.Interval = TstGint10 * 10

            DrmMovTest9()
        End If

        Focus()    'テストはLoad中に回すので先にキー入力を受ける

        If FlgTst51 = True Then
            TstWait = TstGint5
            DrmMovTest1()
        End If

        If FlgTst52 = True Then
            TstWait = TstGreach5
            DrmMovTest1()
        End If
        If FlgTst53 = True Then
            ' The slide test reads GReach6 as its step delay, so the test value is written into
            ' the shared setting.
            GReach6 = TstGreach6
            DrmMovTest3()
        End If
        If FcEnd = True Then BeginInvoke(New MethodInvoker(AddressOf Close))    'テスト終了　Load中は表示後に閉じる
        ' Display mode runs drawings unattended through DISP_TM; otherwise that timer stays off.
        If DisPlayMode = True Then
            Dim MesNo As Long
            MesNo = MsgBox("ディスプレイモードで実行します！" & vbCrLf & "(自動実行)", MsgBoxStyle.Information, "情報")
            DISP_TM.Enabled = True
        Else
            DISP_TM.Enabled = False

        End If
        ' Start input is enabled only at the very end, after any calibration or test has finished.
        UseStart = True
        UseStop = False

    End Sub

    ''' <summary>
    ''' Must run before any move: it loads the strip into PIC1, derives HeGK, HeSig, TopSpeed,
    ''' TopINC and Vdat from GAM_W, GAM_H and Kind, and places PIC1 on frame NMX. Any run-time error
    ''' in it, not only a missing file, jumps to ErrFile.
    ''' </summary>
    Private Sub GamenSet_BOX()

        On Error GoTo ErrFile

        Me.Left = 0    '横位置
        Me.Top = 0    '縦位置
        Me.Width = GAM_W    ' FLGラインより　小さくしないこと！
        Me.Height = GAM_H
        Me.BackColor = ColorTranslator.FromWin32(Col_Win1)    'リーチランプ消灯色

        'PIC-BOXコントロールを使うときのBACKCOLOR及びFORECOLORの透明指定は
        'BACKCOLOR=Color.FromArgb(0, &H8000000F)  　　少なくとも　VBの標準色は無理

        PIC1.Visible = False    ' 可視不可
        PIC1.Top = 0
        PIC1.Left = 0
        ' The strip is two frames taller than the Kind frames one lap covers, so when NTop nears
        ' -HeGK the picture still fills the window below the last cycled frame.
        PIC1.Height = GAM_H * (Kind + 2)    '前
        PIC1.Width = GAM_W

        ' FileMode.Open fails if drmwork.bmp is absent, which lands in ErrFile.
        Dim stream As New FileStream(My.Application.Info.DirectoryPath & "\drmwork.bmp", FileMode.Open)

        Dim img As Image = Image.FromStream(stream)
        ' Image.FromStream needs its stream open for the image's whole lifetime, so the copy is
        ' what allows the stream to be closed.
        PIC1.Image = New Bitmap(img)        '複製してからストリームを閉じる
        img.Dispose()
        stream.Close()

        HeGK = GAM_H * Kind    'ドラムトータル高（停止位置１０個）
        HeSig = GAM_H

        ' Example: GAM_H 480 gives HeGK 480 * Kind, TopSpeed 48, TopINC 2, and TopDEC 1 after the
        ' floor of 1.
        TopSpeed = HeSig / 10    '移動スピードの最高値

        TopINC = Int(HeSig / 200)    '   1   4-7
        TopDEC = Int(HeSig / 500)    '   1   4-7

        If TopINC = 0 Then TopINC = 1
        If TopDEC = 0 Then TopDEC = 1

        ' All 16 slots are filled whatever Kind is; only Vdat(0) to Vdat(Kind - 1) serve as stop
        ' positions.
        For i As Integer = 0 To 15
            Vdat(i) = GAM_H * i     ''3でOK
        Next

        PIC2.Width = GAM_W * 2
        PIC2.Height = GAM_H
        PIC2.Top = 0
        ' PIC2 starts off screen to the right, hidden, until ReachPt2 shows and moves it.
        PIC2.Left = GAM_W * 2 - 1

        PIC2.Visible = False    ' 可視不可

        If RollSpeedCheck = True Then
            NMX = 0
        End If
        ' Calibration and test modes always start on frame 0.
        If (FlgTst5 Or FlgTst51 Or FlgTst52 Or FlgTst53) = True Then
            NMX = 0
        End If
        ' A negative Top puts frame NMX at the top of the form.
        NTop = 0 - Vdat(NMX)

        PIC1.Left = 0
        PIC1.Top = NTop
        PIC1.Visible = True


        Exit Sub

' kzmain.ReMoveDirect is called before End, which stops the whole program, not just this form.
ErrFile:

        Dim MesNo As Long
        MesNo = MsgBox("画像が見つかりません！" & vbCrLf & "再設定してください。", MsgBoxStyle.Critical, "ERROR")
        kzmain.ReMoveDirect()
        End
    End Sub

    ''' <summary>
    ''' One whole drawing runs inside this call: inputs are locked, the trial check and remaining
    ''' count are tested, 確率ADJ and logging run, then DrmMovAct spins to TSdx and the stop goes
    ''' through ReachACT (StpReach) or straight to DRM_Stop. It holds its caller, a key, click or
    ''' DISP_TM tick, until the drum has stopped or FcEnd is set.
    ''' </summary>
    Private Sub DRM_Start()


        DRMACT = True

        UseStart = False
        UseStop = False

        Me.Cursor = Cursors.No
        IconLevel = 1
        Randomize()

        ' Each start has a 1 in 7 chance of the notice; each notice raises TEST_cnt, and the
        ' second notice then shows with chance 1 in (10 - TEST_cnt), certain from 9 on. TEST_cnt
        ' lives on the form, so it restarts at 0 each time the form is opened, and at 10 the
        ' program ends.
        If Kzmain.DemSet = True Then
            If Int(7 * Rnd()) = 0 Then
                Dim MesNo As Long
                MesNo = MsgBox("このソフトは試用版です。正規のＩＤを取得してください。 " & vbCrLf & "ＩＤの取得方法はヘルプをご覧ください。" _
                    , MsgBoxStyle.Critical, "制限")
                TEST_cnt = TEST_cnt + 1

                If Int(Rnd() * (10 - TEST_cnt)) = 0 Then
                    MesNo = MsgBox("このソフトはシェアウェアであり、現在未送金です。" & vbCrLf & "試用の範囲を越えた使用はできません。" _
                                   , MsgBoxStyle.Critical, "制限")
                End If
            End If

            If TEST_cnt >= 10 Then
                Dim MesNo As Long
                MesNo = MsgBox("試用版の連続使用はできません。正規のＩＤを取得してください。 " & vbCrLf & "使用しない場合はソフトを消去してください。" & vbCrLf & "処理を終了します。" _
               , MsgBoxStyle.Critical, "制限")
                End
            End If
        End If


        ' Checked again at each start, since the count can run out between drawings.
        If Zansuu <= 0 Then
            Dim MesNo As Long
            MesNo = MsgBox("残り本数がなくなりました。" & vbCrLf & "ソフトを終了します。", MsgBoxStyle.Information, "終了")
            Me.Close()
            Exit Sub
        End If

        確率ADJ()
        ' 確率ADJ has just run, and SDX, SDX2 and StpReach are read only after it.
        If LogUse = True Then

            LogWrite()
        End If


        If PIC1.Visible = False Then
            PIC1.Visible = True
        End If
        KeySX = False
        開始 = timeGetTime()    'Aziは本体ではずし
        DrmActLevel = 1    ' アニメーションスタート
        TSdx = SDX    '次停止位置　１，２，３，４
        ' With StpReach the first stop is SDX or SDX2 with equal chance and the other becomes
        ' TSdx2; without it the drum goes straight to SDX.
        If StpReach = True Then
            If Rnd() < 0.5 Then
                TSdx = SDX
                TSdx2 = SDX2
            Else
                TSdx = SDX2
                TSdx2 = SDX
            End If
        End If


        Call SndGO(0)    '　リール回転運転開始 0 Pr1 

        DRMACT = True
        ' Returns when the drum has settled on TSdx or FcEnd is set.
        DrmMovAct()    'ドラム回転スタート
        If FcEnd = True Then
            Exit Sub
        End If


        ' The text shown is that of SDX, the final result, even when the drum first stops on SDX2,
        ' and its font size is the one fitted for SDX.
        LB1.Text = Kcnt1(SDX)
        LB1.Font = New Font(LB1.Font.FontFamily, PreFTSIZE(SDX), LB1.Font.Style)     'その文字の大きさ
        If StpReach = True Then
            開始2 = timeGetTime()    'Aziは本体ではずし     リーチはCount数とする
            PreNMX = TSdx    'リーチのスタート位置
            Call SndSTP()
            Call SndGO(4)
            Call ReachACT()     'リーチACT 

        Else
            Call SndSTP()

            ' SndGO is given 0 at spin start, 4 at reach start, and Kcnt2 of the stop frame plus 1
            ' at the stop.
            Call SndGO(Kcnt2(TSdx) + 1)    '　Pr4−2停止

            NMX = TSdx

            DRM_Stop()    'リーチ時はReachACTが終える
        End If

        If FcEnd = True Then
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Each step waits GInt5 when positive, computes ZanNum, the forward distance left to TSdx,
    ''' updates the phase, moves NTop with wrap and lets the UI run. Example: Kind 10, GAM_H 100
    ''' (HeGK 1000), TSdx 3 (Vdat 300), NTop -750: 300 - 750 is negative, so ZanNum = 1000 - 750 +
    ''' 300 = 550.
    ''' </summary>
    Private Sub DrmMovAct()
        Dim ZanNum As Long

        Do While True
            If FcEnd = True Then Exit Do
            If GInt5 > 0 Then
                TMwaitMM(GInt5)
            End If
            If Vdat(TSdx) - Math.Abs(NTop) >= 0 Then
                ZanNum = Vdat(TSdx) - Math.Abs(NTop)
            Else
                ZanNum = HeGK - Math.Abs(NTop) + Vdat(TSdx)
            End If

            Select Case DrmActLevel
                Case 1    ' ゆっくり回転運動開始
                    If NTopAdd < TopSpeed Then
                        NTopAdd = NTopAdd + TopINC
                    Else
                        NTopAdd = TopSpeed
                        DrmActLevel = 2
                    End If


                Case 2    '	ドラム回転中

                    停止 = timeGetTime()    'Aziは本体ではずし
                    経過 = TMkeika(開始, 停止) / 1000
                    ' Cruise ends after StpTime seconds from 開始 or on a stop request, whichever
                    ' comes first.
                    If 経過 > StpTime Or KeySX Then
                        DRMSTP = True
                        DrmActLevel = 3

                    End If


                Case 3		'　コマ合わせ
                    '							'現在イメージコマ位置間近のコマ位置までドラムを回す
                    If (Math.Abs(NTop + Vdat(TSdx)) <= TopSpeed) And (Math.Abs(NTop) > Vdat(TSdx)) Then
                        DrmActLevel = 4

                    End If
                Case 4		'　速度減速
                    ' Each later phase cuts the step once ZanNum drops under its bound: to a half
                    ' under 4 frames, a quarter under 2, an eighth under 1, then 3, 2 and 1 pixels
                    ' under 150, 100 and 50 pixels.
                    If ZanNum < 4 * HeSig Then
                        DrmActLevel = 5
                        NTopAdd = TopSpeed / 2
                    End If
                Case 5		'　速度減速
                    If ZanNum < 2 * HeSig Then
                        NTopAdd = TopSpeed / 4

                        DrmActLevel = 6
                    End If
                Case 6   	'　速度減速
                    If ZanNum < HeSig Then
                        NTopAdd = TopSpeed / 8


                        DrmActLevel = 7
                    End If
                Case 7   	'　速度減速
                    If ZanNum < 150 Then
                        NTopAdd = 3

                        DrmActLevel = 8
                    End If
                Case 8   	'　速度減速
                    If ZanNum < 100 Then
                        NTopAdd = 2

                        DrmActLevel = 9
                    End If
                Case 9   	'　速度減速
                    If ZanNum < 50 Then
                        NTopAdd = 1

                        DrmActLevel = 10
                    End If
                Case 10	'　停止
                    ' Exact equality is reached because the step is 1 pixel by this phase.
                    If NTop = 0 - Vdat(TSdx) Then ' オフセット０にてストップ

                        DrmActLevel = 11    ';	停止！
                        NTopAdd = 0

                    End If

            End Select
            NTop = NTop - NTopAdd
            ' Wraps after a full lap; with target 0, NTop lands on -HeGK and becomes 0, which
            ' matches -Vdat(0).
            If NTop <= 0 - HeGK Then    ' ナンバワンドラム側が一コマ移動したときに４−７に一個はける
                NTop = NTop + HeGK     'HGのこと
            End If
            PIC1.Top = NTop

            ' DoEvents lets the key and mouse handlers run between steps, and they can set KeySX
            ' or FcEnd while this loop is still running.
            Application.DoEvents()
            If DrmActLevel = 11 Then
                'オフセットでのストップにてストップ！

                Exit Do


            End If
            ' The stop cursor and UseStop appear only once cruise starts and only if KeyStpUse
            ' allows key stops; they are withdrawn at phase 3, so a stop request is taken only
            ' during cruise.
            If DrmActLevel >= 2 And IconLevel = 1 Then

                If KeyStpUse = True Then
                    IconLevel = 2
                    UseStop = True
                    Me.Cursor = New Cursor(My.Application.Info.DirectoryPath & "\stop.ico")    '
                End If
            End If

            If DrmActLevel >= 3 And IconLevel = 2 Then
                Me.Cursor = Cursors.No
                IconLevel = 3
                UseStop = False
            End If

        Loop


    End Sub


    ''' <summary>
    ''' Picks a reach type from RND_N1 (0 to 99): TypeCod 0 below RchPER1, 1 below RchPER1 +
    ''' RchPER2, else 2. With RchPER1 20 and RchPER2 30, 0 to 19 give 0, 20 to 49 give 1 and 50 to
    ''' 99 give 2. Passes then swing the target between TSdx and TSdx2 until RehTime seconds from
    ''' 開始2 have passed, and a final pass lands on SDX.
    ''' </summary>
    Private Sub ReachACT()

        Dim RND_N1 As Integer     '乱数

        Dim BB As Long

        Dim TRTN As Boolean


        Randomize()
        RND_N1 = Int(100 * Rnd())


        Dim TypeCod As Integer
        TypeCod = 2

        If (RchPER1 + RchPER2) > RND_N1 Then     ' 乱数　３カラハズレではないリーチ
            TypeCod = 1
        End If

        If RchPER1 > RND_N1 Then           ' 乱数　３カラ当たり
            TypeCod = 0
        End If


        ' Only the slide type needs the two-picture image, with the first-stop frame on the left
        ' and the other candidate on the right.
        If TypeCod = 1 Then
            BB = PicRchSet(TSdx, TSdx2)

        End If

        PreNMX = TSdx    'リーチのスタート位置　テストでドラムＮ－１の場合

        ReachSyoriNO = 1    'リーチ準備時間

        Do

            If FcEnd = True Then Exit Sub

            停止2 = timeGetTime()    'Aziは本体ではずし
            経過2 = TMkeika(開始2, 停止2) / 1000
            ' Final pass: the target becomes SDX whatever frame the last pass reached.
            If 経過2 >= RehTime Then
                NMX = SDX

                Select Case TypeCod
                    Case 0
                        TRTN = ReachPt1(PreNMX, SDX)
                    Case 1

                        ' If the first stop was already SDX no slide is made; otherwise the slide
                        ' stops halfway, with the right-hand picture, which is SDX, in view.
                        If TSdx <> SDX Then
                            TRTN = ReachPt2(PreNMX, SDX, True)    'SL2

                        Else
                            TRTN = True

                        End If
                        ' PIC1 is moved under PIC2 to the SDX frame before PIC2 is hidden, so the
                        ' same result stays on screen.
                        PIC1.Top = -Vdat(SDX)
                        NTop = -Vdat(SDX)
                        TMwaitMM(300)
                        PIC2.Visible = False

                    Case Else
                        If RchFL3 = 0 Then
                            RchFL3 = 1
                            TRTN = ReachPt3(PreNMX, SDX)    'SL3
                        Else
                            RchFL3 = 0
                            TRTN = ReachPt1(PreNMX, SDX)    'SL1
                        End If
                End Select

                ' ReachPt1 and ReachPt3 return False only when FcEnd cut them short, so this check
                ' has to come before the wait below, which would otherwise not end.
                If FcEnd = True Then Exit Sub

                Do Until TRTN = True
                    Application.DoEvents()
                Loop

                TMwaitMM(300)

                Call SndSTP()                '4 リーチ停止 
                Call SndGO(Kcnt2(SDX) + 1)    '　Pr4−2停止

                ' With StpFrsh the drawing ends later in TMR_BK3_Tick, which calls DRM_Stop after
                ' FrhTime; otherwise it ends here.
                If StpFrsh = True Then


                    TMR_BK3.Enabled = True
                    開始3 = timeGetTime()    'Aziは本体ではずし
                Else
                    DRM_Stop()    '７－４
                End If

                Exit Do

            End If


            ' Intermediate pass to NMX; the slide type runs the full out-and-back slide and ends
            ' with the left-hand picture in view again.
            Select Case TypeCod
                Case 0
                    TRTN = ReachPt1(PreNMX, NMX)

                Case 1
                    TRTN = ReachPt2(PreNMX, NMX, False)

                Case Else
                    If RchFL3 = 0 Then
                        RchFL3 = 1
                        TRTN = ReachPt3(PreNMX, NMX)
                    Else
                        RchFL3 = 0
                        TRTN = ReachPt1(PreNMX, NMX)
                    End If

            End Select


            If FcEnd = True Then Exit Sub

            Do Until TRTN = True
                Application.DoEvents()
            Loop

            ' The target swaps between the two candidates for the next pass.
            PreNMX = NMX

            If NMX = TSdx Then
                NMX = TSdx2
            Else
                NMX = TSdx
            End If

            Application.DoEvents()
        Loop


    End Sub

    ''' <summary>
    ''' Builds a 2 * GAM_W by GAM_H bitmap with PFNM2(N1) on the left and PFNM2(N2) on the right,
    ''' each drawn 1 pixel in from the edge, and gives it to PIC2 after disposing the previous
    ''' image. Each loaded image is disposed right after drawing, which releases its file. The
    ''' return value is always 0.
    ''' </summary>
    Private Function PicRchSet(ByVal N1 As Int32, ByVal N2 As Int32) As Long

        Dim PW As Integer
        Dim PH As Integer
        Dim bmp As Bitmap
        Dim g As Graphics
        Dim ima1 As Image      'Bmp型の変数を定義
        Dim ima2 As Image      'Bmp型の変数を定義
        PW = 2 * GAM_W
        PH = GAM_H


        bmp = New Bitmap(PW, PH)
        g = Graphics.FromImage(bmp)

        ima1 = Image.FromFile(PFNM2(N1))

        g.DrawImage(ima1, 1, 1, GAM_W, GAM_H)
        ima1.Dispose()

        ima2 = Image.FromFile(PFNM2(N2))

        g.DrawImage(ima2, GAM_W + 1, 1, GAM_W, GAM_H)
        ima2.Dispose()
        g.Dispose()
        If PIC2.Image IsNot Nothing Then PIC2.Image.Dispose()      '前回のリーチ画像を破棄
        PIC2.Image = bmp


        Return 0

    End Function

    ''' <summary>
    ''' Forward spin to frame N2 (N1 is not read), like DrmMovAct without the timed cruise:
    ''' accelerate, wait to pass N2 within one step, then on the next lap slow down at 2 frames, 1
    ''' frame, half a frame, 40 and 10 pixels, and stop exactly on -Vdat(N2). GReach5 is the
    ''' per-step delay. Returns True when it stops and False when FcEnd ends it.
    ''' </summary>
    Private Function ReachPt1(ByVal N1 As Integer, ByVal N2 As Integer) As Boolean

        Dim ZanNum As Long
        DrmActLevel2 = 1
        Dim CTR As Boolean
        Do While True

            If FcEnd = True Then GoTo RCHPT1END


            If GReach5 > 0 Then
                TMwaitMM(GReach5)
            End If
            If Vdat(N2) - Math.Abs(NTop) >= 0 Then
                ZanNum = Vdat(N2) - Math.Abs(NTop)
            Else
                ZanNum = HeGK - Math.Abs(NTop) + Vdat(N2)
            End If

            Select Case DrmActLevel2
                Case 1   '	速度加速 TopSpeed,TopINC
                    If NTopAdd < TopSpeed Then
                        NTopAdd = NTopAdd + TopINC
                    Else
                        NTopAdd = TopSpeed
                        DrmActLevel2 = 2
                    End If

                Case 2		'　コマ合わせ
                    If (Math.Abs(NTop + Vdat(N2)) <= TopSpeed) And (Math.Abs(NTop) > Vdat(N2)) Then
                        DrmActLevel2 = 3

                    End If
                Case 3		'　速度減速
                    If ZanNum < 2 * HeSig Then
                        DrmActLevel2 = 4
                        NTopAdd = TopSpeed / 2
                    End If
                Case 4   	'　速度減速
                    If ZanNum < HeSig Then
                        NTopAdd = TopSpeed / 4


                        DrmActLevel2 = 5
                    End If
                Case 5   	'　速度減速
                    If ZanNum < (HeSig / 2) Then
                        NTopAdd = TopSpeed / 8


                        DrmActLevel2 = 6
                    End If

                Case 6   	'　速度減速
                    If ZanNum < 40 Then
                        NTopAdd = 2
                        DrmActLevel2 = 7
                    End If
                Case 7   	'　速度減速
                    If ZanNum < 10 Then
                        NTopAdd = 1
                        DrmActLevel2 = 8
                    End If
                Case 8	'　停止
                    If NTop = 0 - Vdat(N2) Then ' オフセット０にてストップ
                        DrmActLevel2 = 9    ';	停止！
                        NTopAdd = 0

                        Exit Do

                    End If

            End Select
            Button3.Text = DrmActLevel2 & Str(NTop)


            NTop = NTop - NTopAdd
            If NTop <= 0 - HeGK Then    ' ナンバワンドラム側が一コマ移動したときに４−７に一個はける
                NTop = NTop + HeGK     'HGのこと
            End If
            PIC1.Top = NTop
            Application.DoEvents()

        Loop
        Application.DoEvents()
        CTR = True
RCHPT1END:

        Return CTR

    End Function

    ''' <summary>
    ''' Slides PIC2 left until the right-hand picture sits at x 0 (MTL = 0), then, unless HFStop is
    ''' set, slides it back right until Mleft reaches 0. GReach6 is the per-step delay, and only
    ''' PIC2 moves, so PIC1 and NTop stay as they are. Returns True in every case, including FcEnd.
    ''' </summary>
    Private Function ReachPt2(ByVal N1 As Integer, ByVal N2 As Integer, ByVal HFStop As Boolean) As Boolean

        Dim MTI As Long
        Dim MTL As Long
        Dim CTR As Boolean

        DrmActLevel2 = 1
        Mleft = 0
        Madd = 0
        PIC2.Left = -1
        PIC2.Top = 0
        N35 = N35 + 1

        If PIC2.Visible = False Then
            PIC2.Visible = True
        End If
        Do While True

            If FcEnd = True Then
                CTR = True
                GoTo RchPt2RET
            End If
            If GReach6 > 0 Then
                TMwaitMM(GReach6)
            End If


            MTI = MTI + 1
            MTL = Mleft + GAM_W


            Select Case DrmActLevel2
                Case 1   '	速度加速 TopSpeed,TopINC
                    ' The ramp alone covers 3 + 6 + ... + 60 = 630 pixels plus one more 60-pixel
                    ' step, 690 in all, before the MTL checks begin.
                    If Madd > -60 Then
                        Madd = Madd - 3
                    Else
                        Madd = -60
                        DrmActLevel2 = 2

                    End If

                Case 2		'　速度減速
                    If MTL < 60 Then
                        Madd = -3
                        DrmActLevel2 = 3

                    End If

                Case 3		'　速度減速
                    If MTL < 10 Then
                        DrmActLevel2 = 4
                        Madd = -1
                    End If
                Case 4	'　停止
                    ' MTL = Mleft + GAM_W is where the right-hand picture sits, since it is drawn
                    ' at GAM_W + 1 in the bitmap and PIC2.Left is Mleft - 1.
                    If MTL <= 0 Then ' オフセット０にてストップ
                        DrmActLevel2 = 5    ';	停止！
                        Madd = 0
                        If HFStop = True Then
                            CTR = True
                            GoTo RchPt2RET
                        End If
                    End If
                Case 5   	'　速度減速
                    ' ＩＮＣ３
                    If Madd < 60 Then
                        Madd = Madd + 3
                    Else
                        Madd = 60
                        DrmActLevel2 = 6

                    End If

                Case 6   	'　速度減速
                    If Mleft > -60 Then
                        Madd = 3
                        DrmActLevel2 = 7
                    End If
                Case 7   	'　速度減速
                    If Mleft > -10 Then
                        Madd = 1
                        DrmActLevel2 = 8

                    End If

                Case 8		'　コマ合わせ
                    If Mleft >= 0 Then
                        Madd = 0
                        DrmActLevel2 = 9
                        Application.DoEvents()
                        GoTo RchPt2END

                    End If
            End Select
            Mleft = Mleft + Madd
            PIC2.Left = Mleft - 1
            PIC2.Top = 0
            Application.DoEvents()

        Loop

RchPt2END:

        PIC2.Left = -1
        PIC2.Top = 0

        CTR = True
RchPt2RET:

        Return CTR

    End Function

    ''' <summary>
    ''' Same as ReachPt1 but the strip runs the other way: NTop grows, wraps by -HeGK once it passes
    ''' 0, and ZanNum is the backward distance |NTop| - Vdat(N2), wrapped by HeGK when negative.
    ''' Example: HeGK 1000, N2 2 (Vdat 200), NTop -150: 150 - 200 is negative, so ZanNum = 1000 +
    ''' 150 - 200 = 950.
    ''' </summary>
    Private Function ReachPt3(ByVal N1 As Integer, ByVal N2 As Integer) As Boolean

        Dim ZanNum As Long
        DrmActLevel2 = 1
        Dim CTR As Boolean
        Do While True
            If FcEnd = True Then GoTo GoPt3End
            If GReach5 > 0 Then
                TMwaitMM(GReach5)
            End If

            If Math.Abs(NTop) - Vdat(N2) >= 0 Then
                ZanNum = Math.Abs(NTop) - Vdat(N2)
            Else
                ZanNum = HeGK + Math.Abs(NTop) - Vdat(N2)
            End If

            Select Case DrmActLevel2
                Case 1   '	速度加速 TopSpeed,TopINC
                    If NTopAdd < TopSpeed Then
                        NTopAdd = NTopAdd + TopINC
                    Else
                        NTopAdd = TopSpeed
                        DrmActLevel2 = 2
                    End If

                Case 2		'　コマ合わせ
                    ' As in the forward pass, the window is just past the target, so the slowdown
                    ' comes one lap later; here that is where ZanNum has just wrapped to a full lap.
                    If ZanNum >= HeGK - TopSpeed Then
                        DrmActLevel2 = 3

                    End If
                Case 3		'　速度減速
                    If ZanNum < 2 * HeSig Then
                        DrmActLevel2 = 4
                        NTopAdd = TopSpeed / 2
                    End If
                Case 4   	'　速度減速
                    If ZanNum < HeSig Then
                        NTopAdd = TopSpeed / 4


                        DrmActLevel2 = 5
                    End If
                Case 5   	'　速度減速
                    If ZanNum < (HeSig / 2) Then
                        NTopAdd = TopSpeed / 8


                        DrmActLevel2 = 6
                    End If

                Case 6   	'　速度減速
                    If ZanNum < 40 Then
                        NTopAdd = 2
                        DrmActLevel2 = 7
                    End If
                Case 7   	'　速度減速
                    If ZanNum < 10 Then
                        NTopAdd = 1
                        DrmActLevel2 = 8
                    End If
                Case 8	'　停止
                    If NTop = 0 - Vdat(N2) Then ' オフセット０にてストップ
                        DrmActLevel2 = 9    ';	停止！
                        NTopAdd = 0

                        Exit Do

                    End If
            End Select
            Button3.Text = DrmActLevel2 & Str(NTop)

            NTop = NTop + NTopAdd
            If NTop > 0 Then    ' ナンバワンドラム側が一コマ移動したときに４−７に一個はける
                NTop = NTop - HeGK     'HGのこと
            End If
            PIC1.Left = 0
            PIC1.Top = NTop
            Application.DoEvents()

        Loop
        Application.DoEvents()
        CTR = True
GoPt3End:

        Return CTR

    End Function

    ''' <summary>
    ''' Starts a drawing on the fourth idle tick in a row: DispCnt goes 1, 2, 3, and the next tick
    ''' sees 3. The timer is switched off first because DRM_Start runs the whole drawing inside this
    ''' tick, and DRM_Stop switches it back on in display mode.
    ''' </summary>
    Private Sub DISP_TM_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DISP_TM.Tick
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
    ''' After TMwaitMM(1000 * FrzTime) holds the result, input reopens: DRMACT off, KeySX cleared,
    ''' start enabled with the go cursor, and the display timer armed again in display mode.
    ''' </summary>
    Private Sub DRM_Stop()

        TMwaitMM(1000 * FrzTime)
        DRMACT = False
        KeySX = False
        DrmActLevel = 0

        UseStart = True

        Me.Cursor = New Cursor(My.Application.Info.DirectoryPath & "\go.ico")    '
        Me.BackColor = ColorTranslator.FromWin32(C7_Win1)    'リーチランプ消灯色
        If DisPlayMode = True Then
            DISP_TM.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Runs ReachPt1 toward frame 3 from the current position.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click


        Dim A As Long
        A = ReachPt1(3, 3)

    End Sub

    ''' <summary>
    ''' Shows the slide picture for frames 4 and 3 with PIC2 shifted half a frame width left and
    ''' PIC1 hidden.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim BB As Long
        BB = PicRchSet(4, 3)
        PIC2.Visible = True
        PIC1.Visible = False
        PIC2.Top = 0
        PIC2.Left = -GAM_W / 2
    End Sub


    ''' <summary>
    ''' Each click grows the step by Int(TopSpeed / 20) up to TopSpeed, moves NTop by it, and shows
    ''' in Button3 how far NTop is from frame 0's offset; it also sets the shared SDX to 0.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If NTopAdd < TopSpeed Then
            NTopAdd = NTopAdd + Int(TopSpeed / 20)
        Else
            NTopAdd = TopSpeed
        End If

        NTop = NTop - NTopAdd
        If NTop < 0 - HeGK Then    ' ナンバワンドラム側が一コマ移動したときに４−７に一個はける
            NTop = NTop + HeGK     'HGのこと
        End If
        PIC1.Top = -1
        PIC1.Left = NTop
        SDX = 0
        Dim SDN As Long
        SDN = NTop + Vdat(SDX)
        Button3.Text = Str(SDN) & " " & Str(SDX)

    End Sub

    ''' <summary>
    ''' For each result index from 0 to Kind - 1, grows LB1's font from 50 in steps of 20 until the
    ''' auto-sized label reaches GAM_H in height or GAM_W in width, then stores one step less in
    ''' PreFTSIZE; for text that fits at 150 but not at 170, 150 is stored. LB1 is then fixed to one
    ''' GAM_W by GAM_H frame with centered text.
    ''' </summary>
    Private Sub GamenSet_AtaTxt()

        Dim PicW As Long
        Dim PicH As Long
        Dim MaxW As Int32
        Dim AjFTSIZE As Int32
        Dim FWid As Int32

        FWid = 20

        PicW = GAM_W
        PicH = GAM_H

        Me.BackColor = System.Drawing.ColorTranslator.FromWin32(C7_Win1)
        LB1.ForeColor = System.Drawing.ColorTranslator.FromWin32(C7_Win2)
        LB1.AutoSize = True
        LB1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        LB1.Left = 0
        LB1.Top = 0

        If C7_Win_Bold = True Then
            LB1.Font = New Font(C7_Win_Name, 8, FontStyle.Bold)
        Else
            LB1.Font = New Font(C7_Win_Name, 8, FontStyle.Regular)
        End If

        Dim i As Integer

        For i = 0 To (Kind - 1)   ' ０はＬＯＯＰを１回も行わない
            LB1.Text = Kcnt1(i)

            For MaxW = 50 To 800 Step 20

                ' Empty text is measured as "*" so the sizing loop still has something to measure.
                If IsDBNull(LB1.Text) Then
                    LB1.Text = "*"

                ElseIf LB1.Text = "" Then
                    LB1.Text = "*"
                End If

                LB1.Font = New Font(LB1.Font.FontFamily, MaxW, LB1.Font.Style)

                If LB1.Height >= PicH Then
                    AjFTSIZE = MaxW - FWid
                    Exit For
                ElseIf LB1.Width >= PicW Then
                    AjFTSIZE = MaxW - FWid
                    Exit For
                End If

            Next

            LB1.Font = New Font(LB1.Font.FontFamily, AjFTSIZE, LB1.Font.Style)
            PreFTSIZE(i) = AjFTSIZE    'LB1.Font.Size
        Next

        LB1.AutoSize = False
        LB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        LB1.Left = 0
        LB1.Top = 0
        LB1.Width = GAM_W
        LB1.Height = GAM_H


    End Sub

    Private Sub TMR_BK3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TMR_BK3.Tick

        ' Each tick toggles PIC1. With the interval of DINT10 * 10 ms set in Load, DINT10 5 flashes
        ' every 50 ms. In FlgTst5 the flashing never ends.
        PIC1.Visible = Not (PIC1.Visible)

        停止3 = timeGetTime()    'Aziは本体ではずし

        経過3 = TMkeika(開始3, 停止3) / 1000

        ' 開始3 is set in ReachACT just before the timer starts, and PIC1 is made visible before
        ' DRM_Stop so the flash always ends with the picture shown.
        If 経過3 >= FrhTime And FlgTst5 = False Then
            PIC1.Visible = True

            TMR_BK3.Enabled = False


            DRM_Stop()


        End If
    End Sub

    ''' <summary>
    ''' For delays 0, 4, ..., 100 this times scrolling PIC1 by one frame (until NTop passes
    ''' -Vdat(1)) at step Int(HeSig / 10); the first delay whose run takes over 200 becomes GInt5,
    ''' and half of it GReach5. The same is then done for sliding PIC2 one frame width with delays
    ''' 1, 5, ..., 97 and a bound of 300, giving GReach6. With HeSig 480 the step is 48, so a run
    ''' takes 11 steps (NTop -528).
    ''' </summary>
    Private Sub DrmMovTest()

        Dim BB As Long
        Dim E As Object
        Dim F As Object
        Dim TS1 As Object
        Dim TS2 As Object
        Dim i As Integer

        Call SndGO(0)
        NTopAdd = Int(HeSig / 10)
        GInt5 = 50
        GReach5 = 50
        GReach6 = 50

        E = 0
        PIC2.Visible = False
        For i = 0 To 100 Step 4
            F = timeGetTime()
            PIC1.Left = 0
            PIC1.Top = 0

            NTop = 0
            Do Until False
                TMwaitMM(i)

                NTop = NTop - NTopAdd
                If NTop < 0 - Vdat(1) Then Exit Do

                PIC1.Left = 0
                PIC1.Top = NTop
                Application.DoEvents()
            Loop
            TS1 = timeGetTime()              '念のため
            E = TMkeika(F, TS1)
            If E > 200 Then
                GInt5 = i
                GReach5 = Int(0.5 * i)
                GoTo Mov11
            End If

        Next
        ' Reached only when no delay passed the bound: i is 104 after the loop, so GReach5 becomes
        ' 52.
        GInt5 = 100 '
        GReach5 = Int(0.5 * i) '50
Mov11:
        BB = PicRchSet(1, 2)
        PIC2.Visible = True
        For i = 1 To 100 Step 4
            F = timeGetTime()
            PIC2.Left = 0
            PIC2.Top = 0

            NTop = 0
            Do Until False
                TMwaitMM(i)

                NTop = NTop - NTopAdd
                If NTop < 0 - GAM_W Then Exit Do

                PIC2.Left = NTop
                PIC2.Top = 0
                Application.DoEvents()
            Loop
            PIC2.Left = 0
            TS2 = timeGetTime()              '念のため
            E = TMkeika(F, TS2)
            If E > 300 Then
                GReach6 = Int(0.5 * i)
                GoTo Mov2
            End If

        Next
        ' Reached only when no delay passed the bound for the slide.
        GReach6 = 100
Mov2:

        Call SndSTP()

    End Sub

    ''' <summary>
    ''' Uses the same acceleration and cruise as DrmMovAct but has no stop phase, and shows the stop
    ''' cursor.
    ''' </summary>
    Private Sub DrmMovTest1()


        UseStop = True

        Me.Cursor = New Cursor(My.Application.Info.DirectoryPath & "\stop.ico")


        ' This spins until a click or key sets FcEnd. The wait is skipped when TstWait is 0.
        Do
            If FcEnd = True Then Exit Sub
            If TstWait > 0 Then
                TMwaitMM(TstWait)
            End If

            If NTopAdd < TopSpeed Then
                NTopAdd = NTopAdd + TopINC
            Else : NTopAdd = TopSpeed
            End If

            NTop = NTop - NTopAdd
            If NTop <= 0 - HeGK Then    ' ナンバワンドラム側が一コマ移動したときに４−７に一個はける
                NTop = NTop + HeGK     'HGのこと
            End If
            PIC1.Top = NTop
            Application.DoEvents()
        Loop


    End Sub
    ''' <summary>
    ''' Repeats the full out-and-back slide of frames 0 and Kind - 1, waiting 300 between runs,
    ''' until FcEnd is set; Load sets GReach6 from TstGreach6 first.
    ''' </summary>
    Private Sub DrmMovTest3()


        Me.Cursor = New Cursor(My.Application.Info.DirectoryPath & "\stop.ico")
        PIC1.Left = 0    '横位置
        PIC1.Top = 0    '縦位置
        Dim BB As Long
        Dim TRTN As Boolean
        BB = PicRchSet(0, Kind - 1)


        Do
            If FcEnd = True Then Exit Do
            TMwaitMM(300)


            TRTN = ReachPt2(Kind - 1, 0, False)
            Do Until TRTN = True
                Application.DoEvents()
            Loop

            Application.DoEvents()

        Loop


    End Sub


    ''' <summary>
    ''' LB1 shows result 0 in font BF_Name(0) at its fitted size, and TMR_BK3 starts; the flashing
    ''' then runs on timer ticks after Load returns.
    ''' </summary>
    Private Sub DrmMovTest9()

        PIC2.Top = 0
        LB1.Text = Kcnt1(0)
        If C7_Win_Bold = True Then
            LB1.Font = New System.Drawing.Font(BF_Name(0), PreFTSIZE(0), System.Drawing.FontStyle.Bold)
        Else
            LB1.Font = New System.Drawing.Font(BF_Name(0), PreFTSIZE(0), System.Drawing.FontStyle.Regular)
        End If


        TMR_BK3.Enabled = True


        UseStop = True

        Me.Cursor = New Cursor(My.Application.Info.DirectoryPath & "\stop.ico")

    End Sub

End Class
