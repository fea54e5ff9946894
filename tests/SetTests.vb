Imports System.Net
Imports System.Net.Sockets
Imports SWX680.Module1

''' <summary>
''' Set and Set All, with the broadcast address set to 127.0.0.1 and a UdpClient on port 9000 playing the
''' units.
''' </summary>
Public Class SetTests
    Private Const Slot1 As String = "D0-0A-AB-01-23-45127.000.000.0011000255.255.255.000127.000.000.001"

    Private Function OpenWithSlot1() As frmIP_Editor2
        ' The broadcast address setting points the datagram at loopback, where the test's
        ' UdpClient listens on port 9000.
        Dim Editor = OpenEditor("IPE_UDP_Broadcast/Address", "127.0.0.1")
        UseSlot(0, "127.0.0.1")
        ArrTextBox_MCAddr(0).Text = "012"
        ArrTextBox_MCAddrL(0).Text = "345"
        ArrTextBox_GW(0).Text = "127.0.0.1"
        Return Editor
    End Function

    Private Function Received(ByVal Unit As UdpClient) As String
        Dim From As IPEndPoint = Nothing
        ' A one-second receive timeout makes a missing datagram fail the test with a socket error
        ' instead of hanging it.
        Unit.Client.ReceiveTimeout = 1000
        Return Text.Encoding.ASCII.GetString(Unit.Receive(From))
    End Function

    <Fact>
    Public Sub Set_SendsTheSlotsCommand_ThenPingsIt()
        ' The unit is bound before the editor opens so that the datagram sent on click finds a
        ' listener.
        Using Unit As New UdpClient(New IPEndPoint(IPAddress.Loopback, 9000))
            Dim Editor = OpenWithSlot1()
            Assert.Empty(Messages(Sub() ArrButtonSet(0).PerformClick()))
            Assert.Equal(Slot1, Received(Unit))
            Dim Log As String = Editor.txtLog.Text
            ' The success line must exist and come before the finish line; an IndexOf of -1 falls
            ' below the range's lower bound 0.
            Assert.InRange(Log.IndexOf("Set command is Success"), 0, Log.IndexOf("<SLOT 1:  IP(127.0.0.1)> is Set Finished"))
            Editor.Close()
        End Using
    End Sub

    <Theory>
    <InlineData(False, "127.0.0.1", "Check box is Not Checked!")>
    <InlineData(True, "", "SLOT1 : IP Address Error!")>
    Public Sub Set_OnAnUntickedSlotOrABoxOfFewerThanFourParts_SaysSoAndSendsNothing(ByVal Ticked As Boolean, ByVal Gateway As String, ByVal Message As String)
        ' An empty gateway has fewer than four parts, so slot 1 is refused with "IP Address
        ' Error!", like an unticked slot, and the log must end with "Error".
        Using Unit As New UdpClient(New IPEndPoint(IPAddress.Loopback, 9000))
            Dim Editor = OpenWithSlot1()
            ArrCheckBox(0).Checked = Ticked
            ArrTextBox_GW(0).Text = Gateway
            Assert.Equal({Message}, Messages(Sub() ArrButtonSet(0).PerformClick()))
            Assert.EndsWith("Error" & vbNewLine, Editor.txtLog.Text)
            ' Available reads 0 when no datagram is queued, so nothing may have been sent.
            Assert.Equal(0, Unit.Available)
            Editor.Close()
        End Using
    End Sub

    <Fact>
    Public Sub SetAll_SendsTheTickedSlotsInOneDatagram_LeavingOutABoxOfFewerThanFourParts_ThenPingsEach()
        Using Unit As New UdpClient(New IPEndPoint(IPAddress.Loopback, 9000))
            Dim Editor = OpenWithSlot1()
            UseSlot(2, "127.0.0.3")
            ArrTextBox_MCAddr(2).Text = "678"
            ArrTextBox_MCAddrL(2).Text = "9AB"
            ArrTextBox_GW(2).Text = "127.0.0.3"
            UseSlot(4, "127.0.0.5")
            ArrTextBox_GW(4).Text = ""
            Assert.Equal({"SLOT5 : IP Address Error!"}, Messages(Sub() Editor.cmdAllSet_IP.PerformClick()))
            Assert.Equal(Slot1 & "D0-0A-AB-67-89-AB127.000.000.0031000255.255.255.000127.000.000.003", Received(Unit))
            ' The refused slot must also be unticked.
            Assert.False(ArrCheckBox(4).Checked)
            Dim Total As String = Editor.txtLog.Text.Substring(Editor.txtLog.Text.IndexOf("Total RESULT"))
            ' The summary must report both good slots as set finished.
            Assert.Contains("<SLOT 1:  IP(127.0.0.1)> is Set Finished", Total)
            Assert.Contains("<SLOT 3:  IP(127.0.0.3)> is Set Finished", Total)
            Editor.Close()
        End Using
    End Sub
End Class
