Imports System.Net
Imports System.Net.Sockets
Imports SWX680.Module1

''' <summary>
''' A slot's communication check, with a listener on 127.0.0.1, port AB67 (hex), playing the unit.
''' </summary>
Public Class CommunicationCheckTests
    ''' <summary>
    ''' Starts a unit that answers each ESC with the next of Answers, then waits for the connection to close.
    ''' </summary>
    Private Function PlayUnit(ByVal ParamArray Answers() As String) As TcpListener
        ' The listener is bound to loopback on &HAB67, while the tests type "AB67" into the port
        ' box, so a connection reaches this unit only if the editor reads that box as hexadecimal.
        Dim Listener As New TcpListener(IPAddress.Loopback, &HAB67)
        Listener.Start()
        ' The unit runs on a pool thread so the test thread stays free to click the button and
        ' pump the message boxes; the listener goes back to the caller at once, and the caller
        ' stops it.
        Task.Run(
            Sub()
                Using Client As TcpClient = Listener.AcceptTcpClient(), Stream As NetworkStream = Client.GetStream()
                    Dim Key(0) As Byte
                    For Each Answer In Answers
                        ' Each answer costs one one-byte read, and it is written only when that
                        ' byte is 27 (ESC); any other byte still uses the answer up, so it
                        ' shortens the unit's script.
                        Stream.Read(Key, 0, 1)
                        ' Answer.Length counts characters, which equals the ASCII byte count for
                        ' these answers; an empty answer writes nothing, so the editor's wait for
                        ' that try gets no reply.
                        If Key(0) = 27 Then Stream.Write(Text.Encoding.ASCII.GetBytes(Answer), 0, Answer.Length)
                    Next
                    ' This last read blocks until the editor sends another byte or closes the
                    ' socket, so the connection stays open for as long as the editor holds it.
                    Stream.Read(Key, 0, 1)
                End Using
            End Sub)
        Return Listener
    End Function

    ''' <summary>
    ''' The unit gets two tries, each waiting half a second for the answer.
    ''' </summary>
    <Theory>
    <InlineData(New String() {ChrW(27) & vbCrLf}, "ComCheck Is finished.", "// Pass")>
    <InlineData(New String() {"ABC", ChrW(27) & vbCrLf}, "ComCheck Is finished.", "// Pass")>
    <InlineData(New String() {"ABC", "ABC"}, "SLOT 1 : Communication Check Error!", "// Error!")>
    <InlineData(New String() {"", ""}, "SLOT 1 : Can not Connected", "// Error!")>
    Public Sub CommunicationCheck_PassesOnlyWhenTheUnitAnswersEscWithinItsTries(ByVal Answers() As String, ByVal Message As String, ByVal Logged As String)
        Dim Unit As TcpListener = PlayUnit(Answers)
        ' Two tries of 500 ms each, traced: with {"ABC", ESC+CRLF} the first try gets "ABC" and
        ' the second gets ESC, so the check passes; with {"ABC","ABC"} both tries fail; with two
        ' empty answers a different message, "Can not Connected", is expected.
        Dim Editor = OpenEditor("IPE_RESET_RETRY/NORMAL", "2", "IPE_TIMEOUT/RESET", "500")
        UseSlot(0, "127.0.0.1")
        ArrTextBox_PORT(0).Text = "AB67"
        ' PerformClick raises Click only when the button can be selected, which needs it to be
        ' visible.
        ArrButtonCchk(0).Visible = True

        ' Exactly one message box is expected; Messages closes each box as it appears, which lets
        ' the click return.
        Assert.Equal({Message}, Messages(Sub() ArrButtonCchk(0).PerformClick()))
        Assert.Contains(Logged, Editor.txtLog.Text)
        Unit.Stop()
        Editor.Close()
    End Sub

    <Fact>
    Public Sub CommunicationCheck_AgainstAPortNothingListensOn_LogsErrorAndSaysSo()
        Dim Editor = OpenEditor()
        UseSlot(0, "127.0.0.1")
        ' Nothing here listens on &H2B68, so the connection is expected to fail and be logged as
        ' an error.
        ArrTextBox_PORT(0).Text = "2B68"
        ArrButtonCchk(0).Visible = True

        Assert.Equal({"SLOT 1 : Communication Check Error!"}, Messages(Sub() ArrButtonCchk(0).PerformClick()))
        Assert.Contains("// Error!", Editor.txtLog.Text)
        Editor.Close()
    End Sub

    <Fact>
    Public Sub SendAndReceive_PassStringsThroughTheConnection()
        Dim Unit As TcpListener = PlayUnit(ChrW(27) & vbCrLf)
        Dim Editor = OpenEditor()
        Dim Answer As String = Nothing
        ' 0S is the success value this test expects from Comm_Init_Set; Send and Receive then go
        ' through the socket it opened, which the test later reaches through socket_no.
        Assert.Equal(0S, Comm_Init_Set("127.0.0.1", "AB67"))
        Assert.True(Send(Chr(27)))
        Assert.True(Receive(3, Answer))
        ' The unit's single answer must come back whole as ESC, CR, LF.
        Assert.Equal(Chr(27) & vbCrLf, Answer)
        ' Closing the editor's socket first lets the unit's final read return, so its Using block
        ' ends before the listener stops.
        Editor.WinSock1(socket_no).Close()
        Unit.Stop()
        Editor.Close()
    End Sub
End Class
