''' <summary>
''' Main menu form: on load it gathers machine data, checks for a second running copy, loads or
''' creates the settings file KANKYOU.REC, and then either opens one draw form directly according to
''' KidouMode or shows itself. Each menu item then opens one modal dialog. Several dialogs are
''' shared between draws, so their handlers set the module-level OpSyu first. Flags read during load
''' (DemSet, 初回登録, GamUpd3, GamUpd5) steer what the load step and the menu handlers do, and closing
''' the form disposes it.
''' </summary>
Public Class kmenu

    ''' <summary>
    ''' Disposes the form once it is closed, so its controls and handles are released; MN903 and
    ''' MN108 reach this path through Me.Close.
    ''' </summary>
    Private Sub kmenu_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Dim BackGamName As String
    Private Sub kmenu_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        ' With a start mode of 1 or more the menu stays hidden while the matching draw form opens
        ' below; the Case Else branch makes it visible again for any other value.
        If KidouMode >= 1 Then Me.Visible = False

        Dim EncNam As String
        Dim Midasitext As String
        Dim Honbuntext As String
        Dim kzkrec As String

        Dim x As Boolean

        ' ErrGet names the current startup stage and is reassigned before each stage, so the
        ' single error handler can report which stage failed; for example, a fault inside VolSet
        ' shows "ボリューム設定".
        Dim ErrGet As String = "WIN参照"
        On Error GoTo StartError

        'windows情報取得
        Get_WMI()
        ErrGet = "識別コード設定"
        ' A False result only shows the warning; loading continues.
        x = SikiSet()
        If x = False Then
            MsgBox("本製品はこのパソコンではご利用できません！", vbInformation, "制限")
        End If
        ErrGet = "ボリューム設定"
        x = VolSet()

        ErrGet = "画像設定"
        GazouReadFlg = False
        ' Stores the width and height of the primary display in pixels before any form is drawn.
        GAM_W = GetSystemMetrics(SM_CXSCREEN)
        GAM_H = GetSystemMetrics(SM_CYSCREEN)
        ' A second running copy ends the whole process with End, skipping the error handler and
        ' the rest of loading.
        If PrevInstance() Then
            MsgBox("くじらだは既に起動されています！", vbInformation, "二重起動の禁止")
            End
        End If

        ErrGet = "データ読込"
        EncNam = My.Application.Info.DirectoryPath & "\" & "KANKYOU.REC"

        ' Dir returns the file name when the file exists and an empty string when it does not;
        ' UCase makes the comparison independent of how the name is cased on disk.
        kzkrec = UCase(Dir(EncNam, FileAttribute.Normal))

        If kzkrec <> "KANKYOU.REC" Then

            MsgBox("環境設定ファイルが見つかりません!" & vbNewLine &
                   "新規に作成します。", MsgBoxStyle.Exclamation, "環境ファイルがない")
            ' Default settings are set up here before the reads below, so a first run still has
            ' data to load. The draw data comes first: KanriInit's drum dialogs read it.
            DataInit()
            KanriInit()
        End If
        ' DemSet is cleared before the reads, so it is True afterwards only if one of them sets
        ' it; LB6 then shows the trial label.
        DemSet = False
        Call KanriRead()                     '初期化読み込み

        DataRead()
        EnvRead()
        'バージョン表示
        If DemSet = True Then
            LB6.Text = "試用版"
        Else
            LB6.Text = ""
        End If
        ' Lets pending paint messages run so the label change is drawn before the following
        ' dialogs block.
        Application.DoEvents()

        ErrGet = "ソフトウェア設定"
        ' 10.4 変更
        If 初回登録 = True Then

            Midasitext = "<< インストール / 初期設定要求 >>"
            Honbuntext = "パソコンの環境にソフトウェアの設定を合わせます。"

            MsgBox(Midasitext & vbNewLine & Honbuntext,
                   MsgBoxStyle.Information, "くじらだライト")
            DataInit()
            KanriInit()
            CL_KEISAN_SOK()
            LogClr()
            DataSet()
        Else
            GamenHWChek()
        End If

        ' ShowDialog blocks inside Load, so in modes 1 to 5 the chosen draw form runs before the
        ' menu ever appears; any other value shows the menu and resets KidouMode to 0.
        Select Case KidouMode
            Case 1
                KZ_M1.ShowDialog()
            Case 2
                kz_m2.ShowDialog()
            Case 3
                kz_m3.ShowDialog()
            Case 4
                KZ_M4.ShowDialog()
            Case 5
                KZ_M5.ShowDialog()
            Case Else
                Me.Visible = True
                KidouMode = 0
        End Select
        Exit Sub

' Any runtime error after On Error lands here; Resume LoadEnd clears the error state and leaves
' Load without running the later steps, so the form keeps whatever visibility it had at that
' point.
StartError:

        MsgBox(ErrGet, vbCritical, "起動エラー")
        Resume LoadEnd
