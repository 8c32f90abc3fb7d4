''' <summary>
''' Wraps a byte array and builds new buffers from it: GetSubPart copies a range into a fresh array,
''' and the two + operators join a buffer with another buffer or a raw array into a new one. The
''' constructor stores the given array reference, so a buffer sees later changes made to that array.
''' </summary>
Public Class ByteBuffer
    Private data_() As Byte

    Public Sub New()
        data_ = Nothing
    End Sub

    Public Sub New(ByVal values() As Byte)
        data_ = values
    End Sub

    Public Function GetSubPart(ByVal start As Integer, ByVal length As Integer) As ByteBuffer
        Dim buffer(length - 1) As Byte
        Array.Copy(data_, start, buffer, 0, buffer.Length)
        Dim cn As New ByteBuffer(buffer)
        Return cn
    End Function

    Public Function GetSubPart(ByVal start As Integer) As ByteBuffer
        ' Takes everything from start to the end; on a 5-byte buffer, GetSubPart(2) copies bytes 2
        ' to 4 into a 3-byte buffer.
        Return GetSubPart(start, data_.Length - start)
    End Function

    Public ReadOnly Property Data() As Byte()
        Get
            Return data_
        End Get
    End Property

    Public ReadOnly Property Length() As Integer
        Get
            Return data_.Length
        End Get
    End Property

    Public Shared Operator +(ByVal cn1 As ByteBuffer, ByVal cn2 As ByteBuffer) As ByteBuffer
        Dim cnData As Object = Nothing
        ' Reading Data on a Nothing cn1 throws, and the empty Catch leaves cnData as Nothing, so
        ' both cases take the branch below, which reuses cn2's array without copying it.
        Try
            cnData = cn1.Data
        Catch e As Exception
        End Try
        If cn1 Is Nothing Or cnData Is Nothing Then
            Dim cn As New ByteBuffer(cn2.data_)
            Return cn
        End If


        Dim buffer(cn1.Length + cn2.Length - 1) As Byte
        System.Array.Copy(cn1.data_, buffer, cn1.Length)
        System.Array.Copy(cn2.data_, 0, buffer, cn1.Length, cn2.Length)

        Dim ret As New ByteBuffer(buffer)
        Return ret
    End Operator

    Public Shared Operator +(ByVal cn1 As ByteBuffer, ByVal cn2() As Byte) As ByteBuffer

        If cn1 Is Nothing OrElse cn1.data_ Is Nothing Then
            Dim cn As New ByteBuffer(cn2)
            Return cn
        End If

        Dim buffer(cn1.data_.Length + cn2.Length - 1) As Byte
        System.Array.Copy(cn1.data_, buffer, cn1.data_.Length)
        System.Array.Copy(cn2, 0, buffer, cn1.data_.Length, cn2.Length)

        Dim result As New ByteBuffer(buffer)
        Return result
    End Operator

End Class
