' Lets the user choose text color, background color and typeface for three preview labels (LB1,
' LB2, LB3, each over PIC1, PIC2, PIC3), keeping each choice in the shared arrays BF_Tcol,
' BF_Bcol, BF_Name, BF_Bold and BF_Italic at index 0, 1 or 2. On load, KanriRead fills those
' arrays, the stored integers are turned back into colors, and FONT_RD fills in empty font names
' before the labels are rebuilt at fixed sizes with only the bold flag applied. Each button
' handler updates a label and its array slot in the same step. Nothing is saved until CmdUpd calls
' KanriSet after the user confirms.
Option Strict Off
Public Class kzc_gam

    ''' <summary>
    ''' Disposing here releases the form and its dialogs, so showing it again needs a new instance.
    ''' </summary>
    Private Sub kzc_gam_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Dispose()
    End Sub

    Private Sub BT1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BT1.Click

        With ColorDialog1
            '[すべての色]の表示
            .AllowFullOpen = True
            '初期色を設定
            .Color = LB1.ForeColor
            '前景色を設定
            If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                LB1.ForeColor = .Color
                ' Colors are kept as OLE integers, and Load reads them back with FromWin32, which
                ' uses the same integer layout for plain RGB colors such as those ColorDialog
                ' returns.
                BF_Tcol(0) = ColorTranslator.ToOle(.Color)
            End If
        End With
    End Sub
    Private Sub BT2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BT2.Click
        With ColorDialog1
            '[すべての色]の表示
            .AllowFullOpen = True
            '初期色を設定
            .Color = PIC1.BackColor
            '背景色を設定
            If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' The background goes to both the label and its panel so the text looks as if it
                ' sits on the panel, as Load also arranges after reading the settings.
                LB1.BackColor = .Color
                PIC1.BackColor = .Color
                BF_Bcol(0) = ColorTranslator.ToOle(.Color)
            End If
        End With
    End Sub
    Private Sub CmdUpd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CmdUpd.Click
        ' Any error raised after this point, mainly from KanriSet, jumps to ErrH, which shows its
        ' description and leaves the form open; only a save that succeeds reaches Me.Close.
        On Error GoTo ErrH
        Select Case MsgBox("設定を登録しますか？", MsgBoxStyle.Information Or MsgBoxStyle.YesNo, "確認")
            ' Only Yes goes on; any other answer leaves without saving.
            Case MsgBoxResult.Yes
            Case Else
                Exit Sub
        End Select

        Call KanriSet() '設定保存
        MsgBox("登録しました！", MsgBoxStyle.Information, "設定2 - 画面設定")
        Me.Close()
        Exit Sub
ErrH:
        MsgBox("登録時エラー！ " & vbCrLf & "" & Err.Description, MsgBoxStyle.Exclamation, "設定2 - 画面設定")
    End Sub
    Private Sub BT3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BT3.Click
        Dim a As FontDialog
        Dim kosize As Single
        Dim ret As Long
        a = New FontDialog()
        With a
            kosize = LB1.Font.Size
            .ShowColor = True
            ' Setting MinSize and MaxSize to the current size allows only that one size in the
            ' dialog; Load rebuilds the font at a fixed size anyway, so only name, bold and color
            ' carry over.
            .MinSize = kosize
            .MaxSize = kosize
            ' The dialog starts from the label's current font and color, so accepting without
            ' changes keeps the same values.
            .Font = LB1.Font
            .Color = LB1.ForeColor
            If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                LB1.ForeColor = .Color
                LB1.Font = .Font
                BF_Tcol(0) = ColorTranslator.ToOle(.Color)
                ' Name, bold and italic go into slot 0 for KanriSet to save; the size is not
                ' stored.
                BF_Name(0) = .Font.Name
                BF_Bold(0) = .Font.Bold
                BF_Italic(0) = .Font.Italic
                ' Load builds only bold or regular fonts, so italic never shows.
                If BF_Italic(0) = True Then
                    ret = MsgBox("斜体の設定は無効です。", MsgBoxStyle.Exclamation, "設定注意")
                End If
            End If
        End With
        a.Dispose()
    End Sub

    Private Sub BT4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BT4.Click
        With ColorDialog1
            '[すべての色]の表示
            .AllowFullOpen = True
            '初期色を設定
            .Color = LB2.ForeColor
            '前景色を設定
            If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                LB2.ForeColor = .Color
                ' Slot 1 belongs to the LB2 and PIC2 pair.
                BF_Tcol(1) = ColorTranslator.ToOle(.Color)
            End If
        End With
    End Sub
    Private Sub BT5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BT5.Click
        With ColorDialog1
            '[すべての色]の表示
            .AllowFullOpen = True
            '初期色を設定
            .Color = PIC2.BackColor
            '背景色を設定
            If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                LB2.BackColor = .Color
                PIC2.BackColor = .Color
                BF_Bcol(1) = ColorTranslator.ToOle(.Color)
            End If
        End With
    End Sub
    Private Sub BT6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BT6.Click
        Dim a As FontDialog
        Dim kosize As Single
        Dim ret As Long
        a = New FontDialog()
        With a
            kosize = LB2.Font.Size
            .ShowColor = True
            .MinSize = kosize
            .MaxSize = kosize
            .Font = LB2.Font
            .Color = LB2.ForeColor
            If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                LB2.ForeColor = .Color
                LB2.Font = .Font
                BF_Tcol(1) = ColorTranslator.ToOle(.Color)
                BF_Name(1) = .Font.Name
                BF_Bold(1) = .Font.Bold
                ' The italic flag is stored even when it is set; the message below only informs
                ' the user.
                BF_Italic(1) = .Font.Italic
                If BF_Italic(1) = True Then
                    ret = MsgBox("斜体の設定は無効です。", MsgBoxStyle.Exclamation, "設定注意")
                End If
            End If
        End With
        a.Dispose()
    End Sub
    Private Sub BT7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BT7.Click
        With ColorDialog1
            '[すべての色]の表示
            .AllowFullOpen = True
            '初期色を設定
            .Color = LB3.ForeColor
            '前景色を設定
            If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                LB3.ForeColor = .Color
                ' Slot 2 belongs to the LB3 and PIC3 pair.
                BF_Tcol(2) = ColorTranslator.ToOle(.Color)
            End If
        End With
    End Sub
    Private Sub BT8_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BT8.Click
        With ColorDialog1
            '[すべての色]の表示
            .AllowFullOpen = True
            '初期色を設定
            .Color = PIC3.BackColor
            '背景色を設定
            If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                LB3.BackColor = .Color
                PIC3.BackColor = .Color
                BF_Bcol(2) = ColorTranslator.ToOle(.Color)
            End If
        End With
    End Sub
    Private Sub BT9_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BT9.Click
        Dim a As FontDialog
        Dim kosize As Single
        Dim ret As Long
        a = New FontDialog()
        With a
            kosize = LB3.Font.Size
            .ShowColor = True
            .MinSize = kosize
            .MaxSize = kosize
            .Font = LB3.Font
            .Color = LB3.ForeColor
            If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                LB3.ForeColor = .Color
                LB3.Font = .Font
                BF_Tcol(2) = ColorTranslator.ToOle(.Color)
                BF_Name(2) = .Font.Name
                BF_Bold(2) = .Font.Bold
                BF_Italic(2) = .Font.Italic
                If BF_Italic(2) = True Then
                    ret = MsgBox("斜体の設定は無効です。", MsgBoxStyle.Exclamation, "設定注意")
                End If
            End If
        End With
        a.Dispose()
    End Sub

    ''' <summary>
    ''' Gives each label a regular font at its fixed size (48, 36 and 48 points), first putting the
    ''' default face in any empty stored name so that Load's bold or regular rebuild has a name to
    ''' use.
    ''' </summary>
    Private Sub FONT_RD()
        On Error GoTo ErrH

        Dim ret As Long
        ret = 0

        If BF_Name(0) = "" Then
            BF_Name(0) = "ＭＳ ゴシック"
        End If
        LB1.Font = New Font(BF_Name(0), 48, FontStyle.Regular)

        If BF_Name(1) = "" Then
            BF_Name(1) = "ＭＳ ゴシック"
        End If
        LB2.Font = New Font(BF_Name(1), 36, FontStyle.Regular)

        If BF_Name(2) = "" Then
            BF_Name(2) = "ＭＳ ゴシック"
        End If
        LB3.Font = New Font(BF_Name(2), 48, FontStyle.Regular)

        Exit Sub
