Imports System.Threading

''' <summary>
''' Starts the program as it starts itself (the application framework's Main on an STA thread, the
''' main form shown and its Load run) and drives its forms from the test thread.
''' </summary>
Public NotInheritable Class Programma
    Implements IDisposable

    Public ReadOnly Form As Global.MelteTra.formBase
    Private ReadOnly filoUi As Thread

    Public Sub New()
        filoUi = New Thread(Sub() Global.MelteTra.My.MyApplication.Main(New String() {}))
        filoUi.SetApartmentState(ApartmentState.STA)
        filoUi.IsBackground = True
        filoUi.Start()
        Form = Attendi(Function() Aperta(Of Global.MelteTra.formBase)(), 60000)
        ' Load sets KeyPreview near its end.
        Attendi(Function() Ui(Function() Form.KeyPreview), 60000)
        Ui(Sub() Application.DoEvents())
    End Sub

    ''' <summary>An open, shown form of the given type, or Nothing.</summary>
    Public Shared Function Aperta(Of T As Form)() As T
        Try
            Return Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.IsHandleCreated AndAlso Not f.IsDisposed)
        Catch ex As InvalidOperationException
            Return Nothing
        End Try
    End Function

    Public Sub Ui(ByVal azione As Action)
        Form.Invoke(azione)
    End Sub

    Public Function Ui(Of T)(ByVal funzione As Func(Of T)) As T
        Return CType(Form.Invoke(funzione), T)
    End Function

    ''' <summary>Polls until the function gives a value other than Nothing/False.</summary>
    Public Shared Function Attendi(Of T)(ByVal funzione As Func(Of T), Optional ByVal ms As Integer = 10000) As T
        Dim fine As Date = Date.Now.AddMilliseconds(ms)
        Do
            Dim v As T = funzione()
            If v IsNot Nothing AndAlso Not v.Equals(False) Then Return v
            If Date.Now > fine Then Throw New TimeoutException("condizione non raggiunta")
            Thread.Sleep(50)
        Loop
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Try
            Form.BeginInvoke(New Action(Sub() Form.Close()))
        Catch ex As Exception
        End Try
        filoUi.Join(20000)
    End Sub
End Class
