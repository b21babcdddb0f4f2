''' <summary>
''' Asks the user to confirm returning the settings and lottery data to factory state at the next
''' startup, with CmdInit enabled only while CK1 is checked. On Yes it sets 初回登録, calls KanriSet,
''' tells the user to restart, sets InitEndFlg and closes the form, which then disposes itself.
''' </summary>
Public Class kza_init

    Private Sub CK1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CK1.CheckedChanged
        If CK1.Checked = True Then
            CmdInit.Enabled = True
        Else
            CmdInit.Enabled = False
        End If
    End Sub
    Private Sub CmdInit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdInit.Click

        Dim ret As Long

        ret = MsgBox("次回の起動時に環境設定と抽選データを出荷時に戻します。" & vbCrLf & "よろしいですか？", MsgBoxStyle.YesNo + MsgBoxStyle.Information, "確認")
        If ret <> vbYes Then Exit Sub

        初回登録 = True
        KanriSet()

        ret = MsgBox("くじらだライトを再起動してください！", MsgBoxStyle.Information, "出荷時設定")
        InitEndFlg = True
        Me.Close()

    End Sub

    Private Sub kza_init_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub kza_init_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

End Class
