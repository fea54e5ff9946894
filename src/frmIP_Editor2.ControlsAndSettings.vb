' Manages a nine-slot editor (indices 0 to 8) for two MAC address fields, IP address, port, subnet
' and gateway per slot, plus one UDP port value. Get_RegistryData loads saved values from the
' per-user VB settings store into the slot arrays, and IP_Addr_Mode copies those arrays into the
' text and check boxes when the slot groups are shown. Save_Registry writes the text boxes, not
' the arrays, back under the same section and key names. Key filters limit input characters,
' Get_Address normalises dotted IPv4 text, and resizing rescales every control relative to the
' previous client size.
Partial Friend Class frmIP_Editor2
    Inherits System.Windows.Forms.Form


    Private Sub txtIPAddr_MCAddr_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtIPAddr_MCAddr.KeyPress, _txtIPAddr_MCAddr_00.KeyPress, _txtIPAddr_MCAddr_01.KeyPress, _txtIPAddr_MCAddr_10.KeyPress, _txtIPAddr_MCAddr_11.KeyPress, _txtIPAddr_MCAddr_20.KeyPress, _txtIPAddr_MCAddr_21.KeyPress, _txtIPAddr_MCAddr_30.KeyPress, _txtIPAddr_MCAddr_31.KeyPress, _txtIPAddr_MCAddr_40.KeyPress, _txtIPAddr_MCAddr_41.KeyPress, _txtIPAddr_MCAddr_50.KeyPress, _txtIPAddr_MCAddr_51.KeyPress, _txtIPAddr_MCAddr_60.KeyPress, _txtIPAddr_MCAddr_61.KeyPress, _txtIPAddr_MCAddr_70.KeyPress, _txtIPAddr_MCAddr_71.KeyPress, _txtIPAddr_MCAddr_80.KeyPress, _txtIPAddr_MCAddr_81.KeyPress
        ' The key is handled as its character code so ranges can be tested and a rejected key can
        ' be marked with 0.
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        Select Case KeyAscii
            Case 48 To 57
                'Allow numbers
            Case 65 To 70
                'Allow upper case
            Case 97 To 102
                'Allow lower case
                KeyAscii = Asc(UCase(Chr(KeyAscii)))
            Case Asc("-")
                'Allow -
            Case 8
                'Allow back space delete
            Case Else
                'Ignore all other keys
                KeyAscii = 0
        End Select
        ' The possibly changed code is written back into KeyChar, so upper-casing takes effect
        ' even though the key is not marked handled.
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            ' Marking the event handled stops a rejected key from reaching the text box; only
            ' digits, A-F, a-f, "-" and backspace get through.
            eventArgs.Handled = True
        End If

    End Sub
    Private Sub Control_Button_IP(ByRef blnMode As Boolean)
        Dim intIndex As Short

        For intIndex = 0 To 8
            ' Set and ping buttons for all nine slots are enabled or disabled together with the
            ' two all-slot buttons below.
            ArrButtonSet(intIndex).Enabled = blnMode
            ArrButtonPing(intIndex).Enabled = blnMode
        Next
        cmdAllPing.Enabled = blnMode
        cmdAllSet_IP.Enabled = blnMode
    End Sub

    Private Sub Control_Button_Port(ByRef blnMode As Boolean)

    End Sub
    Private Sub Control_Button_GW(ByRef blnMode As Boolean)

    End Sub

    Private Sub Control_Button_Sub(ByRef blnMode As Boolean)

    End Sub
    Private Sub Control_Button_ComCheck(ByRef blnMode As Boolean)

    End Sub

    Private Sub Control_Chkbox_IP(ByRef blnMode As Boolean)
        Dim intIndex As Short

        For intIndex = 0 To 8
            ArrCheckBox(intIndex).Enabled = blnMode
        Next
    End Sub
    Private Sub Control_Chkbox_Port(ByRef blnMode As Boolean)

    End Sub
    Private Sub Control_Chkbox_GW(ByRef blnMode As Boolean)

    End Sub
    Private Sub Control_Chkbox_Sub(ByRef blnMode As Boolean)

    End Sub

    Private Sub Control_Chkbox_ComCheck(ByRef blnMode As Boolean)
    End Sub
    Private Sub Control_TextBox_IP(ByRef blnMode As Boolean)
        Dim intIndex As Short

        For intIndex = 0 To 8
            ArrTextBox_MCAddr(intIndex).Enabled = blnMode
            ArrTextBox_MCAddrL(intIndex).Enabled = blnMode
            ArrTextBox_IP(intIndex).Enabled = blnMode
            ArrTextBox_PORT(intIndex).Enabled = blnMode
            ArrTextBox_SUB(intIndex).Enabled = blnMode
            ArrTextBox_GW(intIndex).Enabled = blnMode
            ' The slot check boxes are toggled here as well as in Control_Chkbox_IP, so one call
            ' locks or unlocks a slot's whole row.
            ArrCheckBox(intIndex).Enabled = blnMode
        Next
    End Sub
    Private Sub Control_TextBox_Port(ByRef blnMode As Boolean)

    End Sub
    Private Sub Control_TextBox_GW(ByRef blnMode As Boolean)

    End Sub
    Private Sub Control_TextBox_Sub(ByRef blnMode As Boolean)

    End Sub
    Private Sub Control_TextBox_ComCheck(ByRef blnMode As Boolean)

    End Sub
    Private Sub Control_Menu(ByRef blnMode As Boolean)

    End Sub
    Private Sub Get_RegistryData()
        Dim intIndex As Short
        ' intIndex is still 0 here, so the UDP port is always read from key "SLOT0"; the empty
        ' default leaves the box blank on first run.
        UDP_portNum.Text = GetSetting("SWX600", "IPE_UDP_Port", ("SLOT" & intIndex), "")
        For intIndex = 0 To 8
            Mac_Addr(intIndex) = GetSetting("SWX600", "IPE_MACAddress", ("SLOT" & intIndex), "")
            Mac_AddrL(intIndex) = GetSetting("SWX600", "IPE_MACAddressL", ("SLOT" & intIndex), "")
            IP_Addr(intIndex) = GetSetting("SWX600", "IPE_IPAddress", ("SLOT" & intIndex), "")
            Port_No(intIndex) = GetSetting("SWX600", "IPE_PortNo", ("SLOT" & intIndex), "1000")
            Slot_Check(intIndex) = GetSetting("SWX600", "IPE_Slot", ("SLOT" & intIndex), 0)
            Subnet(intIndex) = GetSetting("SWX600", "IPE_Subnet", ("SLOT" & intIndex), "255.255.255.0")
            Gateway(intIndex) = GetSetting("SWX600", "IPE_Gateway", ("SLOT" & intIndex), "192.168.0.1")
        Next
    End Sub
    Private Sub Save_Registry()
        Dim intIndex As Short
        ' As in Get_RegistryData, intIndex is 0 before the loop, so this writes key "SLOT0" and
        ' the two stay paired.
        SaveSetting("SWX600", "IPE_UDP_Port", ("SLOT" & intIndex), UDP_portNum.Text)
        For intIndex = 0 To 8
            SaveSetting("SWX600", "IPE_MACAddress", ("SLOT" & intIndex), ArrTextBox_MCAddr(intIndex).Text)
            SaveSetting("SWX600", "IPE_MACAddressL", ("SLOT" & intIndex), ArrTextBox_MCAddrL(intIndex).Text)
            SaveSetting("SWX600", "IPE_IPAddress", ("SLOT" & intIndex), ArrTextBox_IP(intIndex).Text)
            SaveSetting("SWX600", "IPE_PortNo", ("SLOT" & intIndex), ArrTextBox_PORT(intIndex).Text)
            ' CheckState is stored as its number string ("0" unchecked, "1" checked), which
            ' IP_Addr_Mode turns back into a Boolean with CBool.
            SaveSetting("SWX600", "IPE_Slot", ("SLOT" & intIndex), CStr(ArrCheckBox(intIndex).CheckState))
            SaveSetting("SWX600", "IPE_Subnet", ("SLOT" & intIndex), ArrTextBox_SUB(intIndex).Text)
            SaveSetting("SWX600", "IPE_Gateway", ("SLOT" & intIndex), ArrTextBox_GW(intIndex).Text)
        Next

    End Sub
    Private Sub IP_Addr_Mode(ByRef MODE As Boolean)
        Dim intIndex As Short

        For intIndex = 0 To 8
            ArrGroupBox(intIndex).Visible = MODE
        Next
        cmdAllSet_IP.Visible = MODE
        cmdAllPing.Visible = MODE
        ' Fields are filled only when showing, from the arrays Get_RegistryData filled, so that
        ' load must run first or the boxes show unloaded values.
        If MODE = True Then
            For intIndex = 0 To 8
                ArrCheckBox(intIndex).Checked = CBool(Slot_Check(intIndex))
                ArrTextBox_MCAddr(intIndex).Text = Mac_Addr(intIndex)
                ArrTextBox_MCAddrL(intIndex).Text = Mac_AddrL(intIndex)
                ArrTextBox_IP(intIndex).Text = IP_Addr(intIndex)
                ArrTextBox_SUB(intIndex).Text = Subnet(intIndex)
                ArrTextBox_GW(intIndex).Text = Gateway(intIndex)
                ArrTextBox_PORT(intIndex).Text = Port_No(intIndex)
            Next
        End If
    End Sub

    Private Sub PortNo_Mode(ByRef MODE As Boolean)

    End Sub
    Private Sub GateWay_Mode(ByRef MODE As Boolean)

    End Sub

    Private Sub SubnetMask_Mode(ByRef MODE As Boolean)

    End Sub

    Private Sub ComCheck_Mode(ByRef MODE As Boolean)

    End Sub
    Private Sub Check_IPAddrData(ByRef KeyAscii As Short)
        Select Case KeyAscii
            Case 48 To 57
                'Allow numbers
                Exit Sub
            Case Asc(".")
                '.が入力された場合はそのまま
                Exit Sub
            Case 8
                'Allow back space delete
                Exit Sub
            Case Else
                'Ignore all other keys
                KeyAscii = 0
        End Select
    End Sub

    Private Function Get_Address(ByRef strAddr As String) As String
        ' Any runtime error in the parsing also lands on ParamError, so the function returns ""
        ' instead of raising.
        On Error GoTo ParamError
        Dim str As String
        Dim str1 As String
        Dim intDotPos As Short
        Dim i As Short
        str = strAddr
        str1 = ""
        ' Each pass takes one of the first three octets, so valid input needs exactly three dots.
        For i = 0 To 2
            '"."の位置
            intDotPos = InStr(str, ".")
            ' A position of 0 means no dot was found; above 4 means the octet before it is longer
            ' than three characters.
            If intDotPos < 1 Or intDotPos > 4 Then GoTo ParamError
            ' A dot as the last character leaves nothing for the next octet and is rejected.
            If intDotPos = Len(str) Then GoTo ParamError
            If Mid(str, intDotPos + 1, 1) = "." Then GoTo ParamError
            str1 = str1 & Microsoft.VisualBasic.Right("000" & Microsoft.VisualBasic.Left(str, intDotPos - 1), 3)
            ' Val reads the three padded digits; a value of 256 or more, such as "300", rejects
            ' the whole address.
            If (Val(Microsoft.VisualBasic.Right(str1, 3))) < 0 Or (Val(Microsoft.VisualBasic.Right(str1, 3))) >= 256 Then GoTo ParamError
            ' The consumed octet and its dot are removed, so the next InStr finds the following
            ' dot.
            str = Microsoft.VisualBasic.Right(str, Len(str) - intDotPos)
        Next i
        ' The fourth octet must be at most three characters with no further dot, which rejects
        ' addresses with five parts.
        If Len(str) > 3 Or InStr(str, ".") <> 0 Then GoTo ParamError
        str1 = str1 & Microsoft.VisualBasic.Right("000" & str, 3)
        If (Val(Microsoft.VisualBasic.Right(str1, 3))) < 0 Or (Val(Microsoft.VisualBasic.Right(str1, 3))) >= 256 Then GoTo ParamError
        Get_Address = str1
        Exit Function
