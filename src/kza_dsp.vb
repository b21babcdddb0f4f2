''' <summary>
''' Lets the user switch the shared DisPlayMode flag between display mode (True) and lottery mode
''' (False). On load, OP1 and OP2 are set to match the current flag, and CK1 enables or disables
''' CmdSet. CmdSet acts only when the chosen option differs from the flag. After a Yes answer it
''' flips the flag, retitles kmenu, calls KanriSet and closes the form, which then disposes itself.
''' </summary>
Public Class kza_dsp

    Private Sub CK1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CK1.CheckedChanged
        If CK1.Checked = True Then
            CmdSet.Enabled = True
        Else
            CmdSet.Enabled = False
        End If
    End Sub

    Private Sub kza_dsp_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        Me.Dispose()
    End Sub

    Private Sub kza_dsp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        If DisPlayMode = False Then
            OP1.Checked = True
            OP2.Checked = False
        Else
            OP1.Checked = False
            OP2.Checked = True
        End If
    End Sub

    Private Sub CmdSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSet.Click
        Dim ret As Long

        ' Fires only for a False-to-True change; if OP2 is chosen while the flag is already True,
        ' nothing happens.
        If DisPlayMode = False And OP2.Checked = True Then

            ret = MsgBox("ディスプレイモードにします。" & vbCrLf & _
                         "よろしいですか?", _
                         MsgBoxStyle.YesNo + _
                         MsgBoxStyle.Information, _
                         "確認")
            ' Any answer other than Yes leaves the flag, title and form unchanged.
            If ret <> vbYes Then Exit Sub

            DisPlayMode = True

            ret = MsgBox("ディスプレイモードにしました。（自動実行モード）", _
                         MsgBoxStyle.Information, _
                         "モードの変更")

            kmenu.Text = "くじらだライト [DisPlay Mode]"
            ' KanriSet is called after the flag is assigned, so it runs with the new mode.
            KanriSet()
            Me.Close()
        End If

        ' This is the reverse case, a True-to-False change requested by choosing OP1.
        If DisPlayMode = True And OP1.Checked = True Then

            ret = MsgBox("抽選モードにします。" & vbCrLf & _
                         "よろしいですか?", _
                         MsgBoxStyle.YesNo + _
                         MsgBoxStyle.Information, _
                         "確認")
            If ret <> vbYes Then Exit Sub

            DisPlayMode = False

            ret = MsgBox("抽選モードにしました。（メーマルモード）", _
                         MsgBoxStyle.Information, _
                         "モードの変更")

            kmenu.Text = "くじらだライト"
            KanriSet()
            Me.Close()

        End If
    End Sub
End Class
