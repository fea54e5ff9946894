' Shared state and helpers for a tool that talks to networked devices through the WinSock1 control
' array and timers on frmIP_Editor2, plus a few Windows utilities. Comm_Init_Set connects the
' socket chosen by socket_no, and Reset_ESC, Command_Send2 and the small command wrappers then
' exchange data on that same socket through Send and Receive. Each wait loop clears a flag,
' enables a form timer and spins on Application.DoEvents until the socket reports progress or the
' flag turns True. Per-slot arrays hold address settings for SLOT_NUM device slots.
Imports System.Security.Principal ' for IsAdministrator2()
Imports System.Threading ' for IsAdministrator2()
Module Module1
    ''' <summary>
    ''' With upper bound SLOT_NUM - 1, each per-slot array below has indices 0 to 8, so 9 elements.
    ''' </summary>
    Public Const SLOT_NUM As Short = 9
    Public Declare Sub Sleep Lib "kernel32" (ByVal dwMilliseconds As Integer)
    Public Structure OSVERSIONINFO
        Public dwOSVersionInfoSize As Integer
        Public dwMajorVersion As Integer
        Public dwMinorVersion As Integer
        Public dwBuildNumber As Integer
        Public dwPlatformId As Integer

        <System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.ByValTStr, SizeConst:=128)>
        Public szCSDVersion As String
    End Structure

    ''' <summary>
    ''' Every socket helper in this module indexes WinSock1 with this value, so it must be set
    ''' before Comm_Init_Set and left unchanged for the whole exchange.
    ''' </summary>
    Public socket_no As Short
    ''' <summary>
    ''' Comm_Init_Set clears Tout_Flag before waiting on Timer1, Receive clears Tout_Flag2 before
    ''' Timer2, and Send clears Tout_Flag3 before Timer3; each wait loop ends when its flag becomes
    ''' True.
    ''' </summary>
    Public Tout_Flag, Tout_Flag2, Tout_Flag3 As Boolean
    Public Sock_No As Short
    ''' <summary>
    ''' When True, Command_Send2 sends "@" after a reply containing "%"; Reset_ESC clears it and
    ''' at_mark_send sets it.
    ''' </summary>
    Public Func_E0_Flag As Boolean
    ''' <summary>
    ''' Send clears this and waits until it becomes True or Tout_Flag3 is set.
    ''' </summary>
    Public Winsock_Complete As Boolean
    ''' <summary>
    ''' Holds the text of the last failure from Reset_ESC or Command_Send2.
    ''' </summary>
    Public Err_Msg As String
    Public Mac_Addr(SLOT_NUM - 1) As String
    Public Mac_AddrL(SLOT_NUM - 1) As String
    Public IP_Addr(SLOT_NUM - 1) As String
    Public Port_No(SLOT_NUM - 1) As String
    Public Subnet(SLOT_NUM - 1) As String
    Public Gateway(SLOT_NUM - 1) As String
    Public Slot_Check(SLOT_NUM - 1) As Short
    Public result_ping As Boolean
    Public Exec_Flag As Boolean
    Public Declare Function GetLocaleInfo Lib "kernel32" Alias "GetLocaleInfoA" (ByVal Locale As Integer, ByVal LCType As Integer, ByVal lpLCData As String, ByVal cchData As Integer) As Integer
    Public Declare Function GetUserDefaultLCID Lib "kernel32" () As Short
    Public Const LOCALE_SCURRENCY As Integer = &H14

    Public ArrGroupBox() As GroupBox
    Public ArrTextBox_MAC() As TextBox
    Public ArrTextBox_MCAddr() As TextBox
    Public ArrTextBox_MCAddrL() As TextBox
    Public ArrTextBox_IP() As TextBox
    Public ArrTextBox_PORT() As TextBox
    Public ArrTextBox_SUB() As TextBox
    Public ArrTextBox_GW() As TextBox
    Public ArrButtonGet() As Button
    Public ArrButtonSet() As Button
    Public ArrButtonPing() As Button
    Public ArrButtonCchk() As Button
    Public ArrCheckBox() As CheckBox

    '==============================
    Public Sub Check_Decimal(ByRef KeyAscii As Short)
        Select Case KeyAscii
            Case 48 To 57
            Case 8
            Case Else
                KeyAscii = 0
        End Select
    End Sub

    ''' <summary>
    ''' Like Check_Decimal, but also allows A-F (65 to 70) and a-f (97 to 102).
    ''' </summary>
    Public Sub Check_Hex(ByRef KeyAscii As Short)
        Select Case KeyAscii
            Case 48 To 57
            Case 65 To 70
            Case 97 To 102
            Case 8
            Case Else
                KeyAscii = 0
        End Select
    End Sub

    Public Sub ExecDosCommand(ByRef strCommand As String)
        Dim objShell As Object
        Dim strComspecToCall As String

        objShell = CreateObject("WScript.Shell")
        ' Chcp 437 switches the sub-shell's code page first, and && runs the command only if that
        ' switch succeeds.
        strComspecToCall = "Chcp 437" & " && " & strCommand
        objShell.Run("%ComSpec% /c" & strComspecToCall, 0, True) ' Hidden sub-shell window, wait for completion
        objShell = Nothing
    End Sub


    ''' <summary>
    ''' Returns 0 once the socket reaches Connected, or 1 if Tout_Flag is set first. Timer1 allows
    ''' 10 seconds. With On Error Resume Next, a failing step does not end the function, so it still
    ''' waits for the timeout.
    ''' </summary>
    Public Function Comm_Init_Set(ByRef strIPAddr As String, ByRef strPort As String) As Short
        On Error Resume Next

        Comm_Init_Set = 1
        frmIP_Editor2.Timer1.Interval = 10000
        Tout_Flag = False
        frmIP_Editor2.Timer1.Enabled = True
        frmIP_Editor2.WinSock1(socket_no).Protocol = Winsock.Protocol_Tcp
        frmIP_Editor2.WinSock1(socket_no).RemoteHost = strIPAddr
        ' The port text is read as hexadecimal, e.g. "1F90" gives 8080. The trailing "&" reads it as a
        ' Long, so "8000" to "FFFF" stay positive.
        frmIP_Editor2.WinSock1(socket_no).RemotePort = Val("&h" & strPort & "&")
        frmIP_Editor2.WinSock1(socket_no).Connect()
        ' DoEvents lets socket and timer events run; without it, neither the state nor the flag
        ' could change and the loop would never end.
        Do While True
            Application.DoEvents()
            If (frmIP_Editor2.WinSock1(socket_no).CtlState = Winsock.States.Connected) Then
                Comm_Init_Set = 0
                Exit Do
            ElseIf (Tout_Flag = True) Then
                Exit Do
            End If
        Loop
        frmIP_Editor2.Timer1.Enabled = False
    End Function

    ''' <summary>
    ''' Sends ESC up to intRetry times and returns 0 when the reply looks like an echo, or 1 after
    ''' every try fails. It also sets the Timer2 receive timeout and the 800 ms Timer3 send timeout
    ''' that later Send and Receive calls use.
    ''' </summary>
    Public Function Reset_ESC(ByRef strIPAddr As String, ByRef strPort As String) As Short
        Dim strInput As String
        Dim i As Short
        Dim strKey As String
        Dim intRto As Short
        Dim intRetry As Short

        On Error Resume Next

        Reset_ESC = 1

        ' Reads the timeout and retry count from the registry under SWX600, replaces values of
        ' zero or less with the defaults, and writes them back so the keys exist afterward.
        intRto = GetSetting("SWX600", "IPE_TIMEOUT", "RESET", "5000")
        If intRto <= 0 Then
            intRto = 5000
        End If
        SaveSetting("SWX600", "IPE_TIMEOUT", "RESET", intRto)
        frmIP_Editor2.Timer2.Interval = intRto
        frmIP_Editor2.Timer3.Interval = 800

        intRetry = GetSetting("SWX600", "IPE_RESET_RETRY", "NORMAL", "5")
        If intRetry <= 0 Then
            intRetry = 5
        End If
        SaveSetting("SWX600", "IPE_RESET_RETRY", "NORMAL", intRetry)


        Reset_ESC = 0
        Func_E0_Flag = False
        For i = 1 To intRetry
            BufferClear()     '受信データをクリア()
            strInput = ""

            strKey = Chr(27)
            Send(strKey)    'コマンドESC送信

            Application.DoEvents()
            Sleep(100)
            Receive(3, strInput)  '[CR+LF]受信
            Application.DoEvents()

            ' Or means any one match succeeds. For example, a reply of ESC, CR, LF passes, and so
            ' does one whose first byte alone is ESC.
            If Mid(strInput, 1, 1) = Chr(27) Or Mid(strInput, 2, 1) = vbCr Or Mid(strInput, 3, 1) = vbLf Then
                Reset_ESC = 0
                Exit For
            End If
            Reset_ESC = 1
        Next
        ' Err_Msg is set only when the last try got nothing at all.
        If strInput = "" Then Err_Msg = "Can not Connected"
    End Function

    ''' <summary>
    ''' GetData with a maximum length of -1 takes all pending bytes, so stale data cannot satisfy
    ''' the next Receive's byte count.
    ''' </summary>
    Public Sub BufferClear()
        Dim strDummy As String

        On Error Resume Next
        frmIP_Editor2.WinSock1(socket_no).GetData(strDummy, 0, -1)
    End Sub



    ''' <summary>
    ''' Returns True when the send completes before Timer3 sets Tout_Flag3, and False on timeout or
    ''' on an error, which jumps to Send_Err.
    ''' </summary>
    Public Function Send(ByRef strData As String) As Boolean
        On Error GoTo Send_Err
        Tout_Flag3 = False
        frmIP_Editor2.Timer3.Enabled = True
        Winsock_Complete = False
        frmIP_Editor2.WinSock1(socket_no).SendData(strData)
        Do While True
            If Winsock_Complete Or Tout_Flag3 Then Exit Do
            Application.DoEvents()
        Loop
        frmIP_Editor2.Timer3.Enabled = False
        If Tout_Flag3 Then
            Return False
        Else
            Return True
        End If
Send_Err:
        frmIP_Editor2.Timer3.Enabled = False
        Return False
    End Function

    ''' <summary>
    ''' Waits until at least intSize bytes are buffered, then takes everything pending, which can be
    ''' more. For example, with intSize 3 and 5 bytes waiting, strData receives all 5. On timeout,
    ''' strData is left unchanged and the result is False.
    ''' </summary>
    Public Function Receive(ByRef intSize As Short, ByRef strData As String) As Boolean
        On Error GoTo Receive_Err
        Tout_Flag2 = False
        frmIP_Editor2.Timer2.Enabled = True
        Do While True
            Application.DoEvents()
            If frmIP_Editor2.WinSock1(socket_no).BytesReceived >= intSize Then
                frmIP_Editor2.WinSock1(socket_no).GetData(strData, 0, -1)
                Exit Do
            ElseIf Tout_Flag2 Then
                Exit Do
            End If
        Loop
        frmIP_Editor2.Timer2.Enabled = False
        If Tout_Flag2 Then
            Return False
        Else
            Return True
        End If
