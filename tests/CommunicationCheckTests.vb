Imports System.Net
Imports System.Net.Sockets
Imports SWX680.Module1

''' <summary>
''' A slot's communication check, with a listener on 127.0.0.1, port 2B67 (hex), playing the unit.
''' </summary>
Public Class CommunicationCheckTests
    <Fact>
    Public Sub CommunicationCheck_WithAUnitThatAnswersEsc_LogsPass()
        Dim Listener As New TcpListener(IPAddress.Loopback, &H2B67)
        Listener.Start()
        Dim Unit As Task = Task.Run(
            Sub()
                Using Client As TcpClient = Listener.AcceptTcpClient(), Stream As NetworkStream = Client.GetStream()
                    Dim Key(0) As Byte
                    Stream.Read(Key, 0, 1)
                    If Key(0) = 27 Then Stream.Write({27, 13, 10}, 0, 3)
                    Stream.Read(Key, 0, 1)
                End Using
            End Sub)
        Dim Editor = OpenEditor()
        UseSlot(0, "127.0.0.1")
        ArrTextBox_PORT(0).Text = "2B67"
        ArrButtonCchk(0).Visible = True

        Assert.Equal({"ComCheck Is finished."}, Messages(Sub() ArrButtonCchk(0).PerformClick()))
        Assert.Contains("// Pass", Editor.txtLog.Text)
        Assert.True(Unit.Wait(5000))
        Listener.Stop()
        Editor.Close()
    End Sub

    <Fact>
    Public Sub CommunicationCheck_AgainstAPortNothingListensOn_LogsErrorAndSaysSo()
        Dim Editor = OpenEditor()
        UseSlot(0, "127.0.0.1")
        ArrTextBox_PORT(0).Text = "2B68"
        ArrButtonCchk(0).Visible = True

        Assert.Equal({"SLOT 1 : Communication Check Error!"}, Messages(Sub() ArrButtonCchk(0).PerformClick()))
        Assert.Contains("// Error!", Editor.txtLog.Text)
        Editor.Close()
    End Sub
End Class
