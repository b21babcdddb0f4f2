''' <summary>
''' Form that shows the machine code and accepts a user ID, then records the outcome. Load fills the
''' text boxes from the module's DemID, DemSet and KZNO. Registering reverses the entered text into
''' TXT2 and passes it to Kuzipiyo1 and Kuzipiyo2. It then writes five values to KANRI.REC and
''' updates DemSet and the LB6 label on kmenu. CmdCK shows runtime details and the values Get_WMI
''' collected.
''' </summary>
Public Class kuzi_evn
    ''' <summary>
    ''' Shows two message boxes in turn: first the runtime's view of the OS, current folder, machine
    ''' name and system folder, then the stored SK_ and CK_ values.
    ''' </summary>
    Private Sub CmdCK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCK.Click

        Dim str1 As String = "OS Version : " & _
               System.Environment.OSVersion.ToString()
        Dim str2 As String = "My Path : " & System.Environment.CurrentDirectory
        Dim str3 As String = "ﾏｼﾝ名 : " & System.Environment.MachineName
        Dim str4 As String = "SYSTEM DIR : " & System.Environment.SystemDirectory
        Dim str5 As String = str1 & vbCrLf & str2 & vbCrLf & str3 & vbCrLf & str4
        Dim iRet As Long
        iRet = MsgBox(str5, MsgBoxStyle.Information)

        Dim inxDiskSize, inxDiskSerial, inxPname, inxPid, inxBoadPrd, inxBoadVer As String
        Dim inxOSVer, inxInstDate, inxOsitch1, inxOsitch2, inxModel, inxMemry, inxCID1, inxCID2 As String
        ' Values are whatever Get_WMI last stored, so any it could not read appear empty; the two
        ' Boolean checks print as True or False.
        inxDiskSize = "DiskSize:" & SK_DiskSize & vbCrLf
        inxDiskSerial = "DiskSerial:" & SK_DiskSerial & vbCrLf
        inxPname = "Pname:" & SK_Pname & vbCrLf
        inxPid = "Pid:" & SK_Pid & vbCrLf
        inxBoadPrd = "BoadPrd:" & SK_BoadPrd & vbCrLf
        inxBoadVer = "BoadVer:" & SK_BoadVer & vbCrLf
        inxOSVer = "OSVER:" & SK_OSVER & vbCrLf
        inxInstDate = "OSInstDate:" & SK_OSInstDate & vbCrLf
        inxOsitch1 = "Ositch1:" & CK_Ositch1 & vbCrLf
        inxOsitch2 = "Ositch2:" & CK_Ositch2 & vbCrLf
        inxModel = "Model:" & SK_Model & vbCrLf
        inxMemry = "Memry:" & SK_Memry & vbCrLf
        inxCID1 = "CID1:" & SK_CID1 & vbCrLf
        inxCID2 = "CID2:" & SK_CID2 & vbCrLf
        Dim inxOSSerial As String
        inxOSSerial = "Serial:" & SK_OSSerial
        iRet = MsgBox(inxDiskSize & inxDiskSerial & inxPname & inxPid & inxBoadPrd & inxBoadVer & inxOSVer & _
                      inxInstDate & inxOsitch1 & inxOsitch2 & inxModel & inxMemry & inxCID1 & inxCID2 & inxOSSerial, _
                      MsgBoxStyle.Information, "セットアップ情報")

    End Sub

    Private Sub kuzi_evn_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' In demo state TXT4 is cleared for the user to type an ID and LB2 is shown; otherwise TXT4
    ''' shows KZNO and LB2 is hidden.
    ''' </summary>
    Private Sub kuzi_evn_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        TXT1.Text = DemID
        If DemSet = True Then
            TXT3.Text = "　くじらだライトを、ご使用になりたい場合は、送金の手続きを行ってユーザーＩＤを取得してください。送金の方法については、添付のREADME.TXTおよびヘルプをご参照してください。"
            TXT4.Text = ""
            LB2.Visible = True
        Else
            TXT3.Text = "　くじらだライトを、ご使用いただきありがとうございます。ソフトウェアの最新の情報は弊社ホームページをご覧ください。"
            TXT4.Text = KZNO
            LB2.Visible = False
        End If

    End Sub
    ''' <summary>
    ''' For example AB12 becomes 21BA; Cmdsss calls this first because TXT2 is then passed to both
    ''' checks and written to the file.
    ''' </summary>
    Private Sub RevMoji()
        'TXT4 の値を逆転させる
        ' 文字列を文字の配列に変換する
        Dim chars() As Char = TXT4.Text.ToCharArray()
        ' 文字の配列を逆順にする
        Array.Reverse(chars)
        ' 文字の配列を文字列に変換する
        TXT2.Text = New String(chars)
    End Sub
    Private Sub Cmdsss_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmdsss.Click

        Dim ret As Short
        Dim id, pss, mss, pros, msgs, kznaka, bfer As String
        Dim demo As Boolean
        Dim idok As Boolean
        Dim bfn As Integer
        'ファイルオープンの準備
        bfn = FreeFile()
        Call RevMoji()
        ' A blank or spaces-only entry makes Kuzipiyo1 return True, so the dialog is shown modally
        ' and the entry counts as rejected without calling Kuzipiyo2.
        demo = Kuzipiyo1(DemID, TXT4.Text, TXT2.Text)
        If demo = True Then
            Call kuzi_dlg.ShowDialog()
            idok = False
        Else
            idok = Kuzipiyo2(DemID, TXT4.Text, TXT2.Text)
        End If
        ' Picks the five values written below; a rejected entry stores fixed text in the last
        ' three, an accepted one stores the notice text and the entered ID.
        If idok = False Then
            id = TXT1.Text
            pss = TXT2.Text
            mss = "製品版"
            pros = "HXBN503628-KE82845610"
            kznaka = "KUZIRADALIGHT"
            DemSet = True
        Else
            id = TXT1.Text
            pss = TXT2.Text
            mss = TXT3.Text
            pros = "デモ版"
            kznaka = TXT4.Text
            DemSet = False
        End If
        ' The record sits beside the executable, and OpenMode.Output replaces any earlier
        ' contents. The FileClose first frees the number if a file is still open on it. WriteLine
        ' puts each value on its own line in double quotes.
        bfer = My.Application.Info.DirectoryPath & "\KANRI.REC"
        FileClose(bfn)
        FileOpen(bfn, bfer, OpenMode.Output)
        WriteLine(bfn, id)
        WriteLine(bfn, pss)
        WriteLine(bfn, mss)
        WriteLine(bfn, pros)
        WriteLine(bfn, kznaka)
        FileClose(bfn)

        ' kmenu's LB6 label is shown only while the program stays in demo state.
        If idok = True Then            '製品版
            DemSet = False
            ret = MsgBox("正しいＩＤが登録されました！", MsgBoxStyle.Information, "ＩＤ登録")
            kmenu.LB6.Visible = False
        Else
            DemSet = True
            ret = MsgBox("ＩＤが正しくありません！", MsgBoxStyle.Information, "ＩＤエラー")
            kmenu.LB6.Visible = True
        End If
        ' Closing raises FormClosed, which disposes this form.
        Me.Close()

    End Sub
End Class
