''' <summary>
''' Lets the user edit up to 16 rows, each with a label text box, a combo box choosing one of three
''' outcome texts and two check boxes, plus the row count in TxtH1. On load it calls KanriRead,
''' binds the designer controls into four arrays by name, wires shared handlers and fills the first
''' Kind rows from Kcnt1–Kcnt4. FRMX_HYO runs on every TxtH1 change and enables only the first TxtH1
''' rows. Register writes all 16 rows back into Kcnt1–Kcnt4, sets Kind and GmType, then calls
''' KanriSet and closes.
''' </summary>
Public Class kza_data
    Dim PRE_K_SND(15) As String         '各々の停止サウンド
    Dim PRE_K_NAM(15) As String         '各々の名称
    Dim TxtCtl1(15) As String
    Dim TxtCtl2(15) As String
    Dim CkCtl1(15) As String
    Dim CkCtl2(15) As String
    Dim TxtS(15) As TextBox
    Dim TxtN(15) As ComboBox
    Dim Ckax(15) As CheckBox
    Dim Ckbx(15) As CheckBox
    Dim PreTxt
    Private Sub TxtN_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim idx As Integer
        ' GetIndex is passed the array, so one handler serves all 16 combo boxes; the array is
        ' filled in Load before this handler is attached.
        idx = kuzisys.CtrlArr.GetIndex(sender, TxtN)
        TxtN(idx).SelectionStart = 0
        TxtN(idx).SelectAll()
    End Sub
    Private Sub TxtN_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        Dim idx As Integer
        idx = kuzisys.CtrlArr.GetIndex(sender, TxtN)
        ' Enter and Down move one row on; from row 15 focus goes to the register button. Up from
        ' row 0 returns to the count box.
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Down Then
            e.Handled = True
            If idx < 15 Then
                TxtN(idx + 1).Focus()
            Else
                CmdUpd.Focus()
            End If
        ElseIf e.KeyCode = Keys.Up Then
            e.Handled = True
            If idx = 0 Then
                TxtH1.Focus()
            Else
                TxtN(idx - 1).Focus()
            End If
        End If
    End Sub
    Private Sub TxtS_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        Dim idx As Integer
        idx = kuzisys.CtrlArr.GetIndex(sender, TxtS)
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Down Then
            e.Handled = True
            ' Down from the last label row moves to the first outcome row, so the keyboard order
            ' is TxtH1, TxtS 0–15, TxtN 0–15, CmdUpd.
            If idx < 15 Then
                TxtS(idx + 1).Focus()
            Else
                TxtN(0).Focus()
            End If
        ElseIf e.KeyCode = Keys.Up Then
            e.Handled = True
            If idx = 0 Then
                TxtH1.Focus()
            Else
                TxtS(idx - 1).Focus()
            End If
        End If
    End Sub
    Private Sub FRMX_HYO()
        Dim idx As Integer
        For idx = 0 To 15
            ' Row idx is enabled when idx <= count - 1, e.g. TxtH1 = "5" enables rows 0–4; empty
            ' or non-numeric text gives Val 0, so every row is disabled.
            If idx <= Val(TxtH1.Text) - 1 Then
                TxtN(idx).Enabled = True
                TxtS(idx).Enabled = True
                Ckax(idx).Enabled = True
                Ckbx(idx).Enabled = True
            Else
                TxtN(idx).Enabled = False
                TxtS(idx).Enabled = False
                Ckax(idx).Enabled = False
                Ckbx(idx).Enabled = False
            End If
        Next idx

    End Sub
    Private Sub TxtH1_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles TxtH1.Enter
        TxtH1.SelectionStart = 0
        TxtH1.SelectAll()
    End Sub

    Private Sub TxtH1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtH1.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Down Then
            e.Handled = True
            TxtS(0).Focus()
        End If
    End Sub

    Private Sub TxtH1_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TxtH1.Validating
        ' Val reads only the leading number, so "3abc" passes as 3; cancelling keeps focus in the
        ' box until the count is in range.
        If Val(TxtH1.Text) < 1 Or Val(TxtH1.Text) > 16 Then
            MsgBox("範囲外の数字です！(1-16)", vbInformation)
            e.Cancel = True

        Else
            ' CInt rounds a fractional entry (2.6 becomes 3) and the "#;;" format writes it back
            ' as a bare integer.
            TxtH1.Text = Format(CInt(Val(TxtH1.Text)), "#;;")    'Kindは登録時に変える
        End If
    End Sub

    Private Sub CmdUpd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdUpd.Click
        Dim idx As Integer
        Dim yuki As Long
        Dim rc As Short

        yuki = MsgBox("設定を登録しますか？", vbYesNo + vbInformation, "確認")
        If yuki <> vbYes Then Exit Sub
        '種類数が今までと変わったら
        If Kind <> Val(TxtH1.Text) Then
            ' Kind still holds the old count here, because it is only overwritten after this
            ' comparison; a change clears GamUpd3 and GamUpd5.
            GamUpd3 = False
            GamUpd5 = False
            yuki = MsgBox("種類数が変更になりました。" & vbCrLf & "抽選3、4、5を利用する場合は必ず画像登録を再設定してください。", vbInformation, "確認")
        End If
        Kind = Val(TxtH1.Text)
        ' GmType rounds the count up to the next of 4, 6, 9, 12 or 16, e.g. 7 gives 9; a count
        ' outside 1–16 leaves GmType unchanged.
        Select Case Kind
            Case 1, 2, 3, 4
                GmType = 4
            Case 5, 6
                GmType = 6
            Case 7, 8, 9
                GmType = 9
            Case 10, 11, 12
                GmType = 12
            Case 13, 14, 15, 16
                GmType = 16
        End Select
        ' All 16 rows are written, including disabled rows past the count, so their current
        ' control values are stored too.
        For idx = 0 To 15
            Kcnt1(idx) = TxtS(idx).Text
            If Ckax(idx).Checked = True Then
                Kcnt3(idx) = True
            Else
                Kcnt3(idx) = False
            End If
            If Ckbx(idx).Checked = True Then
                Kcnt4(idx) = True
            Else
                Kcnt4(idx) = False
            End If
            ' Any text other than the three list items, such as blank or typed text, keeps code
            ' 99; the list items give 0, 1 or 2.
            Kcnt2(idx) = 99
            If TxtN(idx).Text = "大当" Then
                Kcnt2(idx) = 0
            End If
            If TxtN(idx).Text = "小当" Then
                Kcnt2(idx) = 1
            End If
            If TxtN(idx).Text = "ハズレ" Then
                Kcnt2(idx) = 2
            End If
        Next
        ' KanriSet is called only after Kind, GmType and every Kcnt entry have been updated.
        KanriSet()
        rc = MsgBox("登録しました！", vbInformation, "抽選設定")
        Me.Close()
    End Sub

    Private Sub kza_data_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The instance is disposed once closed, so reopening the form needs a new instance.
        Me.Dispose()

    End Sub

    Private Sub kza_data_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim idx As Short
        ' KanriRead is called before Kind and the Kcnt arrays are read below.
        KanriRead()
        For idx = 0 To 15
            ' Names are built per index, e.g. 3 gives "TxtS3", "TxtN3", "cka3" and "ckb3", and
            ' must match the designer control names.
            TxtCtl1(idx) = "TxtS" & Format(idx)
            TxtCtl2(idx) = "TxtN" & Format(idx)
            CkCtl1(idx) = "cka" & Format(idx)
            CkCtl2(idx) = "ckb" & Format(idx)
        Next idx
        For idx = 0 To 15
            TxtS(idx) = Controls(TxtCtl1(idx))
            TxtN(idx) = Controls(TxtCtl2(idx))
            Ckax(idx) = Controls(CkCtl1(idx))
            Ckbx(idx) = Controls(CkCtl2(idx))
        Next idx
        For idx = 0 To 15
            ' Handlers are attached here instead of with Handles, because these controls are
            ' reached only through the arrays.
            AddHandler TxtN(idx).Enter, AddressOf TxtN_Enter
            AddHandler TxtN(idx).KeyDown, AddressOf TxtN_KeyDown
            AddHandler TxtS(idx).KeyDown, AddressOf TxtS_KeyDown
        Next
        Dim Kx As Short
        Kx = Kind
        ' Setting TxtH1 fires TextChanged, which runs FRMX_HYO, so the arrays must already be
        ' bound at this point.
        TxtH1.Text = Kx

        For idx = 0 To 15
            ' Every row is reset first, and the outcome items are added in the order that matches
            ' codes 0, 1 and 2.
            TxtS(idx).Text = ""
            TxtN(idx).Items.Add("大当")
            TxtN(idx).Items.Add("小当")
            TxtN(idx).Items.Add("ハズレ")
            Ckax(idx).Checked = False
            Ckbx(idx).Checked = False
        Next
        For idx = 0 To Kx - 1
            TxtS(idx).Text = Kcnt1(idx)
        Next idx
        LB1.Text = "当り音は左から、大当、小当、はずれです。" & vbCrLf & "当り時に、ﾌﾗｯｼｭする、しないの設定ができます。"
        For idx = 0 To Kx - 1
            ' Stored codes map back to the list texts; 99 or any other code shows an empty box.
            Select Case Kcnt2(idx)
                Case 0
                    TxtN(idx).Text = "大当"
                Case 1
                    TxtN(idx).Text = "小当"
                Case 2
                    TxtN(idx).Text = "ハズレ"
                Case Else
                    TxtN(idx).Text = ""
            End Select
            If Kcnt3(idx) = True Then
                Ckax(idx).Checked = True
            End If

            If Kcnt4(idx) = True Then
                Ckbx(idx).Checked = True
            End If

        Next
        ' Enablement is set again after all rows are filled, so it matches the loaded count.
        FRMX_HYO()
    End Sub

    Private Sub CmdNor_Click(sender As Object, e As EventArgs) Handles CmdNor.Click
        Dim idx As Short
        Dim rc As Long
        rc = MsgBox("表示を既定値にしますか？", vbYesNo + vbInformation, "確認")
        ' Only an explicit No cancels; the defaults are written through the control names to all
        ' 16 label boxes.
        If rc = vbNo Then Exit Sub

        Controls(TxtCtl1(0)).Text = "１等"
        Controls(TxtCtl1(1)).Text = "２等"
        Controls(TxtCtl1(2)).Text = "３等"
        Controls(TxtCtl1(3)).Text = "４等"
        Controls(TxtCtl1(4)).Text = "５等"
        Controls(TxtCtl1(5)).Text = "６等"
        Controls(TxtCtl1(6)).Text = "７等"
        Controls(TxtCtl1(7)).Text = "８等"
        Controls(TxtCtl1(8)).Text = "９等"
        Controls(TxtCtl1(9)).Text = "１０等"
        Controls(TxtCtl1(10)).Text = "１１等"
        Controls(TxtCtl1(11)).Text = "１２等"
        Controls(TxtCtl1(12)).Text = "１３等"
        Controls(TxtCtl1(13)).Text = "１４等"
        Controls(TxtCtl1(14)).Text = "１５等"
        Controls(TxtCtl1(15)).Text = "１６等"
        ' Rows at or past the count are blanked, e.g. count 10 clears indexes 10–15; an empty
        ' count gives 0 and clears every row.
        If Val(TxtH1.Text) < 16 Then
            For idx = CInt(Val(TxtH1.Text)) To 15
                Controls(TxtCtl1(idx)).Text = ""
            Next idx
        End If
    End Sub

    Private Sub TxtH1_TextChanged(sender As Object, e As EventArgs) Handles TxtH1.TextChanged
        ' Enablement follows the count while it is being typed, before Validating checks its
        ' range.
        FRMX_HYO()
    End Sub
End Class
