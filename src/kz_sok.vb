''' <summary>
''' Resets the drawing state and reports its status. On load it reads the shared Honsuu and Zansuu
''' counts to show whether a game is new, running or finished. Ticking CheckBox1 enables the clear
''' button. The clear button zeroes the drawn counts, recomputes the totals and ratios, clears the
''' log when LogUse is set, calls DataSet and closes the form.
''' </summary>
Public Class kz_sok
    Private PlayName As String

#Region "GUI"
    Private Sub CmdClr1_Click(sender As System.Object, e As System.EventArgs) Handles CmdClr1.Click
        Dim Ret As Short
        ' Any error in the reset steps jumps to L0, which reports it and leaves the form open with
        ' Doplay unchanged.
        On Error GoTo L0
        CL_KEISAN_SOK()
        If LogUse = True Then
            LogClr()
        End If
        DataSet()

        Ret = MsgBox("データをクリアしました！", vbInformation, "抽選の初期化")
        Doplay = False
        LB1.Text = "(ｸﾘｱ済)"
        Me.Close()
        Exit Sub
L0:
        Ret = MsgBox("データクリア時エラー！ " & vbCrLf & Err.Description, vbExclamation, "抽選の初期化")
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.CheckState = Windows.Forms.CheckState.Checked Then
            CmdClr1.Enabled = True
        Else
            CmdClr1.Enabled = False
        End If
    End Sub

    Private Sub kz_sok_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Me.Dispose()
    End Sub
#End Region
    Private Sub kz_sok_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Equal counts mean nothing has been drawn yet; for example, Honsuu 10 and Zansuu 7 show
        ' 3/10.
        If Honsuu = Zansuu Then
            '新規ゲーム
            LBNM.Text = "新規ゲーム待機中"
            LB1.Text = "(クリア済)"
        Else
            LBNM.Text = "ゲーム中 (" & CStr(Honsuu - Zansuu) & "/" & Honsuu & ")"
            LB1.Text = ""
            If Zansuu = 0 Then
                LB1.Text = "(ゲーム終了)"
            End If

        End If
    End Sub

    Private Sub CL_KEISAN_SOK()
        Dim i As Integer
        Dim Honsuu2 As Long '本数計算用
        Dim Zansuu2 As Long '残数計算用
        Dim KshuuZansuu2 As Single
        Dim KshuuZansuu3 As Single
        Dim Kind2 As Integer

        ' All 16 drawn counts are cleared before summing, so Zansuu below always comes out equal
        ' to Honsuu.
        For i = 0 To 15
            KAK2(i) = 0
        Next
        Kind2 = Kind - 1
        Honsuu2 = 0
        Zansuu2 = 0
        For i = 0 To Kind2
            Honsuu2 = Honsuu2 + KAK1(i)
            Zansuu2 = Zansuu2 + KAK2(i)
        Next i


        Honsuu = Honsuu2
        Zansuu = Honsuu2 - Zansuu2 '残数の再計算
        For i = 0 To Kind2
            ''比率再計算（本数固定）

            If Zansuu >= 1 Then
                ' When no items remain, this step is skipped and the old ratios stay in place;
                ' with Kakhen1 = 0, KAK4 follows KAK3.
                KAK3(i) = (KAK1(i) - KAK2(i)) / Zansuu
                If Kakhen1 = 0 Then
                    KAK4(i) = KAK3(i)
                End If
            End If
        Next

        ''比率再計算（本数可変）
        KshuuZansuu2 = 0
        KshuuZansuu3 = 0
        For i = 0 To Kind2 - 1
            KshuuZansuu2 = KshuuZansuu2 + KAK3(i)
            KshuuZansuu3 = KshuuZansuu3 + KAK4(i)
        Next i

        ' The last slot takes 1 minus the others so each ratio set sums to exactly 1; for example,
        ' counts 2, 3 and 5 give 0.2, 0.3 and 1 - 0.5 = 0.5.
        KAK3(Kind2) = 1 - KshuuZansuu2
        KAK4(Kind2) = 1 - KshuuZansuu3

    End Sub


End Class
