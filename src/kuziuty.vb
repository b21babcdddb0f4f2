''' <summary>
''' Plays or stops sounds when SndUse is set, reads KANRI.REC beside the executable to set DemSet
''' and KZNO, and checks the screen size against stored values. A size change shows kkk_gamset2 and
''' then ends the program.
''' </summary>
Module kuziuty


    Public Sub SndGO(ByVal NM As Integer)
        On Error GoTo SndTER
        ' CntiStp mutes every sound, even valid indexes.
        If CntiStp Then Exit Sub
        If NM > UBound(SNDX) Then Exit Sub    '停止音なし(99)は鳴らさない
        If SndUse Then My.Computer.Audio.Play(SNDX(NM), AudioPlayMode.Background)
        Exit Sub
SndTER:

        MsgBox(SNDX(NM) & " : " & Err.Description)

    End Sub
    Public Sub SndSTP()
        If SndUse Then My.Computer.Audio.Stop()
    End Sub
    Public Sub EnvRead()
        Dim envname As String
        Dim FNO As Integer = FreeFile()
        Dim sgn As Int16
        Dim DosNo As String = ""
        Dim HardNo As String = ""
        Dim SSSS As String = ""
        Dim KQDta As String = ""
        Dim KqDta2 As String = ""
        ' DemSet starts True, so a missing file or a read error leaves it True.
        DemSet = True
        On Error GoTo KanriREC

        envname = My.Application.Info.DirectoryPath & "\KANRI.REC"
        FileClose(FNO)
        FileOpen(FNO, envname, OpenMode.Input)
        Input(FNO, DosNo)
        Input(FNO, HardNo)
        Input(FNO, SSSS)
        Input(FNO, KQDta)
        Input(FNO, KqDta2)
        FileClose(FNO)
        ' Only the second and fifth fields are checked; the other three are read just to move
        ' through the file.
        If Kuzipiyo2(DemID, KqDta2, HardNo) = False Then
            DemSet = True
            KZNO = ""
            Exit Sub
        End If
        KZNO = KqDta2
        DemSet = False
        Exit Sub
KanriREC:
        sgn = MsgBox("管理データが足りません！(KANRI.REC)", , "ファイルエラー")
        DemSet = True
        FileClose(FNO)
    End Sub

    Public Sub GamenHWChek()
        Dim ang As Long
        画面変更 = False
        ' A change in width alone, or height alone, is enough to trigger the update.
        If BS_GAM_W <> GetSystemMetrics(SM_CXSCREEN) Then
            画面変更 = True
        End If
        If BS_GAM_H <> GetSystemMetrics(SM_CYSCREEN) Then
            画面変更 = True
        End If
        If 画面変更 Then
            KanriSet()
            ang = MsgBox("解像度が変わりました。" & vbCrLf & _
                            "ドラムデータの解像度を画面に合わせます。", MsgBoxStyle.Information, "解像度変更")

            kkk_gamset2.ShowDialog()
            ' After this message, End stops the process at once, so the new settings apply only
            ' after a restart.
            ang = MsgBox("ソフトウェアを再起動してください。", MsgBoxStyle.Information, "解像度変更")
            End
        End If
    End Sub
End Module
