#Region "Delegate"
''' <summary>
''' Callback signatures shared by the socket classes. SocketClient passes Nothing as the integer
''' argument of DataReceived, so it arrives as 0.
''' </summary>
Public Interface Declarations
    Delegate Sub ClientConnect(ByVal nTotConnection As Integer)
    Delegate Sub ClientDisconnect(ByVal nTotConnection As Integer)
    Delegate Sub DataReceived(ByVal data() As Byte, ByVal nTotConnectionToRec As Integer)
    Delegate Sub ObjectReceived(ByVal obj As Object, ByVal nTotConnectionToRec As Integer)
End Interface
#End Region
