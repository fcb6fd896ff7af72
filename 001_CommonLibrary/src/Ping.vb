''' <summary>
''' An empty serializable class, so BinaryFormatter can send it with no payload fields.
''' </summary>
<Serializable>
Public Class Ping
End Class
