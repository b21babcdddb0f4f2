''' <summary>
''' A settings dialog that fills its controls from shared settings when it opens and, once the user
''' confirms, writes the chosen values back and calls KanriSet. Four track bars set four times, each
''' mirrored in a label, and radio-button groups choose the remaining flags and modes. Load runs
''' KanriRead before reading the shared values. CmdUpdate_Click reads the labels and radio buttons
''' back, then closes the form, which disposes it.
''' </summary>
Public Class kza_kan
    Private Sub kza_kan_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Disposes the form and its controls as soon as it closes.
        Dispose()
    End Sub
    Private Sub kza_kan_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            ' The controls below are set from StpTime and the other shared values, so KanriRead
            ' must run before them.
            KanriRead()

            ' The icons are read from the application's folder; a missing file throws, the Catch
            ' shows the message, and every control after this point is left unset.
            PIC1.Image = Image.FromFile(IO.Path.Combine(My.Application.Info.DirectoryPath, "go.ico"))
            PIC2.Image = Image.FromFile(IO.Path.Combine(My.Application.Info.DirectoryPath, "stop.ico"))

            ' A value outside a track bar's Minimum..Maximum throws here and likewise skips the
            ' remaining settings.
            TrackBar1.Value = StpTime
            TrackBar2.Value = FrzTime
            TrackBar3.Value = RehTime
            TrackBar4.Value = FrhTime
            ' Setting Value in code does not raise Scroll, so the labels are filled here;
            ' CmdUpdate_Click reads the times from these labels.
            LBN1.Text = StpTime
            LBN2.Text = FrzTime
            LBN3.Text = RehTime
            LBN4.Text = FrhTime

            If SndUse Then
                OPA1.Checked = True
            Else
                OPA2.Checked = True
            End If

            ' A SetRchUse outside 0 to 2 leaves every OPB button as the form was designed.
            If SetRchUse = 0 Then OPB1.Checked = True
            If SetRchUse = 1 Then OPB2.Checked = True
            If SetRchUse = 2 Then OPB3.Checked = True
            If KeyStpUse Then
                OPC2.Checked = True
            Else
                OPC1.Checked = True
            End If

            If MSRight Then
                OPG1.Checked = True
            Else
                OPG2.Checked = True
            End If

            ' KidouMode 0 to 5 maps to OPE1 to OPE6; any other value checks none of them.
            Select Case KidouMode
                Case Is = 0
                    OPE1.Checked = True
                Case Is = 1
                    OPE2.Checked = True
                Case Is = 2
                    OPE3.Checked = True
                Case Is = 3
                    OPE4.Checked = True
                Case Is = 4
                    OPE5.Checked = True
                Case Is = 5
                    OPE6.Checked = True

            End Select


        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "LOAD ERR")
        End Try
    End Sub

    Private Sub CmdUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdUpdate.Click
        ' A failed conversion or KanriSet jumps to ERR, which shows Err.Description and leaves the
        ' form open.
        On Error GoTo ERR
        Dim REPLY As Short
        REPLY = CShort(MsgBox("設定を登録しますか？", MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "確認"))
        If REPLY = MsgBoxResult.No Then Exit Sub
        StpTime = CInt(LBN1.Text)
        FrzTime = CInt(LBN2.Text)
        RehTime = CInt(LBN3.Text)
        FrhTime = CInt(LBN4.Text)
        If OPA1.Checked Then
            SndUse = True
        Else
            SndUse = False
        End If
        ' If no OPB button is checked, SetRchUse keeps its previous value; the OPE lines below
        ' behave the same for KidouMode.
        If OPB1.Checked Then SetRchUse = 0
        If OPB2.Checked Then SetRchUse = 1
        If OPB3.Checked Then SetRchUse = 2
        If OPC1.Checked Then
            KeyStpUse = False
        Else
            KeyStpUse = True
        End If
        If OPG1.Checked Then
            MSRight = True
        Else
            MSRight = False
        End If

        If OPE1.Checked Then KidouMode = 0
        If OPE2.Checked Then KidouMode = 1
        If OPE3.Checked Then KidouMode = 2
        If OPE4.Checked Then KidouMode = 3
        If OPE5.Checked Then KidouMode = 4
        If OPE6.Checked Then KidouMode = 5

        ' Runs only after every shared value above has been updated.
        KanriSet()
        REPLY = CShort(MsgBox("登録しました！", MsgBoxStyle.Information, "環境設定"))
        Me.Close()
        Exit Sub
ERR:
        REPLY = CShort(MsgBox("登録時エラー！ " & vbNewLine & Err.Description, MsgBoxStyle.Exclamation))
    End Sub

    Private Sub TrackBar1_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        ' Keeps the label in step with the bar while the user drags it.
        LBN1.Text = CStr(TrackBar1.Value)
    End Sub

    Private Sub TrackBar2_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar2.Scroll
        LBN2.Text = CStr(TrackBar2.Value)
    End Sub

    Private Sub TrackBar3_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar3.Scroll
        LBN3.Text = CStr(TrackBar3.Value)
    End Sub

    Private Sub TrackBar4_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar4.Scroll
        LBN4.Text = CStr(TrackBar4.Value)
    End Sub

    Private Sub OPF1_CheckedChanged(sender As System.Object, e As System.EventArgs)


    End Sub
End Class
