''' <summary>
''' Shows an information dialog. On load it fills TXT1 with one of two fixed messages, chosen by
''' DemSet. The OK button closes the form, and closing disposes it.
''' </summary>
Public Class kz_ver

    Private Sub VerOK_Click(sender As System.Object, e As System.EventArgs) Handles VerOK.Click
        Me.Close()
    End Sub

    Private Sub kz_ver_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Me.Dispose()
    End Sub

    Private Sub kz_ver_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim msg1 As String

        ' When DemSet is True, the shareware payment notice is shown; otherwise the thank-you text
        ' with version and contact details is shown.
        If DemSet = False Then
            msg1 = "　くじらだごライトをご利用いただきありがとうございます。"
            msg1 = msg1 & vbCrLf
            msg1 = msg1 & vbCrLf & "　最新バージョン/改定記録"
            msg1 = msg1 & vbCrLf & "　https://www.valrenex.net/prg_kuzil/"
            msg1 = msg1 & vbCrLf
            msg1 = msg1 & vbCrLf & "　ギブソフト有限会社"
            msg1 = msg1 & vbCrLf & "　ホームページ　URL"
            msg1 = msg1 & vbCrLf & "　https://www.valrenex.net/"
            msg1 = msg1 & vbCrLf & "　お問い合わせ　E-MAIL"
            msg1 = msg1 & vbCrLf & "　give@valrenex.net"
        Else
            msg1 = "　くじらだごライトはシェアウェアです｡"
            msg1 = msg1 & vbCrLf
            msg1 = msg1 & vbCrLf & "　ご使用になりたい場合は､使用料を弊社あてに振り込むか、または、ベクターシェアレジで決済してください。詳細はヘルプ文をご覧ください。"
            msg1 = msg1 & vbCrLf
            msg1 = msg1 & vbCrLf & "　ギブソフト有限会社"
            msg1 = msg1 & vbCrLf & "　ホームページ　URL"
            msg1 = msg1 & vbCrLf & "　https://www.valrenex.net/"
            msg1 = msg1 & vbCrLf & "　お問い合わせ　E-MAIL"
            msg1 = msg1 & vbCrLf & "　give@valrenex.net"
        End If
        TXT1.Text = msg1

    End Sub

    Private Sub PIC1_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles PIC1.MouseDown
        ' Only a right-click with Shift alone held opens kza_dsp modally; ModifierKeys is compared
        ' for equality, so Shift combined with Ctrl or Alt does nothing.
        If e.Button = Windows.Forms.MouseButtons.Right Then

            If Control.ModifierKeys = Keys.Shift Then
                kza_dsp.ShowDialog()
                Exit Sub
            End If

        End If
    End Sub
End Class
