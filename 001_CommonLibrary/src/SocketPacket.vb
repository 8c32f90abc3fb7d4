Imports System.Net.Sockets

Public Class SocketPacket

    Protected currentSocket_ As Socket
    Public ReadOnly Property Socket() As Socket
        Get
            Return currentSocket_
        End Get
    End Property

    Protected connectionNumber_ As Integer
    Public ReadOnly Property ConnectionNumber() As Integer
        Get
            Return connectionNumber_
        End Get
    End Property

    ''' <summary>
    ''' Each instance allocates its own 1,048,576-byte buffer, and Data returns this same array, not
    ''' a copy.
    ''' </summary>
    Protected dataBuffer_() As Byte = New Byte(1024 * 1024 - 1) {}
    Public ReadOnly Property Data() As Byte()
        Get
            Return dataBuffer_
        End Get
    End Property

    ''' <summary>
    ''' Only stores the socket and the connection number for the read-only properties. It does not
    ''' touch the socket.
    ''' </summary>
    Public Sub New(ByVal socket As Socket, ByVal connectionNumber As Integer)
        Try
            currentSocket_ = socket
            connectionNumber_ = connectionNumber
        Catch error_ As Exception
        End Try
    End Sub

End Class
