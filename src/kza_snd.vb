''' <summary>
''' Lets the user pick and preview one sound file for each of five slots and then stores the paths.
''' Load reads the settings and fills the five text boxes from SNDX. The Sel and Ply buttons each
''' share one handler that finds its slot through kuzisys.CtrlArr.GetIndex against the arrays built
''' in Load, so Load must run before any click. CmdUpd_Click copies all five paths back into SNDX
''' and saves them with KanriSet.
''' </summary>
Public Class kza_snd
    ' 0:抽選開始 1:大当 2:小当 3:ハズレ 4:リーチ（SNDXの番号）
    Dim TxtS(4) As TextBox
    Dim CmdSel(4) As Button
    Dim CmdPly(4) As Button

    Private Sub kza_snd_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub kza_snd_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim idx As Integer
        KanriRead()
        ' Replaces the declared arrays so that index n holds the control ending in n; the click
        ' handlers rely on this order.
        TxtS = New TextBox() {TxtS0, TxtS1, TxtS2, TxtS3, TxtS4}
        CmdSel = New Button() {CmdSel0, CmdSel1, CmdSel2, CmdSel3, CmdSel4}
        CmdPly = New Button() {CmdPly0, CmdPly1, CmdPly2, CmdPly3, CmdPly4}
        For idx = 0 To 4
            TxtS(idx).Text = SNDX(idx)
        Next idx
    End Sub

    Private Sub CmdSel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSel0.Click, CmdSel1.Click, CmdSel2.Click, CmdSel3.Click, CmdSel4.Click
        Dim idx As Integer = kuzisys.CtrlArr.GetIndex(sender, CmdSel)
        OpenFileDialog1.FileName = TxtS(idx).Text
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            TxtS(idx).Text = OpenFileDialog1.FileName
        End If
    End Sub

    Private Sub CmdPly_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdPly0.Click, CmdPly1.Click, CmdPly2.Click, CmdPly3.Click, CmdPly4.Click
        Dim idx As Integer = kuzisys.CtrlArr.GetIndex(sender, CmdPly)
        ' An error from the play call jumps to SndTER and is shown together with the path.
        On Error GoTo SndTER
        If Not IO.File.Exists(TxtS(idx).Text) Then
            MsgBox(TxtS(idx).Text & " : ファイルが見つかりません！")
            Exit Sub
        End If
        ' Background mode returns at once, so the form stays usable while the sound plays.
        My.Computer.Audio.Play(TxtS(idx).Text, AudioPlayMode.Background)
        Exit Sub
SndTER:
        MsgBox(TxtS(idx).Text & " : " & Err.Description)
    End Sub

    Private Sub CmdUpd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdUpd.Click
        Dim idx As Integer
        Dim yn As Long
        yn = MsgBox("設定を登録しますか？", vbYesNo + vbInformation, "確認")
        If yn <> vbYes Then Exit Sub
        For idx = 0 To 4
            SNDX(idx) = TxtS(idx).Text
        Next idx
        KanriSet()
        yn = MsgBox("登録しました！", vbInformation, "サウンド設定")
        Me.Close()
    End Sub
End Class
