''' <summary>
''' The event list of the "Log &amp; Service" tab: a ListView in details view.
''' </summary>
Public Class clsTListView
    Inherits ListView
End Class
