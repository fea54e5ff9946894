Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Drawing.Imaging
Imports SWX680.Module1

Partial Friend Class frmIP_Editor2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Pings one slot's device and reports whether it answered. The IP controls are locked while
    ''' the command runs. Ping's output is redirected to a temp file, read back and copied into
    ''' txtLog. Success means at least one reply line holds "TTL=". The result is returned and also
    ''' stored in the shared result_ping. On bad input or any runtime error, every path unlocks the
    ''' controls and returns False.
    ''' </summary>
    Private Function Exec_PingCmd(ByRef strIPAddr As String, ByRef intSlot As Short) As Boolean

        On Error GoTo ExecError

        Dim objScript As Object
        Dim strPingCmd As String
        Dim strAtpWork As String
        Dim Path As String
        Dim FileNum As Short
        Dim Buffer As String
        Dim ResultPing As Boolean
        Dim PingStr As String

        Call Control_Button_IP(False)
        Call Control_Chkbox_IP(False)
        Call Control_TextBox_IP(False)
        Call Control_Menu(False)

        Cursor = System.Windows.Forms.Cursors.WaitCursor

        Buffer = Get_Address(strIPAddr)
        If Len(Buffer) <> 12 Or Trim(strIPAddr) Like "*[!0-9.]*" Then
            Call MsgBox("SLOT" & CStr(intSlot + 1) & " : IP Address Error!", MsgBoxStyle.Critical, "Data Set")
            ' Jumps past the "Ping Exec Error!" box. Only the address message is shown, and
            ' controls are still restored at skip.
            GoTo skip
        End If

        ' objScript is late-bound (Option Strict Off), so ExpandEnvironmentStrings is resolved at
        ' run time and turns %TEMP% into the user's temp folder path.
        objScript = CreateObject("WScript.Shell")
        strAtpWork = objScript.ExpandEnvironmentStrings("%TEMP%")

        ' Make Windows Temp folder
        If Dir(strAtpWork & "\SWX600", FileAttribute.Directory) = "" Then
            MkDir(strAtpWork & "\SWX600")
        ElseIf (GetAttr(strAtpWork & "\SWX600") And vbDirectory) <> vbDirectory Then
            ' A plain file named SWX600 would block MkDir, so it is deleted before the folder is
            ' created.
            Call Delete_File(strAtpWork & "\SWX600")
            MkDir(strAtpWork & "\SWX600")
        End If
        Path = strAtpWork & "\SWX600\temp.txt"

        ' The ping output is appended with ">>", so a temp.txt left from an earlier run would mix
        ' old replies into this result. It is removed first.
        If Dir(Path, FileAttribute.Hidden) <> "" Then Call Delete_File(Path)


        ' The path is quoted because the temp folder can contain spaces. The address goes to the
        ' command line as the user typed it, once it has passed the checks above.
        strPingCmd = "Ping " & strIPAddr & " >> " & """" & Path & """"
        Call ExecDosCommand(strPingCmd)

        ResultPing = True

        PingStr = ""
        ' FreeFile returns a file number not in use, so this read cannot collide with other open
        ' VB file handles.
        FileNum = FreeFile
        FileOpen(FileNum, Path, OpenMode.Input)
        ' Blank lines are dropped, and each kept line is indented by four spaces to sit under the
        ' slot header in the log.
        Do While EOF(FileNum) = False
            Buffer = LineInput(FileNum)
            If Buffer <> "" Then
                PingStr = PingStr & "    " & Buffer & vbCrLf
            End If
        Loop

        FileClose(FileNum)

        ' ----------------------------- LOG

        txtLog.Text = txtLog.Text & vbCrLf & "<SLOT " & CStr(intSlot + 1) & " : Ping " & strIPAddr & ">" & vbCrLf
        txtLog.Text = txtLog.Text & PingStr & vbCrLf
        ' Puts the caret at the end and scrolls there, so the newest log entry is visible.
        txtLog.SelectionStart = Len(txtLog.Text)
        txtLog.Focus()
        txtLog.ScrollToCaret()


        ' Windows ping prints "TTL=" only on reply lines. Output with only timeouts or
        ' "unreachable" lines gives False.
        If InStr(PingStr, "TTL=") <> 0 Then
            ResultPing = True
        Else
            ResultPing = False
        End If

        ' The temp file is removed after use, so the next ping starts from an empty file.
        If Dir(Path) <> "" Then
            Call Delete_File(Path)
        End If

        ' Ping実行した機器のIPアドレスでDB更新
        IP_Addr(intSlot) = strIPAddr

        ' Controls are re-enabled before the result is set, so the form is usable again whatever
        ' the outcome.
        Call Control_Button_IP(True)
        Call Control_Chkbox_IP(True)
        Call Control_TextBox_IP(True)
        Call Control_Menu(True)

        Cursor = Cursors.Default
        ' ----------------------------- ERROR CHECK

        If ResultPing = False Then
            Exec_PingCmd = False
            result_ping = False
        Else
            Exec_PingCmd = True
            result_ping = True
        End If

        Exit Function

' Reached by On Error for any runtime failure, such as the temp file failing to open. It shows a
' message, then falls into skip for the cleanup.
ExecError:
        Call MsgBox("SLOT" & CStr(intSlot + 1) & " : Ping Exec Error!", MsgBoxStyle.Critical, "Ping Command")
skip:
        ' Shared cleanup for the address-error path and the runtime-error path. Both restore the
        ' cursor and controls and return False.
        Cursor = Cursors.Default

        ' ボタンコントロール:有効
        Call Control_Button_IP(True)
        ' チェックボックスコントロール:有効
        Call Control_Chkbox_IP(True)
        ' テキストボックスコントロール:有効
        Call Control_TextBox_IP(True)
        ' メニューコントロール:有効
        Call Control_Menu(True)

        Exec_PingCmd = False

    End Function

    Private Function Exec_ArpCmd(ByRef strMacAddr As String, ByRef strIPAddr As String, ByRef intSlot As Short) As Boolean

    End Function

    Private Function MakeShellCommand(ByRef strIPAddr As String, ByRef strMacAddr As String) As String

    End Function

    Private Sub ShowErrorIP()

    End Sub

    ''' <summary>
    ''' Shows a warning box when IsAdministrator2 is False and IsWindows7 is True. It only warns and
    ''' does not stop the program.
    ''' </summary>
    Private Sub CheckAdmin()
        If IsAdministrator2() = False And IsWindows7() = True Then
            Dim str1 As String
            ' getLocale decides the language: "\" selects the Japanese text and any other value
            ' the English text.
            If getLocale() = "\" Then
                str1 = "このアプリケーションは管理者権限で実行してください。" & vbNewLine &
                        "(Windows10での実行方法例)" & vbNewLine & " IP_Editor2.exeを実行時にマウス右クリック「管理者として実行」"
            Else
                str1 = "You need to run this program as an administrator." & vbNewLine &
                    "for example (Windows10)," & vbNewLine &
                    "Right-click context menu 'Run as administrator'"
            End If

            Call MsgBox(str1, MsgBoxStyle.Exclamation, "Caution")
        End If

    End Sub


    Private Sub cmdAllSet_Port_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

    End Sub

    Private Sub cmdSet_Port_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

    End Sub

    Private Function Set_PortNo(ByRef Index As Short) As Boolean

    End Function

    Private Sub cmdAllSet_GW_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
    End Sub

    Private Sub cmdSet_GW_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSet_GW.Click
        ' GetIndex returns the position of the clicked button within the cmdSet_GW control array,
        ' which is the zero-based slot number.
        Dim Index As Short = cmdSet_GW.GetIndex(eventSender)
        Dim ComResp As Boolean

        ' While Exec_Flag is True, FormClosing cancels closing and the Leave validators return at
        ' once. It must be cleared afterwards, or the form can never close.
        Exec_Flag = True
        ComResp = Set_GWAddress(Index)

        ' The confirmation box appears only when Set_GWAddress returns True. A False result shows
        ' nothing here.
        If ComResp = True Then
            Call MsgBox("GateWay Address setting is finished.", MsgBoxStyle.Information, "Set GW Addr")
        End If

        Exec_Flag = False
    End Sub

    Private Function Set_GWAddress(ByRef Index As Short) As Boolean

    End Function

    Private Sub cmdAllSet_Subnet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
    End Sub

    Private Sub cmdSet_Sub_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim Index As Short = cmdSet_Sub.GetIndex(eventSender)
    End Sub

    Private Function Set_SubnetMask(ByRef Index As Short) As Boolean
    End Function

    ' Button CommunicationCheck(All) Click Event
    Private Sub cmdAllComCheck_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

        Dim Index As Short
        Dim ComResp As Boolean

        ' Exec_Flag stays True for the whole loop, so closing is refused until every checked slot
        ' has run.
        Exec_Flag = True

        For Index = 0 To 8
            ' Only slots whose chkSlot_ComCheck box is checked are tested. ComResp is overwritten
            ' each time, so the final message depends only on the last checked slot. With no slot
            ' checked it stays False and no message appears.
            If chkSlot_ComCheck(Index).CheckState = CheckState.Checked Then ComResp = Exec_ComCheck(Index)
        Next

        If ComResp = True Then Call MsgBox("Communication Check is finished.", MsgBoxStyle.Information, "Communication Check")

        Exec_Flag = False

    End Sub

    ' Button CommunicationCheck(1) Click Event
    Private Sub cmdComCheck_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdComCheck.Click
        ' Same control-array lookup as the gateway button: Index is the zero-based slot of the
        ' clicked button.
        Dim Index As Short = cmdComCheck.GetIndex(eventSender)
        Dim ComResp As Boolean

        Exec_Flag = True

        ComResp = Exec_ComCheck(Index)

        If ComResp = True Then Call MsgBox("Communication Check is finished.", MsgBoxStyle.Information, "Communication Check")

        Exec_Flag = False

    End Sub

    ''' <summary>
    ''' Tests one slot by opening a connection with Comm_Init_Set, then calling Reset_ESC and
    ''' BufferClear. On success it logs "Pass", stores the IP and port in the arrays and returns
    ''' True. Every failure ends at error_proc, which logs and shows Err_Msg and closes the socket
    ''' if it was opened. The controls are locked at the start and unlocked on both exits.
    ''' </summary>
    Private Function Exec_ComCheck(ByRef Index As Short) As Boolean
        On Error GoTo error_proc

        Dim ProcID As Short
        Dim ComChk_flag As Boolean

        Dim CheckStr As String

        ' ボタンコントロール:無効
        Call Control_Button_IP(False)
        ' チェックボックスコントロール:無効
        Call Control_Chkbox_IP(False)
        ' テキストボックスコントロール:無効
        Call Control_TextBox_IP(False)
        ' メニューコントロール:無効
        Call Control_Menu(False)

        ' The wait cursor is set by hand, so both exit paths must set it back to Default.
        Cursor = System.Windows.Forms.Cursors.WaitCursor

        txtLog.Text = txtLog.Text & "<SLOT " & CStr(Index + 1) & " : Communication Check >" & vbCrLf
        txtLog.Text = txtLog.Text & "        IP : " & ArrTextBox_IP(Index).Text & "   Port : " & ArrTextBox_PORT(Index).Text & vbCrLf
        txtLog.SelectionStart = Len(txtLog.Text)
        txtLog.Focus()
        txtLog.ScrollToCaret()

        ' Clearing Err_Msg lets error_proc tell a known input error from a failure inside the
        ' communication calls.
        Err_Msg = ""

        'IPアドレス設定されているか確認
        CheckStr = Get_Address(ArrTextBox_IP(Index).Text)

        'IPアドレス設定有り
        If Len(CheckStr) = 12 Then
            ' ポートナンバーとして設定されている場合
            If ArrTextBox_PORT(Index).Text <> "" Then
                ' Pads the port to at least four digits and keeps the last four, e.g. "80" becomes
                ' "0080". A five-digit "12345" becomes "2345". The padded text is written back
                ' into the box and then sent.
                ArrTextBox_PORT(Index).Text = Microsoft.VisualBasic.Right("000" & ArrTextBox_PORT(Index).Text, 4)

                ProcID = Comm_Init_Set(ArrTextBox_IP(Index).Text,
                                           ArrTextBox_PORT(Index).Text)

                ' A non-zero return leaves Err_Msg empty, so error_proc reports "Communication
                ' Check Error!".
                If ProcID <> 0 Then GoTo error_proc
                ' Marks the socket as open, so error_proc knows it must close it if a later step
                ' fails.
                ComChk_flag = True

                ProcID = Reset_ESC(ArrTextBox_IP(Index).Text,
                                        ArrTextBox_PORT(Index).Text)

                If ProcID <> 0 Then GoTo error_proc

                Call BufferClear()
                ' Waits a second after BufferClear before the connection is closed.
                Sleep(1000)

                ' 一応データベースにも書いときます
                IP_Addr(Index) = ArrTextBox_IP(Index).Text
                Port_No(Index) = ArrTextBox_PORT(Index).Text
                ' socket_no is set to 1 in frmCtrlIdx_Load, so this closes WinSock1(1). Close also
                ' drops its TcpClient.
                WinSock1(socket_no).Close()
                txtLog.Text = txtLog.Text & "        // Pass  " & vbCrLf & vbCrLf
                txtLog.SelectionStart = Len(txtLog.Text)
                txtLog.Focus()
                txtLog.ScrollToCaret()

                ComChk_flag = True
                ' ボタンコントロール:有効
                Call Control_Button_IP(True)
                ' チェックボックスコントロール:有効
                Call Control_Chkbox_IP(True)
                ' テキストボックスコントロール:有効
                Call Control_TextBox_IP(True)
                ' メニューコントロール:有効
                Call Control_Menu(True)

                Cursor = System.Windows.Forms.Cursors.Default

                Exec_ComCheck = True

                Exit Function

            Else    '未設定の場合
                Err_Msg = "Port No Error!"
            End If

        Else    'IPアドレスが設定されてない
            Err_Msg = "IP Address Error!"
        End If


' Reached by falling through on an IP or port error, by GoTo after a failed call, or by On Error
' from any runtime error in the steps above.
error_proc:
        If Err_Msg = "" Then Err_Msg = "Communication Check Error!"

        txtLog.Text = txtLog.Text & "        // Error!  " & Err_Msg & vbCrLf & vbCrLf
        txtLog.SelectionStart = Len(txtLog.Text)
        txtLog.Focus()
        txtLog.ScrollToCaret()

        Call MsgBox("SLOT " & CStr(Index + 1) & " : " & Err_Msg, MsgBoxStyle.Critical, "Communication Check")

        ' Closing happens only after Comm_Init_Set succeeded. Before that the socket was never
        ' opened by this check.
        If ComChk_flag = True Then Call WinSock1(socket_no).Close()

        ' ボタンコントロール:有効
        Call Control_Button_IP(True)
        ' チェックボックスコントロール:有効
        Call Control_Chkbox_IP(True)
        ' テキストボックスコントロール:有効
        Call Control_TextBox_IP(True)
        ' メニューコントロール:有効
        Call Control_Menu(True)

        Cursor = System.Windows.Forms.Cursors.Default

        Exec_ComCheck = False

    End Function

    ' Builds the control arrays that frmIP_Editor2_Load then fills. Load handlers run in the order of their
    ' files' names, so this file must sort before frmIP_Editor2.SetAndPing.vb.
    Private Sub frmCtrlIdx_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Sizes the form to the screen it is on, e.g. 1920x1080 gives 1728 x 918.
        Dim i As Integer

        'フォームの幅画面の９０％とする
        Me.Width = System.Windows.Forms.Screen.GetBounds(Me).Width * 0.9
        'フォームの高さ画面の８５％とする()
        Me.Height = System.Windows.Forms.Screen.GetBounds(Me).Height * 0.85

        ' Both sockets are built with Protocol 0, the value of WinSock.Protocol_Tcp. Index 1 is
        ' the one used later through socket_no.
        WinSock1(0) = New WinSock(0, 0)
        WinSock1(1) = New WinSock(0, 1)

        ' Every array lists its controls in slot order 0 to 8. The other methods loop over the
        ' same 0 to 8 range and show the slot to the user as index + 1.
        ArrGroupBox = New GroupBox() {_frmIP_0, _frmIP_1, _frmIP_2, _frmIP_3, _frmIP_4, _frmIP_5, _frmIP_6, _frmIP_7, _frmIP_8}

        ArrTextBox_MAC = New TextBox() {_txtMAC_0, _txtMAC_1, _txtMAC_2, _txtMAC_3, _txtMAC_4, _txtMAC_5, _txtMAC_6, _txtMAC_7, _txtMAC_8}

        ' Upper-part boxes are the "_x0" controls and the lower-part boxes (MCAddrL) are the "_x1"
        ' controls. Save_Registry and IP_Addr_Mode rely on this pairing.
        ArrTextBox_MCAddr = New TextBox() {_txtIPAddr_MCAddr_00, _txtIPAddr_MCAddr_10, _txtIPAddr_MCAddr_20, _txtIPAddr_MCAddr_30, _txtIPAddr_MCAddr_40, _txtIPAddr_MCAddr_50, _txtIPAddr_MCAddr_60, _txtIPAddr_MCAddr_70, _txtIPAddr_MCAddr_80}

        ArrTextBox_MCAddrL = New TextBox() {_txtIPAddr_MCAddr_01, _txtIPAddr_MCAddr_11, _txtIPAddr_MCAddr_21, _txtIPAddr_MCAddr_31, _txtIPAddr_MCAddr_41, _txtIPAddr_MCAddr_51, _txtIPAddr_MCAddr_61, _txtIPAddr_MCAddr_71, _txtIPAddr_MCAddr_81}

        ArrTextBox_IP = New TextBox() {_txtIPAddr_IP_0, _txtIPAddr_IP_1, _txtIPAddr_IP_2, _txtIPAddr_IP_3, _txtIPAddr_IP_4, _txtIPAddr_IP_5, _txtIPAddr_IP_6, _txtIPAddr_IP_7, _txtIPAddr_IP_8}

        ArrTextBox_SUB = New TextBox() {_txtIPAddr_SUB_0, _txtIPAddr_SUB_1, _txtIPAddr_SUB_2, _txtIPAddr_SUB_3, _txtIPAddr_SUB_4, _txtIPAddr_SUB_5, _txtIPAddr_SUB_6, _txtIPAddr_SUB_7, _txtIPAddr_SUB_8}

        ArrTextBox_GW = New TextBox() {_txtIPAddr_GW_0, _txtIPAddr_GW_1, _txtIPAddr_GW_2, _txtIPAddr_GW_3, _txtIPAddr_GW_4, _txtIPAddr_GW_5, _txtIPAddr_GW_6, _txtIPAddr_GW_7, _txtIPAddr_GW_8}

        ArrTextBox_PORT = New TextBox() {_txtIPAddr_PORT_0, _txtIPAddr_PORT_1, _txtIPAddr_PORT_2, _txtIPAddr_PORT_3, _txtIPAddr_PORT_4, _txtIPAddr_PORT_5, _txtIPAddr_PORT_6, _txtIPAddr_PORT_7, _txtIPAddr_PORT_8}

        ArrButtonSet = New Button() {_cmdSet_IP_0, _cmdSet_IP_1, _cmdSet_IP_2, _cmdSet_IP_3, _cmdSet_IP_4, _cmdSet_IP_5, _cmdSet_IP_6, _cmdSet_IP_7, _cmdSet_IP_8}
        ' Ping、通信ボタンの配列設定
        ArrButtonPing = New Button() {_cmdPing_0, _cmdPing_1, _cmdPing_2, _cmdPing_3, _cmdPing_4, _cmdPing_5, _cmdPing_6, _cmdPing_7, _cmdPing_8}
        ArrButtonCchk = New Button() {_cmdCchk_0, _cmdCchk_1, _cmdCchk_2, _cmdCchk_3, _cmdCchk_4, _cmdCchk_5, _cmdCchk_6, _cmdCchk_7, _cmdCchk_8}
        ' チェックボックスの配列設定
        ArrCheckBox = New CheckBox() {_chkSlot_IP_0, _chkSlot_IP_1, _chkSlot_IP_2, _chkSlot_IP_3, _chkSlot_IP_4, _chkSlot_IP_5, _chkSlot_IP_6, _chkSlot_IP_7, _chkSlot_IP_8}
        ' Setボタンのクリックイベント追加（ButtonClickSet）
        For Each Btn As Button In ArrButtonSet
            ' All nine Set buttons share one handler, which must tell the slots apart by sender.
            ' The Ping and communication buttons below work the same way.
            AddHandler Btn.Click, AddressOf ButtonClickSet
        Next
        ' AllSetボタンのクリックイベント追加（ButtonClickSetAll）
        AddHandler Me.cmdAllSet_IP.Click, AddressOf ButtonClickSetAll
        ' Pingボタンのクリックイベント追加（ButtonClickPing）
        For Each Btn As Button In ArrButtonPing
            AddHandler Btn.Click, AddressOf ButtonClickPing
        Next
        ' Allpingボタンのクリックイベント追加（ButtonClickPingAll）
        AddHandler Me.cmdAllPing.Click, AddressOf ButtonClickPingAll
        ' 通信ボタンのクリックイベント追加（ButtonClickCchk）
        For Each Btn As Button In ArrButtonCchk
            AddHandler Btn.Click, AddressOf ButtonClickCchk
        Next
        ' 全通信ボタンのクリックイベント追加（ButtonClickCchkAll）
        AddHandler Me.cmdAllComCheck.Click, AddressOf ButtonClickCchkAll

        ' IPアドレス入力項目のフォーカスが離れたときのイベント追加＆チェック（txtLeaveIP）
        For Each txt As TextBox In ArrTextBox_IP
            ' Each entry box is checked when focus leaves it. The three IP-style checks below
            ' share the same parse steps.
            AddHandler txt.Leave, AddressOf txtLeaveIP
        Next
        ' サブネットマスク項目のフォーカスが離れたときのイベント追加＆チェック（txtLeaveSUB）
        For Each txt As TextBox In ArrTextBox_SUB
            AddHandler txt.Leave, AddressOf txtLeaveSUB
        Next
        ' GW項目のフォーカスが離れたときのイベント追加＆チェック（txtLeaveGW）
        For Each txt As TextBox In ArrTextBox_GW
            AddHandler txt.Leave, AddressOf txtLeaveGW
        Next
        ' マルチキャストアドレス項目のフォーカスが離れたときのイベント追加＆チェック（txtLeaveMCAddr）
        For Each txt As TextBox In ArrTextBox_MCAddr
            AddHandler txt.Leave, AddressOf txtLeaveMCAddr
        Next
        ' マルチキャストアドレス下桁項目のフォーカスが離れたときのイベント追加（txtLeaveMCAddrL）
        For Each txt As TextBox In ArrTextBox_MCAddrL
            AddHandler txt.Leave, AddressOf txtLeaveMCAddrL
        Next
        ' ポート番号項目のフォーカスが離れたときのイベント追加（txtLeavePORT）
        For Each txt As TextBox In ArrTextBox_PORT
            AddHandler txt.Leave, AddressOf txtLeavePORT
        Next

        ' ユーザがデフォルトのサブネットマスクを変更する場合があるため、表示
        For i = 0 To UBound(ArrTextBox_SUB)
            ArrTextBox_SUB(i).Text = "255.255.255.0"
        Next

        ' Selects which WinSock1 entry Exec_ComCheck closes.
        socket_no = 1


    End Sub


    ' 対象文字列内の指定文字の数を計算
    Public Shared Function CountChar(ByVal s As String, ByVal c As Char) As Integer
        Return s.Length - s.Replace(c.ToString(), "").Length
    End Function


    ' IPアドレス項目のフォーカスが離れたときの処理
    ' 項目からフォーカスが離れたときに入力値チェック＆値補正
    Private Sub txtLeaveIP(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim IDX As Integer
        Dim Flag As Boolean
        Dim IPAddress As String
        Dim strIpAddr As Net.IPAddress
        ' Skips checking while a command runs, so no message boxes pop up over it.
        If Exec_Flag = True Then GoTo TxtLeaveIPend
        For IDX = 0 To UBound(ArrTextBox_IP)
            ' The box that lost focus is found by reference, so IDX is its slot.
            If sender Is ArrTextBox_IP(IDX) Then
                IPAddress = ArrTextBox_IP(IDX).Text
                Dim cnt As Integer
                cnt = CountChar(IPAddress, ".")
                ' Exactly three dots are required, so Split below always yields four parts,
                ' indexed 0 to 3.
                If cnt = 3 Then
                    ' ０詰めしてしまうので、０を削除する
                    Dim SplitIPAdd
                    SplitIPAdd = Split(Trim(IPAddress), ".")
                    Dim Valid As Boolean = True
                    Dim i
                    For i = 0 To cnt
                        Dim IntTmp As Int16
                        If Int16.TryParse(SplitIPAdd(i), IntTmp) Then
                            SplitIPAdd(i) = IntTmp.ToString
                        Else
                            Valid = False
                        End If
                    Next
                    IPAddress = Join(SplitIPAdd, ".")
                    ' IPアドレスを判定
                    Flag = Valid AndAlso Net.IPAddress.TryParse(IPAddress, strIpAddr)
                Else
                    Flag = False
                End If

                If Flag = True Then
                    ArrTextBox_IP(IDX).BackColor = Color.White
                    ' The cleaned-up address, without leading zeros, replaces what was typed.
                    ArrTextBox_IP(IDX).Text = IPAddress
                    ' An empty gateway box is filled with the slot's IP address.
                    If ArrTextBox_GW(IDX).Text = "" Then ArrTextBox_GW(IDX).Text = ArrTextBox_IP(IDX).Text ' GWが未設定の場合はIPアドレスと同じ
                Else
                    MsgBox("Check The SLOT" + CStr(IDX + 1) + ":IP input" + IPAddress)
                    ArrTextBox_IP(IDX).BackColor = Color.Magenta
                    ' An invalid address turns the box magenta and unchecks the slot.
                    ArrCheckBox(IDX).Checked = False
                End If
            End If
        Next
TxtLeaveIPend:

    End Sub

    ' サブネットマスク項目のフォーカスが離れたときの処理
    ' 項目からフォーカスが離れたときに入力値チェック＆値補正
    Private Sub txtLeaveSUB(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Uses the same checks as txtLeaveIP. The cleaned-up mask is used only in the message and
        ' is never written back into the box.
        Dim IDX As Integer
        Dim Flag As Boolean
        Dim IPAddress As String
        Dim strIpAddr As Net.IPAddress
        If Exec_Flag = True Then GoTo TxtLeaveSubend
        For IDX = 0 To UBound(ArrTextBox_SUB)
            If sender Is ArrTextBox_SUB(IDX) Then
                IPAddress = ArrTextBox_SUB(IDX).Text
                Dim cnt As Integer
                cnt = CountChar(IPAddress, ".")
                If cnt = 3 Then
                    ' ０詰めしてしまうので、０を削除する
                    Dim SplitIPAdd
                    SplitIPAdd = Split(Trim(IPAddress), ".")
                    Dim Valid As Boolean = True
                    Dim i
                    For i = 0 To cnt
                        Dim IntTmp As Int16
                        If Int16.TryParse(SplitIPAdd(i), IntTmp) Then
                            SplitIPAdd(i) = IntTmp.ToString
                        Else
                            Valid = False
                        End If
                    Next
                    IPAddress = Join(SplitIPAdd, ".")
                    Flag = Valid AndAlso Net.IPAddress.TryParse(IPAddress, strIpAddr)
                Else
                    Flag = False
                End If

                If Flag = True Then
                    ArrTextBox_SUB(IDX).BackColor = Color.White
                Else
                    MsgBox("SLOT" + CStr(IDX + 1) + ":Check the SUB-NetMask input" + IPAddress)
                    ArrTextBox_SUB(IDX).BackColor = Color.Magenta
                    ArrCheckBox(IDX).Checked = False
                End If
            End If
        Next
TxtLeaveSubend:
    End Sub

    ' GW項目のフォーカスが離れたときの処理
    ' 項目からフォーカスが離れたときに入力値チェック＆値補正
    Private Sub txtLeaveGW(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Uses the same checks for the gateway box. A failure turns the box magenta and unchecks
        ' the slot, and the typed text stays as it was.
        Dim IDX As Integer
        Dim Flag As Boolean
        Dim IPAddress As String
        Dim strIpAddr As Net.IPAddress
        If Exec_Flag = True Then GoTo TxtLeaveSubend
        For IDX = 0 To UBound(ArrTextBox_GW)
            If sender Is ArrTextBox_GW(IDX) Then
                IPAddress = ArrTextBox_GW(IDX).Text
                Dim cnt As Integer
                cnt = CountChar(IPAddress, ".")
                If cnt = 3 Then
                    ' ０詰めしてしまうので、０を削除する
                    Dim SplitIPAdd
                    SplitIPAdd = Split(Trim(IPAddress), ".")
                    Dim Valid As Boolean = True
                    Dim i
                    For i = 0 To cnt
                        Dim IntTmp As Int16
                        If Int16.TryParse(SplitIPAdd(i), IntTmp) Then
                            SplitIPAdd(i) = IntTmp.ToString
                        Else
                            Valid = False
                        End If
                    Next
                    IPAddress = Join(SplitIPAdd, ".")
                    Flag = Valid AndAlso Net.IPAddress.TryParse(IPAddress, strIpAddr)
                Else
                    Flag = False
                End If

                If Flag = True Then
                    ArrTextBox_GW(IDX).BackColor = Color.White
                Else
                    MsgBox("SLOT" + CStr(IDX + 1) + ":Check the GateWay input" + IPAddress)
                    ArrTextBox_GW(IDX).BackColor = Color.Magenta
                    ArrCheckBox(IDX).Checked = False
                End If
            End If
        Next
TxtLeaveSubend:
    End Sub

End Class
