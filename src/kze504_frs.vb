''' <summary>
''' A settings form that loads shared global values with KanriRead, shows them on trackbars
''' (TR1–TR6, TR9) and labels, and on confirmation copies the trackbar values back into the globals
''' and calls KanriSet. The three percentages on TR4, TR5 and TR6 are kept summing to 100. LockNo
''' picks one of them to hold fixed, and its trackbar is disabled. Scrolling either free trackbar
''' recomputes the other free one. Test buttons hand a single unsaved trackbar value to KZ_M5
''' through a test global and flag, then open that form modally.
''' </summary>
Public Class kze504_frs
    ''' <summary>
    ''' Index of the locked percentage trackbar: 0 is TR4, 1 is TR5 and 2 is TR6. It is set by
    ''' clicking LBN4–LBN6 and starts at 2 on Load.
    ''' </summary>
    Dim LockNo As Int16
    '1:設定登録
    Private Sub CmdUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdUpdate.Click
        ' Any error while copying the values or inside KanriSet jumps to ErrHand, which shows the
        ' message and leaves the form open.
        On Error GoTo ErrHand
        Dim Ret As Int16
        Ret = MsgBox("設定を登録しますか？", MsgBoxStyle.Information + MsgBoxStyle.YesNo, "確認")
        ' Any answer other than Yes returns before a global is touched.
        If Ret <> vbYes Then Exit Sub
        GInt5 = TR1.Value    '抽選中
        GReach5 = TR2.Value  'リーチ時
        GReach6 = TR3.Value  '待機中
        RchPER1 = TR4.Value  '前後1（順方向）
        RchPER2 = TR5.Value  '前後2（左右）
        RchPER3 = TR6.Value  '前後3
        DINT10 = TR9.Value   'フラッシュ
        ' Runs only after every global has been assigned, so KanriSet works with the new values.
        Call KanriSet()      ' SETへGO
        Ret = MsgBox("登録しました！", MsgBoxStyle.Information, "設定5‐動作")
        Me.Close()
        ' Exit Sub keeps the success path from falling into the error handler.
        Exit Sub
