''' <summary>
''' A list of map points, as the trace and the polygon geofence pass them between formBase and
''' formMap.
''' </summary>
Public Class clsArray
    Public Structure latlng
        Public mlat As Double
        Public mlng As Double
    End Structure

    Public polyArray() As latlng
End Class
