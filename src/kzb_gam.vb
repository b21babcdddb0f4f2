''' <summary>
''' A settings form for the display text: the user picks the text colour, background colour, font
''' and a second-label option on a preview of LB1, LB2 and PIC1. Load fills the shared variables
''' with KanriRead and applies them to the preview. The colour, font and option handlers write the
''' user's choices back into Col_Win1, Col_Win2, Col_Win_Name, Col_Win_Bold, Col_Win_Italic and
''' Msghyo_1. The register button then saves them with KanriSet.
''' </summary>
Public Class kzb_gam

    '文字色設定ボタン
    Private Sub BT1_Click(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles BT1.Click
        With ColorDialog1
            'ユーザーが新しい色を作成できるようにする
            .AllowFullOpen = True
            'LB1の現在の文字色を初期選択色にする
            .Color = LB1.ForeColor
            '[色]ダイアログを表示する
            If .ShowDialog() = DialogResult.OK Then
                '選択された色を取得する
                LB1.ForeColor = .Color
                LB2.ForeColor = .Color
                LB2.ForeColor = .Color
                ' The colour is stored as an OLE colour integer in Col_Win2, and Load turns it
                ' back into a Color with FromWin32.
                Col_Win2 = System.Drawing.ColorTranslator.ToOle(.Color)
            End If
        End With
    End Sub

    '背景色設定ボタン
    Private Sub BT2_Click(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles BT2.Click
        With ColorDialog1
            'ユーザーが新しい色を作成できるようにする
            .AllowFullOpen = True
            '[色]ダイアログに上記の色を初期選択色にする
            .Color = PIC1.BackColor
            '[色]ダイアログを表示する
            If .ShowDialog() = DialogResult.OK Then
                '選択された色を取得する
                LB1.BackColor = .Color
                LB2.BackColor = .Color
                PIC1.BackColor = .Color
                ' The background colour goes into Col_Win1, kept apart from the text colour in
                ' Col_Win2.
                Col_Win1 = System.Drawing.ColorTranslator.ToOle(.Color)
            End If
        End With
    End Sub

    '登録ボタン
    Private Sub CmdUpd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdUpd.Click
        Dim A As Short
        Dim B As Short
        Dim RCD As String
        ' Any error raised by KanriSet jumps to L0, which shows the error text and leaves the form
        ' open instead of closing it.
        On Error GoTo L0

        A = MsgBox("設定を登録しますか？", MsgBoxStyle.Information Or MsgBoxStyle.YesNo, "確認")
        ' Answering No returns without saving anything.
        If A = MsgBoxResult.No Then Exit Sub
        KanriSet()
        B = MsgBox("登録しました！", MsgBoxStyle.Information, "画面設定")
        Me.Close()
        Exit Sub
L0:
        RCD = "登録時エラー！ " & vbCrLf & Err.Description
        B = MsgBox(RCD, MsgBoxStyle.Exclamation, "画面設定")
    End Sub

    'フォントボタン
    Private Sub BT3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT3.Click
        Dim FD As New FontDialog
        Dim k As Single
        Dim A As Long
        With FD
            k = LB1.Font.Size
            '色選択も表示する
            .ShowColor = True
            'ユーザーが選択できるサイズの範囲を指定
            .MinSize = CInt(k)
            .MaxSize = CInt(k)
            'フォントダイアログの初期選択フォントを設定
            .Font = LB1.Font
            .Color = LB1.ForeColor

            If .ShowDialog() = DialogResult.OK Then
                '選ばれたフォントを使用する
                LB1.ForeColor = .Color
                LB2.ForeColor = .Color
                LB1.Font = .Font
                Col_Win2 = System.Drawing.ColorTranslator.ToOle(.Color)
                ' Only the name, bold and italic flags are kept, not the size; Load always
                ' rebuilds the font at 48.
                Col_Win_Name = .Font.Name
                Col_Win_Bold = .Font.Bold
                Col_Win_Italic = .Font.Italic

                ' Load builds the font as only Bold or Regular, so italic does not come back after
                ' a reload; the user is warned here.
                If Col_Win_Italic = True Then
                    A = MsgBox("斜体の設定は無効です。", MsgBoxStyle.Exclamation, "設定注意")
                End If
            End If
        End With
        FD.Dispose()
    End Sub

    Private Sub OP1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OP1.CheckedChanged
        ' OP1 checked means the second label is hidden (Msghyo_1 = False), and OP2 handles the
        ' opposite case, so both handlers leave the same state.
        If OP1.Checked = True Then
            Msghyo_1 = False
            LB2.Visible = False
        Else
            Msghyo_1 = True
            LB2.Visible = True
        End If
    End Sub

    Private Sub OP2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OP2.CheckedChanged
        If OP2.Checked = True Then
            Msghyo_1 = True
            LB2.Visible = True
        Else
            Msghyo_1 = False
            LB2.Visible = False
        End If
    End Sub

    Private Sub kzb_gam_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Me.Dispose()
    End Sub

    Private Sub kzb_gam_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' KanriRead must run first so the shared variables hold the saved values before they are
        ' applied to the preview.
        KanriRead()
        LB1.ForeColor = System.Drawing.ColorTranslator.FromWin32(CInt(Col_Win2))
        LB2.ForeColor = LB1.ForeColor
        LB2.ForeColor = LB1.ForeColor
        PIC1.BackColor = System.Drawing.ColorTranslator.FromWin32(CInt(Col_Win1))
        LB1.BackColor = PIC1.BackColor
        LB2.BackColor = PIC1.BackColor

        If Col_Win_Bold = True Then
            LB1.Font = New Font(Col_Win_Name, 48, FontStyle.Bold)
        Else
            LB1.Font = New Font(Col_Win_Name, 48, FontStyle.Regular)
        End If

        ' Setting Checked also raises the OP1/OP2 handlers, which set Msghyo_1 to the value it
        ' already has.
        If Msghyo_1 = True Then
            OP1.Checked = False
            OP2.Checked = True
            LB2.Visible = True
        Else
            OP1.Checked = True
            OP2.Checked = False
            LB2.Visible = False
        End If

    End Sub
End Class