ErrHand:
        Ret = MsgBox("登録時エラー！ " & vbCrLf & Err.Description, MsgBoxStyle.Exclamation, "設定5‐動作")
    End Sub

    Private Sub TR2_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TR2.Scroll
        LBN2.Text = TR2.Value
    End Sub

    Private Sub TR1_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TR1.Scroll
        LBN1.Text = TR1.Value
    End Sub

    '回転自動設定
    Private Sub CmdSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSet.Click
        Dim Ret As Long
        Ret = MsgBox("回転スピードを自動設定しまか？" & vbCrLf & "(実際に回転させます。)", MsgBoxStyle.Information + MsgBoxStyle.YesNo, "確認")
        ' The confirmation is asked before the display-mode check, so in display mode the user
        ' confirms and is then refused.
        If Ret <> vbYes Then Exit Sub
        If DisPlayMode = True Then  'ディスプレイモード？
            Ret = MsgBox("ディスプレイモードの時は設定できません！", MsgBoxStyle.Information, "モードの確認")
            Exit Sub
        End If
        ' The mode flag and RollCall are set before the modal ShowDialog, so they are already in
        ' place when KZ_M5 opens.
        RollSpeedCheck = True  '回転スピード測定モード
        RollCall = 1
        KZ_M5.ShowDialog()
    End Sub

    Private Sub CmdInit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdInit.Click
        ' Resets only the globals and the controls; KanriSet isn't called, so nothing is committed
        ' until CmdUpdate. The defaults 40, 20 and 40 keep the 100 total.
        GInt5 = 20      '抽選中
        GReach5 = 10    'リーチ時
        GReach6 = 3     '待機中
        RchPER1 = 40    '前後1（順方向）
        RchPER2 = 20    '前後2（左右）
        RchPER3 = 40    '前後3
        DINT10 = 10     'フラッシュ
        ' Labels are filled by hand because assigning TrackBar.Value in code doesn't raise Scroll.
        LBN1.Text = GInt5
        LBN2.Text = GReach5
        LBN3.Text = GReach6
        LBN4.Text = RchPER1
        LBN5.Text = RchPER2
        LBN6.Text = RchPER3
        LB3.Text = "10/100秒"
        TR1.Value = GInt5    '抽選中
        TR2.Value = GReach5  'リーチ時
        TR3.Value = GReach6  '待機中
        TR4.Value = RchPER1  '前後1（順方向）
        TR5.Value = RchPER2  '前後2（左右）
        TR6.Value = RchPER3  '前後3
        TR9.Value = 10       'フラッシュ
    End Sub

    '配分率自動計算
    Private Sub TR6_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TR6.Scroll
        ' Only Mae3 is declared As Int32; Mae1 and Mae2 are untyped Object, though they are still
        ' used numerically.
        Dim Mae1, Mae2, Mae3 As Int32
        Mae1 = TR4.Value : Mae2 = TR5.Value : Mae3 = TR6.Value  '現在の配分率取得
        LBN6.Text = Mae3          '変更された値を表示
        ' With TR4 locked, TR5 takes the remainder. Example: TR4=40 and TR6 moved to 70 gives -10,
        ' so TR4 drops to 30 and TR5 becomes 0. The locked value can still yield on overflow.
        If LockNo = 0 Then
            Mae2 = 100 - Mae1 - Mae3
            If Mae2 < 0 Then
                Mae1 = 100 - Mae3
                LBN4.Text = Mae1 : TR4.Value = Mae1
            End If
            Mae2 = 100 - Mae1 - Mae3 : LBN5.Text = Mae2 : TR5.Value = Mae2
        End If
        ' With TR5 locked, TR4 takes the remainder; with TR6 itself locked its trackbar is
        ' disabled, so neither branch runs.
        If LockNo = 1 Then
            Mae1 = 100 - Mae2 - Mae3
            If Mae1 < 0 Then
                Mae2 = 100 - Mae3
                LBN5.Text = Mae2 : TR5.Value = Mae2
            End If
            Mae1 = 100 - Mae2 - Mae3 : LBN4.Text = Mae1 : TR4.Value = Mae1
        End If
    End Sub

    '配分率自動計算
    Private Sub TR5_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TR5.Scroll
        Dim Mae1, Mae2, Mae3 As Int32
        Mae1 = TR4.Value : Mae2 = TR5.Value : Mae3 = TR6.Value
        LBN5.Text = Mae2
        ' With TR4 locked, TR6 absorbs the change, and TR4 is lowered only when the total would
        ' pass 100.
        If LockNo = 0 Then
            Mae3 = 100 - Mae1 - Mae2
            If Mae3 < 0 Then
                Mae1 = 100 - Mae2
                LBN4.Text = Mae1 : TR4.Value = Mae1
            End If
            Mae3 = 100 - Mae1 - Mae2 : LBN6.Text = Mae3 : TR6.Value = Mae3
        End If
        ' Example: TR6 locked at 40 and TR5 moved to 70 gives Mae1=-10, so TR6 becomes 30 and TR4
        ' becomes 0.
        If LockNo = 2 Then
            Mae1 = 100 - Mae2 - Mae3
            If Mae1 < 0 Then
                Mae3 = 100 - Mae2
                LBN6.Text = Mae3 : TR6.Value = Mae3
            End If
            Mae1 = 100 - Mae2 - Mae3 : LBN4.Text = Mae1 : TR4.Value = Mae1
        End If
    End Sub
    '配分率自動計算
    Private Sub TR4_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TR4.Scroll
        Dim Mae1, Mae2, Mae3 As Int32
        Mae1 = TR4.Value : Mae2 = TR5.Value : Mae3 = TR6.Value
        LBN4.Text = Mae1
        ' Example: TR5 locked at 20 and TR4 moved to 90 gives Mae3=-10, so TR5 becomes 10 and TR6
        ' becomes 0.
        If LockNo = 1 Then
            Mae3 = 100 - Mae1 - Mae2
            If Mae3 < 0 Then
                Mae2 = 100 - Mae1
                LBN5.Text = Mae2 : TR5.Value = Mae2
            End If
            Mae3 = 100 - Mae1 - Mae2 : LBN6.Text = Mae3 : TR6.Value = Mae3
        End If
        If LockNo = 2 Then
            Mae2 = 100 - Mae1 - Mae3
            If Mae2 < 0 Then
                Mae3 = 100 - Mae1
                LBN6.Text = Mae3 : TR6.Value = Mae3
            End If
            Mae2 = 100 - Mae1 - Mae3 : LBN5.Text = Mae2 : TR5.Value = Mae2
        End If
    End Sub
    Private Sub LBN6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LBN6.Click
        ' Locks TR6. The bordered label, the disabled trackbar and the visible LL marker all show
        ' which share stays fixed.
        LockNo = 2
        LBN4.BorderStyle = BorderStyle.Fixed3D  '枠線変更
        LBN5.BorderStyle = BorderStyle.Fixed3D  '枠線変更
        LBN6.BorderStyle = BorderStyle.FixedSingle   '枠線変更
        TR4.Enabled = True   'スクロールバー使用可 
        TR5.Enabled = True   'スクロールバー使用可 
        TR6.Enabled = False  'スクロールバー使用禁止 
        LL4.Visible = False
        LL5.Visible = False
        LL6.Visible = True
    End Sub

    Private Sub LBN5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LBN5.Click
        ' Locks TR5, so scrolling TR4 or TR6 recomputes the other.
        LockNo = 1
        LBN4.BorderStyle = BorderStyle.Fixed3D  '枠線変更
        LBN5.BorderStyle = BorderStyle.FixedSingle   '枠線変更
        LBN6.BorderStyle = BorderStyle.Fixed3D  '枠線変更
        TR4.Enabled = True   'スクロールバー使用可 
        TR5.Enabled = False  'スクロールバー使用禁止 
        TR6.Enabled = True   'スクロールバー使用可 
        LL4.Visible = False
        LL5.Visible = True
        LL6.Visible = False
    End Sub

    Private Sub LBN4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LBN4.Click
        ' Locks TR4, so scrolling TR5 or TR6 recomputes the other.
        LockNo = 0
        LBN4.BorderStyle = BorderStyle.FixedSingle   '枠線変更
        LBN5.BorderStyle = BorderStyle.Fixed3D   '枠線変更
        LBN6.BorderStyle = BorderStyle.Fixed3D   '枠線変更
        TR4.Enabled = False  'スクロールバー使用禁止 
        TR5.Enabled = True   'スクロールバー使用可 
        TR6.Enabled = True   'スクロールバー使用可 
        LL4.Visible = True
        LL5.Visible = False
        LL6.Visible = False
    End Sub

    '左右に動く時の速度
    Private Sub TR3_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TR3.Scroll
        LBN3.Text = TR3.Value   '待機時
    End Sub

    Private Sub TR9_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TR9.Scroll
        ' TR9 is shown in hundredths of a second, matching the unit used in Load and CmdInit.
        LB3.Text = TR9.Value & "/100 秒"
    End Sub
    '×で閉じる場合にもDispose
    Private Sub kze504_frs_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dispose()
    End Sub
    Private Sub kze504_frs_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' Globals must be read before any control is filled from them.
            KanriRead()         '設定の値を読み込み
            LBN1.Text = GInt5
            LBN2.Text = GReach5
            LBN3.Text = GReach6
            LBN4.Text = RchPER1
            LBN5.Text = RchPER2
            LBN6.Text = RchPER3
            LB3.Text = DINT10 & "/100秒"
            TR1.Value = GInt5    '抽選中
            TR2.Value = GReach5  'リーチ時
            TR3.Value = GReach6  '待機中
            TR4.Value = RchPER1  '前後1（順方向）
            TR5.Value = RchPER2  '前後2（左右）
            TR6.Value = RchPER3  '前後3
            TR9.Value = DINT10   'フラッシュ
            ' Sets up the same lock on TR6 that LBN6_Click applies.
            LockNo = 2
            LBN6.BorderStyle = BorderStyle.FixedSingle   '枠線変更
            TR6.Enabled = False  'スクロールバー使用禁止 
            LL4.Visible = False
            LL5.Visible = False
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "LOAD ERR")
        End Try
    End Sub

    Private Sub CmdTst1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdTst1.Click
        ' Each test button passes its current trackbar value through a separate test global, so
        ' the saved globals stay unchanged until CmdUpdate.
        FlgTst51 = True   'テスト起動用1 BGなし
        TstGint5 = TR1.Value
        KZ_M5.ShowDialog()
    End Sub

    Private Sub CmdTst9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdTst9.Click
        FlgTst5 = True   'テストフラグON
        ' TR9's test value is set under FlgTst5, while the other tests use FlgTst51–FlgTst53.
        TstGint10 = TR9.Value
        KZ_M5.ShowDialog()
    End Sub

    Private Sub CmdTst2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdTst2.Click
        FlgTst52 = True   'テスト起動用2 リーチ
        TstGreach5 = TR2.Value
        KZ_M5.ShowDialog()
    End Sub

    Private Sub CmdTst3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdTst3.Click
        FlgTst53 = True   'テスト起動用3 待機
        TstGreach6 = TR3.Value
        KZ_M5.ShowDialog()
    End Sub
End Class
