''' <summary>
''' Lets the user pick the win-message text color, the win button background color and the message
''' font, previewing each choice on LB1 and PIC1. Load fills the shared C7_ settings through
''' KanriRead and applies them to the controls. The color and font handlers write the chosen values
''' back into those same settings. CmdUpd saves them through KanriSet only after the user confirms.
''' The window title depends on OpSyu being 3, 4 or 5.
''' </summary>
Public Class kzd301_gam

    ' 当たり時メッセージ
    Private Sub BT1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT1.Click

        With ColorDialog1
            .AllowFullOpen = True
            .Color = LB1.ForeColor

            If .ShowDialog() = DialogResult.OK Then
                LB1.ForeColor = .Color
                ' The color is kept as an integer so Load can rebuild it, and the font dialog also
                ' writes this value.
                C7_Win2 = ColorTranslator.ToOle(.Color)
            End If
        End With

    End Sub

    ' 大当ボタン色
    Private Sub BT2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT2.Click

        With ColorDialog1
            .AllowFullOpen = True
            .Color = PIC1.BackColor

            If .ShowDialog() = DialogResult.OK Then
                ' The label background follows the picture box so the preview shows the message on
                ' the button color.
                LB1.BackColor = .Color
                PIC1.BackColor = .Color
                C7_Win1 = ColorTranslator.ToOle(.Color)
            End If
        End With
    End Sub

    ' 登録ボタン
    Private Sub CmdUpd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdUpd.Click

        On Error GoTo ERR_

        Dim Ans As Int16

        Ans = MsgBox("設定を登録しますか？", MsgBoxStyle.ApplicationModal + MsgBoxStyle.Information + MsgBoxStyle.YesNo, "確認")

        If Ans = MsgBoxResult.Yes Then
    
            ' Any error in saving jumps to ERR_, which reports it and leaves the form open.
            KanriSet()
            Ans = MsgBox("登録しました！", MsgBoxStyle.ApplicationModal + MsgBoxStyle.Information, "画面設定")

            Me.Close()

            Exit Sub
        End If

        Exit Sub

ERR_:

        Ans = MsgBox("登録時エラー！ " & vbCrLf & Err.Description, MsgBoxStyle.ApplicationModal + MsgBoxStyle.Information, "画面設定")

    End Sub

    ' フォント
    Private Sub BT3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT3.Click

        Dim fd As New FontDialog()
        Dim tmp As Single
        Dim ansCheck As Long

        With fd

            tmp = LB1.Font.Size
            .ShowColor = True
            ' Setting the minimum and maximum to the current size locks the size, and Load always
            ' rebuilds the font at 48.
            .MinSize = CInt(tmp)
            .MaxSize = CInt(tmp)
            .Font = LB1.Font
            .Color = LB1.ForeColor

            If .ShowDialog() = DialogResult.OK Then
                LB1.ForeColor = .Color
                LB1.Font = .Font

                ' フォント情報(色、縦横、太 斜)
                C7_Win2 = ColorTranslator.ToOle(.Color)
                C7_Win_Name = .Font.Name
                C7_Win_Bold = .Font.Bold
                C7_Win_Italic = .Font.Italic

            End If

            ' This reads the stored flag, so the warning can appear even when the dialog was
            ' cancelled.
            If C7_Win_Italic = True Then
                ansCheck = MsgBox("斜体の設定は無効です。", MsgBoxStyle.ApplicationModal + MsgBoxStyle.Exclamation, "設定注意")
            End If
        End With

    End Sub

    Private Sub kzd301_gam_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()

    End Sub

    Private Sub kzd301_gam_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If OpSyu = 3 Then
            Me.Text = "抽選3 - 画面"
        End If
        If OpSyu = 4 Then
            Me.Text = "抽選4 - 画面"
        End If
        If OpSyu = 5 Then
            Me.Text = "抽選5 - 画面"
        End If
        ' This must run before the lines below, which read the C7_ values that KanriRead fills.
        KanriRead()

        LB1.ForeColor = ColorTranslator.FromWin32(C7_Win2)
        PIC1.BackColor = ColorTranslator.FromWin32(C7_Win1)
        LB1.BackColor = PIC1.BackColor

        ' Only bold is restored, so a stored italic flag never reaches the label.
        If C7_Win_Bold = True Then

            LB1.Font = New Font(C7_Win_Name, 48, FontStyle.Bold)
        Else
            LB1.Font = New Font(C7_Win_Name, 48, FontStyle.Regular)
        End If

    End Sub

End Class