ParamError:
        Get_Address = ""
    End Function

    ''' <summary>
    ''' While Exec_Flag is True the close request is cancelled, so the form stays open.
    ''' </summary>
    Private Sub frmIP_Editor2_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Exec_Flag = True Then
            e.Cancel = True
        End If
    End Sub

    Private Sub frmIP_Editor2_SizeChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged
        Me.SuspendLayout()
        ' A minimised form has a near-zero client size, which would give ratios near zero and
        ' collapse every control, so that case is skipped.
        If Me.WindowState <> FormWindowState.Minimized Then
            Dim ratioX As Single = CSng(Me.ClientSize.Width / originalSize.Width)
            ' Ratios are relative to the last size seen, not the designed size: growing from
            ' 800x600 to 1000x600 gives 1.25 and 1.0.
            Dim ratioY As Single = CSng(Me.ClientSize.Height / originalSize.Height)
            Dim scale As New SizeF(ratioX, ratioY)
            For Each Item As Control In Me.Controls
                If TypeOf Item Is ListBox Then
                    ' IntegralHeight is turned off so list and combo boxes take their scaled
                    ' height exactly instead of snapping to whole rows.
                    DirectCast(Item, ListBox).IntegralHeight = False
                Else
                    If TypeOf Item Is ComboBox Then
                        DirectCast(Item, ComboBox).IntegralHeight = False
                    End If
                End If
                'フォントを変更
                Dim emSize As Single = Item.Font.Size * scale.Height
                Item.Font = New Font(
                                     Item.Font.FontFamily,
                                     emSize,
                                     Item.Font.Style,
                                     Item.Font.Unit)
                ' Control.Scale resizes and moves the control and its children by the same ratios.
                Item.Scale(scale)
            Next
            ' Storing the new size makes the next resize a step relative to this one, so repeated
            ' resizes compound rather than restart.
            originalSize = Me.ClientSize
        End If
    End Sub
    Private Sub UDP_Addr_Leave(sender As Object, e As EventArgs) Handles UDP_Addr.Leave

    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        txtLog.Clear()
    End Sub
End Class
