Imports CommonLibrary.Logger.ErrorLevel

''' <summary>
''' The ObjectConverter class converts objects to byte arrays for sending them via network
''' </summary>
''' <remarks></remarks>
Public Class ObjectConverter

    ''' <summary>
    ''' Every frame starts with an 8-byte header: the 4 bytes of BitConverter.GetBytes for the Int32
    ''' payload length, followed by 4 zero bytes.
    ''' </summary>
    Public Shared ReadOnly packetLengthSize As Integer = 8

    ''' <summary>
    ''' Serializes with BinaryFormatter, so obj and everything it references must be serializable.
    ''' Any failure is logged at LOG_ERR and gives Nothing.
    ''' </summary>
    Public Shared Function ObjectToByteArray(ByVal obj As Object) As Byte()

        Try
            Dim stream As New System.IO.MemoryStream
            Dim format As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
            format.Serialize(stream, obj)
            Return stream.ToArray()
        Catch ex As Exception
            Console.WriteLine(Now & "Exception caught in process: {0}", ex.ToString())
            Logger.Log(LOG_ERR, "Error - ObjectToByteArray " & ex.ToString())
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Reverses ObjectToByteArray with the type filter below in place. A rejected type or corrupt
    ''' data is logged and gives Nothing.
    ''' </summary>
    Public Shared Function ByteArrayToObject(ByVal data As Byte()) As Object

        Try
            Dim stream As New System.IO.MemoryStream(data)
            Dim format As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
            format.Binder = New SnapshotBinder
            Dim dataItem As Object = format.Deserialize(stream)
            Return dataItem
        Catch ex As Exception
            Console.WriteLine(Now & "BUG - Exception caught in process: {0}", ex.ToString())
            Logger.Log(LOG_ERR, "Error - ByteArrayToObject " & ex.ToString())
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Lets through only the types that the sent objects are made of: this library's own, lists
    ''' and arrays of them, and the ManagementObject field of clsWMI. Any other type fails.
    ''' </summary>
    Private Class SnapshotBinder
        Inherits System.Runtime.Serialization.SerializationBinder

        Public Overrides Function BindToType(ByVal assemblyName As String, ByVal typeName As String) As Type
            ' Passing True makes a type that cannot be loaded throw here, and ByteArrayToObject
            ' catches that like any other failure.
            Dim found As Type = Type.GetType(typeName & ", " & assemblyName, True)
            If Allowed(found) Then Return found
            Throw New System.Runtime.Serialization.SerializationException("Type not allowed: " & typeName)
        End Function

        Private Shared Function Allowed(ByVal type As Type) As Boolean
            ' Arrays and List(Of T) are unwrapped recursively, so a List of String arrays is
            ' accepted, while other generic collections fail.
            If type.IsArray Then Return Allowed(type.GetElementType())
            If type.IsGenericType AndAlso type.GetGenericTypeDefinition() Is GetType(List(Of )) Then Return Allowed(type.GetGenericArguments()(0))
            Return type.IsPrimitive OrElse type Is GetType(String) OrElse type Is GetType(System.Management.ManagementObject) OrElse type.Assembly Is GetType(ObjectConverter).Assembly
        End Function
    End Class

    ''' <summary>
    ''' Accumulates the frames built by Unite(Byte()), one after another.
    ''' </summary>
    Private DataString_ As New ByteBuffer

    Private ControlLen As Integer = 0
    Private buffer As ByteBuffer

    Public ReadOnly Property DataString() As ByteBuffer
        Get
            Return DataString_
        End Get
    End Property

    Public Sub Unite(ByVal obj As Object)

        Dim stringadaserializzare As String = obj.GetType().ToString()
        Dim len As Integer = stringadaserializzare.Length
    End Sub

    Public Sub Unite(ByVal data As Byte())

        Dim packetlen(packetLengthSize - 1) As Byte
        For i As Integer = 1 To packetlen.Length - 1
            packetlen(i) = 0
        Next

        Dim tmp() As Byte = System.BitConverter.GetBytes(CInt(data.Length))
        Array.Copy(tmp, 0, packetlen, 0, tmp.Length)

        ' Header and payload are joined with ByteBuffer's + operator, so each call appends one
        ' length-prefixed frame.
        DataString_ = DataString_ + packetlen + data

    End Sub

    ''' <summary>
    ''' Pass each received chunk in order. A payload comes back once all its bytes have arrived,
    ''' otherwise Nothing. At most one payload is returned per call, so if a chunk holds frames of 5
    ''' and 3 bytes, the second frame stays in buffer until a later call. A chunk with no data
    ''' resets the state.
    ''' </summary>
    Public Function riassembla(ByVal varstring As ByteBuffer) As ByteBuffer


        If varstring.Data Is Nothing Then
            buffer = Nothing 'RESET
            ControlLen = 0
            Console.WriteLine(Now & "Reset Buffer")
            Return Nothing
        End If

        buffer += varstring

        ' ControlLen 0 means the next frame's header has not been read yet. Once it is read, the 8
        ' header bytes are dropped from buffer.
        If ControlLen <= 0 Then
            If buffer.Length >= packetLengthSize Then

                ControlLen = System.BitConverter.ToInt32(buffer.GetSubPart(0, packetLengthSize).Data, 0)
                buffer = buffer.GetSubPart(packetLengthSize)

            Else

                Return Nothing

            End If
        End If

        If buffer.Length >= ControlLen Then

            Dim Parta = buffer.GetSubPart(0, ControlLen)
            buffer = buffer.GetSubPart(ControlLen)
            ControlLen = 0
            Return Parta

        End If

        Return Nothing

    End Function

End Class
