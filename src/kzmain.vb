''' <summary>
''' Holds the program's shared state as module-wide variables and the routines that load, save and
''' reset it. Two text record files sit next to the executable. KANKYOU.REC stores the settings and
''' is written by KanriSet and read back by KanriRead, field by field in the same fixed order.
''' KAKURITU.REC stores the per-category counts and shares and is written by DataSet and read by
''' DataRead. When a read or write fails, KanriInit and DataInit restore the defaults and save them
''' again, and KanriInit also opens two setup dialogs. CL_KEISAN_SOK recalculates the totals and
''' per-category shares from the counts, and PrevInstance uses a lock file and the process list to
''' detect a second running copy.
''' </summary>
Module kzmain
    ''' <summary>
    ''' Win32 call used with the two constants below: index 0 returns the primary screen width in
    ''' pixels and index 1 its height, which KanriSet and KanriInit store in GAM_W/GAM_H.
    ''' </summary>
    Declare Function GetSystemMetrics Lib "user32" _
        (ByVal nIndex As Integer) As Integer
    Public Const SM_CXSCREEN As Integer = 0
    Public Const SM_CYSCREEN As Integer = 1

    ''' <summary>
    ''' Win32 ShowCursor raises or lowers the cursor display counter by one for a nonzero or zero
    ''' argument and returns the new count; the cursor shows only while the count is zero or more.
    ''' </summary>
    Declare Function ShowCursor Lib "user32" _
        (ByVal bShow As Integer) As Integer

    '判別抽選データ用

    Public Structure RTDATA
        ''' <summary>
        ''' The VBFixedString lengths fix each field's width when the structure is written with the
        ''' VB file functions; the six fields take 5+2+2+8+8+32 = 57 characters per record.
        ''' </summary>
        <VBFixedString(5)> Public DRX1 As String   '抽選NO/総数/登録数
        <VBFixedString(2)> Public DR1 As String    '20.02.28
        <VBFixedString(2)> Public DR2 As String    'リーチ表示(R2/R3)
        <VBFixedString(8)> Public DR3 As String    '日付
        <VBFixedString(8)> Public DR4 As String    '時刻
        <VBFixedString(32)> Public DR5 As String   '当選区分名
    End Structure

    '基本起動データ（631)


    Public Col_Win1 As Long
    Public Col_Win2 As Long
    Public Col_Win_Name As String
    Public Col_Win_Bold As Boolean
    Public Col_Win_Italic As Boolean
    Public Msghyo_1 As Boolean

    ''' <summary>
    ''' Six sound paths, indexes 0 to 5; KanriInit fills the first five from the program folder and
    ''' leaves slot 5 empty, and KanriRead/KanriSet move all six in index order.
    ''' </summary>
    Public SNDX(5) As String
    Public StpTime As Integer
    Public RehTime As Integer
    Public FrhTime As Integer
    Public HyoInt As Integer
    Public HyoReach As Integer
    Public SndUse As Boolean
    Public MSRight As Boolean

    '抽選区分構成

    Public Kind As Integer
    ''' <summary>
    ''' Per-category settings in 16 slots; KanriInit names six of them and gives the rest an empty
    ''' name, and the settings file always stores all 16 slots, four values per slot.
    ''' </summary>
    Public Kcnt1(15) As String
    Public Kcnt2(15) As Integer
    Public Kcnt3(15) As Boolean
    Public Kcnt4(15) As Boolean
    '確率データ（480)
    Public KAK1(15) As Long
    ''' <summary>
    ''' Second count per category; CL_KEISAN_SOK sets every slot back to 0 before it totals them.
    ''' </summary>
    Public KAK2(15) As Long
    ''' <summary>
    ''' Each category's share of Zansuu, from 0 to 1; CL_KEISAN_SOK makes the last used slot take
    ''' whatever is left so the first Kind shares add up to 1.
    ''' </summary>
    Public KAK3(15) As Single
    ''' <summary>
    ''' Copy of the shares that CL_KEISAN_SOK refreshes only while Kakhen1 is 0, so a nonzero
    ''' Kakhen1 keeps these values fixed across recalculations.
    ''' </summary>
    Public KAK4(15) As Single

    '抽選データ（13)
    Public Honsuu As Long
    Public Zansuu As Long
    ''' <summary>
    ''' Kakhen1 decides whether CL_KEISAN_SOK overwrites KAK4; both flags are saved and loaded with
    ''' the count data.
    ''' </summary>
    Public Kakhen1 As Integer
    Public Kakhen2 As Integer

    '判別抽選起動データ(1531=601)
    Public DINT1 As Integer
    Public DINT2 As Integer
    Public DINT3 As Integer

    '処理起動データ（37=21)
    Public SetRchUse As Integer
    Public RchUse As Integer
    Public KeyStpUse As Boolean
    Public TyuSyu As Integer
    Public HITshow As Boolean
    Public WIN_NO As String
    Public DemSet As Boolean
    Public FrzTime As Integer
    Public FrsInt As Short
    Public FrsUse As Boolean
    Public StpChk As Boolean

    Public 初回登録 As Boolean
    Public 画面変更 As Boolean

    Public VolSndNam As String
    Public BoxInt As Integer
    Public BoxReach As Integer
    ''' <summary>
    ''' Nine color pairs stored as interleaved BCK1/FCK1 values, index by index, in the settings
    ''' file.
    ''' </summary>
    Public BCK1(8) As Long
    Public FCK1(8) As Long


    Public GInt4 As Integer
    Public GReach4 As Integer
    Public DINT9 As Integer

    Public GInt5 As Integer
    Public GReach5 As Integer
    Public GReach6 As Integer
    Public DINT10 As Integer

    Public RchPER1 As Integer
    Public RchPER2 As Integer
    Public RchPER3 As Integer
    Public DINT5 As Integer
    Public GmType As Integer

    Public BCK5(2) As Long
    Public FCK5(2) As Long
    Public BF_Bcol(2) As Long
    Public BF_Tcol(2) As Long
    Public BF_Name(2) As String
    Public BF_Bold(2) As Boolean
    Public BF_Italic(2) As Boolean
    ''' <summary>
    ''' Sixteen image paths with sizes; KanriInit points the first six at bitmaps in the program
    ''' folder and clears the other ten, and the settings file stores five values per slot in the
    ''' order path, PI_H, PI_W, PI_HT, PI_WT.
    ''' </summary>
    Public PFNM(15) As String
    Public PI_H(15) As Integer
    Public PI_W(15) As Integer
    Public PI_HT(15) As Integer
    Public PI_WT(15) As Integer
    Public PFNM2(15) As String
    Public PI_H2(15) As Integer
    Public PI_W2(15) As Integer
    Public PI_HT2(15) As Integer
    Public PI_WT2(15) As Integer

    Public C7_Win1 As Long
    Public C7_Win2 As Long
    Public C7_Win_Name As String
    Public C7_Win_Bold As Boolean
    Public C7_Win_Italic As Boolean

    Public BKX(4) As Integer
    Public SCX(4) As Integer
    '環境設定データ(721=123)

    Public TEST_cnt As Integer
    Public Rxx As Long
    Public Ryy As Long

    ''' <summary>
    ''' Screen size saved in the settings file; KanriSet replaces it with the current screen size on
    ''' every save, so the stored value always matches the screen at the last save.
    ''' </summary>
    Public BS_GAM_W As Integer
    Public BS_GAM_H As Integer

    '管理データ（120142文字)
    '公開抽選データ(16000)  8*(78 +120 +74 +1900+32)+12 = 16000
    Public DisPlayMode As Boolean

    Public KidouMode As Integer
    ''' <summary>
    ''' Screen width and height as GetSystemMetrics returns them, refreshed by KanriInit and
    ''' KanriSet.
    ''' </summary>
    Public GAM_W As Long
    Public GAM_H As Long
    Public DRM_W As Long
    Public DRM_H As Long

    ''' <summary>
    ''' KanriInit sets this to True and RollCall to 0 just before it opens the KZ_M5 dialog.
    ''' </summary>
    Public RollSpeedCheck As Boolean '2014.03.25
    Public RollCall As Integer

    Public SND1 As String
    Public SND2 As String
    Public GSC1 As Long
    Public GSC2 As Long
    Public GSCFontName As String
    Public GSCFontBold As Boolean
    Public GSCFontItalic As Boolean
    Public GSCMsg As Boolean
    Public GSCtry As Boolean
    Public USENM As Long
    Public PSET1 As Boolean
    Public PSET2 As Boolean
    Public PSET3 As Boolean
    Public PSET4 As Boolean

    Public Phyox As String
    Public Psuu As Integer
    Public PrinterX As String
    Public MsLR As Boolean
    Public StartST As String
    Public Doplay As Boolean
    Public DoPlayNM As Short

    '公開当選者データ(6000)
    Public Oname1(1000) As String  '8 + 8000*16/8*16 + 16  16000
    Public Oname2(1000) As String  '8 + 8000*16/8*16 + 16  16000


    Public K_TX1 As Long '総数
    Public K_TX2 As Long
    Public K_TA1 As Long '当選数
    Public K_TA2 As Long
    Public K_TB1 As Long '残り
    Public K_TB2 As Long
    Public K_TC1 As Long '集計値（+申請値）
    Public K_TC2 As Long
    Public K_TD1 As Long '現状
    Public K_TD2 As Long
    Public Use_Zero As Short
    Public 初期SET As Boolean
    Public Set_Keta As Short
    Public K_CK1 As Boolean

    Public K_HON(15) As Long
    Public K_COL(15) As Integer
    Public K_NAM(15) As String
    Public K_THON As Long
    Public N_HON(15) As Long
    Public ATA_KAZU As Long


    '――――――――――
    '画像表示設定データ（65500)
    Public HyoFlz As Short
    Public GazouReadFlg As Boolean

    Public N_NO As Integer
    Public N_ATA As Integer
    Public GChkMode As Boolean

    Public Gdir As String
    Public GamSize As Short
    Public GK_hon As Short
    Public G_Uty_end As Short
    Public CCSTG As String
    Public CCSTG8 As String = "88888888"
    Public HHSTG As String
    Public HHSTG8 As String = "********"
    Public RcsvFl As String
    Public RcsvRetu As Short

    Public AtaNo(1000) As Short           '1002
    Public Gname(1000) As String          '255255
    Public IGX(1000) As System.Drawing.Image '―
    Public Predat(1000) As Long
    Public Jundat(1000) As Short
    Public SDAT4(1000) As Long
    Public CDAT4(1000) As Short

    Public Fsize1 As Short
    Public Fsize2 As Short
    Public Fitch1 As Short
    Public Fitch2 As Short
    Public FitcY1 As Long
    Public FitcY2 As Long
    Public FHet1 As Long
    Public FHet2 As Long

    Public StartMOJI1 As String
    Public StartMOJI2 As String

    Public Lmar5 As Integer
    Public Tmar5 As Integer
    Public Cltyu As Boolean

    Public NowPlayNM As Long
    Public PlayTime(1000) As Date

    Public LogFileName As String
    ''' <summary>
    ''' Worked out once when the module loads, so it always names kuziralog.dat in the executable's
    ''' folder.
    ''' </summary>
    Public LogFlName As String = My.Application.Info.DirectoryPath & "\kuziralog.dat"
    Public CntiTime As Short
    Public CntiStp As Boolean
    Public FcEnd As Boolean
    Public Idnum As Boolean

    Public KAK_OUT2 As Integer
    Public GamHyoFlg3 As Short

    Public AtaGamFT As String
    Public GamH3 As Integer
    Public GamW3 As Integer
    Public OpSyu As Short

    Public InitEndFlg As Boolean
    Public LogUse As Boolean
    Public FlgTst41 As Boolean
    Public TstGint4 As Integer
    Public FlgTst42 As Boolean
    Public TstGreach4 As Integer
    Public FlgTst4 As Boolean
    Public TstGint9 As Integer
    Public FlgTst5 As Boolean
    Public TstGint10 As Integer
    Public FlgTst51 As Boolean
    Public TstGint5 As Integer
    Public FlgTst52 As Boolean
    Public TstGreach5 As Integer
    Public FlgTst53 As Boolean
    Public TstGreach6 As Integer

    Public GamUpd3 As Boolean
    Public GamUpd5 As Boolean

    ''' <summary>
    ''' Read from and written to the settings file; KanriRead derives mlml5 from it.
    ''' </summary>
    Public DoPlayST As Long
    ''' <summary>
    ''' One third of DoPlayST rounded by CLng, for example 10 gives 3 and 7 gives 2; only KanriRead
    ''' sets it.
    ''' </summary>
    Public mlml5 As Long

    Sub main()
        ' Runs the message loop with kmenu as the main form, so the program stays alive until that
        ' form closes.
        Application.Run(kmenu)
    End Sub
    Dim PrevLock As IO.FileStream    '起動中はロックを保持（Monoではプロセス名で見つからない）
    ''' <summary>
    ''' Returns True when another copy appears to be running. A locked byte in KZL2.LCK is the first
    ''' check, and the number of processes with this process's name is the second; on False the lock
    ''' stays held through PrevLock.
    ''' </summary>
    Function PrevInstance() As Boolean
        Dim MySelf As String

        Try
            ' Read/write sharing lets a second copy open the same file so that its Lock call, not
            ' the open, is where it fails.
            PrevLock = New IO.FileStream(My.Application.Info.DirectoryPath & "\KZL2.LCK", IO.FileMode.OpenOrCreate, IO.FileAccess.ReadWrite, IO.FileShare.ReadWrite)
            ' Locks only byte 0. While this process holds that byte, the same call in another
            ' process throws an IOException, which is the first sign of a second copy.
            PrevLock.Lock(0, 1)
        Catch ex As IO.IOException
            ' Any IO failure here, including a failed open, counts as another copy running.
            Return True
        End Try
        ' Second check by process name: a count above 1 includes this process plus at least one
        ' more with the same name.
        MySelf = Process.GetCurrentProcess.ProcessName

        ' 二重起動している場合はTrueを返す
        If Process.GetProcessesByName(MySelf).Length > 1 Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Pads to two digits and keeps only the last two, for example 5 gives "05", and 123 gives
    ''' "23".
    ''' </summary>
    Function FItm(ByVal n1 As Integer) As String
        FItm = Right(("00" + Trim(Str(n1))), 2)
    End Function
    ''' <summary>
    ''' Str puts a leading space before a non-negative number, and Right with length minus 1 strips
    ''' it, for example 42 gives " 42" and then "42".
    ''' </summary>
    Function FNS(ByVal NM As Integer) As String
        Dim BF As String
        BF = Str(NM)
        FNS = Strings.Right(BF, Len(BF) - 1)
    End Function
    ''' <summary>
    ''' Long version of FNS, with the same space stripping, for example 1000 gives "1000".
    ''' </summary>
    Function FNSX(ByVal NM As Long) As String
        Dim BF As String
        BF = Str(NM)
        FNSX = Strings.Right(BF, Len(BF) - 1)
    End Function

    ''' <summary>
    ''' Clears CntiStp only when it is set and the user answers Yes; a No answer leaves it set.
    ''' </summary>
    Sub CntiChange()
        If CntiStp = True Then
            Dim Sx As Long
            Sx = MsgBox("連続抽選を解除しますか？", vbInformation + vbYesNo, "確認")
            If Sx = vbYes Then
                CntiStp = False
            End If
        End If

    End Sub
    ''' <summary>
    ''' Writes KAKURITU.REC as one value per line: four values for each of the 16 categories, then
    ''' Honsuu, Zansuu, Kakhen1 and Kakhen2, 68 lines in all. DataRead expects exactly this order.
    ''' </summary>
    Sub DataSet()
        Dim n As Short
        Dim fff As String
        Dim GIX1 As Integer

        GIX1 = FreeFile()
        fff = My.Application.Info.DirectoryPath & "\KAKURITU.REC"

        FileClose(GIX1)
        FileOpen(GIX1, fff, OpenMode.Output)

        ' Values are grouped by category (KAK1 to KAK4 for index 0, then for index 1, and so on),
        ' not array by array.
        For n = 0 To 15
            WriteLine(GIX1, KAK1(n))
            WriteLine(GIX1, KAK2(n))
            WriteLine(GIX1, KAK3(n))
            WriteLine(GIX1, KAK4(n))
        Next n

        WriteLine(GIX1, Honsuu)
        WriteLine(GIX1, Zansuu)
        WriteLine(GIX1, Kakhen1)
        WriteLine(GIX1, Kakhen2)

        FileClose(GIX1)


    End Sub
    ''' <summary>
    ''' Loads KANKYOU.REC in exactly the order KanriSet writes it, so a field added to one routine
    ''' must go in at the same position in the other. A missing file, a short file or an unparsable
    ''' value sends control to L0.
    ''' </summary>
    Sub KanriRead()
        Dim n As Short
        Dim GIX1 As Integer

        Dim ER As Short

        GIX1 = FreeFile()
        ' Values read before a failure stay in place until KanriInit overwrites them.
        On Error GoTo L0
        Dim fff As String
        fff = My.Application.Info.DirectoryPath & "\KANKYOU.REC"

        FileClose(GIX1)

        FileOpen(GIX1, fff, OpenMode.Input)

        Input(GIX1, Col_Win1)
        Input(GIX1, Col_Win2)
        Input(GIX1, Col_Win_Name)
        Input(GIX1, Col_Win_Bold)
        Input(GIX1, Col_Win_Italic)
        Input(GIX1, Msghyo_1)

        For n = 0 To 5
            Input(GIX1, SNDX(n))
        Next n

        Input(GIX1, StpTime)
        Input(GIX1, RehTime)
        Input(GIX1, FrhTime)
        Input(GIX1, HyoInt)
        Input(GIX1, HyoReach)
        Input(GIX1, SndUse)
        Input(GIX1, MSRight)
        Input(GIX1, Kind)
        For n = 0 To 15
            Input(GIX1, Kcnt1(n))
            Input(GIX1, Kcnt2(n))
            Input(GIX1, Kcnt3(n))
            Input(GIX1, Kcnt4(n))
        Next n

        For n = 0 To 8
            Input(GIX1, BCK1(n))
            Input(GIX1, FCK1(n))
        Next n
        Input(GIX1, DINT1)
        Input(GIX1, DINT2)
        Input(GIX1, DINT3)
        Input(GIX1, SetRchUse)
        Input(GIX1, KeyStpUse)
        Input(GIX1, FrzTime)

        Input(GIX1, 初回登録)
        Input(GIX1, BoxInt)
        Input(GIX1, BoxReach)

        For n = 0 To 2
            Input(GIX1, BF_Bcol(n))
            Input(GIX1, BF_Tcol(n))
            Input(GIX1, BF_Name(n))
            Input(GIX1, BF_Bold(n))
            Input(GIX1, BF_Italic(n))
        Next n

        For n = 0 To 2
            Input(GIX1, BCK5(n))
            Input(GIX1, FCK5(n))
        Next n


        Input(GIX1, DINT5)
        Input(GIX1, GmType)

        For n = 0 To 15
            Input(GIX1, PFNM(n))
            Input(GIX1, PI_H(n))
            Input(GIX1, PI_W(n))
            Input(GIX1, PI_HT(n))
            Input(GIX1, PI_WT(n))
        Next n

        Input(GIX1, C7_Win1)
        Input(GIX1, C7_Win2)
        Input(GIX1, C7_Win_Name)
        Input(GIX1, C7_Win_Bold)
        Input(GIX1, C7_Win_Italic)

        Input(GIX1, DINT9)
        Input(GIX1, GInt4)
        Input(GIX1, GReach4)
        Input(GIX1, GInt5)
        Input(GIX1, GReach5)
        Input(GIX1, GReach6)
        Input(GIX1, DINT10)
        Input(GIX1, RchPER1)
        Input(GIX1, RchPER2)
        Input(GIX1, RchPER3)

        For n = 0 To 15
            Input(GIX1, PFNM2(n))
            Input(GIX1, PI_H2(n))
            Input(GIX1, PI_W2(n))
            Input(GIX1, PI_HT2(n))
            Input(GIX1, PI_WT2(n))
        Next n


        Input(GIX1, BS_GAM_W)
        Input(GIX1, BS_GAM_H)
        Input(GIX1, DisPlayMode)
        Input(GIX1, KidouMode)
        Input(GIX1, LogUse)
        Input(GIX1, GamUpd3)
        Input(GIX1, GamUpd5)
        Input(GIX1, DoPlayST)
        ' Derived rather than stored: mlml5 is recalculated from DoPlayST on each successful load.
        mlml5 = CLng(DoPlayST / 3)

        FileClose(GIX1)
        Exit Sub