LoadEnd:

    End Sub

    Private Sub MN201_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MN201.Click
        '   動作指定
        kz_rnd1.ShowDialog()
    End Sub

    Private Sub MN202_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MN202.Click
        '   種類
        kza_data.ShowDialog()
    End Sub

    Private Sub MN203_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MN203.Click
        'ON/OFF
        kza_kan.ShowDialog()
    End Sub

    Private Sub MN204_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MN204.Click
        'サウンド
        kza_snd.ShowDialog()
    End Sub

    Private Sub MN206_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        '表現
        kza_dsp.ShowDialog()
    End Sub

    Private Sub MN301_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MN301.Click
        ' 共通画面
        kzb_gam.ShowDialog()
    End Sub

    Private Sub MN801_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MN801.Click
        'ヘルプ起動
        Dim pdfFile As String
        pdfFile = My.Application.Info.DirectoryPath & "\" & "kzilthlp.pdf"
        On Error GoTo KRBERR

        ' cmd's start takes its first quoted argument as a window title, so the empty "" keeps the
        ' quoted PDF path from being read as the title; Wait is False, so the menu does not block.
        ' The handler below catches only errors raised by the Shell call itself.
        Shell(Environ("ComSpec") & " /c start """" """ & pdfFile & """", AppWinStyle.MinimizedFocus, False, -1)

HelpEnd:
        Exit Sub
KRBERR:
        MsgBox("ヘルプファイルが見つかりません！", MsgBoxStyle.Critical, "エラー")
        Resume HelpEnd

    End Sub

    Private Sub MN302_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MN302.Click
        ' 動作
        OpSyu = 1
        kzb_frs.ShowDialog()
    End Sub

    Private Sub MN101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MN101.Click
        '   ゲーム指定
        KZ_M1.ShowDialog()
    End Sub

    Private Sub MN401_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MN401.Click
        ' 共通画面
        kzc_gam.ShowDialog()
    End Sub

    Private Sub MN402_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MN402.Click
        ' 動作
        OpSyu = 2
        kzb_frs.ShowDialog()
    End Sub

    Private Sub MN503_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MN503.Click
        ' 動作
        OpSyu = 3
        kzb_frs.ShowDialog()
    End Sub

    Private Sub MN603_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MN603.Click
        OpSyu = 4
        kzd403_frs.ShowDialog()
    End Sub

    Private Sub MN803_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MN803.Click
        ' 環境登録
        kuzi_evn.ShowDialog()
    End Sub

    Private Sub MN502_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MN502.Click
        '   画像
        kkk_gamset1.ShowDialog()
    End Sub

    Private Sub MN602_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MN602.Click
        ''    画像

        OpSyu = 4
        ' kkk_gamset2 is shared by MN602 (OpSyu 4) and MN702 (OpSyu 5), so OpSyu is set before it
        ' opens.
        kkk_gamset2.ShowDialog()
    End Sub

    Private Sub MN702_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MN702.Click
        ''    画像
        OpSyu = 5
        kkk_gamset2.ShowDialog()
    End Sub

    Private Sub MN501_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MN501.Click
        ' 画面
        OpSyu = 3
        ' kzd301_gam is shared by MN501, MN601 and MN701 with OpSyu 3, 4 and 5.
        kzd301_gam.ShowDialog()

    End Sub

    Private Sub MN601_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MN601.Click
        ' 共通画面
        OpSyu = 4
        kzd301_gam.ShowDialog()

    End Sub

    Private Sub MN701_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MN701.Click
        ' 共通画面
        OpSyu = 5
        kzd301_gam.ShowDialog()
    End Sub

    Private Sub MN102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MN102.Click
        '   2次
        kz_m2.ShowDialog()

    End Sub

    Private Sub M107_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M107.Click
        kz_sok.ShowDialog()
    End Sub

    Private Sub MN103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MN103.Click
        '   3次
        If GamUpd3 = False Then
            MsgBox("種類数と画像が一致しない可能性があります。" & vbNewLine &
            "抽選3の画像を再登録してください。", MsgBoxStyle.Exclamation, "注意")
            Exit Sub
        End If

        kz_m3.ShowDialog()

    End Sub

    Private Sub MN106_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MN106.Click
        '   当選結果表
        Ata_hyo.ShowDialog()

    End Sub

    Private Sub MN104_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MN104.Click
        '   4次
        If GamUpd5 = False Then
            MsgBox("種類数と画像が一致しない可能性があります。" & vbNewLine &
            "抽選4の画像を再登録してください。", MsgBoxStyle.Exclamation, "注意")
            Exit Sub
        End If
        KZ_M4.ShowDialog()

    End Sub

    Private Sub MN105_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MN105.Click
        '   5次
        If GamUpd5 = False Then
            MsgBox("種類数と画像が一致しない可能性があります。" & vbNewLine &
            "抽選5の画像を再登録してください。", MsgBoxStyle.Exclamation, "注意")
            Exit Sub
        End If
        KZ_M5.ShowDialog()

    End Sub

    Private Sub MN802_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MN802.Click
        '   バージョンデータ
        kz_ver.ShowDialog()

    End Sub

    Private Sub PIC1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        '   8次

    End Sub

    Private Sub MN903_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MN903.Click
        '   初期設定
        InitEndFlg = False
        kza_init.ShowDialog()

        '初期化をしたとき
        If InitEndFlg = True Then Me.Close()

    End Sub

    Private Sub MN108_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MN108.Click
        '   終了
        Me.Close()

    End Sub

    Private Sub MN901_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MN901.Click
        'システムログ
        k_tr1.ShowDialog()
    End Sub

    Private Sub MN902_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MN902.Click
        'データログシミュレーション
        k_tr2.ShowDialog()
    End Sub

    Private Sub MN703_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MN703.Click
        kze504_frs.ShowDialog()
    End Sub

    Private Sub LB3_Click(sender As System.Object, e As System.EventArgs) Handles LB3.Click

    End Sub
End Class
