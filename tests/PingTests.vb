Imports System.Text.RegularExpressions
Imports SWX680.Module1

''' <summary>
''' Ping and Ping All through the slots' buttons, with ComSpec naming the stand-in for cmd.exe.
''' </summary>
Public Class PingTests
    <Fact>
    Public Sub Ping_OnATickedSlot_LogsTheRepliesAndSuccess_AndNotTheLastPingsAgain()
        Dim Editor = OpenEditor()
        UseSlot(0, "127.0.0.1")
        ' A ping of a ticked slot with a good address must show no message box and end the log
        ' with the success line.
        Assert.Empty(Messages(Sub() ArrButtonPing(0).PerformClick()))
        Assert.Contains("Reply from 127.0.0.1", Editor.txtLog.Text)
        Assert.EndsWith("Result(Ping command) : Success" & vbCrLf, Editor.txtLog.Text)

        ArrButtonPing(0).PerformClick()
        ' Cutting the log at the last "<SLOT 1 : Ping" keeps only the second run, which must hold
        ' exactly four "TTL=" replies, so the first run's replies are not logged again.
        Dim Second As String = Editor.txtLog.Text.Substring(Editor.txtLog.Text.LastIndexOf("<SLOT 1 : Ping"))
        Assert.Equal(4, Regex.Matches(Second, "TTL=").Count)
        Editor.Close()
    End Sub

    <Theory>
    <InlineData(True, "300.1.2.3", "SLOT1 : IP Address Error!")>
    <InlineData(False, "127.0.0.1", "CheckBox is Not Checked!")>
    Public Sub Ping_WithABadIPAddressOrOnAnUntickedSlot_SaysSoAndFails(ByVal Ticked As Boolean, ByVal IPAddress As String, ByVal Message As String)
        ' 300 is outside an octet's 0 to 255, and an unticked slot is refused; each case expects
        ' one message and a log ending in Fail.
        Dim Editor = OpenEditor()
        ArrCheckBox(0).Checked = Ticked
        ArrTextBox_IP(0).Text = IPAddress
        Assert.Equal({Message}, Messages(Sub() ArrButtonPing(0).PerformClick()))
        Assert.EndsWith("Result(Ping command) : Fail" & vbCrLf, Editor.txtLog.Text)
        Editor.Close()
    End Sub

    <Fact>
    Public Sub PingAll_PingsEachTickedSlot_AndSumsThemUp()
        Dim Editor = OpenEditor()
        UseSlot(0, "127.0.0.1")
        UseSlot(1, "127.0.0.2")
        Editor.cmdAllPing.PerformClick()
        ' Everything from "Total RESULT" on is the summary; it must count both ticked slots as
        ' successes, naming index 1 as SLOT 2.
        Dim Total As String = Editor.txtLog.Text.Substring(Editor.txtLog.Text.IndexOf("Total RESULT"))
        Assert.Equal(2, Regex.Matches(Total, "Ping command: Success").Count)
        Assert.Contains("<SLOT 2:  IP(127.0.0.2)>  Ping command: Success", Total)
        Editor.Close()
    End Sub
End Class