' Reports the error, closes the file number, then restores defaults for both files; KanriInit and
' DataInit each write their file again.
L0:
        ER = MsgBox("データが不正です！(KANRIREAD)" & vbCrLf & Err.Description, vbCritical, "エラー")
        FileClose(GIX1)

        ER = MsgBox("環境設定データを初期設定に戻します。", vbExclamation, "くじらだライト")

        ' KanriInit runs first, so the settings defaults, their save and the setup dialogs come
        ' before the count data is reset.
        KanriInit()
        DataInit()

    End Sub
    ''' <summary>
    ''' Writes every setting to KANKYOU.REC in the order KanriRead reads them, after it has first
    ''' refreshed the stored screen size.
    ''' </summary>
    Sub KanriSet()
        Dim n As Short
        Dim GIX1 As Integer
        Dim ER As Short
        GIX1 = FreeFile()
        Dim fff As String
        On Error GoTo L0

        fff = My.Application.Info.DirectoryPath & "\KANKYOU.REC"
        FileClose(GIX1)
        FileOpen(GIX1, fff, OpenMode.Output)

        '画面サイズの記録（初期値）
        GAM_W = GetSystemMetrics(SM_CXSCREEN)
        GAM_H = GetSystemMetrics(SM_CYSCREEN)
        BS_GAM_W = CInt(GAM_W)
        BS_GAM_H = CInt(GAM_H)

        WriteLine(GIX1, Col_Win1)
        WriteLine(GIX1, Col_Win2)
        WriteLine(GIX1, Col_Win_Name)
        WriteLine(GIX1, Col_Win_Bold)
        WriteLine(GIX1, Col_Win_Italic)
        WriteLine(GIX1, Msghyo_1)

        For n = 0 To 5
            WriteLine(GIX1, SNDX(n))
        Next n

        WriteLine(GIX1, StpTime)
        WriteLine(GIX1, RehTime)
        WriteLine(GIX1, FrhTime)
        WriteLine(GIX1, HyoInt)
        WriteLine(GIX1, HyoReach)
        WriteLine(GIX1, SndUse)
        WriteLine(GIX1, MSRight)
        WriteLine(GIX1, Kind)

        For n = 0 To 15
            WriteLine(GIX1, Kcnt1(n))
            WriteLine(GIX1, Kcnt2(n))
            WriteLine(GIX1, Kcnt3(n))
            WriteLine(GIX1, Kcnt4(n))
        Next n

        For n = 0 To 8
            WriteLine(GIX1, BCK1(n))
            WriteLine(GIX1, FCK1(n))
        Next n

        WriteLine(GIX1, DINT1)
        WriteLine(GIX1, DINT2)
        WriteLine(GIX1, DINT3)

        WriteLine(GIX1, SetRchUse)
        WriteLine(GIX1, KeyStpUse)
        WriteLine(GIX1, FrzTime)

        WriteLine(GIX1, 初回登録)
        WriteLine(GIX1, BoxInt)
        WriteLine(GIX1, BoxReach)


        For n = 0 To 2
            WriteLine(GIX1, BF_Bcol(n))
            WriteLine(GIX1, BF_Tcol(n))
            WriteLine(GIX1, BF_Name(n))
            WriteLine(GIX1, BF_Bold(n))
            WriteLine(GIX1, BF_Italic(n))
        Next n
        For n = 0 To 2
            WriteLine(GIX1, BCK5(n))
            WriteLine(GIX1, FCK5(n))
        Next n

        WriteLine(GIX1, DINT5)
        WriteLine(GIX1, GmType)

        For n = 0 To 15
            WriteLine(GIX1, PFNM(n))
            WriteLine(GIX1, PI_H(n))
            WriteLine(GIX1, PI_W(n))
            WriteLine(GIX1, PI_HT(n))
            WriteLine(GIX1, PI_WT(n))
        Next n

        WriteLine(GIX1, C7_Win1)
        WriteLine(GIX1, C7_Win2)
        WriteLine(GIX1, C7_Win_Name)
        WriteLine(GIX1, C7_Win_Bold)
        WriteLine(GIX1, C7_Win_Italic)
        WriteLine(GIX1, DINT9)
        WriteLine(GIX1, GInt4)
        WriteLine(GIX1, GReach4)
        WriteLine(GIX1, GInt5)
        WriteLine(GIX1, GReach5)
        WriteLine(GIX1, GReach6)
        WriteLine(GIX1, DINT10)
        WriteLine(GIX1, RchPER1)
        WriteLine(GIX1, RchPER2)
        WriteLine(GIX1, RchPER3)

        For n = 0 To 15
            WriteLine(GIX1, PFNM2(n))
            WriteLine(GIX1, PI_H2(n))
            WriteLine(GIX1, PI_W2(n))
            WriteLine(GIX1, PI_HT2(n))
            WriteLine(GIX1, PI_WT2(n))
        Next n

        WriteLine(GIX1, BS_GAM_W)
        WriteLine(GIX1, BS_GAM_H)
        WriteLine(GIX1, DisPlayMode)
        WriteLine(GIX1, KidouMode)
        WriteLine(GIX1, LogUse)
        WriteLine(GIX1, GamUpd3)
        WriteLine(GIX1, GamUpd5)
        WriteLine(GIX1, DoPlayST)
        FileClose(GIX1)
        Exit Sub
