''' <summary>
''' Delegate signatures for client connect and disconnect, received objects and received raw data,
''' each identified by an integer client id.
''' </summary>
Public Class Declarations

    Public Delegate Sub ClientConnect(ByVal clientId As Integer)
    Public Delegate Sub ClientDisconnect(ByVal clientId As Integer)
    Public Delegate Sub ObjectReceived(ByVal obj As Object, ByVal clientId As Integer)
    Public Delegate Sub DataReceived(ByVal data As Byte(), ByVal clientId As Integer)

End Class