Receive_Err:
        frmIP_Editor2.Timer2.Enabled = False
        Return False
    End Function

    ''' <summary>
    ''' The function result is never assigned, so it stays 0, the check always sets Func_E0_Flag,
    ''' and the caller always gets 0.
    ''' </summary>
    Public Function at_mark_send() As Short
        Dim strKey As String

        strKey = Chr(21)
        Send(strKey)
        If at_mark_send = 0 Then Func_E0_Flag = True
    End Function

    ''' <summary>
    ''' Returns 0 only if "@" is echoed and at least 512 bytes then arrive before Timer2 runs out;
    ''' otherwise it returns 1.
    ''' </summary>
    Public Function ln_on_send() As Short
        Dim Count As Short
        Dim strInput As String
        Dim flag As Boolean

        Count = Command_Send2("@")
        If Count = 0 Then
            flag = Receive(512, strInput)
        Else
            flag = False
        End If
        If flag = True Then
            Return 0
        Else
            Return 1
        End If
    End Function

    ''' <summary>
    ''' Passes through Command_Send2's result for a single "}" command; FileFolderList_Mode below
    ''' does the same for "|".
    ''' </summary>
    Public Function over_64m_on_send() As Short
        Dim Count As Short

        Count = Command_Send2("}")
        If Count = 0 Then
            Return 0
        Else
            Return 1
        End If
    End Function

    Private Function FileFolderList_Mode() As Short
        Dim Count As Short

        Count = Command_Send2("|")
        If Count = 0 Then
            Return 0
        Else
            Return 1
        End If
    End Function

    ''' <summary>
    ''' Sends data one character at a time and waits for each to be echoed. It returns 0 when every
    ''' character comes back, or 1 with Err_Msg set on a timeout, a "&lt;" reply (unsupported
    ''' command) or a "%" reply (device error text).
    ''' </summary>
    Public Function Command_Send2(ByRef data As String) As Short
        Dim data_length As Short
        Dim i As Short
        Dim strInput As String
        Dim strOutput As String
        Dim exit_flg As Short
        Dim rs As String
        Dim nLen As Short
        Dim flag As Boolean

        BufferClear()     '受信データをクリア()

        data_length = Len(data)
        exit_flg = 0
        For i = 1 To data_length
            strInput = Mid(data, i, 1)
            Send(strInput)        'ﾀﾞｰﾀ送信
            ' A CR is expected to come back as CR+LF, so two bytes are awaited instead of one.
            If Asc(strInput) = 13 Then
                nLen = 2
            Else
                nLen = 1
            End If
            Do
                If Receive(nLen, strOutput) = False Then '1byte 受信
                    exit_flg = 1
                    Exit For
                End If

                ' InStr returns a position, and any nonzero position counts as True.
                If InStr(strOutput, "%") Then
                    If Func_E0_Flag Then
                        flag = Send("@")
                    End If
                    exit_flg = 3
                    rs = rs & strOutput
                    Exit For
                End If
                ' A reply without the sent character is collected into rs and the loop reads
                ' again. Loop Until 0 never ends by its own test, only through Exit Do or Exit
                ' For.
                If InStr(strOutput, strInput) = 0 Then
                    If InStr(strOutput, "<") Then
                        exit_flg = 2
                        Exit For
                    End If
                    rs = rs & strOutput
                Else
                    rs = ""
                    Exit Do
                End If

            Loop Until 0

        Next
        If exit_flg Then
            Select Case exit_flg
                Case 1
                    Err_Msg = "Time Out Error!"
                Case 2
                    Err_Msg = "999:Unspported Command."
                Case 3
                    ' Drops the final character of the collected text. For example, "E01%" becomes
                    ' "E01". rs holds at least the "%", so the length here is at least 1.
                    Err_Msg = Left(rs, Len(rs) - 1)
            End Select
            Command_Send2 = 1
            Exit Function
        End If
        Command_Send2 = 0
    End Function

    ''' <summary>
    ''' Force = True also deletes read-only files. Any error, such as a missing file, returns False.
    ''' </summary>
    Public Function Delete_File(ByRef strFilepath As String) As Boolean
        Dim fso As Scripting.FileSystemObject
        fso = New Scripting.FileSystemObject
        On Error GoTo Errlabel

        fso.DeleteFile(strFilepath, True)
        fso = Nothing

        Return True
