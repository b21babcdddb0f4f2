''' <summary>
''' Shows a full-screen table of up to sixteen rows, each with a text from kzmain.Kcnt1 on the left
''' and the numbers KAK1 and KAK2 on the right. Load first binds the designer labels HYO0..HYO15 and
''' HYY0..HYY15 into two arrays, then reads kzmain via KanriRead. After that it sizes the form, and
''' then lays the rows out in one column when kzmain.Kind is at most 8 and in two columns otherwise.
''' Paint draws a rule under each shown row using the same width fractions as the layout. The window
''' closes on Space, Enter or Escape, on any mouse release, or when the timer has ticked 181 times.
''' </summary>
Public Class Ata_hyo

    ''' <summary>
    ''' Counts TM1 ticks since Load reset it to zero; TM1_Tick closes the form once it passes 180.
    ''' </summary>
    Dim LMTcnt As Long
    Dim KakAtaSuu(16) As Integer
    Dim AtariSuu As Integer
    Dim HazureSuu As Integer
    ''' <summary>
    ''' Control names "HYO0".."HYO15" (left labels) and "HYY0".."HYY15" (right labels), built in
    ''' Load and used to find the labels by name.
    ''' </summary>
    Dim LbCtl1(15) As String
    Dim LbCtl2(15) As String
    ''' <summary>
    ''' Lbbx(i) and Lbbz(i) are the left and right label of row i.
    ''' </summary>
    Dim Lbbx(15) As Label
    Dim Lbbz(15) As Label

    Private Sub Ata_hyo_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub Ata_hyo_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = System.Windows.Forms.Keys.Space Then
            Me.Close()
        ElseIf e.KeyCode = System.Windows.Forms.Keys.Escape Then
            Me.Close()
        ElseIf e.KeyCode = System.Windows.Forms.Keys.Enter Then
            Me.Close()
        End If
    End Sub

    Private Sub Ata_hyo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim i As Integer

        Me.SetStyle(ControlStyles.ResizeRedraw, True)
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        Me.KeyPreview = True


        For i = 0 To 15
            LbCtl1(i) = "HYO" & CType(i, String)
            LbCtl2(i) = "HYY" & CType(i, String)
        Next i

        For i = 0 To 15
            ' Each name must match a label on the form: a missing one leaves Nothing in the array,
            ' and the AddHandler loop below then fails on it.
            Lbbx(i) = Controls.Item(LbCtl1(i))
            Lbbz(i) = Controls.Item(LbCtl2(i))
        Next i

        ' A click on a label does not reach the form's MouseUp, so each label closes the window
        ' itself, on the button's release as the form does.
        For i = 0 To 15
            AddHandler Lbbx(i).MouseUp, AddressOf Lbbx_MouseUp
            AddHandler Lbbz(i).MouseUp, AddressOf Lbbz_MouseUp
        Next i

        For i = 0 To 15
            Lbbx(i).Parent = Me
            Lbbz(i).Parent = Me
        Next i


        ' KanriRead must come first, because GAM_SET and both layout methods read GAM_H, GAM_W,
        ' Kind and the colours from kzmain.
        kzmain.KanriRead()
        GAM_SET()
        ' Rows from Kind to 15 stay hidden, so Kind must lie between 0 and 16 or the loops index
        ' past the arrays.
        For i = kzmain.Kind To 15
            Lbbx(i).Visible = False
            Lbbz(i).Visible = False
        Next

        If kzmain.Kind <= 8 Then
            GAM_HYOX_1()
        Else
            GAM_HYOX_2()
        End If

        TM1.Enabled = True
        If kzmain.Msghyo_1 = True Then
            LB1.ForeColor = ColorTranslator.FromWin32(CType(kzmain.Col_Win2, Integer))
            ' Places the hint in the bottom-right corner, 300 pixels wide, using the form size
            ' that GAM_SET just set.
            LB1.Top = Me.Height - LB1.Height
            LB1.Left = Me.Width - 300
            LB1.Width = 300
            LB1.Text = ("マウスの右ボタンで戻る！")
        Else
            LB1.Visible = False
        End If

        LMTcnt = 0

    End Sub

    Private Sub Lbbx_MouseUp(sender As Object, e As EventArgs)
        Dim indx As Integer = kuzisys.CtrlArr.GetIndex(sender, Lbbx)
        Me.Close()
    End Sub
    Private Sub Lbbz_MouseUp(sender As Object, e As EventArgs)
        Dim indx As Integer = kuzisys.CtrlArr.GetIndex(sender, Lbbz)
        Me.Close()
    End Sub

    Private Sub GAM_HYOX_1()
        Dim ht As Long
        Dim i%, Trm1$, Trm2$, Trm3$

        Dim sizef As Single

        Dim Wt As Long
        Dim Str2 As String

        ht = kzmain.GAM_H
        Wt = kzmain.GAM_W

        For i = 0 To 7
            ' Rows are one tenth of the height tall and start half a row down; with GAM_H = 800,
            ' row 0 spans 40..120 and row 7 spans 600..680. All eight rows are placed even when
            ' Kind is smaller, and the extra ones stay hidden.
            Lbbx(i).Top = CType((i + 0.5) * ht / 10, Integer)
            Lbbx(i).Left = CType(3 * Wt / 20, Integer)
            Lbbx(i).Height = CType(ht / 10, Integer)
            ' The left label covers 0.15W..0.5W and the right label covers 0.5W..0.85W, so
            ' together they span the same range as the line Paint draws.
            Lbbx(i).Width = CType(7 * Wt / 20, Integer)

            Lbbz(i).Top = Lbbx(i).Top
            Lbbz(i).Left = CType(10 * Wt / 20, Integer)
            Lbbz(i).Height = CType(ht / 10, Integer)
            Lbbz(i).Width = CType(7 * Wt / 20, Integer)

            sizef = CType(ht / 16, Single)

            Lbbx(i).Font = New Font(Lbbx(0).Font.Name, sizef, Lbbx(0).Font.Style)
            Lbbz(i).Font = New Font(Lbbx(0).Font.Name, sizef, Lbbx(0).Font.Style)

            ' Str puts a space before a non-negative number, and Right keeps the last four
            ' characters: KAK1 = 12 gives "  12", so the right label reads "  12 (   3)" when KAK2
            ' = 3. A value longer than four characters loses its leading digits.
            Trm1 = Strings.Right("    " & Str(kzmain.KAK1(i)), 4)
            Trm2 = "(" & Strings.Right("      " & Str(kzmain.KAK2(i)), 4) & ")"

            Select Case i
                Case 0
                    Str2 = "１"
                Case 1
                    Str2 = "２"
                Case 2
                    Str2 = "３"
                Case 3
                    Str2 = "４"
                Case 4
                    Str2 = "５"
                Case 5
                    Str2 = "６"
                Case 6
                    Str2 = "７"
                Case 7
                    Str2 = "８"
                Case Else
                    Str2 = "**"
            End Select

            Lbbx(i).Text = kzmain.Kcnt1(i)
            Trm3 = Trm1 & " " & Trm2
            Lbbz(i).Text = Trm3

        Next i

    End Sub


    Private Sub GAM_HYOX_2()
        Dim ht As Long
        Dim i%, Trm1$, Trm2$, Trm3$


        Dim sizef As Single

        Dim Wt As Long
        Dim Str2 As String

        ht = kzmain.GAM_H
        Wt = kzmain.GAM_W

        For i = 0 To 7
            ' Rows 0..7 fill the left column and rows 8..15 fill the right one, with the same
            ' vertical spacing as the one-column layout.
            Lbbx(i).Top = CType((i + 0.5) * ht / 10, Integer)
            Lbbx(i).Left = CType(Wt / 40, Integer)
            Lbbz(i).Top = CType((i + 0.5) * ht / 10, Integer)
            Lbbz(i).Left = CType(10 * Wt / 40, Integer)

        Next i

        For i = 8 To 15
            Lbbx(i).Top = CType((i - 8 + 0.5) * ht / 10, Integer)
            ' Each label is 9W/40 wide; for W = 1000 the columns run 25..250 and 250..475 on the
            ' left, and 525..750 and 750..975 on the right.
            Lbbx(i).Left = CType(21 * Wt / 40, Integer)
            Lbbz(i).Top = CType((i - 8 + 0.5) * ht / 10, Integer)
            Lbbz(i).Left = CType(30 * Wt / 40, Integer)

        Next i


        For i = 0 To 15
            Lbbx(i).Height = CType(ht / 10, Integer)
            Lbbz(i).Height = CType(ht / 10, Integer)
            ' The font is ht/25 here instead of ht/16, so the text fits the narrower labels.
            sizef = CType(ht / 25, Single)
            Lbbx(i).Font = New Font(Lbbx(0).Font.Name, sizef, FontStyle.Regular)
            Lbbx(i).Width = CType(9 * Wt / 40, Integer)
            Lbbz(i).Font = New Font(Lbbx(0).Font.Name, sizef, FontStyle.Regular)
            Lbbz(i).Width = CType(9 * Wt / 40, Integer)


            Trm1 = Strings.Right("     " & Str(kzmain.KAK1(i)), 4)
            Trm2 = "(" & Strings.Right("     " & Str(kzmain.KAK2(i)), 4) & ")"

            Select Case i
                Case 0
                    Str2 = "１"
                Case 1
                    Str2 = "２"
                Case 2
                    Str2 = "３"
                Case 3
                    Str2 = "４"
                Case 4
                    Str2 = "５"
                Case 5
                    Str2 = "６"
                Case 6
                    Str2 = "７"
                Case 7
                    Str2 = "８"
                Case 8
                    Str2 = "９"
                Case 9
                    Str2 = "10"
                Case 10
                    Str2 = "11"
                Case 11
                    Str2 = "12"
                Case 12
                    Str2 = "13"
                Case 13
                    Str2 = "14"
                Case 14
                    Str2 = "15"
                Case 15
                    Str2 = "16"
                Case Else
                    Str2 = "**"
            End Select

            Lbbx(i).Text = kzmain.Kcnt1(i)
            Trm3 = Trm1 & " " & Trm2

            Lbbz(i).Text = Trm3

        Next

    End Sub


    Private Sub GAM_SET()
        ' The form fills GAM_W by GAM_H from the screen origin; the Paint and layout coordinates
        ' assume this size.
        Me.Top = 0
        Me.Left = 0
        Me.Height = kzmain.GAM_H
        Me.Width = kzmain.GAM_W
        Me.BackColor = ColorTranslator.FromWin32(CType(kzmain.Col_Win1, Integer))
        Dim BrcSize As Single = Lbbx(0).Font.Size
        Lbbx(0).ForeColor = ColorTranslator.FromWin32(CType(kzmain.Col_Win2, Integer))

        Dim ht As Long
        Dim pht As Long
        Dim i1 As Integer
        Dim rto As Double

        For i1 = 0 To kzmain.Kind - 1
            Lbbx(i1).Visible = True
            Lbbx(i1).ForeColor = ColorTranslator.FromWin32(CType(kzmain.Col_Win2, Integer))
            Lbbz(i1).Visible = True
            Lbbz(i1).ForeColor = ColorTranslator.FromWin32(CType(kzmain.Col_Win2, Integer))

        Next

        ' Hides the unused rows; Load repeats this after the call.
        For i1 = kzmain.Kind To 15
            Lbbx(i1).Visible = False
            Lbbz(i1).Visible = False
        Next

        rto = kzmain.GAM_H / kzmain.GAM_W

        ' The panel height depends on the screen aspect. For 1024x768 the ratio is 0.75, so pht =
        ' 768/9, which rounds to 85.
        If rto < 0.7 Then pht = CType(kzmain.GAM_H / 10, Long)
        If 0.7 <= rto And rto < 0.775 Then pht = CType(kzmain.GAM_H / 9, Long)

        If 0.775 <= rto Then pht = CType(kzmain.GAM_H / 8, Long)


        ' Puts the panel about GAM_H/36 above the bottom edge; for 768 the top is 768 - 21.33 -
        ' 85, which rounds to 662.
        ht = CType(kzmain.GAM_H - kzmain.GAM_H / 36 - pht, Long)

        Piccsr4.Left = CType(kzmain.GAM_W / 24, Integer)
        Piccsr4.Top = CType(ht, Integer)
        Piccsr4.Height = CType(pht, Integer)
        ' Starts at W/24 and is 22/24 of the width wide, so the margins on the left and right are
        ' equal.
        Piccsr4.Width = CType(22 * kzmain.GAM_W / 24, Integer)
    End Sub

    Private Sub TM1_Tick(sender As Object, e As EventArgs) Handles TM1.Tick
        LMTcnt = LMTcnt + 1
        ' Because the test is strictly greater than, the form closes on the 181st tick; the real
        ' time depends on TM1's interval.
        If (LMTcnt > 180) Then
            TM1.Enabled = False
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Any mouse button on the form's own surface closes it; the labels forward their own releases
    ''' through their handlers.
    ''' </summary>
    Private Sub Ata_hyo_MouseUp(sender As Object, e As MouseEventArgs) Handles Me.MouseUp
        Me.Close()

    End Sub


    Private Sub Ata_hyo_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint

        Dim yi1 As Short
        Dim ax1 As Integer, yi2 As Integer
        Dim ax2 As Integer
        Dim ax3 As Integer, ax4 As Integer
        ' The rules use Col_Win2, the same colour as the label text.
        Dim myPen2 As New Pen(ColorTranslator.FromWin32(CType(kzmain.Col_Win2, Integer)))
        myPen2.Width = 3

        If kzmain.Kind <= 8 Then

            ax1 = CType(3 * kzmain.GAM_W / 20, Integer) '範囲開始X座標
            ax2 = CType(17 * kzmain.GAM_W / 20, Integer) '範囲終了X座標
            For yi1 = 0 To kzmain.Kind - 1


                ' A rule sits 10 pixels above the bottom of its row: with GAM_H = 800, row 0 ends
                ' at 120 and its line is at 110.
                yi2 = CType(kzmain.GAM_H / 10 + (yi1 + 0.5) _
                              * kzmain.GAM_H / 10 - 10, Integer)

                e.Graphics.DrawLine(myPen2, ax1, yi2, ax2, yi2)

            Next

        Else

            ax1 = CType(kzmain.GAM_W / 40, Integer) '範囲開始X座標（左側）
            ax2 = CType(19 * kzmain.GAM_W / 40, Integer) '範囲終了X座標（左側）
            ax3 = CType(21 * kzmain.GAM_W / 40, Integer) '範囲開始X座標（右側）
            ax4 = CType(39 * kzmain.GAM_W / 40, Integer) '範囲終了X座標（右側）
            ' Only the first Kind rows get a line; in the two-column layout the rules sit 20
            ' pixels above each row's bottom, and rows from 8 upward are drawn in the right
            ' column.
            For yi1 = 0 To kzmain.Kind - 1
                If yi1 < 8 Then
                    yi2 = CType(kzmain.GAM_H / 10 + (yi1 + 0.5) _
                                  * kzmain.GAM_H / 10 - 20, Integer)

                    e.Graphics.DrawLine(myPen2, ax1, yi2, ax2, yi2)
                Else
                    yi2 = CType(kzmain.GAM_H / 10 + (yi1 - 8 + 0.5) _
                                  * kzmain.GAM_H / 10 - 20, Integer)

                    e.Graphics.DrawLine(myPen2, ax3, yi2, ax4, yi2)
                End If
            Next

        End If

        ' The pen is created on every paint, so it is released here each time.
        myPen2.Dispose()


    End Sub

End Class