' If building a font raises an error, the rest of the sub is skipped: later labels keep their old
' fonts, later names stay as read, and only a warning is shown.
ErrH:
        ret = MsgBox("フォントが不正です。", MsgBoxStyle.Exclamation, "エラー")
    End Sub

    Private Sub kzc_gam_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' KanriRead has to run first, because every line below reads the arrays it fills.
        Call KanriRead()    'ファイル読み込み（保存された色を表示する）

        '基本設定表示
        PIC1.BackColor = ColorTranslator.FromWin32(BF_Bcol(0))
        PIC2.BackColor = ColorTranslator.FromWin32(BF_Bcol(1))
        PIC3.BackColor = ColorTranslator.FromWin32(BF_Bcol(2))

        LB1.ForeColor = ColorTranslator.FromWin32(BF_Tcol(0))
        LB2.ForeColor = ColorTranslator.FromWin32(BF_Tcol(1))
        LB3.ForeColor = ColorTranslator.FromWin32(BF_Tcol(2))

        ' Each label takes its panel's color, the same pairing the background buttons keep.
        LB1.BackColor = PIC1.BackColor
        LB2.BackColor = PIC2.BackColor
        LB3.BackColor = PIC3.BackColor

        ' FONT_RD runs before the bold checks so that empty names already hold the default; the
        ' fonts it sets are then replaced by the versions built below.
        Call FONT_RD() '親フォントセット
        ' Only BF_Bold decides the style; for example, BF_Bold(1) = True gives LB2 the stored face
        ' at 36 point bold, and False gives it the same face at 36 point regular.
        If BF_Bold(0) = True Then
            LB1.Font = New Font(BF_Name(0), 48, FontStyle.Bold)
        Else
            LB1.Font = New Font(BF_Name(0), 48, FontStyle.Regular)
        End If
        If BF_Bold(1) = True Then
            LB2.Font = New Font(BF_Name(1), 36, FontStyle.Bold)
        Else
            LB2.Font = New Font(BF_Name(1), 36, FontStyle.Regular)
        End If
        If BF_Bold(2) = True Then
            LB3.Font = New Font(BF_Name(2), 48, FontStyle.Bold)
        Else
            LB3.Font = New Font(BF_Name(2), 48, FontStyle.Regular)
        End If
    End Sub
End Class
