''' <summary>Objects framed as an 8-byte length then BinaryFormatter bytes, reassembled across packets.</summary>
Public Class FramingTests

    Private Shared Function Frames(ParamArray objects() As Object) As Byte()
        Dim converter As New ObjectConverter
        For Each obj As Object In objects
            converter.Unite(ObjectConverter.ObjectToByteArray(obj))
        Next
        Return converter.DataString.Data
    End Function

    Private Shared Function Packet(stream() As Byte, start As Integer, length As Integer) As ByteBuffer
        Return New ByteBuffer(stream).GetSubPart(start, length)
    End Function

    <Fact>
    Public Sub AnObjectSplitAcrossPacketsIsReassembled()
        Dim stream() As Byte = Frames(New PCData.Uninstall("/opt/tool/uninstall", "True", "PC-1"), New Ping)
        Dim length As Integer = BitConverter.ToInt32(stream, 0)
        Dim receiver As New ObjectConverter

        ' The length arrives in two packets, the body in two more; the last also starts the next object.
        Assert.Null(receiver.riassembla(Packet(stream, 0, 3)))
        Assert.Null(receiver.riassembla(Packet(stream, 3, 5)))
        Assert.Null(receiver.riassembla(Packet(stream, 8, length \ 2)))
        Dim whole As ByteBuffer = receiver.riassembla(Packet(stream, 8 + length \ 2, length - length \ 2 + 5))
        Dim uninstall As PCData.Uninstall = ObjectConverter.ByteArrayToObject(whole.Data)
        Assert.Equal("/opt/tool/uninstall", uninstall.Uninstallation_String)
        Assert.Equal("PC-1", uninstall.Computer)

        Dim rest As ByteBuffer = receiver.riassembla(New ByteBuffer(stream).GetSubPart(8 + length + 5))
        Assert.IsType(Of Ping)(ObjectConverter.ByteArrayToObject(rest.Data))
    End Sub

    <Fact>
    Public Sub AResetDropsAPartObject()
        Dim stream() As Byte = Frames(New Ping)
        Dim receiver As New ObjectConverter
        Assert.Null(receiver.riassembla(Packet(stream, 0, 10)))
        Assert.Null(receiver.riassembla(New ByteBuffer(Nothing)))
        Assert.IsType(Of Ping)(ObjectConverter.ByteArrayToObject(receiver.riassembla(New ByteBuffer(stream)).Data))
        Assert.Null(ObjectConverter.ByteArrayToObject(Packet(stream, 8, 10).Data))
        ' Only the library's own objects are read back: another type, such as a Uri, is refused.
        Assert.Null(ObjectConverter.ByteArrayToObject(ObjectConverter.ObjectToByteArray(New Uri("http://example.org/"))))
    End Sub

    <Fact>
    Public Sub TwoObjectsInOneSendAreBothRaised()
        FreshDatabase.Open()
        Dim server As New SocketServerWMI
        Dim received As New Concurrent.BlockingCollection(Of Object)
        AddHandler server.OnObjectReceived, Sub(obj, connectionNumber) received.Add(obj)
        server.Listen(18889)
        Dim stream() As Byte = Frames(New PCData.Uninstall("/opt/tool/uninstall", "True", "PC-1"), New Ping)
        Using client As New Net.Sockets.TcpClient("127.0.0.1", 18889)
            client.GetStream().Write(stream, 0, stream.Length)
            Dim first As Object = Nothing, second As Object = Nothing
            Assert.True(received.TryTake(first, 10000), "no object was raised")
            Assert.IsType(Of PCData.Uninstall)(first)
            Assert.True(received.TryTake(second, 10000), "the second object of the send was not raised")
            Assert.IsType(Of Ping)(second)
        End Using
    End Sub

End Class
