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
    End Sub

End Class
