''' <summary>
''' Lets the user view and adjust three timing values, each in hundredths of a second, through
''' trackbars TR1 to TR3 whose labels follow them on scroll. Loading fills the trackbars from the
''' shared globals GInt4, GReach4 and DINT9. Saving copies the trackbar values back into those
''' globals and calls KanriSet. Each test button sets its own flag and test value from one trackbar
''' and opens KZ_M4 modally, so a value can be tried before it is saved.
''' </summary>
Public Class kzd403_frs
    Dim TstR1 As Boolean
    Dim TstR2 As Boolean
    Dim TstR3 As Boolean

    Dim SC5 As Short

    Private Sub kzd403_frs_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dispose()
    End Sub

    Private Sub CmdUpd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdUpd.Click
        ' After the user confirms, any error jumps to L0, which shows Err.Description and leaves
        ' the form open.
        On Error GoTo L0
        Dim SC1 As Short

        SC1 = MsgBox("設定を登録しますか？", MsgBoxStyle.Information + MsgBoxStyle.YesNo, "確認")
        ' Any answer other than Yes returns before the globals are touched.
        If SC1 <> MsgBoxResult.Yes Then Exit Sub

        GInt4 = TR1.Value
        GReach4 = TR2.Value
        DINT9 = TR3.Value

        ' KanriSet runs only after all three globals hold the trackbar values.
        Call KanriSet()
        SC1 = MsgBox("登録しました！", vbInformation, "動作設定")
        Me.Close()
        Exit Sub
L0:
        SC1 = MsgBox("登録時エラー！ " & vbNewLine & Err.Description, vbExclamation, "動作設定")
    End Sub

    Private Sub kzd403_frs_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TR1.Value = GInt4
        TR2.Value = GReach4
        TR3.Value = DINT9

        Try
            ' The labels are written after KanriRead, so they show the globals as they stand after
            ' that call, while the trackbars were set before it.
            Call KanriRead()
            LB1.Text = GInt4 & "/100秒"
            LB2.Text = GReach4 & "/100秒"
            LB3.Text = DINT9 & "/100秒"

            TstR1 = False
            TstR2 = False
            TstR3 = False
        Catch EX As Exception
            MsgBox(EX.Message, MsgBoxStyle.Critical, "LOAD ERR")
        End Try
    End Sub

    Private Sub TR1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TR1.Scroll
        LB1.Text = TR1.Value & "/100 秒"
    End Sub

    Private Sub CmdInit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdInit.Click
        ' Resets the globals and controls to 30, 20 and 10 hundredths of a second without calling
        ' KanriSet.
        GInt4 = 30
        GReach4 = 20
        DINT9 = 10

        LB1.Text = "30/100秒"
        LB2.Text = "20/100秒"
        LB3.Text = "10/100秒"
        TR1.Value = GInt4
        TR2.Value = GReach4
        TR3.Value = DINT9
    End Sub

    Private Sub CmdTst3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdTst3.Click
        ' Only this test's flag and value are set before KZ_M4 opens.
        FlgTst4 = True
        TstGint9 = TR3.Value
        KZ_M4.ShowDialog()
    End Sub

    Private Sub TR2_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TR2.Scroll
        LB2.Text = TR2.Value & "/100秒"
    End Sub

    Private Sub TR3_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TR3.Scroll
        LB3.Text = TR3.Value & "/100秒"
    End Sub

    Private Sub CmdTst1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdTst1.Click
        FlgTst41 = True
        TstGint4 = TR1.Value
        KZ_M4.ShowDialog()
    End Sub

    Private Sub CmdTst2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdTst2.Click
        FlgTst42 = True
        TstGreach4 = TR2.Value
        KZ_M4.ShowDialog()
    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click

    End Sub
End Class
