' Draws one outcome per call from Kind weighted outcomes, then may draw one or two further
' distinct outcomes and sets reach and freeze flags from them. 確率ADJ counts each first-draw win in
' KAK2, after which 確率ChgCaL recomputes each outcome's probability as remaining wins over
' remaining draws. The draw results in SDX, SDX2 and SDX3 and the two flags stay in module state
' until the next call. LogWrite appends one record per draw to a random-access file, and LogClr
' empties and deletes that file.
Option Explicit On

Module kz_pub
    Public SDX As Integer        '抽選
    Public SDX2 As Integer       '再抽選(R2)(R3)
    Public SDX3 As Integer       '再抽選(R3)
    Public StpReach As Boolean   'リーチ状態可否
    Public StpFrsh As Boolean    'フリーズ状態

    '確率抽選
    Public Sub 確率ADJ()
        Dim Kakt1 As Single
        Dim i As Integer
        Dim K As Single

        確率Corre()

        Randomize()

        ' K lies in [0,1); the loop picks the first index whose running sum of KAK4 exceeds it.
        ' For example, with weights 0.1, 0.3 and 0.6 and K = 0.35, the sums are 0.1 and then 0.4,
        ' so SDX = 1.
        K = Rnd()

        '1段(主抽選)目
        Kakt1 = 0

        For i = 0 To (Kind - 1)
            Kakt1 = Kakt1 + KAK4(i)

            If i = (Kind - 1) Then
                ' Forcing the final sum to at least 1 makes the last index catch any K that Single
                ' rounding left past the total.
                If Kakt1 < 1 Then Kakt1 = 1
            End If

            If K < Kakt1 Then
                SDX = i
                ' The drawn counts in KAK2 feed 確率ChgCaL below, so later draws shift toward
                ' outcomes with wins still remaining.
                KAK2(SDX) = KAK2(SDX) + 1
                Exit For
            End If
        Next i

        'フラグの初期化
        StpReach = False
        StpFrsh = False

        '当選数の調整（R2・R3）
        確率ChgCaL()
        確率ChgUpd()

        'チェリーリプレイ回数の振分
        If SetRchUse = 2 Then RchUse = 2
        Randomize()
        If SetRchUse = 1 Then
            If Rnd() < 0.6 Then
                RchUse = 1
            Else
                RchUse = 0
            End If
        End If

        '7円とする場合、2枚役抽選時にRch->Cherry
        If TyuSyu = 5 AndAlso RchUse = 1 Then RchUse = 0

        'ダブルチェリー抽選
        If RchUse = 0 Or RchUse = 1 Then
            ' SDX is skipped, so these weights sum to less than 1 and K can pass them all; that
            ' attempt is then repeated, up to 51 times.
            For i = 0 To 50
                Kakt1 = 0
                K = Rnd()

                '2段(主抽選)目
                For i2 As Integer = 0 To (Kind - 1)
                    If i2 <> SDX Then
                        Kakt1 = Kakt1 + KAK4(i2)
                        If K < Kakt1 Then
                            SDX2 = i2
                            GoTo 再抽選P
                        End If
                    End If
                Next i2

                'リトライ処理（リーチなしで、フリーズの判定へ）
                If Kakt1 = 0 Then
                    RchUse = 2
                    GoTo 再抽選P
                End If
                If i >= 50 Then
                    RchUse = 2
                    GoTo 再抽選P
                End If
            Next i
        End If
再抽選P:

        'トリプルチェリー抽選
        If RchUse = 1 Then
            ' This uses the same retry scheme as the second draw, excluding both SDX and SDX2.
            For i = 0 To 50
                Kakt1 = 0
                K = Rnd()

                '3段(主抽選)目
                For i3 As Integer = 0 To (Kind - 1)
                    If i3 <> SDX And i3 <> SDX2 Then
                        Kakt1 = Kakt1 + KAK4(i3)
                        If K < Kakt1 Then
                            SDX3 = i3
                            GoTo 再抽選R3
                        End If
                    End If
                Next i3

                'リトライ処理（リーチなしで、フリーズの判定へ）
                If Kakt1 = 0 Then
                    RchUse = 2
                    GoTo 再抽選R3
                End If
                If i >= 50 Then
                    RchUse = 2
                    GoTo 再抽選R3
                End If
            Next i
        End If
