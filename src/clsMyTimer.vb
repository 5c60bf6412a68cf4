''' <summary>
''' Wraps a Timer whose Tick only latches myTO to True; the flag stays set until a caller clears it
''' through TimeOut. clsComPort clears it on every received chunk, so TimeOut shows whether a tick
''' fell between two chunks. EnableTimer and Interval pass straight to the timer.
''' </summary>
Public Class clsMyTimer

    Public WithEvents myTimer As New Timer

    Private myInterval As Integer
    Private myTO As Boolean

    Private Sub MyTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles myTimer.Tick

        myTO = True

    End Sub

    Public Property EnableTimer() As Boolean
        Get
            Return Nothing
        End Get
        Set(ByVal value As Boolean)
            myTimer.Enabled = value
        End Set
    End Property
    Public Property Interval() As Integer
        Get
            Return Nothing
        End Get
        Set(ByVal value As Integer)
            myTimer.Interval = value
        End Set
    End Property
    Public Property TimeOut() As Boolean
        Get
            TimeOut = myTO
        End Get
        Set(ByVal value As Boolean)
            myTO = value
        End Set
    End Property


End Class
