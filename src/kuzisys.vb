Imports System.Management
Module kuzisys
    Public WinKey As String
    Public WinPid As String
    Public WinVer As String
    Public WinPro As String
    Public CmpBios As String
    Public InstDate As String
    Public WinDrvSpc As Decimal
    Public DemID As String
    Public KZNO As String
    Public nStart, nEnd As Long
    Public Declare Function timeGetTime Lib "winmm.dll" () As Long
    ''' <summary>
    ''' Waits at least NM milliseconds while pumping messages so the UI stays live. Both exits set
    ''' skp, so the result is always True.
    ''' </summary>
    Public Function TMwaitMM(ByVal NM As Long) As Boolean
        Dim skp As Boolean
        skp = False
        nStart = timeGetTime()
        Do
            nEnd = timeGetTime()
            If (nEnd - nStart) > NM Then
                skp = True
                Exit Do
            End If
            ' FcEnd ends the wait early when it is set elsewhere.
            If FcEnd = True Then
                skp = True
                Exit Do
            End If
            Application.DoEvents()
        Loop
        TMwaitMM = skp
    End Function
    ''' <summary>
    ''' Returns s up to, not including, the first eos, or all of s if eos is absent. For example
    ''' "AB" &amp; vbNullChar &amp; "C" gives "AB".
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
    Public Class CtrlArr
        ''' <summary>
        ''' Matches by reference identity. When sender is not found it returns UBound+1, for example
        ''' 3 for a three-element array.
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
