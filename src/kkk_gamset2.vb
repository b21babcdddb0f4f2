''' <summary>
''' Lets the user assign picture files (PFNM2) to sixteen boxes Pic0–Pic15, shows each file's pixel
''' size and its ratio to GAM_W×GAM_H, and builds one tall strip bitmap from the first Kind
''' pictures. Load binds the boxes and fills the previews. A click on a box sets Gindex, which the
''' info panel, the file dialog and the clear buttons then act on. Registering runs Drm_Pict_Set and
''' then DRM_PICT_SAVE, with PUT_CANCEL carrying a stop signal from either one back to the caller,
''' which resets it. When 画面変更 is set, Shown runs the same build and save without asking and then
''' closes the form.
''' </summary>
Public Class kkk_gamset2
    Dim SELPIC As Integer
    Dim RE_START As Boolean                         ''初期設定から?
    ''' <summary>
    ''' Index of the selected box, 0–15, or -99 from Load until a box is clicked.
    ''' </summary>
    Dim Gindex As Short
    ''' <summary>
    ''' Set to True by Drm_Pict_Set or DRM_PICT_SAVE to stop registration; each caller puts it back
    ''' to False.
    ''' </summary>
    Dim PUT_CANCEL As Boolean                       ''ドラム作成中止あり？
    ''' <summary>
    ''' True for slot i only while PicBk(i) shows an image loaded from PFNM2(i).
    ''' </summary>
    Dim Gexists(15) As Boolean                      ''指定ファイルの存在チェック（背景、図柄で共用）
    Dim PicBk(15) As PictureBox

    Private Sub GamSet()                            ''図柄画像指定
        Dim i As Short

        ' Clears all sixteen boxes first, so boxes at or above Kind stay empty.
        For i = 0 To 15
            PicBk(i).Image = Nothing
            Gexists(i) = False
        Next
        ' Only the first Kind slots are loaded, and a missing file leaves its box empty with
        ' Gexists False.
        For i = 0 To Kind - 1
            If System.IO.File.Exists(PFNM2(i)) Then
                PicBk(i).Image = Image.FromFile(PFNM2(i))
                Gexists(i) = True
            End If
        Next i
        LB11.Text = "ファイル名 :　-"
        LB12.Text = "ファイルサイズ : -"
        LB13.Text = "横 : -"
        LB14.Text = "縦 : -"
        LB15.Text = "横 : -"
        LB16.Text = "縦 : -"
        ' HH / WW is a floating division, so the boxes keep the screen's aspect ratio: with
        ' 1920×1080 and a box width of 160, each height becomes 90.
        Dim WW As Int64 = GAM_W
        Dim HH As Int64 = GAM_H
        For i = 0 To 15
            PicBk(i).Height = PicBk(0).Width * (HH / WW)
        Next
        LB1.Text = "表示画像サイズ : " & Str(WW) & " ×" & Str(HH) & " dot"
    End Sub

    Private Sub PicBk_MouseClick(sender As Object, e As MouseEventArgs)

        Dim i As Integer
        Dim A As Integer = kuzisys.CtrlArr.GetIndex(sender, PicBk)
        Gindex = A

        ' All borders are reset before the clicked box alone gets FixedSingle, so exactly one box
        ' looks selected.
        For i = 0 To 15
            PicBk(i).BorderStyle = BorderStyle.Fixed3D
        Next
        PicBk(A).BorderStyle = BorderStyle.FixedSingle
        ' Middle and right clicks only show the slot's details; a left click first opens the file
        ' dialog, so the details show the newly chosen file.
        If e.Button = Windows.Forms.MouseButtons.Middle Then
            FileProHyo()
        ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
            FileProHyo()
        ElseIf e.Button = Windows.Forms.MouseButtons.Left Then
            GamFileSel()
            FileProHyo()
        End If
    End Sub

    Private Sub FileProHyo()
        ' Labels are reset first, so an empty slot shows dashes instead of the previous slot's
        ' values.
        LB11.Text = "ファイル名 :　-"
        LB12.Text = "ファイルサイズ : -"
        LB13.Text = "横 : -"
        LB14.Text = "縦 : -"
        LB15.Text = "横 : -"
        LB16.Text = "縦 : -"
        LB10.Text = "NO-" & Gindex + 1
        If Gexists(Gindex) = False Then Exit Sub
        LB11.Text = "ファイル名 : " & PFNM2(Gindex)
        LB12.Text = "ファイルサイズ : " & Format(FileLen(PFNM2(Gindex)), "#,###") & " Byte"
        ' The old preview is disposed only after the new one is set, so PIC99 is never left
        ' holding a disposed image.
        Dim OldImg As Image = PIC99.Image
        PIC99.Image = Image.FromFile(PFNM2(Gindex))
        If OldImg IsNot Nothing Then OldImg.Dispose()       '前の画像ファイルを放す
        ' The size is the image's own pixel size.
        LB13.Text = "横 : " & PIC99.Image.Width & " dot"
        LB14.Text = "縦 : " & PIC99.Image.Height & " dot"
        Dim W, H As Int64
        W = PIC99.Image.Width
        H = PIC99.Image.Height
        ' The ratio compares the file with the screen resolution, e.g. a 960-wide file with GAM_W
        ' 1920 shows "0.500".
        LB15.Text = "横 : " & Format(W / GAM_W, "0.000") & " 倍"
        LB16.Text = "縦 : " & Format(H / GAM_H, "0.000") & " 倍"
    End Sub

    Private Sub GamFileSel()                    ''  図柄ファイルの選択
        Dim xlfd As New OpenFileDialog()
        Dim ii As Int64
        Try
            With xlfd
                .InitialDirectory = PFNM2(Gindex)
                .Filter =
                    "画像ﾌｧｲﾙ(BMP/GIF/JPG/PNG)|*.BMP;*.GIF;*.JPG;*.PNG|すべてのファイル(*.*)|*.*"
                .FilterIndex = 1
                .RestoreDirectory = True
                If xlfd.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    PFNM2(Gindex) = xlfd.FileName
                    ' The file is copied into a new Bitmap inside Using, so the file is released
                    ' at once and the box holds only the copy.
                    Using img As Image = Image.FromFile(PFNM2(Gindex))
                        If PicBk(Gindex).Image IsNot Nothing Then PicBk(Gindex).Image.Dispose()
                        PicBk(Gindex).Image = New Bitmap(img)       '読んだファイルはすぐ放す
                    End Using
                    Gexists(Gindex) = True
                End If
            End With
            Application.DoEvents()
        Catch ex As System.Exception
            ii = MsgBox("ドラム画像ファイルが選択できません！", vbExclamation, "エラー")
        End Try
    End Sub

    Private Sub CmdUpd_Click(sender As Object, e As EventArgs) Handles CmdUpd.Click
        On Error GoTo JP_ERR
        Dim ii As Short
        ii = MsgBox("設定を登録しますか？", MsgBoxStyle.OkCancel + MsgBoxStyle.Information, "確認")
        If ii = MsgBoxResult.Cancel Then Exit Sub
        Drm_Pict_Set()
        ' The flag is cleared before leaving, so the next attempt starts fresh.
        If PUT_CANCEL = True Then
            PUT_CANCEL = False
            Exit Sub
        Else
            DRM_PICT_SAVE()
            If PUT_CANCEL = True Then PUT_CANCEL = False : Exit Sub     '保存できなければ登録しない
            ' GamUpd5 is set only after both building and saving went through.
            GamUpd5 = True
            KanriSet()
            ii = MsgBox("登録しました！", MsgBoxStyle.Information, "背景画像")
        End If
        Me.Close()
        Exit Sub
JP_ERR:
        ii = MsgBox("登録時エラー！ " & vbCrLf & Err.Description, MsgBoxStyle.Exclamation, "背景画像")
    End Sub

    Private Sub DRM_PICT_SAVE()
        Try
            Dim SAVE_PNAME As String = ""
            ' The strip always goes to drmwork.bmp in the application folder and replaces any
            ' earlier one.
            SAVE_PNAME = IO.Path.Combine(My.Application.Info.DirectoryPath, "drmwork.bmp")
            PICBOX.Image.Save(SAVE_PNAME, System.Drawing.Imaging.ImageFormat.Bmp)
        Catch ex As System.Exception
            Dim ii As Int64
            ii = MsgBox("ドラム画像データが保存できません！", vbExclamation, "エラー")
            PUT_CANCEL = True
        End Try
    End Sub

    Private Sub CmdClr1_Click(sender As Object, e As EventArgs) Handles CmdClr1.Click ''個別クリア
        Dim ii As Short
        ' -99 is the value Load sets, meaning no box has been clicked yet.
        If Gindex = -99 Then
            ii = MsgBox("画像が選択されていません！", vbInformation, "未選択")
            Exit Sub
        End If
        ii = MsgBox("NO-" & Gindex + 1 & "の画像をクリアしますか？", MsgBoxStyle.YesNo + MsgBoxStyle.Information, "確認")
        If ii = MsgBoxResult.No Then Exit Sub
        ' An empty name makes File.Exists fail in Drm_Pict_Set, so a cleared slot below Kind stops
        ' the build until it is filled again.
        PFNM2(Gindex) = ""
        If PicBk(Gindex).Image IsNot Nothing Then PicBk(Gindex).Image.Dispose()
        PicBk(Gindex).Image = Nothing
        Gexists(Gindex) = False
    End Sub

    Private Sub CmdClr2_Click(sender As Object, e As EventArgs) Handles CmdClr2.Click  ''全部クリア
        Dim i As Short, ii As Short
        ii = MsgBox("すべての画像をクリアしますか？", MsgBoxStyle.YesNo + MsgBoxStyle.Information, "確認")
        If ii = MsgBoxResult.No Then Exit Sub
        For i = 0 To 15
            PFNM2(i) = ""
            If PicBk(i).Image IsNot Nothing Then PicBk(i).Image.Dispose()
            PicBk(i).Image = Nothing
            Gexists(i) = False
        Next
    End Sub

    Private Sub Drm_Pict_Set()
        Dim i As Short, j As Int64, ii As Long
        Dim i1 As Image, i2 As Image, i3 As Image
        Dim BMP As Bitmap
        Dim GPIC As Graphics
        Try
            ' Every one of the first Kind files is checked before anything is drawn, so a missing
            ' file stops the build with PICBOX unchanged.
            For i = 0 To Kind - 1                                   ' 画像ファイル存在チェック
                If System.IO.File.Exists(PFNM2(i)) = False Then
                    ii = MsgBox("画像NO." & i + 1 & "のファイルがありません！" &
                        vbCrLf & "ドラムの作成を中止します。", vbInformation, "画像ファイル不備")
                    PUT_CANCEL = True
                    Exit Sub
                End If
            Next i
            ' Kind + 2 rows: after the last picture, pictures 0 and 1 are repeated, e.g. with Kind
            ' 3 and GAM_H 100 the strip is 500 high with rows 0, 1, 2, 0, 1.
            PICBOX.Height = (Kind + 2) * GAM_H
            PICBOX.Width = GAM_W
            DRM_H = GAM_H
            DRM_W = GAM_W
            BMP = New Bitmap(PICBOX.Width, PICBOX.Height)           ' ビットマップ生成
            GPIC = Graphics.FromImage(BMP)                          ' グラフィックス生成

            Dim ROW1 As Int64
            ROW1 = Int(DRM_W / 20) * 20
            For j = 0 To Kind + 1
                If j = Kind Then
                    i1 = Image.FromFile(PFNM2(0))
                    ' Each picture is scaled to DRM_W×DRM_H and placed one pixel right and down
                    ' from its row's top-left corner.
                    GPIC.DrawImage(i1, 1, 1 + j * DRM_H, DRM_W, DRM_H)
                    i1.Dispose()
                End If
                If j = Kind + 1 Then
                    i2 = Image.FromFile(PFNM2(1))
                    GPIC.DrawImage(i2, 1, 1 + j * DRM_H, DRM_W, DRM_H)
                    i2.Dispose()
                End If
                If j < Kind Then
                    i3 = Image.FromFile(PFNM2(j))
                    GPIC.DrawImage(i3, 1, 1 + j * DRM_H, DRM_W, DRM_H)
                    i3.Dispose()
                End If
                ' A blue line along the top edge of each row separates the pictures.
                GPIC.DrawLine(Pens.Blue, 1, j * DRM_H, DRM_W, j * DRM_H)

            Next
            GPIC.Dispose()
            PICBOX.Image = BMP
        Catch ex As System.Exception
            ii = MsgBox("ドラム画像作成中にエラーが発生しました。" & vbCrLf &
                "ドラム数に対応した絵柄がセットされていないか、" & vbCrLf &
                "または、解像度があっていません！ " & vbCrLf &
                "登録を強行しますか？", MsgBoxStyle.YesNo + MsgBoxStyle.Critical, "エラー")
            ' Answering Yes leaves PUT_CANCEL False, so the caller goes on to save whatever PICBOX
            ' holds.
            If ii = MsgBoxResult.No Then
                PUT_CANCEL = True
            End If
            Me.Close()
        End Try
    End Sub
    Private Sub kkk_gamset2_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        ' The form disposes itself when closed.
        Me.Dispose()
    End Sub

    Private Sub kkk_gamset2_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.DoubleBuffered = True                       ' ダブルバッファリング
        If OpSyu = 4 Then
            Me.Text = "抽選4 - 画像"

        End If
        If OpSyu = 5 Then
            Me.Text = "抽選5 - 画像"

        End If
        Dim i As Integer
        Dim PNAME As String

        KanriRead()
        RE_START = False
        GazouReadFlg = False
        DataRead()
        ' PicBk must be filled before the handlers are attached and before GamSet, because both
        ' use it by index.
        For i = 0 To 15
            PNAME = "Pic" & i
            PicBk(i) = Me.Controls(PNAME)
        Next
        For i = 0 To 15
            AddHandler PicBk(i).MouseClick, AddressOf PicBk_MouseClick
        Next
        LX1.Text = Str(Kind)
        GamSet()                                                ' 図柄セット
        LB101.Text = "画面解像度 : " & GAM_W & "×" & GAM_H
        SELPIC = 0
        Gindex = -99
    End Sub

    Private Sub kkk_gamset2_Shown(sender As Object, e As EventArgs) Handles Me.Shown               ''解像度変更ドラムデータセット
        Dim ii As Integer
        ' The flag is cleared right away, so this automatic rebuild runs only once per setting.
        If 画面変更 = False Then Exit Sub
        画面変更 = False
        Drm_Pict_Set()

        ' A cancelled build only resets the flag, and the form still closes below.
        If PUT_CANCEL = True Then
            PUT_CANCEL = False
        Else
            DRM_PICT_SAVE()
            If PUT_CANCEL = False Then      '保存できなかったときは登録しない
                KanriSet()
                ii = MsgBox("ドラムデータを画面解像度に合わせました。", MsgBoxStyle.Information, "設定")
            End If
        End If
        ' BeginInvoke queues Close to run after the Shown handler has returned, instead of closing
        ' while the form is still being shown.
        BeginInvoke(New MethodInvoker(AddressOf Close))    '表示完了後に閉じる
        Exit Sub

    End Sub
End Class
