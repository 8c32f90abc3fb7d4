Public Interface ISocket
    'Events
    Event OnDataReceived As Declarations.DataReceived

    ' Function ISocketClient.SendData 
    Sub SendRawData(ByVal data() As Byte)

    ' Function ISocketClient.SendData
    Sub SendObject(ByVal obj As Object)

    ' Function ISocketClient.Connect
    Function Connect(ByVal name As String, ByVal port As String) As Boolean

    ' Function ISocketClient.Disconnect
    Sub Disconnect()

    ' Function ISocketClient.WaitForData
    Sub WaitForData()

    ' Function ISocketClient.WaitForData
    Sub InternalOnDataReceived(ByVal ar As IAsyncResult)

    Function StatusConnection()

End Interface
