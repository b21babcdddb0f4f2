' Collects machine details through WMI into shared module fields and hashes some of them into a
' dashed machine code. It also provides timing, string and control-array helpers. SikiSet hashes
' fields that Get_WMI fills, so it should run after Get_WMI. The ID checks and the registration
' form then read DemID and those fields. TMwaitMM waits on the multimedia timer while keeping the
' window responsive.
Imports System.Management
Module kuzisys
    Public WinKey As String
    Public WinPid As String
    Public WinVer As String
    Public WinPro As String
    Public CmpBios As String
    Public InstDate As String
    Public WinDrvSpc As Decimal
    ''' <summary>
    ''' Machine code built by SikiSet, shown in TXT1 and passed to both ID checks; empty when there
    ''' is no source data.
    ''' </summary>
    Public DemID As String
    Public KZNO As String
    'WMIから取得した識別情報
    Public SK_DiskSize As String
    Public SK_DiskSerial As String
    Public SK_Pname As String
    Public SK_Pid As String
    Public SK_BoadPrd As String
    Public SK_BoadVer As String
    Public SK_OSVER As String
    Public SK_OSInstDate As String
    Public SK_OSSerial As String
    Public SK_Model As String
    Public SK_Memry As String
    Public SK_CID1 As String
    Public SK_CID2 As String
    Public CK_Ositch1 As Boolean    'OSバージョン一致
    Public CK_Ositch2 As Boolean    'コンピュータ名一致
    Public nStart, nEnd As Long
    Public Declare Function timeGetTime Lib "winmm.dll" () As UInteger     'DWORD（32ビット）
    ''' <summary>
    ''' Milliseconds from one timeGetTime reading to a later one. The difference is taken in 32 bits,
    ''' so it stays right when the timer wraps (about every 49.7 days).
    ''' </summary>
    Public Function TMkeika(ByVal nS As Object, ByVal nE As Object) As Long
        ' Example: start 4294967290 and end 5 give -4294967285, and keeping the low 32 bits yields
        ' 11.
        Return (CLng(nE) - CLng(nS)) And &HFFFFFFFFL
    End Function
    ''' <summary>
    ''' Busy-waits until more than NM milliseconds pass or FcEnd becomes True, calling DoEvents on
    ''' each pass so the window keeps responding. Both exits set the result to True.
    ''' </summary>
    Public Function TMwaitMM(ByVal NM As Long) As Boolean
        Dim skp As Boolean
        skp = False
        nStart = timeGetTime()
        Do
            nEnd = timeGetTime()
            If TMkeika(nStart, nEnd) > NM Then
                skp = True
                Exit Do
            End If
            If FcEnd = True Then
                skp = True
                Exit Do
            End If
            Application.DoEvents()
        Loop
        TMwaitMM = skp
    End Function
    ''' <summary>
    ''' Returns the text before the first eos, a null character by default: ABC, a null, then xyz
    ''' gives ABC. Without eos the whole string comes back.
    ''' </summary>
    Public Function GetString(ByVal s As String, Optional ByVal eos As String = vbNullChar) As String
        Dim i As Integer
        'EndOfString
        i = InStr(s, eos)
        If i >= 1 Then
            GetString = Left(s, i - 1)
        Else
            GetString = s
        End If
    End Function
    'windows情報取得（取得できない項目は空のまま）
    Public Sub Get_WMI()
        SK_OSVER = WmiGet("Win32_OperatingSystem", "Version")
        SK_OSSerial = WmiGet("Win32_OperatingSystem", "SerialNumber")
        SK_OSInstDate = WmiGet("Win32_OperatingSystem", "InstallDate")
        SK_Pname = WmiGet("Win32_Processor", "Name")
        SK_Pid = WmiGet("Win32_Processor", "ProcessorId")
        SK_BoadPrd = WmiGet("Win32_BaseBoard", "Product")
        SK_BoadVer = WmiGet("Win32_BaseBoard", "Version")
        SK_DiskSize = WmiGet("Win32_DiskDrive", "Size")
        SK_DiskSerial = WmiGet("Win32_DiskDrive", "SerialNumber")
        SK_Model = WmiGet("Win32_ComputerSystem", "Model")
        SK_Memry = WmiGet("Win32_ComputerSystem", "TotalPhysicalMemory")
        SK_CID1 = WmiGet("Win32_ComputerSystemProduct", "UUID")
        SK_CID2 = WmiGet("Win32_BIOS", "SerialNumber")
        ' Both are exact string comparisons, so any difference in format makes them False.
        CK_Ositch1 = (SK_OSVER = Environment.OSVersion.Version.ToString())
        CK_Ositch2 = (WmiGet("Win32_ComputerSystem", "Name") = Environment.MachineName)
    End Sub

    ''' <summary>
    ''' Builds a WQL query from the two names and returns the first instance whose property is not
    ''' null, trimmed. For classes with several instances, such as disks, the rest are ignored. An
    ''' exception or no usable value gives an empty string.
    ''' </summary>
    Private Function WmiGet(ByVal WmiCls As String, ByVal WmiPrp As String) As String
        Try
            Using mos As New ManagementObjectSearcher("SELECT " & WmiPrp & " FROM " & WmiCls)
                For Each mo As ManagementObject In mos.Get()
                    If Not mo(WmiPrp) Is Nothing Then Return Trim(mo(WmiPrp).ToString())
                Next
            End Using
        Catch ex As Exception
            'WMIが使えない環境では空とする
        End Try
        Return ""
    End Function

    '識別コード設定（コードが作れないときFalse）
    Public Function SikiSet() As Boolean
        Dim src As String
        ' Fields never filled join as empty text, so src is empty only when every part, the
        ' machine name included, is empty.
        src = SK_OSSerial & SK_Pid & SK_BoadPrd & SK_DiskSerial & SK_CID1 & Environment.MachineName
        If src = "" Then
            DemID = ""
            Return False
        End If
        Dim hs() As Byte
        Using md As System.Security.Cryptography.MD5 = System.Security.Cryptography.MD5.Create()
            hs = md.ComputeHash(System.Text.Encoding.UTF8.GetBytes(src))
        End Using
        ' Only the first 8 of the 16 MD5 bytes are used, as 16 uppercase hex digits;
        ' 0A1B2C3D4E5F6071 becomes 0A1B-2C3D-4E5F-6071.
        Dim cd As String = BitConverter.ToString(hs, 0, 8).Replace("-", "")
        DemID = cd.Substring(0, 4) & "-" & cd.Substring(4, 4) & "-" & cd.Substring(8, 4) & "-" & cd.Substring(12, 4)
        Return True
    End Function

    'ボリューム設定（プログラムのあるドライブ）
    Public Function VolSet() As Boolean
        Try
            ' GetPathRoot gives the drive root, such as C:\ for C:\Tools\App; the function returns
            ' True only when a root was found.
            VolSndNam = IO.Path.GetPathRoot(My.Application.Info.DirectoryPath)
        Catch ex As Exception
            VolSndNam = ""
        End Try
        Return VolSndNam <> ""
    End Function

    'ユーザーIDの入力チェック（IDになり得ないときTrue）
    Public Function Kuzipiyo1(ByVal SikiID As String, ByVal UserID As String, ByVal RevID As String) As Boolean
        ' Only UserID matters: blank or spaces-only text returns True, and the other two arguments
        ' are ignored.
        Return Trim(UserID) = ""
    End Function

    'ユーザーIDの照合（照合方式がないため、すべて不一致とする）
    Public Function Kuzipiyo2(ByVal SikiID As String, ByVal UserID As String, ByVal RevID As String) As Boolean
        Return False
    End Function

    Public Class CtrlArr
        ''' <summary>
        ''' Matches by reference and returns the first matching index. When none matches, i ends one
        ''' past the last index, so three controls give 3, and an empty array gives 0.
        ''' </summary>
        Public Shared Function GetIndex(ByVal sender As Object, ByVal objCtrl() As Object) As Integer
            Dim i As Integer
            '同じコントロール配列内であるか？
            For i = 0 To UBound(objCtrl)
                If sender Is objCtrl(i) Then Return i
            Next
            Return i
        End Function
    End Class
End Module
