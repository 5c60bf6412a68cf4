Public Class formMap
    Inherits Form
    Public Event evDataShape(ByVal name As String, ByVal x1 As Single, ByVal y1 As Single, ByVal x2 As Single, ByVal y2 As Single, ByVal radius As Single, ByVal vertex As Integer, ByVal poly() As Single)
    Public Event evPassPoint(ByVal nmb As Integer)

    Public Sub ReceiveArrayFromBase(ByVal punti() As clsArray.latlng)
    End Sub
End Class
