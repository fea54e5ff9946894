' Validates the per-slot settings boxes when focus leaves them, packs each slot's fields into a
' fixed-layout text record, broadcasts the records as a UDP datagram to port 9000, and then pings
' the configured addresses to confirm them. Slots are indexes into parallel control arrays (MAC,
' identification code, production order, IP, port, subnet, gateway, buttons and a tick box), and
' the sender identity of each event picks the index. Exec_Flag is raised while the set, ping and
' check handlers run so the leave validators stay silent. result_ping is cleared before each ping
' and read after it. The KeyPress handlers filter typed characters through Check_IPAddrData or
' Check_Hex.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility.VB6
Imports System
Imports System.Text
Imports System.Net
Imports System.Net.Sockets
Imports Microsoft.Win32

Partial Friend Class frmIP_Editor2
	Inherits System.Windows.Forms.Form
	
	
	''' <summary>
	''' Leave handler for the identification-code boxes. It finds the slot whose box raised the
	''' event, left-pads the text to three characters, and passes only when the first two and the
	''' last character each parse as hex; for example "5" becomes "005" and passes as "00" and "5".
	''' Any failure shows a message, colours the box magenta and unticks the slot, so the set and
	''' ping handlers skip it.
	''' </summary>
	Private Sub txtLeaveMCAddr(ByVal sender As System.Object, ByVal e As System.EventArgs)
		
		Dim pos As Integer
		Dim num As Integer
		Dim tmp As String
		Dim tmp1 As String
		Dim tmp2 As String
		Dim num3 As Integer
		Dim i As Integer
		Dim checkcnt As Integer
		
		' Skipped while a set, ping or check handler runs, because those move focus to the log and
		' call DoEvents, which can raise Leave on a box.
		If Exec_Flag = True Then
			Exit Sub
		End If
		
		' The slot index is found by comparing the sender by reference against each box in the
		' array.
		num = UBound(ArrTextBox_MCAddr)
		For i = 0 To num
			If sender Is ArrTextBox_MCAddr(i) Then
				
				tmp = ArrTextBox_MCAddr(i).Text
				
				'変数の初期化
				checkcnt = 0
				
				'長さチェック（３桁以内)
				pos = Len(tmp)
				' Four or more characters leave checkcnt at 0, so the text fails without being
				' padded.
				If pos > 3 Then
					'１つでもなければフラグをFalseに設定（長い）
					checkcnt = 0
				Else
					'足りない場合は０を追加する
					ArrTextBox_MCAddr(i).Text = ArrTextBox_MCAddr(i).Text.PadLeft(3, "0"c)
					' Processes pending window messages so the padded text is shown before any
					' message box appears.
					System.Windows.Forms.Application.DoEvents()
					
					tmp = ArrTextBox_MCAddr(i).Text
					
					' The 2 + 1 split matches how ButtonClickSet reads this box: Left 2 and Right
					' 1 go into separate fields of the record.
					tmp1 = Microsoft.VisualBasic.Left(tmp, 2)
					tmp2 = Microsoft.VisualBasic.Right(tmp, 1)
					'前半のチェック
					Try
						' Base-16 conversion throws on any non-hex character, so "A0F" passes as
						' 160 and 15, while "G01" fails in the first part.
						num3 = Convert.ToInt32(tmp1, 16)
						checkcnt = checkcnt + 1
					Catch ex As Exception
						
						If checkcnt = 0 Then
							checkcnt = True
						Else
							checkcnt = False
						End If
					End Try
					
					'後半のチェック
					Try
						num3 = Convert.ToInt32(tmp2, 16)
						checkcnt = checkcnt + 1
					Catch ex As Exception
						checkcnt = 0
					End Try
					
				End If
				
				' Only a count of 2, meaning both parts parsed, keeps the box white.
				If checkcnt = 2 Then
					ArrTextBox_MCAddr(i).BackColor = System.Drawing.Color.White
				Else
					MsgBox("SLOT" & CStr(i + 1) & ":Check the MAC Address(Identification code) input" & tmp)
					ArrTextBox_MCAddr(i).BackColor = System.Drawing.Color.Magenta
					' Unticking removes the slot from Set All and Ping All, and the single Set and
					' Ping buttons refuse an unticked slot.
					ArrCheckBox(i).Checked = False
				End If
			End If
		Next 
	End Sub
	
	
	''' <summary>
	''' Leave handler for the production-order boxes, with the same pad-and-parse rule as the
	''' identification-code handler but split 1 + 2; for example "7" becomes "007" and is checked as
	''' "0" and "07".
	''' </summary>
	Private Sub txtLeaveMCAddrL(ByVal sender As System.Object, ByVal e As System.EventArgs)
		
		Dim num_flag As Boolean
		Dim pos As Integer
		Dim num As Integer
		Dim tmp As String
		Dim tmp1 As String
		Dim tmp2 As String
		Dim num3 As Integer
		Dim i As Integer
		Dim checkcnt As Integer
		
		If Exec_Flag = True Then
			Exit Sub
		End If
		
		num_flag = True
		num = UBound(ArrTextBox_MCAddrL)
		For i = 0 To num
			If sender Is ArrTextBox_MCAddrL(i) Then
				
				tmp = ArrTextBox_MCAddrL(i).Text
				
				'変数の初期化
				checkcnt = 0
				
				'長さチェック（３桁以内)
				pos = Len(tmp)
				If pos > 3 Then
					'１つでもなければフラグをFalseに設定（長い）
					checkcnt = 0
				Else
					'足りない場合は０を追加する
					ArrTextBox_MCAddrL(i).Text = ArrTextBox_MCAddrL(i).Text.PadLeft(3, "0"c)
					System.Windows.Forms.Application.DoEvents()
					
					tmp = ArrTextBox_MCAddrL(i).Text
					
					' This split mirrors the record layout, where Left 1 joins the last
					' identification-code character and Right 2 forms the final MAC group.
					tmp1 = Microsoft.VisualBasic.Left(tmp, 1)
					tmp2 = Microsoft.VisualBasic.Right(tmp, 2)
					'前半のチェック
					Try
						num3 = Convert.ToInt32(tmp1, 16)
						checkcnt = checkcnt + 1
					Catch ex As Exception
						
						If checkcnt = 0 Then
							checkcnt = True
						Else
							checkcnt = False
						End If
					End Try
					
					'後半のチェック
					Try
						num3 = Convert.ToInt32(tmp2, 16)
						checkcnt = checkcnt + 1
					Catch ex As Exception
						checkcnt = 0
					End Try
					
				End If
				
				If checkcnt = 2 Then
					ArrTextBox_MCAddrL(i).BackColor = System.Drawing.Color.White
				Else
					MsgBox("SLOT" & CStr(i + 1) & ":Check the MAC-Address(Production order) input" & tmp)
					ArrTextBox_MCAddrL(i).BackColor = System.Drawing.Color.Magenta
					ArrCheckBox(i).Checked = False
				End If
			End If
		Next 
	End Sub
	
	''' <summary>
	''' Leave handler for the port boxes. It only requires that the whole text parse as hex, with no
	''' padding or length limit here, so up to eight hex digits pass and longer text overflows Int32
	''' and is rejected.
	''' </summary>
	Private Sub txtLeavePORT(ByVal sender As System.Object, ByVal e As System.EventArgs)
		
		Dim check_flag As Boolean
		Dim tmp As String
		Dim checknum As Integer
		Dim i As Integer
		Dim num As Integer
		
		If Exec_Flag = True Then
			Exit Sub
		End If

		num = UBound(ArrTextBox_PORT)
		For i = 0 To num
			If sender Is ArrTextBox_PORT(i) Then
				
				tmp = ArrTextBox_PORT(i).Text
				
				Try
					' The parsed value is discarded; only whether the conversion threw matters.
					checknum = Convert.ToInt32(tmp, 16)
					check_flag = True
				Catch ex As Exception
					check_flag = False
				End Try
				
				If check_flag = True Then
					ArrTextBox_PORT(i).BackColor = System.Drawing.Color.White
				Else
					MsgBox("SLOT" & CStr(i + 1) & ":Check the PORT input" & tmp)
					ArrTextBox_PORT(i).BackColor = System.Drawing.Color.Magenta
					ArrCheckBox(i).Checked = False
				End If
				
			End If
		Next 
	End Sub
	
	''' <summary>
	''' Handles a slot's Set button. It builds that slot's record, broadcasts it if the slot is
	''' ticked and all three dotted boxes have at least four parts, logs the result, and after a
	''' wait pings the slot through its Ping button.
	''' </summary>
	Private Sub ButtonClickSet(ByVal sender As System.Object, ByVal e As System.EventArgs)
		
		Dim tmp As String
		Dim targetIPAddress(3) As String
		Dim subnetMask(3) As String
		Dim gateWay(3) As String
		Dim portNo As String
		Dim tmp_senddata As String
		Dim retsts As Boolean
		Dim ch_sep As Char
		Dim i As Integer
		Dim num As Integer
		Dim pad_num As Integer
		
		' Exec_Flag stays raised for the run so the leave validators stay quiet. The ping run by
		' PerformClick below clears it when it returns, so the rest of this handler runs with the
		' flag already False.
		Exec_Flag = True
		
		num = UBound(ArrButtonSet)
		For i = 0 To num
			If sender Is ArrButtonSet(i) Then
				ch_sep = "."c
				pad_num = 3
				
				tmp = ArrTextBox_IP(i).Text
				' Split replaces the declared four-element array. Parts past the fourth are ignored,
				' and a box with fewer than four dot-separated parts is refused below.
				targetIPAddress = tmp.Split(ch_sep)
				
				tmp = ArrTextBox_SUB(i).Text
				subnetMask = tmp.Split(ch_sep)
				
				tmp = ArrTextBox_GW(i).Text
				gateWay = tmp.Split(ch_sep)
				
				tmp = ArrTextBox_PORT(i).Text
				' The port is left-padded to four characters, so "50" becomes "0050"; a longer
				' entry is kept whole and widens the record.
				portNo = tmp.PadLeft(pad_num + 1, "0"c)
				
				' UBound of 3 or more means at least four dot-separated parts. And evaluates every
				' operand, which is harmless here because each is a plain comparison.
				retsts = UBound(targetIPAddress) >= 3 And UBound(subnetMask) >= 3 And UBound(gateWay) >= 3
				If retsts Then
					tmp_senddata = Microsoft.VisualBasic.Left(ArrTextBox_MAC(i).Text, 2) & "-" & Mid(ArrTextBox_MAC(i).Text, 3, 2) & "-" & Mid(ArrTextBox_MAC(i).Text, 5, 2) & "-" & Microsoft.VisualBasic.Left(ArrTextBox_MCAddr(i).Text, 2) & "-" & Microsoft.VisualBasic.Right(ArrTextBox_MCAddr(i).Text, 1) & Microsoft.VisualBasic.Left(ArrTextBox_MCAddrL(i).Text, 1) & "-" & Microsoft.VisualBasic.Right(ArrTextBox_MCAddrL(i).Text, 2) & targetIPAddress(0).PadLeft(pad_num, "0"c) & "." & targetIPAddress(1).PadLeft(pad_num, "0"c) & "." & targetIPAddress(2).PadLeft(pad_num, "0"c) & "." & targetIPAddress(3).PadLeft(pad_num, "0"c) & portNo & subnetMask(0).PadLeft(pad_num, "0"c) & "." & subnetMask(1).PadLeft(pad_num, "0"c) & "." & subnetMask(2).PadLeft(pad_num, "0"c) & "." & subnetMask(3).PadLeft(pad_num, "0"c) & gateWay(0).PadLeft(pad_num, "0"c) & "." & gateWay(1).PadLeft(pad_num, "0"c) & "." & gateWay(2).PadLeft(pad_num, "0"c) & "." & gateWay(3).PadLeft(pad_num, "0"c)
				End If
				
				' A slot with a box of fewer than four parts, or an unchecked slot, sends nothing and is
				' logged as Error.
				If Not retsts Then
					MsgBox("SLOT" & CStr(i + 1) & " : IP Address Error!", MsgBoxStyle.Critical, "Data Set")
				ElseIf ArrCheckBox(i).Checked Then
					' retsts now carries only the broadcast outcome, so Success below means the
					' datagram was sent, not that the device applied it.
					retsts = SendBroadcastMessage(tmp_senddata)
				Else
					MsgBox("Check box is Not Checked!")
					retsts = False
				End If
				
				' The slot header is logged on every path, before the Success or Error line.
				txtLog.Text = txtLog.Text & vbNewLine & "<SLOT " & CStr(i + 1) & " : Configuration Setting>" & vbNewLine
				
				If retsts = True Then
					txtLog.Text = (txtLog.Text & "Set command is Success" & vbNewLine)
					txtLog.SelectionStart = txtLog.Text.Length
					txtLog.Focus()
					txtLog.ScrollToCaret()
					
					'[09/03/19 追加]
					txtLog.AppendText("Waiting for reboot AFX.  And also Checking IP settings ・・・" & vbCrLf)
					' Lets the log line paint before the Sleep call holds the UI thread during the
					' reboot wait.
					System.Windows.Forms.Application.DoEvents()
					Sleep(10000)
					
					' Cleared so that an earlier ping's success cannot be read as this slot's
					' result.
					result_ping = False
					ArrTextBox_IP(i).BackColor = System.Drawing.Color.Yellow
					' Runs ButtonClickPing for the same slot at once. The tick check inside it
					' passes because this branch is reached only for a ticked slot, and it adds
					' its own Result line to the log.
					ArrButtonPing(i).PerformClick()
					If result_ping Then
						' Join rebuilds the IP from the split parts, so the log shows the text as
						' typed, including any parts beyond the fourth.
						txtLog.AppendText("<SLOT " & CStr(i + 1) & ":  IP(" & Join(targetIPAddress, ".") & ")> is Set Finished" & vbCrLf)
						ArrTextBox_IP(i).BackColor = System.Drawing.Color.Cyan
					Else
						txtLog.AppendText("<SLOT " & CStr(i + 1) & ":  IP(" & Join(targetIPAddress, ".") & ")> ping failed." & vbCrLf & "There is a problem communicating over IP (maybe just ICMP)." & vbCrLf & "Check the IP settings or firewall settings." & vbCrLf)
						ArrTextBox_IP(i).BackColor = System.Drawing.Color.Magenta
					End If
					' The box returns to the normal window colour once the result is logged.
					ArrTextBox_IP(i).BackColor = System.Drawing.SystemColors.Window
					txtLog.SelectionStart = txtLog.Text.Length
					txtLog.Focus()
					txtLog.ScrollToCaret()
					
				Else
					txtLog.Text = (txtLog.Text & "Error" & vbNewLine)
					txtLog.SelectionStart = txtLog.Text.Length
					txtLog.Focus()
					txtLog.ScrollToCaret()
				End If
			End If
		Next 
		
		Exec_Flag = False
	End Sub
	
	Private Sub chk_inputdata(ByVal num As Integer)
		
	End Sub
	
	''' <summary>
	''' Handles Set All. It appends the record of every ticked slot whose dotted boxes have at least
	''' four parts into one string, sends it in a single broadcast, waits, pings each slot still
	''' ticked among indexes 0 to 8, and ends the log with a summary block.
	''' </summary>
	Private Sub ButtonClickSetAll(ByVal sender As System.Object, ByVal e As System.EventArgs)
		
		Dim tmp As String
		Dim targetIPAddress(3) As String
		Dim subnetMask(3) As String
		Dim gateWay(3) As String
		Dim portNo As String
		Dim tmp_senddata As String
		Dim retsts As Boolean
		Dim ch_sep As Char
		Dim i As Integer
		Dim num As Integer
		Dim pad_num As Integer
		
		ch_sep = "."c
		pad_num = 3
		
		Exec_Flag = True
		' Starts empty, so if no slot qualifies an empty payload is still broadcast.
		tmp_senddata = ""
		
		num = UBound(ArrCheckBox)
		For i = 0 To num
			If ArrCheckBox(i).Checked = True Then
				
				tmp = ArrTextBox_IP(i).Text
				targetIPAddress = tmp.Split(ch_sep)
				
				tmp = ArrTextBox_SUB(i).Text
				subnetMask = tmp.Split(ch_sep)
				
				tmp = ArrTextBox_GW(i).Text
				gateWay = tmp.Split(ch_sep)
				
				tmp = ArrTextBox_PORT(i).Text
				portNo = tmp.PadLeft(pad_num + 1, "0"c)
				' A slot with an IP, subnet or gateway box of fewer than four parts is left out and
				' unticked, as a bad entry is on leaving its box, so it is not pinged either.
				If UBound(targetIPAddress) < 3 Or UBound(subnetMask) < 3 Or UBound(gateWay) < 3 Then
					MsgBox("SLOT" & CStr(i + 1) & " : IP Address Error!", MsgBoxStyle.Critical, "Data Set")
					ArrCheckBox(i).Checked = False
				Else
					' Records are joined with no separator; with every field at its padded width
					' each one is 66 characters, so three slots give 198.
					tmp_senddata = tmp_senddata & Microsoft.VisualBasic.Left(ArrTextBox_MAC(i).Text, 2) & "-" & Mid(ArrTextBox_MAC(i).Text, 3, 2) & "-" & Mid(ArrTextBox_MAC(i).Text, 5, 2) & "-" & Microsoft.VisualBasic.Left(ArrTextBox_MCAddr(i).Text, 2) & "-" & Microsoft.VisualBasic.Right(ArrTextBox_MCAddr(i).Text, 1) & Microsoft.VisualBasic.Left(ArrTextBox_MCAddrL(i).Text, 1) & "-" & Microsoft.VisualBasic.Right(ArrTextBox_MCAddrL(i).Text, 2) & targetIPAddress(0).PadLeft(pad_num, "0"c) & "." & targetIPAddress(1).PadLeft(pad_num, "0"c) & "." & targetIPAddress(2).PadLeft(pad_num, "0"c) & "." & targetIPAddress(3).PadLeft(pad_num, "0"c) & portNo & subnetMask(0).PadLeft(pad_num, "0"c) & "." & subnetMask(1).PadLeft(pad_num, "0"c) & "." & subnetMask(2).PadLeft(pad_num, "0"c) & "." & subnetMask(3).PadLeft(pad_num, "0"c) & gateWay(0).PadLeft(pad_num, "0"c) & "." & gateWay(1).PadLeft(pad_num, "0"c) & "." & gateWay(2).PadLeft(pad_num, "0"c) & "." & gateWay(3).PadLeft(pad_num, "0"c)
				End If
			End If
		Next 
		
		' One send covers every slot, so a single failure marks the whole batch as Error.
		retsts = SendBroadcastMessage(tmp_senddata)
		
		txtLog.Text = txtLog.Text & vbNewLine & "<Configuration Setting ・・・>" & vbNewLine
		If retsts = True Then
			txtLog.Text = (txtLog.Text & "Set command is Success" & vbNewLine)
			txtLog.SelectionStart = txtLog.Text.Length
			txtLog.Focus()
			txtLog.ScrollToCaret()
			
			'[09/03/19 追加]
			txtLog.AppendText("Waiting for reboot AFX.  And also Checking IP settings ・・・" & vbCrLf)
			System.Windows.Forms.Application.DoEvents()
			Sleep(10000)
			
			'Check ping command
			Dim idx_flag As Integer
			Dim tempbuff(8) As String
			' Fixed bounds 0 to 8 match the nine entries of tempbuff. CheckState is read after the
			' build loop, so slots unticked there for bad input are not pinged.
			For idx_flag = 0 To 8
				If ArrCheckBox(idx_flag).CheckState = CheckState.Checked Then
					
					' A short pause separates consecutive pings.
					Sleep(500)
					result_ping = False
					
					ArrTextBox_IP(idx_flag).BackColor = System.Drawing.Color.Yellow
					' Calls Exec_PingCmd directly rather than PerformClick, so no per-slot Result
					' line is written and Exec_Flag stays raised.
					Exec_PingCmd(ArrTextBox_IP(idx_flag).Text, idx_flag)
					If result_ping Then
						txtLog.AppendText("<SLOT " & CStr(idx_flag + 1) & ":  IP(" & ArrTextBox_IP(idx_flag).Text & ")> is Set Finished" & vbCrLf & vbCrLf)
						' tempbuff keeps each slot's line for the summary. Unticked slots stay
						' Nothing, which VB string comparison treats as equal to "", so the
						' summary loop skips them.
						tempbuff(idx_flag) = "<SLOT " & CStr(idx_flag + 1) & ":  IP(" & ArrTextBox_IP(idx_flag).Text & ")> is Set Finished" & vbCrLf
						ArrTextBox_IP(idx_flag).BackColor = System.Drawing.Color.Cyan
					Else
						txtLog.AppendText("<SLOT " & CStr(idx_flag + 1) & ":  IP(" & ArrTextBox_IP(idx_flag).Text & ")> ping failed." & vbCrLf & vbCrLf)
						tempbuff(idx_flag) = "<SLOT " & CStr(idx_flag + 1) & ":  IP(" & ArrTextBox_IP(idx_flag).Text & ")> ping failed." & vbCrLf & "There is a problem communicating over IP (maybe just ICMP)." & vbCrLf & "Check the IP settings or firewall settings." & vbCrLf
						ArrTextBox_IP(idx_flag).BackColor = System.Drawing.Color.Magenta
					End If
					txtLog.SelectionStart = txtLog.Text.Length
					txtLog.Focus()
					txtLog.ScrollToCaret()
					
				End If
			Next 
			
			txtLog.AppendText("############### Total RESULT ###############" & vbCrLf)
			For idx_flag = 0 To 8
				If tempbuff(idx_flag) <> "" Then
					txtLog.AppendText(tempbuff(idx_flag))
				End If
				' All nine IP boxes are reset after the summary, so the cyan or magenta result
				' colours stay visible while the remaining slots are pinged.
				ArrTextBox_IP(idx_flag).BackColor = System.Drawing.SystemColors.Window
			Next 
			txtLog.AppendText("############################################" & vbCrLf)
		Else
			txtLog.Text = (txtLog.Text & "Error" & vbNewLine)
			txtLog.SelectionStart = txtLog.Text.Length
			txtLog.Focus()
			txtLog.ScrollToCaret()
		End If
		
		Exec_Flag = False
	End Sub
	
	''' <summary>
	''' Sends msg as one UDP datagram to port 9000 at the configured broadcast address. The IP
	''' controls and menu are disabled and a wait cursor is shown for the duration, then restored on
	''' both paths. The Boolean result is returned boxed as Object, which callers assign to Boolean
	''' under Option Strict Off.
	''' </summary>
	Private Function SendBroadcastMessage(ByVal msg As String) As Object
		' ブロードキャストでメッセージ送信
		Dim portNo As Integer
		Dim retsts As Object
		Dim ch_sep As Char
		Dim pad_num As Integer
		
		portNo = 9000
		ch_sep = "."c
		pad_num = 3
		retsts = True
		
		'UdpClientオブジェクトの作成
		Dim uc As New UdpClient
		Control_Button_IP(False)
		Control_Chkbox_IP(False)
		Control_TextBox_IP(False)
		Control_Menu(False)
		Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
		'ブロードキャストを有効にする
		uc.EnableBroadcast = True
		Try
			' The broadcast address is the setting IPE_UDP_Broadcast/Address, by default 255.255.255.255.
			uc.Connect(New System.Net.IPEndPoint(System.Net.IPAddress.Parse(GetSetting("SWX600", "IPE_UDP_Broadcast", "Address", "255.255.255.255")), portNo))
			' Encoding.Default is the system code page, which leaves the digits, dots and hyphens
			' of a record unchanged.
			Dim sendBytes As Byte() = System.Text.Encoding.Default.GetBytes(msg)
			' UDP gives no delivery confirmation, so True means only that the datagram was handed
			' to the socket.
			uc.Send(sendBytes, sendBytes.Length)
			retsts = True
		Catch
			MsgBox("Set Error!!")
			retsts = False
		Finally
			'UdpClientを閉じる
			uc.Close()
		End Try
		' Runs after Finally on both the success and the error path, so the controls are always
		' re-enabled.
		Control_Button_IP(True)
		Control_Chkbox_IP(True)
		Control_TextBox_IP(True)
		Control_Menu(True)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		
		Return retsts
	End Function
	
	
	''' <summary>
	''' Handles a slot's Ping button and also runs from ButtonClickSet through PerformClick. When
	''' the slot is unticked, retsts stays False, so the log records Fail after the warning.
	''' </summary>
	Private Sub ButtonClickPing(ByVal sender As System.Object, ByVal e As System.EventArgs)
		
		Dim retsts As Boolean
		Dim num As Integer
		Dim i As Integer

		Exec_Flag = True
		
		num = UBound(ArrButtonPing)
		For i = 0 To num
			If sender Is ArrButtonPing(i) Then
				
				'chkbox check
				If ArrCheckBox(i).Checked = True Then
					
					retsts = Exec_PingCmd(ArrTextBox_IP(i).Text, i)
					
					' Stops the search once the sender's slot has been pinged.
					Exit For
				Else
					MsgBox("CheckBox is Not Checked!")
				End If
			End If
		Next 
		
		If retsts = True Then
			txtLog.AppendText("Result(Ping command) : Success" & vbCrLf)
		Else
			txtLog.AppendText("Result(Ping command) : Fail" & vbCrLf)
		End If
		
		Exec_Flag = False
	End Sub
	
	''' <summary>
	''' Pings each ticked slot in turn and collects one line per slot; the summary then prints the
	''' lines for indexes 0 to 8 in order. The log receives only the summary, not per-ping lines.
	''' </summary>
	Private Sub ButtonClickPingAll(ByVal sender As System.Object, ByVal e As System.EventArgs)
		
		Dim retsts As Boolean
		Dim all_sts As Boolean
		Dim idx_flag As Integer
		Dim tempbuff(8) As String
		
		all_sts = True
		Exec_Flag = True
		
		For idx_flag = 0 To UBound(ArrCheckBox)
			
			If ArrCheckBox(idx_flag).Checked = True Then
				
				retsts = Exec_PingCmd(ArrTextBox_IP(idx_flag).Text, idx_flag)
				
				If retsts = True Then
					' message
					tempbuff(idx_flag) = "<SLOT " & CStr(idx_flag + 1) & ":  IP(" & ArrTextBox_IP(idx_flag).Text & ")>  Ping command: Success" & vbCrLf
				Else
					' message
					tempbuff(idx_flag) = "<SLOT " & CStr(idx_flag + 1) & ":  IP(" & ArrTextBox_IP(idx_flag).Text & ")>  Ping command: Fail" & vbCrLf
				End If
				
			End If
			
		Next 
		
		txtLog.AppendText("#################### Total RESULT ####################" & vbCrLf)
		For idx_flag = 0 To 8
			If tempbuff(idx_flag) <> "" Then
				txtLog.AppendText(tempbuff(idx_flag))
			End If
		Next 
		txtLog.AppendText("#####################################################" & vbCrLf)
		
		Exec_Flag = False
	End Sub
	
	''' <summary>
	''' Handles a slot's communication-check button. It runs Exec_ComCheck for a ticked slot and
	''' shows the finished message only when that returns True. An unticked slot gets the warning
	''' and no result message.
	''' </summary>
	Private Sub ButtonClickCchk(ByVal sender As System.Object, ByVal e As System.EventArgs)
		
		Dim retsts As Boolean
		Dim num As Integer
		Dim i As Integer
		
		Exec_Flag = True
		
		num = UBound(ArrButtonCchk)
		For i = 0 To num
			If sender Is ArrButtonCchk(i) Then
				
				'chkbox check
				If ArrCheckBox(i).Checked = True Then
					
					retsts = Exec_ComCheck(i)
					
					Exit For
				Else
					MsgBox("チェックボックスがOFFです")
				End If
				
			End If
		Next 
		
		If retsts = True Then
			MsgBox("ComCheck Is finished.", MsgBoxStyle.Information, "Ping Command")
		End If
		
		Exec_Flag = False
	End Sub
	
	''' <summary>
	''' all_sts ANDs the result of every ticked slot, so one failure gives the Fail Found message.
	''' With no slot ticked it stays True and the plain finished message appears.
	''' </summary>
	Private Sub ButtonClickCchkAll(ByVal sender As System.Object, ByVal e As System.EventArgs)
		
		Dim retsts As Boolean
		Dim all_sts As Boolean
		Dim i As Integer
		
		all_sts = True
		Exec_Flag = True
		
		For i = 0 To UBound(ArrCheckBox)
			
			If ArrCheckBox(i).Checked = True Then
				
				retsts = Exec_ComCheck(i)
				all_sts = all_sts And retsts
				
			End If
		Next 
		
		If all_sts = True Then
			MsgBox("CommCheck Is finished.", MsgBoxStyle.Information, "CommCheck Command")
		Else
			MsgBox("CommCheck Is finished." & vbCrLf & "Fail Found!!", MsgBoxStyle.Information, "CommCheck Command")
		End If
		
		Exec_Flag = False
	End Sub
	
	''' <summary>
	''' Settings are loaded and the display mode set before Exec_Flag is cleared, so the leave
	''' validators only become active afterwards.
	''' </summary>
	Private Sub frmIP_Editor2_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		Call Get_RegistryData()
		Call IP_Addr_Mode(True)
		
		Exec_Flag = False
	End Sub
	
	''' <summary>
	''' Save_Registry runs first, while the control arrays are still set; after they are released,
	''' any handler that takes UBound of them would throw.
	''' </summary>
	Private Sub frmIP_Editor2_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		
		Save_Registry()
		ArrGroupBox = Nothing
		ArrTextBox_MAC = Nothing
		ArrTextBox_MCAddr = Nothing
		ArrTextBox_MCAddrL = Nothing
		ArrTextBox_IP = Nothing
		ArrTextBox_PORT = Nothing
		ArrTextBox_SUB = Nothing
		ArrTextBox_GW = Nothing
		ArrButtonGet = Nothing
		ArrButtonSet = Nothing
		ArrButtonPing = Nothing
		ArrButtonCchk = Nothing
		ArrCheckBox = Nothing
	End Sub

	Public Sub mnuComCheck_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

	End Sub

    Public Sub mnuGateWay_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

    End Sub

    Public Sub mnuIP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

    End Sub

    Public Sub mnuPort_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

    End Sub

    Public Sub mnuSubnet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

    End Sub


    ''' <summary>
    ''' Shows the version form modally, blocking this form until it closes.
    ''' </summary>
    Public Sub mnuVersion_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuVersion.Click
        My.Forms.frmVersion.ShowDialog()
    End Sub

    ''' <summary>
    ''' Each timer tick only raises its timeout flag; this handler never lowers it.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick

        Tout_Flag = True

    End Sub


    Private Sub Timer2_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer2.Tick

        Tout_Flag2 = True

    End Sub


    Private Sub Timer3_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer3.Tick


        Tout_Flag3 = True


    End Sub


    ''' <summary>
    ''' A KeyAscii of zero after the check suppresses the key; any other value is written back as
    ''' the typed character.
    ''' </summary>
    Private Sub txtGateWay_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtGateWay.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txtGateWay.GetIndex(eventSender)

        Call Check_IPAddrData(KeyAscii)

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub txtIPAddr_ComCheck_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtIPAddr_ComCheck.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txtIPAddr_ComCheck.GetIndex(eventSender)

        Call Check_IPAddrData(KeyAscii)

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' One handler covers the nine per-slot gateway boxes and txtIPAddr_GW, with the same filter
    ''' and suppression rule.
    ''' </summary>
    Private Sub txtIPAddr_GW_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtIPAddr_GW.KeyPress, _txtIPAddr_GW_0.KeyPress, _txtIPAddr_GW_1.KeyPress, _txtIPAddr_GW_2.KeyPress, _txtIPAddr_GW_3.KeyPress, _txtIPAddr_GW_4.KeyPress, _txtIPAddr_GW_5.KeyPress, _txtIPAddr_GW_6.KeyPress, _txtIPAddr_GW_7.KeyPress, _txtIPAddr_GW_8.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        Call Check_IPAddrData(KeyAscii)

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Also handles the UDP_Addr box, so it takes the same dotted-address filter as the slot IP
    ''' boxes.
    ''' </summary>
    Private Sub txtIPAddr_IP_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtIPAddr_IP.KeyPress, _txtIPAddr_IP_0.KeyPress, _txtIPAddr_IP_1.KeyPress, _txtIPAddr_IP_2.KeyPress, _txtIPAddr_IP_3.KeyPress, _txtIPAddr_IP_4.KeyPress, _txtIPAddr_IP_5.KeyPress, _txtIPAddr_IP_6.KeyPress, _txtIPAddr_IP_7.KeyPress, _txtIPAddr_IP_8.KeyPress, UDP_Addr.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        Call Check_IPAddrData(KeyAscii)

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The per-slot port boxes use the dotted-address filter here, while the leave handler for the
    ''' port boxes later requires the text to parse as hex.
    ''' </summary>
    Private Sub txtIPAddr_Port_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtIPAddr_PORT.KeyPress, _txtIPAddr_PORT_0.KeyPress, _txtIPAddr_PORT_1.KeyPress, _txtIPAddr_PORT_2.KeyPress, _txtIPAddr_PORT_3.KeyPress, _txtIPAddr_PORT_4.KeyPress, _txtIPAddr_PORT_5.KeyPress, _txtIPAddr_PORT_6.KeyPress, _txtIPAddr_PORT_7.KeyPress, _txtIPAddr_PORT_8.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        Call Check_IPAddrData(KeyAscii)

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub txtIPAddr_SUB_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtIPAddr_SUB.KeyPress, _txtIPAddr_SUB_0.KeyPress, _txtIPAddr_SUB_1.KeyPress, _txtIPAddr_SUB_2.KeyPress, _txtIPAddr_SUB_3.KeyPress, _txtIPAddr_SUB_4.KeyPress, _txtIPAddr_SUB_5.KeyPress, _txtIPAddr_SUB_6.KeyPress, _txtIPAddr_SUB_7.KeyPress, _txtIPAddr_SUB_8.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        Call Check_IPAddrData(KeyAscii)

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' After Check_Hex, lowercase a to f are raised to uppercase, so typing "b" enters "B".
    ''' </summary>
    Private Sub txtNewPort_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtNewPort.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txtNewPort.GetIndex(eventSender)

        Call Check_Hex(KeyAscii)
        If (KeyAscii >= Asc("a") And KeyAscii <= Asc("f")) Then
            KeyAscii = Asc(UCase(Chr(KeyAscii)))
        End If

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub txtPort_ComCheck_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtPort_ComCheck.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txtPort_ComCheck.GetIndex(eventSender)

        Call Check_Hex(KeyAscii)
        If (KeyAscii >= Asc("a") And KeyAscii <= Asc("f")) Then
            KeyAscii = Asc(UCase(Chr(KeyAscii)))
        End If

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub txtPort_GW_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtPort_GW.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txtPort_GW.GetIndex(eventSender)

        Call Check_Hex(KeyAscii)
        If (KeyAscii >= Asc("a") And KeyAscii <= Asc("f")) Then
            KeyAscii = Asc(UCase(Chr(KeyAscii)))
        End If

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub txtPort_Port_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtPort_Port.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txtPort_Port.GetIndex(eventSender)

        Call Check_Hex(KeyAscii)
        If (KeyAscii >= Asc("a") And KeyAscii <= Asc("f")) Then
            KeyAscii = Asc(UCase(Chr(KeyAscii)))
        End If

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub txtPort_Sub_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtPort_Sub.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        Call Check_Hex(KeyAscii)
        If (KeyAscii >= Asc("a") And KeyAscii <= Asc("f")) Then
            KeyAscii = Asc(UCase(Chr(KeyAscii)))
        End If

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub txtSubnetMask_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtSubnetMask.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        Call Check_IPAddrData(KeyAscii)

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
End Class