Errlabel:
        Return False
    End Function

    ''' <summary>
    ''' True for Windows NT version 6.1 or later. For example, 6.0 returns False, while 6.1 and 10.0
    ''' return True.
    ''' </summary>
    Public Function IsWindows7() As Boolean
        Dim Ver As OperatingSystem
        Ver = Environment.OSVersion
        If (Ver.Platform = PlatformID.Win32NT) Then
            If (Ver.Version.Major >= 6) Then
                If (Ver.Version.Major > 6 Or Ver.Version.Minor >= 1) Then
                    Return True
                Else
                    Return False
                End If
            Else
                Return False
            End If
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Returns the user's currency symbol. The first call, with a length of 0, returns the buffer
    ''' size needed; the second call fills the buffer, and the text is cut at the first null.
    ''' </summary>
    Public Function getLocale() As String
        Dim LCID As Integer
        Dim strTemp As String
        Dim L1, L2 As Integer

        LCID = GetUserDefaultLCID() ' create proper LCID
        L1 = GetLocaleInfo(LCID, LOCALE_SCURRENCY, vbNullString, 0) ' get length of string
        strTemp = New String(ChrW(0), L1) ' fill the buffer
        L2 = GetLocaleInfo(LCID, LOCALE_SCURRENCY, strTemp, L1)
        L1 = InStr(strTemp, vbNullChar)
        If L1 Then
            strTemp = Left(strTemp, L1 - 1)
        End If
        getLocale = strTemp
    End Function

    ''' <summary>
    ''' DirectCast requires the current principal to be a WindowsPrincipal, which the policy set on
    ''' the next line provides.
    ''' </summary>
    Public Function IsAdministrator2() As Boolean
        'This sets the AppDomain's principal policy to WindowsPrincipal and then embeds the user's WindowsIdentity within the user's Windows Principal.
        AppDomain.CurrentDomain.SetPrincipalPolicy(PrincipalPolicy.WindowsPrincipal)
        'Checks the principal to see if the user's current role is the "Administrator" role
        Return DirectCast(Thread.CurrentPrincipal, WindowsPrincipal).IsInRole(WindowsBuiltInRole.Administrator)
    End Function

End Module
