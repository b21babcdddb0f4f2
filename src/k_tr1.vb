''' <summary>
''' Lets the user view, export and clear a random-access log of RTDATA records, and switch logging
''' on or off. Loading the form calls KanriRead and, only when LogUse is set, LogFileRead.
''' LogFileRead fills the list box and also caches each record's six fields in SDATA, with DataMax
''' as the last filled row. CmdCsv_Click writes from that cache, so a CSV holds whatever the most
''' recent LogFileRead loaded, not the file's current contents. CmdUpd_Click stores the
''' option-button choice in LogUse before calling KanriSet, and CmdClr_Click calls LogClr and then
''' empties the list.
''' </summary>
Public Class k_tr1
    Dim SetNam5(17) As String
    Dim FLname5 As String
    Dim SDATA(10000, 6) As String
    Dim DataMax As Integer

    Private Sub k_tr1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub k_tr1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' KanriRead runs first so that LogUse holds its loaded value before the option buttons
            ' are set from it.
            Call KanriRead()
            If LogUse = True Then
                OP1.Checked = True
                OP2.Checked = False
                Call LogFileRead()
            Else
                OP1.Checked = False
                OP2.Checked = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "LOAD ERR")
        End Try
    End Sub

    Private Sub CmdCsv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCsv.Click
        Dim FNo As Integer
        Dim FileName As String
        Dim buf As Long
        Dim idx As Long
        FNo = FreeFile()
        Try
            buf = MsgBox("CSVファイルに出力しますか？", MsgBoxStyle.YesNo + MsgBoxStyle.Information, "確認")
            If buf <> vbYes Then
                Exit Sub
            End If
            If List1.Items.Count <= 0 Then
                MsgBox("データがありません！")
                Exit Sub
            End If
            SaveFileDialog1.Title = "CSVファイルに保存"
            SaveFileDialog1.Filter = "CSVﾌｧｲﾙ|*.CSV"
            SaveFileDialog1.ShowDialog()
            FileName = SaveFileDialog1.FileName
            ' Four spaces are prepended so Right always has four characters to take, even for
            ' names shorter than the extension. For example, "LOG" becomes "LOG.CSV", while
            ' "a.csv" is left unchanged.
            If UCase(Strings.Right("    " & FileName.ToUpper, 4)) <> ".CSV" Then FileName = FileName & ".CSV"
            ' A cancelled dialog returns an empty name, which the previous line turns into just
            ' ".CSV". That case is caught here before any file is opened.
            If UCase(FileName) = ".CSV" Then
                MsgBox("ﾌｧｨﾙ名がありません！")
                Exit Sub
            End If
            FileClose(FNo)
            ' OpenMode.Output replaces any existing file. WriteLine separates the fields with
            ' commas and quotes the strings.
            FileOpen(FNo, FileName, OpenMode.Output)
            ' Rows come from SDATA as filled by LogFileRead, one per record kept (DataMax).
            For idx = 1 To DataMax
                WriteLine(FNo, SDATA(idx, 1), SDATA(idx, 2), SDATA(idx, 3), SDATA(idx, 4), SDATA(idx, 5), SDATA(idx, 6))
            Next
            FileClose(FNo)
            buf = MsgBox("作成しました!", MsgBoxStyle.Information, "結果")
        Catch ex As Exception
            FileClose(FNo)
            MsgBox(ex.Message, MsgBoxStyle.Critical, "CSV出力エラー")
        End Try
    End Sub

    Private Sub LogFileRead()
        Dim DRX1 As String, DR1 As String, DR2 As String, DR3 As String, DR4 As String, DR5 As String
        Dim fno As Integer
        Dim i As Long, CNT As Long, wdat As String
        fno = FreeFile()
        Dim RTINFO As RTDATA = New RTDATA
        Dim rc As Long
        Try
            List1.Items.Clear()
            DataMax = 0
            FileClose(fno)
            FileOpen(fno, LogFlName, OpenMode.Random, , , Len(RTINFO))
            ' The record count is the file length divided by the fixed record length. For example,
            ' a 1,000-byte file with 100-byte records gives 10 records.
            CNT = FileLen(LogFlName) / Len(RTINFO)
            For i = 1 To CNT
                FileGet(fno, RTINFO, i)
                DRX1 = RTINFO.DRX1
                DR1 = RTINFO.DR1
                DR2 = RTINFO.DR2
                DR3 = RTINFO.DR3
                DR4 = RTINFO.DR4
                DR5 = RTINFO.DR5
                ' Only records 1 to 9999 are cached in SDATA, so DataMax stops at 9999 and later
                ' records reach the list box only. Row 0 of SDATA is never used.
                If i < 10000 Then
                    SDATA(i, 1) = DRX1
                    SDATA(i, 2) = DR1
                    SDATA(i, 3) = DR2
                    SDATA(i, 4) = DR3
                    SDATA(i, 5) = DR4
                    SDATA(i, 6) = DR5
                    DataMax = i
                End If
                ' The columns are joined with two spaces, except between DR3 and DR4, which get
                ' one.
                wdat = DRX1 & "  " & DR1 & "  " & DR2 & "  " & DR3 & " " & DR4 & "  " & DR5
                List1.Items.Add(wdat)
            Next
            FileClose(fno)
        Catch ex As Exception
            FileClose(fno)
            rc = MsgBox(ex.Message, MsgBoxStyle.Critical, "ログの読み込みエラー")
        End Try
    End Sub

    Private Sub LogFileRead_TxtWrite()
        Dim DRX1 As String, DR1 As String, DR2 As String, DR3 As String, DR4 As String, DR5 As String
        Dim rc As Long
        Dim RTINFO As RTDATA = New RTDATA
        Dim fno As Integer, ofno As Integer
        Dim i As Long, CNT As Long
        fno = FreeFile()
        ofno = FreeFile()
        On Error GoTo W_ERR

        FileClose(fno)
        FileOpen(fno, LogFlName, OpenMode.Random, , , Len(RTINFO))
        ofno = FreeFile()       'ログを開いてから出力用の番号を取る

        FileClose(ofno)
        FileOpen(ofno, FLname5, OpenMode.Output)

        CNT = FileLen(LogFlName) / Len(RTINFO)
        ' Each record is written as one comma-separated line of DR1 to DR5. DRX1 is read but not
        ' written.
        For i = 1 To CNT
            FileGet(fno, RTINFO, i)
            DRX1 = RTINFO.DRX1
            DR1 = RTINFO.DR1
            DR2 = RTINFO.DR2
            DR3 = RTINFO.DR3
            DR4 = RTINFO.DR4
            DR5 = RTINFO.DR5
            WriteLine(ofno, DR1, DR2, DR3, DR4, DR5)
        Next
        FileClose(ofno)
        FileClose(fno)
        rc = MsgBox("作成しました!", MsgBoxStyle.Information, "結果")
        Exit Sub
W_ERR:
        FileClose(ofno)
        FileClose(fno)
        rc = MsgBox("ログの書き込エラー", MsgBoxStyle.Critical, "エラー")
        Exit Sub
    End Sub

    Private Sub CmdUpd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdUpd.Click
        On Error GoTo CNGERR
        Dim rc As Long
        rc = MsgBox("設定を登録しますか？", MsgBoxStyle.YesNo + MsgBoxStyle.Information, "確認")
        If rc <> vbYes Then
            Exit Sub
        End If
        ' LogUse is updated before KanriSet is called, so KanriSet runs with the newly chosen
        ' value.
        If OP1.Checked = True Then LogUse = True Else LogUse = False
        Call KanriSet()
        rc = MsgBox("登録しました。", MsgBoxStyle.Information, "結果")
        Me.Close()
        Exit Sub
' Any error raised after the confirmation, including one from KanriSet, lands here and closes the
' form without the success message.
CNGERR:
        rc = MsgBox("データが不正です。", MsgBoxStyle.Critical, "登録エラー")
        Me.Close()
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' LogFileRead clears the list again itself, then reloads both the list and SDATA from the
        ' log file.
        List1.Items.Clear()
        Call LogFileRead()
    End Sub
    Private Sub CmdClr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdClr.Click
        Dim rc As Long
        rc = MsgBox("ログをクリアしますか？", MsgBoxStyle.YesNo + MsgBoxStyle.Information, "確認")
        If rc <> vbYes Then
            Exit Sub
        End If
        ' Only the list box is emptied after LogClr. SDATA and DataMax keep their rows until the
        ' next LogFileRead.
        Call LogClr()
        List1.Items.Clear()
    End Sub


End Class