L0:
        ER = MsgBox("データが不正です！(KANRISET" & vbCrLf & Err.Description, vbCritical, "エラー")
        FileClose(GIX1)
        Static Syokika As Boolean       '初期化中の書き込みエラーでは初期化を繰り返さない
        If Syokika Then Exit Sub
        ER = MsgBox("環境設定データを初期設定に戻します。", vbExclamation, "くじらだライト")
        ' Reaching here resets both settings files to defaults and opens the setup dialogs, just
        ' as a failed read does. KanriInit writes again; if that write fails too, it stops there.
        Syokika = True
        KanriInit()
        DataInit()
        ' Cleared again after the reset so that a later, separate write failure can still offer a
        ' reset.
        Syokika = False

    End Sub

    ''' <summary>
    ''' Recalculates Honsuu, Zansuu and the shares in KAK3 (and KAK4 when Kakhen1 is 0) from the
    ''' counts in KAK1 for the first Kind categories.
    ''' </summary>
    Sub CL_KEISAN_SOK()
        Dim Sigokei As Long
        Dim Sizankei As Long
        Dim hosa As Single
        Dim hosa2 As Single

        ' Since KAK2 is cleared first, Sizankei below always ends at 0 and Zansuu ends equal to
        ' Honsuu.
        For n = 0 To 15
            KAK2(n) = 0
        Next n

        Dim C1 As Integer
        ' C1 is the last category index in use, for example Kind 6 gives 5.
        C1 = Kind - 1
        Sigokei = 0
        Sizankei = 0
        For n = 0 To C1
            Sigokei = Sigokei + KAK1(n)
            Sizankei = Sizankei + KAK2(n)
        Next n

        Honsuu = Sigokei
        Zansuu = Sigokei - Sizankei

        For n = 0 To C1
            ' Skips the division when nothing remains; the shares then keep their earlier values,
            ' apart from the last slot set below.
            If (Zansuu >= 1) Then
                KAK3(n) = CSng((KAK1(n) - KAK2(n)) / Zansuu)
                ' KAK4 follows KAK3 only while Kakhen1 is 0.
                If Kakhen1 = 0 Then KAK4(n) = KAK3(n)
            End If

        Next n

        ' With the DataInit counts 1, 2, 5, 5, 7, 10 the first five shares total 20/30 ≈ 0.6667,
        ' so the last slot gets 1 - 0.6667 ≈ 0.3333, which absorbs rounding so the shares add up
        ' to exactly 1.
        hosa = 0.0!
        hosa2 = 0.0!
        For n = 0 To C1 - 1
            hosa = hosa + KAK3(n)
            hosa2 = hosa2 + KAK4(n)
        Next n

        KAK3(C1) = 1.0! - hosa
        KAK4(C1) = 1.0! - hosa2
    End Sub

    ''' <summary>
    ''' Loads KAKURITU.REC into the count arrays and the four scalars in the order DataSet writes
    ''' them.
    ''' </summary>
    Sub DataRead()
        Dim n As Short
        Dim ff As String
        Dim ER As Short
        Dim GIX1 As Integer

        GIX1 = FreeFile()

        On Error GoTo L0
        ff = My.Application.Info.DirectoryPath & "\KAKURITU.REC"
        FileClose(GIX1)
        FileOpen(GIX1, ff, OpenMode.Input)

        ' The order must match DataSet. On error the draw data is reset to defaults, as KanriRead
        ' does for the settings.
        For n = 0 To 15
            Input(GIX1, KAK1(n))
            Input(GIX1, KAK2(n))
            Input(GIX1, KAK3(n))
            Input(GIX1, KAK4(n))
        Next n

        Input(GIX1, Honsuu)
        Input(GIX1, Zansuu)
        Input(GIX1, Kakhen1)
        Input(GIX1, Kakhen2)
        FileClose(GIX1)
        Exit Sub
