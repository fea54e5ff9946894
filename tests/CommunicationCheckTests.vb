Imports System.Net
Imports System.Net.Sockets
Imports SWX680.Module1

''' <summary>
''' A slot's communication check, with a listener on 127.0.0.1, port 2B67 (hex), playing the unit.
''' </summary>
Public Class CommunicationCheckTests
    ''' <summary>
    ''' Starts a unit that answers ESC with Answer, then waits for the connection to close.
    ''' </summary>
    Private Function PlayUnit(ByVal Answer() As Byte) As TcpListener
        Dim Listener As New TcpListener(IPAddress.Loopback, &H2B67)
        Listener.Start()
        Task.Run(
            Sub()
                Using Client As TcpClient = Listener.AcceptTcpClient(), Stream As NetworkStream = Client.GetStream()
                    Dim Key(0) As Byte
                    Stream.Read(Key, 0, 1)
                    If Key(0) = 27 Then Stream.Write(Answer, 0, Answer.Length)
                    Stream.Read(Key, 0, 1)
                End Using
            End Sub)
        Return Listener
    End Function

    <Theory>
    <InlineData(New Byte() {27, 13, 10}, "ComCheck Is finished.", "// Pass")>
    <InlineData(New Byte() {65, 66, 67}, "SLOT 1 : Communication Check Error!", "// Error!")>
    Public Sub CommunicationCheck_PassesOnlyWhenTheUnitAnswersEsc(ByVal Answer() As Byte, ByVal Message As String, ByVal Logged As String)
        Dim Unit As TcpListener = PlayUnit(Answer)
        Dim Editor = OpenEditor()
        UseSlot(0, "127.0.0.1")
        ArrTextBox_PORT(0).Text = "2B67"
        ArrButtonCchk(0).Visible = True

        Assert.Equal({Message}, Messages(Sub() ArrButtonCchk(0).PerformClick()))
        Assert.Contains(Logged, Editor.txtLog.Text)
        Unit.Stop()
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

    <Fact>
    Public Sub SendAndReceive_PassStringsThroughTheConnection()
        Dim Unit As TcpListener = PlayUnit({27, 13, 10})
        Dim Editor = OpenEditor()
        Dim Answer As String = Nothing
        Assert.Equal(0S, Comm_Init_Set("127.0.0.1", "2B67"))
        Assert.True(Send(Chr(27)))
        Assert.True(Receive(3, Answer))
        Assert.Equal(Chr(27) & vbCrLf, Answer)
        Editor.WinSock1(socket_no).Close()
        Unit.Stop()
        Editor.Close()
    End Sub
End Class