再抽選R3:

        'リーチ抽選時の取得リーチ状態設定(ｾｯﾄ数1セットのみ対応済み)
        If RchUse = 0 AndAlso (Kcnt4(SDX) Or Kcnt4(SDX2)) Then
            StpReach = True
        End If
        If RchUse = 1 AndAlso (Kcnt4(SDX) Or Kcnt4(SDX2) Or Kcnt4(SDX3)) Then
            StpReach = True
        End If

        ' Freeze depends only on the first draw.
        If Kcnt3(SDX) Then StpFrsh = True
    End Sub

    '確率調整の計算
    Private Sub 確率ChgCaL()
        Dim KcntAll As Long     '各当選数の総数

        Dim i As Integer        ' 調整用
        Dim i2 As Single        '総和
        Dim i3 As Single        '総和2
        Dim i4 As Integer

        KcntAll = 0

        For i = 0 To (Kind - 1)
            KcntAll = KcntAll + KAK2(i)
        Next i

        '当選後の残り設定（ハズレ_自動計算）
        Zansuu = Honsuu - KcntAll

        For i = 0 To (Kind - 1)
            If Zansuu < 1 Then
            Else
                ' With a target of 10 wins, 4 already drawn and 60 draws remaining, the
                ' probability is 6/60 = 0.1. When Zansuu is below 1 the division is skipped and
                ' KAK3 keeps its old value.
                KAK3(i) = (KAK1(i) - KAK2(i)) / Zansuu
                If Kakhen1 = 0 Then
                    KAK4(i) = KAK3(i)
                End If
            End If

            '全抽選が終了した時・・・
            If KAK3(i) = 0 Then KAK4(i) = 0

            'ローカルゼロ除算
            If KAK1(i) - KAK2(i) = 0 Then
                KAK3(i) = 0
                KAK4(i) = 0
            End If
        Next i

        i2 = 0
        i3 = 0

        ' Only the first Kind-1 entries are summed, so the last entry takes the remainder and each
        ' table totals 1.
        For i4 = 0 To (Kind - 2)
            i2 = i2 + KAK3(i4)
            i3 = i3 + KAK4(i4)
        Next i4

        'ハズレ抽選時...
        KAK3(Kind - 1) = 1 - i2
        KAK4(Kind - 1) = 1 - i3
    End Sub

    '当選数の更新（設定変更時対応と初期更新データのため・・・）
    Private Sub 確率ChgUpd()

        DataSet()
    End Sub

    '確率修正
    Private Sub 確率Corre()

        ' Once the last outcome reaches its target count, Kakhen1 is cleared and KAK4 reverts to
        ' the computed KAK3.
        If KAK1(Kind - 1) <= KAK2(Kind - 1) Then
            Kakhen1 = 0
            For i As Integer = 0 To (Kind - 1)
                KAK4(i) = KAK3(i)
            Next i
        End If
    End Sub

    Public Sub LogWrite()
        Dim r As Long
        Dim F3 As Integer = FreeFile()
        Dim L1 As RTDATA = Nothing
        Try

            FileClose(F3)
            FileOpen(F3, LogFlName, OpenMode.Random, , , Len(L1))

            ' r is the number of records already stored, so writing at r+1 appends.
            r = FileLen(LogFlName) / Len(L1)

            ' The record number and the 1-based outcome are right-aligned in fixed-width text.
            L1.DRX1 = Right("      " & Str(r + 1), 5)
            L1.DR1 = Right("  " & Str(SDX + 1), 2)

            L1.DR2 = ReachMark()
            L1.DR3 = Format$(Now, "yy/MM/dd")
            L1.DR4 = Format$(Now, "HH:mm:ss")
            L1.DR5 = Kcnt1(SDX)

            FilePut(F3, L1, r + 1)
            FileClose(F3)
        Catch ex As Exception
            FileClose(F3)
            MsgBox("ログファイル保存時にエラーがでました！", MsgBoxStyle.Critical, "保存時のエラー")
            Err.Clear()
        End Try

    End Sub

    'リーチ表示（リーチで終わった抽選のR2/R3）
    Public Function ReachMark() As String
        ' The field stays blank unless the draw ended with the reach flag set.
        ReachMark = "  "
        If StpReach = True Then
            If RchUse = 0 Then ReachMark = "R2"
            If RchUse = 1 Then ReachMark = "R3"
        End If
    End Function

    Public Sub LogClr()
        Dim F3 As Integer = FreeFile()
        Try
            FileClose(F3)
            ' Opening in Output mode truncates the file before it is deleted.
            FileOpen(F3, LogFlName, OpenMode.Output)
            FileClose(F3)

            IO.File.Delete(LogFlName)

        Catch ex As Exception
            FileClose(F3)
            MsgBox("ログファイルクリアができません！", MsgBoxStyle.Critical, "エラー")
            Err.Clear()
        End Try
    End Sub

End Module
