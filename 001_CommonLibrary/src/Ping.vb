''' <summary>
''' Empty serializable class whose instances carry no data, only their type.
''' </summary>
<Serializable()> _
Public Class Ping
End Class
