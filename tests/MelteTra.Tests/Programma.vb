Imports System.Threading

''' <summary>
''' Starts the program as it starts itself (the application framework's Main on an STA thread, the
''' main form shown and its Load run) and drives its forms from the test thread.
''' </summary>
Public NotInheritable Class Programma
    Implements IDisposable

    Public ReadOnly Form As Global.MelteTra.formBase
    Private ReadOnly filoUi As Thread

    ''' <param name="azzera">Starts with no port chosen, as on a first start.</param>
    Public Sub New(Optional ByVal azzera As Boolean = True)
        If azzera Then
            Global.MelteTra.My.MySettings.Default.LocalComPort = ""
            Global.MelteTra.My.MySettings.Default.LocalOpenComOnStartUp = False
        End If
        filoUi = New Thread(Sub() Global.MelteTra.My.MyApplication.Main(New String() {}))
        filoUi.SetApartmentState(ApartmentState.STA)
        filoUi.IsBackground = True
        filoUi.Start()
        Form = Attendi(Function() Aperta(Of Global.MelteTra.formBase)(), 60000)
        ' Load sets KeyPreview near its end.
        Attendi(Function() Ui(Function() Form.KeyPreview), 60000)
        Ui(Sub() Application.DoEvents())
    End Sub

    ''' <summary>The program has ended: its thread has returned from Main.</summary>
    Public ReadOnly Property Terminato As Boolean
        Get
            Return Not filoUi.IsAlive
        End Get
    End Property

    ''' <summary>An open, shown form of the given type, or Nothing.</summary>
    Public Shared Function Aperta(Of T As Form)(Optional ByVal filtro As Func(Of T, Boolean) = Nothing) As T
        Try
            Return Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.IsHandleCreated AndAlso Not f.IsDisposed AndAlso f.Visible AndAlso (filtro Is Nothing OrElse filtro(f)))
        Catch ex As InvalidOperationException
            Return Nothing
        End Try
    End Function

    Public Sub Ui(ByVal azione As Action)
        Ui(Function()
               azione()
               Return True
           End Function)
    End Sub

    ''' <summary>For actions that open a modal window: does not wait for them.</summary>
    Public Sub UiAsync(ByVal azione As Action)
        Form.BeginInvoke(azione)
    End Sub

    ''' <summary>Runs on the program's thread; a window left open there fails the test.</summary>
    Public Function Ui(Of T)(ByVal funzione As Func(Of T)) As T
        Dim r As IAsyncResult = Form.BeginInvoke(funzione)
        If Not r.AsyncWaitHandle.WaitOne(30000) Then Throw New TimeoutException("finestra in attesa: " & Finestre())
        Return CType(Form.EndInvoke(r), T)
    End Function

    ''' <summary>Polls until the function gives a value other than Nothing/False.</summary>
    Public Shared Function Attendi(Of T)(ByVal funzione As Func(Of T), Optional ByVal ms As Integer = 10000) As T
        Dim fine As Date = Date.Now.AddMilliseconds(ms)
        Do
            Dim v As T = funzione()
            If v IsNot Nothing AndAlso Not v.Equals(False) Then Return v
            If Date.Now > fine Then Throw New TimeoutException("condizione non raggiunta; finestre: " & Finestre())
            Thread.Sleep(50)
        Loop
    End Function

    ''' <summary>
    ''' Waits for a message box whose text holds the given words, answers it and gives its text.
    ''' </summary>
    Public Shared Function Messaggio(ByVal contiene As String, ByVal risposta As DialogResult, Optional ByVal ms As Integer = 10000) As String
        Dim testo As String = Nothing
        Dim box As Form = Attendi(Function()
                                      Dim f As Form = Aperta(Of Form)(Function(x) x.GetType().Name = "MessageBoxForm" AndAlso TestoBox(x).Contains(contiene))
                                      If f IsNot Nothing Then testo = TestoBox(f)
                                      Return f
                                  End Function, ms)
        box.Invoke(New Action(Sub() box.DialogResult = risposta))
        Attendi(Function() box.IsDisposed OrElse Not box.Visible)
        Return testo
    End Function

    Private Shared Function Finestre() As String
        Try
            Return String.Join(" | ", Application.OpenForms.Cast(Of Form).Select(Function(f) f.GetType().Name & If(f.GetType().Name = "MessageBoxForm", ": " & TestoBox(f), "")))
        Catch ex As Exception
            Return ex.Message
        End Try
    End Function

    Private Shared Function TestoBox(ByVal f As Form) As String
        Return CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f))
    End Function

    ''' <summary>Opens the device's port through "COM -> Seriale Locale".</summary>
    Public Sub ApriPorta()
        UiAsync(Sub() Form.tsMnuSerialeLocale.PerformClick())
        Dim dlg As MelteTra.formPortSetting = Attendi(Function() Aperta(Of MelteTra.formPortSetting)())
        Ui(Sub()
               dlg.cmbPort.SelectedItem = Dispositivo.Porta
               dlg.btnOK.PerformClick()
           End Sub)
        Attendi(Function() dlg.IsDisposed OrElse Not dlg.Visible)
    End Sub

    ''' <summary>
    ''' "Leggi Parametri", up to the message of a read that succeeded and the buttons given back
    ''' when the read's timer ends.
    ''' </summary>
    Public Sub LeggiParametri()
        Ui(Sub() Form.btnRead.PerformClick())
        Attendi(Function() Ui(Function() Form.lbl_Warning.Text).Contains("Lettura completata correttamente"))
        Attendi(Function() Ui(Function() Form.btnRead.Enabled And Form.btnWrite.Enabled))
    End Sub

    ''' <summary>Chooses a file in the open-file dialog the program shows.</summary>
    Public Shared Sub ScegliFile(ByVal percorso As String)
        Dim dlg As Form = Attendi(Function() Aperta(Of Form)(Function(f) f.GetType().Name = "DialogForm"))
        dlg.Invoke(New Action(Sub()
                                  Dim tutti As New List(Of Control)
                                  Dim visita As Action(Of Control) = Sub(c)
                                                                         tutti.Add(c)
                                                                         For Each figlio As Control In c.Controls
                                                                             visita(figlio)
                                                                         Next
                                                                     End Sub
                                  visita(dlg)
                                  tutti.OfType(Of ComboBox).First(Function(c) c.DropDownStyle <> ComboBoxStyle.DropDownList).Text = percorso
                                  tutti.OfType(Of Button).First(Function(b) b.Text.Contains("Open")).PerformClick()
                              End Sub))
    End Sub

    ''' <summary>The production unlock: the password typed in the hidden box, then a double click.</summary>
    Public Sub Sblocca()
        Ui(Sub()
               Form.txtMyPassword.Text = "YOUR_MASTER_PASSWORD"
               Evento(Form.txtMyPassword, "OnDoubleClick", EventArgs.Empty)
               Form.TabControl1.SelectedTab = Form.TabPage10
           End Sub)
    End Sub

    ''' <summary>
    ''' Answers the question a write asks when it is acknowledged, then lets the reply's handling end
    ''' (it gives the buttons back, then returns to the idle state) before the next request.
    ''' </summary>
    Public Sub FineScrittura(ByVal salva As DialogResult)
        Messaggio("Vuoi salvare i parametri nel database locale?", salva)
        Attendi(Function() Ui(Function() Form.btnWrite.Enabled))
        Thread.Sleep(300)
    End Sub

    ''' <summary>Raises a control's event as the user would, through its protected On... method.</summary>
    Public Shared Sub Evento(ByVal controllo As Control, ByVal metodo As String, ByVal argomento As EventArgs)
        controllo.GetType().GetMethod(metodo, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(controllo, New Object() {argomento})
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Try
            ' The program's other windows go first: its thread ends with the main form.
            Ui(Sub()
                   For Each f As Form In Application.OpenForms.Cast(Of Form).Where(Function(x) x IsNot Form).ToList()
                       f.Close()
                   Next
               End Sub)
            Form.BeginInvoke(New Action(Sub() Form.Close()))
        Catch ex As Exception
        End Try
        ' Under Mono the loop of a program started after others in this process can miss its quit
        ' message once the main form is gone; left running, it stalls the next program's window.
        If Not filoUi.Join(5000) Then
            filoUi.Abort()
            filoUi.Join(5000)
        End If
    End Sub
End Class
