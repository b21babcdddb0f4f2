''' <summary>
''' Lets the user assign background image files to up to sixteen picture box slots, whose paths live
''' in the shared PFNM array. On load it binds the Pic0 to Pic15 controls into PicBk and hooks their
''' clicks, then GamSet shows thumbnails for the first Kind slots, sized to the grid cell shape
''' chosen by GmType. A click stores the slot in Gindex, and a left click first opens a file dialog;
''' FileProHyo then shows that slot's file details in the PIC99 preview. Gexists records which slots
''' hold a loaded image, and the clear and register buttons act on PFNM and the selected slot.
''' </summary>
Public Class kkk_gamset1
    Dim SELPIC As Integer
    Dim RE_START As Boolean
    Dim Gindex As Short
    ''' <summary>
    ''' Has sixteen entries, one per PicBk slot; FileProHyo reads the file's size and opens it only
    ''' when the slot's entry is True.
    ''' </summary>
    Dim Gexists(15) As Boolean
    Dim PicBk(15) As PictureBox

    Private Sub GamSet()
        Dim A As Short
        For A = 0 To 15
            PicBk(A).Image = Nothing
            Gexists(A) = False
        Next A
        ' Slots from Kind upward stay empty, and a missing file leaves its slot empty instead of
        ' raising an error.
        For A = 0 To (Kind - 1)
            If System.IO.File.Exists(PFNM(A)) Then
                PicBk(A).Image = System.Drawing.Image.FromFile(PFNM(A))
                Gexists(A) = True
            Else
                Gexists(A) = False
            End If
        Next A
        LB11.Text = "ファイル名" & " :　" & "-"
        LB12.Text = "ファイルサイズ : " & "-"
        LB13.Text = "横 : -"
        LB14.Text = "縦 : -"
        LB15.Text = "横 : -"
        LB16.Text = "縦 : -"

        Dim WW As Long, WH As Long, SW As Long, SH As Long, HR As Single

        WW = GAM_W
        WH = GAM_H
        ' GmType picks the columns by rows: 2×2, 3×2, 3×3, 4×3 or 4×4, minus a margin per cell;
        ' for example GAM_W 1920, GAM_H 1080 and GmType 6 give SW 632 and SH 532.
        Select Case GmType
            Case 4
                SW = Int(WW / 2) - 10
                SH = Int(WH / 2) - 10
                HR = SW / SH
            Case 6
                SW = Int(WW / 3) - 8
                SH = Int(WH / 2) - 8
                HR = SW / SH
            Case 9
                SW = Int(WW / 3) - 8
                SH = Int(WH / 3) - 8
                HR = SW / SH
            Case 12
                SW = Int(WW / 4) - 5
                SH = Int(WH / 3) - 5
                HR = SW / SH
            Case 16
                SW = Int(WW / 4) - 5
                SH = Int(WH / 4) - 5
                HR = SW / SH
        End Select
        Rxx = SW
        Ryy = SH
        For A = 0 To 15
            ' Every thumbnail is scaled from Pic0's width using the cell ratio, so 632×532 turns a
            ' 200 wide box into one about 168 high.
            PicBk(A).Height = PicBk(0).Width * (SH / SW)
        Next A
        LB1.Text = "表示画像サイズ : " & Str(Rxx) & " ×" & Str(Ryy) & " dot"

    End Sub

    Private Sub PicBk_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

        Dim I As Integer
        Dim J As Integer
        I = kuzisys.CtrlArr.GetIndex(sender, PicBk)
        Gindex = I
        ' Resets every border before marking the clicked slot, so only one slot looks selected.
        For J = 0 To 15
            PicBk(J).BorderStyle = BorderStyle.Fixed3D
        Next
        PicBk(I).BorderStyle = BorderStyle.FixedSingle
        ' Middle and right clicks only refresh the details; a left click lets the user pick a file
        ' first.
        If e.Button = Windows.Forms.MouseButtons.Middle Then
            Call FileProHyo()
        ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
            Call FileProHyo()
        End If
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Call GamFileSel()
            Call FileProHyo()
        End If
    End Sub

    Private Sub FileProHyo()
        LB11.Text = "ファイル名" & " :　" & "-"
        LB12.Text = "ファイルサイズ : " & "-"
        LB13.Text = "横 : -"
        LB14.Text = "縦 : -"
        LB15.Text = "横 : -"
        LB16.Text = "縦 : -"
        LB10.Text = "NO-" & (Gindex + 1)
        If Gexists(Gindex) Then
            LB11.Text = "ファイル名" & " : " & (PFNM(Gindex))
            LB12.Text = "ファイルサイズ : " & Format(FileLen(PFNM(Gindex)), "#,###") & " Byte"
            ' The previous preview is disposed only after the new image is set, which releases its
            ' file.
            Dim OldImg As Image = PIC99.Image
            PIC99.Image = System.Drawing.Image.FromFile(PFNM(Gindex))
            If OldImg IsNot Nothing Then OldImg.Dispose()       '前の画像ファイルを放す
            LB13.Text = "横 : " & PIC99.Image.Width & " dot"
            LB14.Text = "縦 : " & PIC99.Image.Height & " dot"

            Dim WW As Long, WH As Long
            ' The size is the image's own pixel size.
            WW = PIC99.Image.Width
            WH = PIC99.Image.Height
            ' Compares the image size to the screen resolution, so a 3840 wide image on a 1920
            ' wide screen shows 2.000.
            LB15.Text = "横 : " & Format((WW / GAM_W), "0.000") & " 倍"
            LB16.Text = "縦 : " & Format((WH / GAM_H), "0.000") & " 倍"

        End If
    End Sub
    Private Sub GamFileSel()
        Dim f As New OpenFileDialog
        With f
            .InitialDirectory = PFNM(Gindex)
            .Filter = "画像ﾌｧｲﾙ(BMP/GIF/JPG)|*.BMP;*.GIF;*.JPG;*.PNG|すべてのファイル(*.*)|*.*"
            .FilterIndex = 1
            .RestoreDirectory = True
            ' Cancelling leaves the slot's path, image and flag unchanged.
            If f.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                PFNM(Gindex) = f.FileName
                Dim OldImg As Image = PicBk(Gindex).Image
                PicBk(Gindex).Image = System.Drawing.Image.FromFile(PFNM(Gindex))
                If OldImg IsNot Nothing Then OldImg.Dispose()       '前の画像ファイルを放す
                Gexists(Gindex) = True
            End If
        End With
        System.Windows.Forms.Application.DoEvents()
    End Sub

    Private Sub CmdUpd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdUpd.Click
        ' An error in saving or messaging jumps to endp, shows its text, and keeps the form open.
        On Error GoTo endp
        Dim A As Short : A = MsgBox("設定を登録しますか？", vbYesNo + vbInformation, "確認")
        If A <> MsgBoxResult.Yes Then Exit Sub
        GamUpd3 = True
        KanriSet()
        A = MsgBox("登録しました！", MsgBoxStyle.Information, "背景画像")
        Me.Close()
        Exit Sub
