''' <summary>
''' Edits the ticket count of each tier and, when CK1 is on, a chosen probability per tier. Load
''' reads settings and draw data into the grid, one row per tier up to Kind. CmdUpd_Click checks
''' every row first. Only when all rows pass does it copy the counts into KAK1 and the probabilities
''' into KAK4, set Kakhen1, recalculate through CL_KEISAN_SOK and save with DataSet. Any refused
''' entry returns before anything is changed.
''' </summary>
Public Class kz_rnd1

    Private Sub kz_rnd1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub kz_rnd1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim idx As Integer
        KanriRead()
        DataRead()
        '種類ごとに本数・当選数・比率・確率を表示
        DGV1.Rows.Clear()
        For idx = 0 To Kind - 1
            DGV1.Rows.Add(Kcnt1(idx), KAK1(idx), KAK2(idx), Format(KAK3(idx), "0.000"), Format(KAK4(idx), "0.000"))
        Next idx
        LBH.Text = Honsuu
        LBZ.Text = Zansuu
        ' A nonzero Kakhen1 means probabilities were set by hand, and the probability column is
        ' unlocked only then.
        CK1.Checked = (Kakhen1 <> 0)
        ColKak.ReadOnly = Not CK1.Checked
    End Sub

    Private Sub CK1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CK1.CheckedChanged
        '確率の入力は指定ありのときのみ
        ColKak.ReadOnly = Not CK1.Checked
    End Sub

    Private Sub CmdUpd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdUpd.Click
        Dim idx As Integer
        Dim yn As Long
        Dim Gokei As Long
        Dim NewHon(15) As Long
        Dim NewKak(15) As Single
        Dim Txt As String
        Dim KakGokei As Decimal

        yn = MsgBox("設定を登録しますか？", vbYesNo + vbInformation, "確認")
        If yn <> vbYes Then Exit Sub
        ' Commits a cell that is still being edited so that its text is read below.
        DGV1.EndEdit()
        Gokei = 0
        For idx = 0 To Kind - 1
            Txt = Trim(CStr(DGV1.Rows(idx).Cells(1).Value))
            ' NumberStyles.None accepts plain digits only, after Trim has removed the outer
            ' spaces, so "x", "-1", "1.5" and empty text are refused while "0" passes.
            If Not Long.TryParse(Txt, Globalization.NumberStyles.None, Nothing, NewHon(idx)) Then
                yn = MsgBox(Kcnt1(idx) & " の本数が不正です！(0以上の整数)", vbExclamation, "入力エラー")
                Exit Sub
            End If
            Gokei = Gokei + NewHon(idx)
            If CK1.Checked Then
                Txt = Trim(CStr(DGV1.Rows(idx).Cells(4).Value))
                If Not IsNumeric(Txt) OrElse CSng(Txt) < 0 OrElse CSng(Txt) > 1 Then
                    yn = MsgBox(Kcnt1(idx) & " の確率が不正です！(0-1)", vbExclamation, "入力エラー")
                    Exit Sub
                End If
                NewKak(idx) = CSng(Txt)
                If idx < Kind - 1 Then KakGokei = KakGokei + CDec(Txt)    '最後の種類は残りの確率
            End If
        Next idx
        ' Only the first Kind-1 probabilities are summed, and they are summed in Decimal so that
        ' 0.5 + 0.1 adds exactly; 0.9 and 0.9 give 1.8 and are refused.
        If KakGokei > 1 Then
            yn = MsgBox("確率の合計が１を超えています！", vbExclamation, "入力エラー")
            Exit Sub
        End If
        ' This is checked after the loop because each row of 0, 0, 0 is valid on its own.
        If Gokei <= 0 Then
            yn = MsgBox("本数の合計が０です！", vbExclamation, "入力エラー")
            Exit Sub
        End If

        For idx = 0 To Kind - 1
            KAK1(idx) = NewHon(idx)
            ' With CK1 off, KAK4 keeps its earlier values.
            If CK1.Checked Then KAK4(idx) = NewKak(idx)
        Next idx
        If CK1.Checked Then
            Kakhen1 = 1
        Else
            Kakhen1 = 0
        End If
        '本数・残り・比率を再計算（当選数はクリア）
        CL_KEISAN_SOK()
        DataSet()
        yn = MsgBox("登録しました！", vbInformation, "本数/確率")
        Me.Close()
    End Sub
End Class
