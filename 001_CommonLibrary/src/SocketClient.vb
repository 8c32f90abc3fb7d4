Imports System
Imports System.Net
Imports System.Net.Sockets
Imports CommonLibrary.SocketServer

Public Class SocketClient


    ''' Class representing a SocketPacket
    Public Class SocketPacket
        Protected thisSocket_ As Socket
        ''' <summary>
        ''' The upper bound is 1048576, so the buffer holds 1048577 bytes. This is the most one
        ''' BeginReceive can deliver, and WaitForData allocates a new one for every receive.
        ''' </summary>
        Protected dataBuffer_(1048576) As Byte
        Protected connectionID_ As Integer

        Public ReadOnly Property ThisSocket() As Socket
            Get
                Return thisSocket_
            End Get
        End Property

        Public ReadOnly Property DataBuffer() As Byte()
            Get
                Return dataBuffer_
            End Get
        End Property

        Public ReadOnly Property ConnectionID() As Integer
            Get
                Return connectionID_
            End Get
        End Property


        Public Sub New(ByVal socket As Socket)
            thisSocket_ = socket
        End Sub

    End Class
    'fine sottoclasse socket

    Public OnDataReceived As Declarations.DataReceived = Nothing

    Dim m_dataBuffer() As Byte
    Dim m_result As IAsyncResult
    Public m_pfnCallBack As AsyncCallback
    Public m_clientSocket As Socket
    Dim richTextTxMessage As String
    Dim richTextRxMessage As String


    ' costruttore
    Public Sub New()

    End Sub

    ' Funzione per verificare la connessione.
    Public Function StatusConnection()

        ' Reads the socket that Connect creates. Disconnect sets it back to Nothing, so call this
        ' only while a socket exists.
        Return m_clientSocket.Connected()

    End Function

    ' Funzione per connetersi.
    Public Function Connect(ByVal ip As String, ByVal port As String) As Boolean

        If ip = "" Then
            Throw New System.ArgumentException("Ip can't be null")
        End If

        ' port is a String and is converted to a number for the comparison. For example "8080"
        ' passes, "0" raises ArgumentException, and non-numeric text fails in the conversion
        ' before either check.
        If (port) < 1 Or (port) > 65535 Then
            Throw New System.ArgumentException("Port range error")

        End If

        Try
            m_clientSocket = New Socket(AddressFamily.InterNetwork, SocketType.Stream, ProtocolType.Tcp)
            ' IPAddress.Parse accepts only a literal address, not a host name. Its FormatException
            ' is not a SocketException, so it escapes this Try.
            m_clientSocket.Connect(New IPEndPoint(IPAddress.Parse(ip), port))


            ' These timeouts bound only the synchronous Send calls here. The asynchronous receive
            ' started by WaitForData is not limited by ReceiveTimeout.
            m_clientSocket.SendTimeout = 3000
            m_clientSocket.ReceiveTimeout = 3000


            ' Arms the receive loop right after connecting, so replies that arrive before any
            ' SendObject are still delivered to OnDataReceived.
            If m_clientSocket.Connected Then
                WaitForData()
            End If


        Catch se As SocketException
            ' The closed socket stays in m_clientSocket, so StatusConnection reads it afterwards
            ' instead of failing on Nothing.
            m_clientSocket.Close()
            Return False
        End Try
        Return True
    End Function
    'fine connect

    ' Funzione per inviare i parametri
    Public Sub SendObject(ByVal obj As Object)

        Dim b(), Lb(), Bb() As Byte

        'serial oggetto
        b = CommonLibrary.ObjectConverter.ObjectToByteArray(obj)


        ' BitConverter gives the 4 bytes of the Integer in machine byte order. They are copied
        ' into a zero-filled array of packetLengthSize bytes, so a 300-byte payload yields a
        ' prefix whose first 4 bytes encode 300. Array.Copy throws if packetLengthSize is under 4.
        Bb = BitConverter.GetBytes(b.Length)

        ReDim Lb(CommonLibrary.ObjectConverter.packetLengthSize - 1)
        Array.Copy(Bb, Lb, Bb.Length)

        'serial lunghezza
        SendRawData(Lb)

        ' The length prefix must go out first as a separate Send, because the receiving
        ' ObjectConverter uses it to know where the payload ends.
        SendRawData(b)

    End Sub
    'fine send

    ' Funzione per inviare la risposta
    Public Sub SendRawData(ByVal data() As Byte)
        Try

            ' With no socket, the data is silently dropped rather than raising an error.
            If Not m_clientSocket Is Nothing Then
                m_clientSocket.Send(data)
            End If

        Catch se As SocketException
            Throw

        End Try
    End Sub
    'fine sendRaw


    'Funzione per aspettare la risposta
    Public Sub WaitForData()

        Try
            ' The callback delegate is created once and reused by every later receive.
            If m_pfnCallBack Is Nothing Then
                m_pfnCallBack = New AsyncCallback(AddressOf InternalOnDataReceived)
            End If
            Dim packet As New SocketPacket(m_clientSocket)
            m_result = m_clientSocket.BeginReceive(packet.DataBuffer, 0, packet.DataBuffer.Length, SocketFlags.None, m_pfnCallBack, packet)
        Catch se As SocketException

        End Try

    End Sub
    'fine aspetta


    Public Sub InternalOnDataReceived(ByVal asyn As IAsyncResult)
        Try
            Dim socketData As SocketPacket = asyn.AsyncState
            ' EndReceive returns the number of bytes read. 0 means the peer closed the connection,
            ' so the socket is closed and the loop stops.
            Dim iRx As Integer = socketData.ThisSocket.EndReceive(asyn)
            If iRx = 0 Then
                socketData.ThisSocket.Close()
                Exit Sub
            End If
            If Not OnDataReceived Is Nothing Then
                ' Only the bytes actually received are handed on. For example, iRx = 120 gives a
                ' 120-element copy, indices 0 to 119.
                Dim data(iRx - 1) As Byte
                Array.Copy(socketData.DataBuffer, data, data.Length)
                OnDataReceived.Invoke(data, Nothing)
            End If
            ' Re-arms the next receive, keeping one outstanding BeginReceive per socket. Once
            ' Disconnect closes the socket, the pending callback ends with ObjectDisposedException
            ' and the loop stops.
            WaitForData()

        Catch se As ObjectDisposedException
            Debugger.Log(0, "1", "\nOnDataReceived: Socket has been closed\n")
        Catch se As SocketException

        End Try


    End Sub

    ' Funzione per disconnettersi
    Public Sub Disconnect()
        If Not m_clientSocket Is Nothing Then
            m_clientSocket.Close()
            m_clientSocket = Nothing
        End If

    End Sub

End Class
'fine Classe socket clientsocket