endp:
        A = MsgBox("登録時エラー！ " & vbCrLf & Err.Description, MsgBoxStyle.Exclamation, "背景画像")
    End Sub

    Private Sub CmdClr1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdClr1.Click
        Dim A As Short
        ' -99 is the value set on load, meaning no slot has been clicked yet.
        If Gindex = -99 Then
            A = MsgBox("画像が選択されていません！", MsgBoxStyle.Information, "未選択") : Exit Sub
        End If
        A = MsgBox("NO-" & Gindex + 1 & "の画像をクリアしますか？", vbYesNo + vbInformation, "確認")
        If A <> MsgBoxResult.Yes Then Exit Sub
        PFNM(Gindex) = ""
        ' Disposes the image before dropping the reference so its file is released.
        If PicBk(Gindex).Image IsNot Nothing Then PicBk(Gindex).Image.Dispose()
        PicBk(Gindex).Image = Nothing : Gexists(Gindex) = False
    End Sub

    Private Sub CmdClr2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdClr2.Click
        Dim I As Short
        I = MsgBox("すべての画像をクリアしますか？", vbYesNo + vbInformation, "確認")
        If I <> MsgBoxResult.Yes Then Exit Sub
        For I = 0 To 15
            PFNM(I) = ""
            If PicBk(I).Image IsNot Nothing Then PicBk(I).Image.Dispose()
            PicBk(I).Image = Nothing : Gexists(I) = False
        Next
    End Sub

    Private Sub kkk_gamset1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub kkk_gamset1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim GYO As String
        Dim A As Short

        ' These reads run before GamSet, which uses the shared Kind, PFNM, GmType, GAM_W and GAM_H
        ' values.
        KanriRead()
        RE_START = False
        GazouReadFlg = False
        DataRead()

        For A = 0 To 15
            GYO = "Pic" & A
            ' Looks up each control by the name Pic0 to Pic15; PicBk must be filled before
            ' handlers are added and GamSet runs.
            PicBk(A) = Controls.Item(GYO)
            Gexists(A) = False
        Next A
        For A = 0 To 15
            AddHandler PicBk(A).MouseClick, AddressOf PicBk_MouseClick
        Next A
        LX1.Text = Str(Kind)
        Call GamSet()

        LB101.Text = "画面解像度 : " & GAM_W & "×" & GAM_H
        SELPIC = 0
        Gindex = -99
    End Sub

End Class
