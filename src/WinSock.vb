Imports System.Net.Sockets
Imports System.Text

''' <summary>
''' TCP client for the communication check. Comm_Init_Set connects it and waits on DoEvents until
''' CtlState is Connected; Send and Receive then pass strings through SendData and GetData.
''' </summary>
Friend Class WinSock
    Public Const Protocol_Tcp As Integer = 0

    Public Enum States
        Closed
        Connected
    End Enum

    Public Protocol As Integer
    Public RemoteHost As String
    Public RemotePort As Integer
    Private Client As TcpClient

    Public Sub New(ByVal Protocol As Integer, ByVal Index As Integer)
        Me.Protocol = Protocol
    End Sub

    ''' <summary>
    ''' Starts connecting and returns at once; CtlState turns Connected when the connection is made.
    ''' </summary>
    Public Sub Connect()
        Client = New TcpClient
        Client.ConnectAsync(RemoteHost, RemotePort)
    End Sub

    Public ReadOnly Property CtlState As States
        Get
            If Client IsNot Nothing AndAlso Client.Connected Then Return States.Connected
            Return States.Closed
        End Get
    End Property

    Public ReadOnly Property BytesReceived As Integer
        Get
            Return Client.Available
        End Get
    End Property

    ''' <summary>
    ''' Takes all the waiting bytes as a string.
    ''' </summary>
    Public Sub GetData(ByRef Data As String, ByVal Type As Integer, ByVal MaxLen As Integer)
        Dim Buffer(Client.Available - 1) As Byte
        If Buffer.Length > 0 Then Client.Client.Receive(Buffer)
        Data = Encoding.Default.GetString(Buffer)
    End Sub

    ''' <summary>
    ''' Sends the string's bytes, then sets Winsock_Complete, which Module1.Send waits for.
    ''' </summary>
    Public Sub SendData(ByVal Data As String)
        Client.Client.Send(Encoding.Default.GetBytes(Data))
        Winsock_Complete = True
    End Sub

    Public Sub Close()
        Client.Close()
        Client = Nothing
    End Sub
End Class
