''' <summary>
''' Draws every remaining ticket as a trial and shows the results without keeping them. CmdRun_Click
''' rereads the draw data, copies the per-tier arrays and counters, and calls 確率ADJ until Zansuu
''' reaches zero, tallying each drawn tier in SimAta. Finally then puts the copies back and saves
''' them with DataSet, so even a failed draw leaves the stored draw state as it was.
''' </summary>
Public Class k_tr2

    Private Sub k_tr2_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub k_tr2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Call KanriRead()
            Call DataRead()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "LOAD ERR")
        End Try
    End Sub

    Private Sub CmdRun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdRun.Click
        Dim rc As Long
        Dim n As Integer
        Dim SimNo As Long
        Dim SimAta(15) As Long
        '抽選データ退避用
        Dim SvK1(15) As Long, SvK2(15) As Long
        Dim SvK3(15) As Single, SvK4(15) As Single
        Dim SvHon As Long, SvZan As Long
        Dim SvHen1 As Integer, SvHen2 As Integer, SvRch As Integer

        rc = MsgBox("シミュレーションを実行しますか？", MsgBoxStyle.YesNo + MsgBoxStyle.Information, "確認")
        If rc <> vbYes Then Exit Sub
        Call DataRead()
        If Zansuu <= 0 Then
            rc = MsgBox("残り本数がありません。", MsgBoxStyle.Information, "終了")
            Exit Sub
        End If

        For n = 0 To 15
            SvK1(n) = KAK1(n) : SvK2(n) = KAK2(n) : SvK3(n) = KAK3(n) : SvK4(n) = KAK4(n)
        Next n
        SvHon = Honsuu : SvZan = Zansuu : SvHen1 = Kakhen1 : SvHen2 = Kakhen2 : SvRch = RchUse

        List1.Items.Clear()
        List2.Items.Clear()
        Try
            '残り本数をすべて抽選（ログには書かない）
            Do While Zansuu > 0
                確率ADJ()
                ' Each pass draws one ticket into SDX, and the loop ends only as 確率ADJ lowers
                ' Zansuu; for example, 9 tickets left give 9 lines in List1.
                SimNo = SimNo + 1
                SimAta(SDX) = SimAta(SDX) + 1
                ' Str puts a space before a positive number, and Right trims to the width, so
                ' SimNo 7 and SDX 1 give "    7   2" before the reach mark and tier name.
                List1.Items.Add(Strings.Right("      " & Str(SimNo), 5) & "  " & Strings.Right("  " & Str(SDX + 1), 2) & "  " & ReachMark() & "  " & Kcnt1(SDX))
            Loop
        Finally
            '抽選データを元に戻す
            For n = 0 To 15
                KAK1(n) = SvK1(n) : KAK2(n) = SvK2(n) : KAK3(n) = SvK3(n) : KAK4(n) = SvK4(n)
            Next n
            Honsuu = SvHon : Zansuu = SvZan : Kakhen1 = SvHen1 : Kakhen2 = SvHen2 : RchUse = SvRch
            DataSet()
        End Try

        '種類ごとに抽選数 / 残り本数
        For n = 0 To Kind - 1
            ' KAK1 and KAK2 already hold the restored values here, so the right side is each
            ' tier's count still left before the trial.
            List2.Items.Add(Strings.Right("  " & Str(n + 1), 2) & "  " & Kcnt1(n) & " : " & SimAta(n) & " / " & (KAK1(n) - KAK2(n)))
        Next n
    End Sub
End Class