' Shows the error, then DataInit rewrites the file with defaults; values read before the failure
' are replaced.
L0:
        ER = MsgBox("データが不正です！(DATAWRITE)" & vbCrLf & Err.Description, vbCritical, "エラー")
        FileClose(GIX1)
        DataInit()


    End Sub

    ''' <summary>
    ''' Restores every setting to its default, saves through KanriSet, then opens the image setup
    ''' and spin speed dialogs one after the other, each modal, before it confirms the reset.
    ''' </summary>
    Sub KanriInit()

        '枠表示
        Col_Win1 = 0
        Col_Win2 = 16777215
        Col_Win_Name = "ＭＳ ゴシック"
        Col_Win_Bold = True
        Col_Win_Italic = False
        Msghyo_1 = True

        '音声ファイル
        SNDX(0) = My.Application.Info.DirectoryPath & "\start.wav"
        SNDX(1) = My.Application.Info.DirectoryPath & "\bighit1.wav"
        SNDX(2) = My.Application.Info.DirectoryPath & "\atari.wav"
        SNDX(3) = My.Application.Info.DirectoryPath & "\fail.wav"
        SNDX(4) = My.Application.Info.DirectoryPath & "\reach.wav"
        ' The sixth sound slot has no default file.
        SNDX(5) = ""

        StpTime = 5
        RehTime = 4
        FrhTime = 3
        HyoInt = 20
        HyoReach = 20
        SndUse = True
        MSRight = True

        '抽選区分構成

        Kind = 6
        Kcnt1(0) = "１等"
        Kcnt2(0) = 0
        Kcnt3(0) = True
        Kcnt4(0) = True

        Kcnt1(1) = "２等"
        Kcnt2(1) = 1
        Kcnt3(1) = True
        Kcnt4(1) = True

        Kcnt1(2) = "３等"
        Kcnt2(2) = 1
        Kcnt3(2) = True
        Kcnt4(2) = True

        Kcnt1(3) = "４等"
        Kcnt2(3) = 1
        Kcnt3(3) = False
        Kcnt4(3) = False

        Kcnt1(4) = "５等"
        Kcnt2(4) = 1
        Kcnt3(4) = False
        Kcnt4(4) = False

        Kcnt1(5) = "はずれ"
        Kcnt2(5) = 2
        Kcnt3(5) = False
        Kcnt4(5) = False

        For n = 6 To 15
            Kcnt1(n) = ""
            Kcnt2(n) = 2
            Kcnt3(n) = False
            Kcnt4(n) = False
        Next n


        '処理起動データ（37=21)
        BCK1(0) = 8388608 '1
        FCK1(0) = 16777215 '0
        BCK1(1) = 16711680   '1
        FCK1(1) = 16777215   '0
        BCK1(2) = 8404992 '1
        FCK1(2) = 16777215   '0
        BCK1(3) = 255 '6
        FCK1(3) = 8454143 '7
        BCK1(4) = 8404992 '1
        FCK1(4) = 16777215   '0
        BCK1(5) = 16512 '6
        FCK1(5) = 16777088 '7
        BCK1(6) = 128   '1
        FCK1(6) = 16777215   '0
        BCK1(7) = 16711680   '1
        FCK1(7) = 16777215   '0
        BCK1(8) = 255 '6
        FCK1(8) = 16777215   '0

        DINT1 = 20
        DINT2 = 10
        DINT3 = 5
        SetRchUse = 0       'リーチ使用なし
        KeyStpUse = True
        FrzTime = 2

        初回登録 = False

        BoxInt = 20
        BoxReach = 10
        BF_Bcol(0) = QBColor(0)
        BF_Bcol(1) = QBColor(12)
        BF_Bcol(2) = QBColor(2)
        BF_Tcol(0) = QBColor(15)
        BF_Tcol(1) = QBColor(15)
        BF_Tcol(2) = QBColor(15)
        BF_Name(0) = "ＭＳ ゴシック"
        BF_Name(1) = "ＭＳ ゴシック"
        BF_Name(2) = "ＭＳ ゴシック"
        BF_Bold(0) = False
        BF_Bold(1) = False
        BF_Bold(2) = False
        BF_Italic(0) = False
        BF_Italic(1) = False
        BF_Italic(2) = False

        BCK5(0) = 128   '1
        BCK5(1) = 16711680   '1
        BCK5(2) = 255   '1
        FCK5(0) = 16777215   '0
        FCK5(1) = 16777215   '0
        FCK5(2) = 16777215   '0

        DINT5 = 3   '判別
        GmType = 6   '1

        PFNM(0) = IO.Path.Combine(My.Application.Info.DirectoryPath, "sample1.bmp")
        PFNM(1) = IO.Path.Combine(My.Application.Info.DirectoryPath, "sample2.bmp")
        PFNM(2) = IO.Path.Combine(My.Application.Info.DirectoryPath, "sample3.bmp")
        PFNM(3) = IO.Path.Combine(My.Application.Info.DirectoryPath, "sample4.bmp")
        PFNM(4) = IO.Path.Combine(My.Application.Info.DirectoryPath, "sample5.bmp")
        PFNM(5) = IO.Path.Combine(My.Application.Info.DirectoryPath, "sample6.bmp")

        PFNM(6) = ""
        PFNM(7) = ""
        PFNM(8) = ""
        PFNM(9) = ""
        PFNM(10) = ""
        PFNM(11) = ""
        PFNM(12) = ""
        PFNM(13) = ""
        PFNM(14) = ""
        PFNM(15) = ""

        For n = 0 To 6
            PI_W(n) = 320
            PI_H(n) = 320
            PI_WT(n) = 4860
            PI_HT(n) = 4860
        Next n

        C7_Win1 = 0
        C7_Win2 = 16777215
        C7_Win_Name = "ＭＳ ゴシック"
        C7_Win_Bold = True
        C7_Win_Italic = False


        DINT9 = 10  '17
        GInt4 = 20   '20,4
        GReach4 = 20  '21,4
        GInt5 = 20   '20,5
        GReach5 = 10  '21,5
        GReach6 = 3   '22,6
        DINT10 = 10   '23

        RchPER1 = 40
        RchPER2 = 20
        RchPER3 = 40


        PFNM2(0) = IO.Path.Combine(My.Application.Info.DirectoryPath, "ww1.bmp")
        PFNM2(1) = IO.Path.Combine(My.Application.Info.DirectoryPath, "ww2.bmp")
        PFNM2(2) = IO.Path.Combine(My.Application.Info.DirectoryPath, "ww3.bmp")
        PFNM2(3) = IO.Path.Combine(My.Application.Info.DirectoryPath, "ww4.bmp")
        PFNM2(4) = IO.Path.Combine(My.Application.Info.DirectoryPath, "ww5.bmp")
        PFNM2(5) = IO.Path.Combine(My.Application.Info.DirectoryPath, "ww6.bmp")

        PFNM2(6) = ""
        PFNM2(7) = ""
        PFNM2(8) = ""
        PFNM2(9) = ""
        PFNM2(10) = ""
        PFNM2(11) = ""
        PFNM2(12) = ""
        PFNM2(13) = ""
        PFNM2(14) = ""
        PFNM2(15) = ""

        For n = 0 To 6
            PI_W2(n) = 320
            PI_H2(n) = 320
            PI_WT2(n) = 4860
            PI_HT2(n) = 4860
        Next n

        '画面サイズの記録（初期値）
        GAM_W = GetSystemMetrics(SM_CXSCREEN)
        GAM_H = GetSystemMetrics(SM_CYSCREEN)
        BS_GAM_W = CInt(GAM_W)
        BS_GAM_H = CInt(GAM_H)

        DisPlayMode = False
        KidouMode = 0
        LogUse = False

        画面変更 = True
        GamUpd3 = True
        GamUpd5 = True
        DoPlayST = 1963609428

        ' Saved before the dialogs open, so KANKYOU.REC already holds the defaults even if a
        ' dialog is closed early.
        Call KanriSet()

        Dim ER As Long
        ER = MsgBox("抽選画像を作成をします！", vbInformation, "ドラム画像設定")

        ' ShowDialog blocks until the dialog closes, so the next message appears only after the
        ' image setup is finished.
        kkk_gamset2.ShowDialog()

        ER = MsgBox("ドラム回転スピードを設定します。", vbInformation, "ドラム回転設定")

        ' Set before the dialog opens so that KZ_M5 starts from a first-call state.
        RollSpeedCheck = True
        RollCall = 0
        KZ_M5.ShowDialog()

        ER = MsgBox("環境設定データを初期設定にしました！", vbInformation, "環境設定の初期化")


    End Sub


    ''' <summary>
    ''' Resets the counts and shares to six default categories, saves them through DataSet and
    ''' confirms with a message.
    ''' </summary>
    Sub DataInit()

        Dim ER As Long

        ' Default counts 1, 2, 5, 5, 7 and 10 total 30; each share is the count divided by 30 to
        ' three decimals, for example 7/30 gives 0.233, and the six shares add up to 1.000.
        KAK1(0) = 1   '5
        KAK2(0) = 0   '4
        KAK3(0) = 0.033!   '5
        KAK4(0) = 0.033!

        KAK1(1) = 2   '5
        KAK2(1) = 0   '4
        KAK3(1) = 0.067!   '5
        KAK4(1) = 0.067!

        KAK1(2) = 5   '5
        KAK2(2) = 0   '4
        KAK3(2) = 0.167!  '5
        KAK4(2) = 0.167!

        KAK1(3) = 5   '5
        KAK2(3) = 0   '4
        KAK3(3) = 0.167!   '5
        KAK4(3) = 0.167!

        KAK1(4) = 7   '5
        KAK2(4) = 0   '4
        KAK3(4) = 0.233!   '5
        KAK4(4) = 0.233!

        KAK1(5) = 10   '5
        KAK2(5) = 0   '4
        KAK3(5) = 0.333!   '5
        KAK4(5) = 0.333!

        For n = 6 To 15
            KAK1(n) = 0   '5
            KAK2(n) = 0   '4
            KAK3(n) = 0.0!   '5
            KAK4(n) = 0.0!
        Next n


        ' Both totals equal the sum of the default counts, as CL_KEISAN_SOK would compute them.
        Honsuu = 30   '13
        Zansuu = 30   '6
        Kakhen1 = 0   '1
        Kakhen2 = 0   '1

        ' Writes the defaults out at once so that the next DataRead finds a valid file.
        Call DataSet()

        ER = MsgBox("抽選データを初期設定にしました！", vbInformation, "抽選データの初期化")

    End Sub

    ''' <summary>
    ''' When KidouMode is 1 or more, sets it to 0 and rewrites the whole settings file through
    ''' KanriSet; otherwise nothing changes and no message appears.
    ''' </summary>
    Sub ReMoveDirect()
        Dim ER As Long
        If KidouMode >= 1 Then
            KidouMode = 0
            Call KanriSet()
            ER = MsgBox("ダイレクト起動の設定は解除されました！", vbInformation, "解除")
        End If

    End Sub

End Module
