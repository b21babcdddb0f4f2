' Helpers for the tests: answers the program's message boxes and closes its notice dialog while a
' handler runs on the test thread, and gives the test a known settings file to start from.
Friend Module TestHelp
    Public Boxes As New List(Of String)

    ' Runs act; every 50 ms a timer on this thread answers each open message box, closes kuzi_dlg,
    ' and hands any other open form to closer, which may note and close it.
    Public Sub Answering(ByVal act As Action, Optional ByVal answer As DialogResult = DialogResult.Yes, Optional ByVal closer As Action(Of Form) = Nothing)
        Boxes.Clear()
        Using tm As New Timer()
            tm.Interval = 50
            AddHandler tm.Tick, Sub() CloseBoxes(answer, closer)
            tm.Start()
            act()
        End Using
        Application.DoEvents()
    End Sub

    Private Sub CloseBoxes(ByVal answer As DialogResult, ByVal closer As Action(Of Form))
        Dim open As New List(Of Form)
        For Each f As Form In Application.OpenForms
            open.Add(f)
        Next
        For Each f As Form In open
            If f.GetType().Name = "MessageBoxForm" Then
                Dim fld = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                Boxes.Add(f.Text & ":" & If(fld Is Nothing, "", CStr(fld.GetValue(f))))
                f.DialogResult = answer
            ElseIf TypeOf f Is kuzi_dlg Then
                Boxes.Add("kuzi_dlg")
                f.Close()
            ElseIf closer IsNot Nothing Then
                closer(f)
            End If
        Next
    End Sub

    Public Function Said(ByVal text As String) As Boolean
        Return Boxes.Exists(Function(b) b.Contains(text))
    End Function

    Public Function ExeFile(ByVal name As String) As String
        Return Path.Combine(Path.GetDirectoryName(GetType(kzmain).Assembly.Location), name)
    End Function

    Private Started As Boolean

    ' Settings and draw data as after a first start (run once: the drum is built and its speed
    ' calibrated), then short timings and Kind 3 tiers of 3, 2 and 5 tickets.
    Public Sub FreshGame()
        If Not Started Then
            Environment.SetEnvironmentVariable("ALSA_CONFIG_PATH", "/usr/share/alsa/alsa.conf:" & Path.GetFullPath(ExeFile("../../../../../stubs/asound.conf")))
            Answering(Sub() DataInit())
            Answering(Sub() KanriInit())
            File.Copy(ExeFile("KANKYOU.REC"), ExeFile("KANKYOU.first"), True)
            Started = True
        End If
        File.Copy(ExeFile("KANKYOU.first"), ExeFile("KANKYOU.REC"), True)
        KanriRead()
        Answering(Sub() DataInit())
        Kind = 3
        Kcnt1(2) = "はずれ"
        StpTime = 1 : FrzTime = 1 : RehTime = 1 : FrhTime = 1
        KAK1(0) = 3 : KAK1(1) = 2 : KAK1(2) = 5
        CL_KEISAN_SOK()
        DataSet()
        KanriSet()
        DemSet = True
    End Sub
End Module
