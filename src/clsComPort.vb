' Manages one serial link. FindComPorts builds a sorted list of port names that can be opened, and
' OpenComPort opens SelectedPort with fixed timeouts and hooks its receive and error handlers.
' WriteToComPort and WriteLine send data through that port, and CloseComPort shuts it. Received
' bytes are gathered in DataReceived and passed on through the DataForMonitor event, while status
' and error text go out through UserInterfaceData for a subscriber to show. FindComPorts must run
' before OpenComPort, because only FindComPorts sets comPortExists; the timer and the RxLocked,
' FirstChar and AddTIme flags decide whether and how each received chunk is passed on.
Imports System
Imports System.IO
Imports System.IO.Ports

Public Class clsComPort

#Region " Property "

    Private Const ModuleName As String = "ComPort"

    ''' <summary>
    ''' Set only by FindComPorts, from the count GetPortNames returns; OpenComPort does nothing
    ''' while it is False.
    ''' </summary>
    Private comPortExists As Boolean ' to determine if any COM ports exist
    ''' <summary>
    ''' Filled by FindComPorts with names that opened successfully, stored once each and sorted as
    ''' strings.
    ''' </summary>
    Private comList As New ArrayList()

    ''' <summary>
    ''' Sorted snapshot of every name GetPortNames reported, including ports that failed to open, so
    ''' it can differ from comList.
    ''' </summary>
    Private myPortNames() As String

    Private noComPortsMessage As String = "No COM ports found"

    ' EVENTS
    Public Event UserInterfaceData(ByVal action As String, ByVal formText As String, ByVal textColor As Color)
    ''' <summary>
    ''' Carries each received chunk; msgToDisplay can hold more slots than bytes actually read (see
    ''' DataReceived), and ReceivedDataLength gives the valid count.
    ''' </summary>
    Public Event DataForMonitor(ByVal action As myGlobal.ActionCOM, ByVal msgToDisplay() As Byte, ByVal FirstChar As Boolean, ByVal Addtime As Boolean, ByVal mRecv As Boolean)

    ' DELEGATES
    Friend Delegate Function WriteToComPortDelegate(ByRef textToWrite() As Byte, ByVal lng As Integer) As Boolean
    ''' <summary>
    ''' Delegate instances bound to the two write methods, so a caller can pass or invoke them as
    ''' delegates.
    ''' </summary>
    Friend WriteToComPortDelegate1 As New WriteToComPortDelegate(AddressOf WriteToComPort)

    Friend Delegate Function WriteLineDelegate(ByRef textToWrite As String) As Boolean
    Friend WriteLineDelegate1 As New WriteLineDelegate(AddressOf WriteLine)

    ' EVENT HANDLERS
    Private SerialDataReceivedEventHandler1 As New SerialDataReceivedEventHandler(AddressOf DataReceived)
    ''' <summary>
    ''' Kept as fields so OpenComPort can detach and reattach the same handlers each time the port
    ''' is reopened.
    ''' </summary>
    Private SerialErrorReceivedEventHandler1 As New SerialErrorReceivedEventHandler(AddressOf ErrorReceived)

    ''' <summary>
    ''' Started by OpenComPort with an 80 ms interval; its TimeOut flag is reset on each received
    ''' chunk, so it tells DataReceived whether a tick fell since the previous chunk.
    ''' </summary>
    Private tick As New clsMyTimer()

    Private m_ParameterChanged As Boolean
    Private m_PortChanged As Boolean
    Private m_PortOpen As Boolean
    ''' <summary>
    ''' Created as empty objects rather than Nothing, so the IsOpen checks in OpenComPort work
    ''' before a caller assigns a real port.
    ''' </summary>
    Private m_PreviousPort As New SerialPort()
    Private m_ReceivedDataLength As Integer
    ''' <summary>
    ''' Defaults of 115200 bits per second and no handshake; this class only stores these values and
    ''' never applies them to a port itself.
    ''' </summary>
    Private m_SavedBitRate As Integer = 115200
    Private m_SavedHandshake As Handshake = Handshake.None
    Private m_SavedPortName As String = ""
    Private m_SelectedPort As New SerialPort()
    ''' <summary>
    ''' Set True by DataReceived each time it raises a chunk, and cleared by OpenComPort or through
    ''' LockReceive; while it is True, incoming data is read and counted but not passed on.
    ''' </summary>
    Private RxLocked As Boolean
    ''' <summary>
    ''' FirstChar and AddTIme are sent with each DataForMonitor event; DataReceived updates them,
    ''' and First and Timeadd let a caller set them.
    ''' </summary>
    Private FirstChar As Boolean
    Private AddTIme As Boolean

#End Region

#Region " Get Set "
    Public Property LockReceive() As Boolean
        Get
            LockReceive = RxLocked
        End Get
        Set(ByVal value As Boolean)
            RxLocked = value
        End Set
    End Property
    Public Property First() As Boolean
        Get
            Return Nothing
        End Get
        Set(ByVal value As Boolean)
            FirstChar = value
        End Set
    End Property
    Public Property Timeadd() As Boolean
        Get
            Return Nothing
        End Get
        Set(ByVal value As Boolean)
            AddTIme = value
        End Set
    End Property

    Public Property noComMsg() As String
        Get
            Return noComPortsMessage
        End Get
        Set(ByVal value As String)

        End Set
    End Property

    Public Property comExist() As Boolean
        Get
            Return comPortExists
        End Get
        Set(ByVal value As Boolean)

        End Set
    End Property

    Public Property myPortName() As String()
        Get
            Return myPortNames
        End Get
        Set(ByVal value As String())

        End Set
    End Property
    Public Property myComList() As ArrayList
        Get
            Return comList
        End Get
        Set(ByVal value As ArrayList)

        End Set
    End Property
    Friend Property ParameterChanged() As Boolean
        Get
            Return m_ParameterChanged
        End Get
        Set(ByVal Value As Boolean)
            m_ParameterChanged = Value
        End Set
    End Property
    Friend Property PortChanged() As Boolean
        Get
            Return m_PortChanged
        End Get
        Set(ByVal Value As Boolean)
            m_PortChanged = Value
        End Set
    End Property
    Friend Property PortOpen() As Boolean
        Get
            Return m_PortOpen
        End Get

        Set(ByVal Value As Boolean)
            m_PortOpen = Value
        End Set
    End Property
    Friend Property PreviousPort() As SerialPort
        Get
            Return m_PreviousPort
        End Get

        Set(ByVal Value As SerialPort)
            m_PreviousPort = Value
        End Set
    End Property
    Friend Property ReceivedDataLength() As Integer
        Get
            Return m_ReceivedDataLength
        End Get

        Set(ByVal Value As Integer)
            m_ReceivedDataLength = Value
        End Set
    End Property
    Friend Property SavedBitRate() As Integer
        Get
            Return m_SavedBitRate
        End Get

        Set(ByVal Value As Integer)
            m_SavedBitRate = Value
        End Set
    End Property
    Friend Property SavedHandshake() As Handshake
        Get
            Return m_SavedHandshake
        End Get

        Set(ByVal Value As Handshake)
            m_SavedHandshake = Value
        End Set
    End Property
    Friend Property SavedPortName() As String
        Get
            Return m_SavedPortName
        End Get

        Set(ByVal Value As String)
            m_SavedPortName = Value
        End Set
    End Property
    Friend Property SelectedPort() As SerialPort
        Get
            Return m_SelectedPort
        End Get

        Set(ByVal Value As SerialPort)
            m_SelectedPort = Value
        End Set
    End Property

#End Region

#Region " Function "

    ' close the COM port
    Friend Sub CloseComPort(ByVal portToClose As SerialPort)

        ' The status display is cleared before the port is checked, so this happens even when
        ' portToClose is Nothing or already closed.
        Try
            ' remove any existing data of the screen
            RaiseEvent UserInterfaceData("DisplayStatus", "", Color.Black)

            If Not (IsNothing(portToClose)) Then
                If (portToClose.IsOpen) Then
                    portToClose.Close()
                    RaiseEvent UserInterfaceData("DisplayCurrentSettings", "", Color.Black)
                End If
            End If

        Catch ex As InvalidOperationException
            ' Flags both changes, so a later OpenComPort call reopens the port instead of treating
            ' it as current.
            ParameterChanged = True
            PortChanged = True
            DisplayException(ModuleName, ex)

        Catch ex As UnauthorizedAccessException
            ParameterChanged = True
            PortChanged = True
            DisplayException(ModuleName, ex)

        Catch ex As System.IO.IOException
            ParameterChanged = True
            PortChanged = True
            DisplayException(ModuleName, ex)

        End Try

    End Sub

    ' display any exceptions that may have occurred
    Private Sub DisplayException(ByVal moduleName As String, ByVal ex As Exception)

        Dim errMsg As String = "Exception: " + ex.Message

        ' Every caught exception in this class reaches the subscriber through this single event,
        ' with action "Errore", carrying only the message text.
        RaiseEvent UserInterfaceData("Errore", errMsg, Color.Red)

    End Sub

    ' errors/events may occur, display that something 
    ' has occurred
    Private Sub ErrorReceived(ByVal sender As Object, ByVal e As SerialErrorReceivedEventArgs)

        ' Errors are only written to the console; other error types are ignored, and no flags or
        ' UI events change.
        Select Case e.EventType

            Case SerialError.Frame
                Console.WriteLine("Framing error.")
            Case SerialError.Overrun
                Console.WriteLine("Overrun.")
            Case SerialError.RXOver
                Console.WriteLine("Input Buffer Overflow.")
            Case SerialError.RXParity
                Console.WriteLine("Parity error.")
            Case SerialError.TXFull
                Console.WriteLine("Output buffer full.")

        End Select

    End Sub

    ' fill the list of the available COM ports
    Public Sub FindComPorts()

        myPortNames = System.IO.Ports.SerialPort.GetPortNames()
        If myPortNames.Length > 0 Then
            comPortExists = True
            Array.Sort(myPortNames)
        Else
            comPortExists = False
        End If
        Dim myPort As String
        Dim TrovatoCom As Boolean = False
        Dim i As Integer


        ' The list is rebuilt from scratch by calling GetPortNames again, and PortIsAvailable
        ' opens and closes each name once.
        comList.Clear()
        For Each myPort In System.IO.Ports.SerialPort.GetPortNames

            If Me.PortIsAvailable(myPort) Then
                If comList.Count = 0 Then
                    comList.Add(myPort)
                Else
                    TrovatoCom = False
                    ' Linear scan that skips a name already in comList, so a name GetPortNames
                    ' repeats is stored only once.
                    For i = 0 To comList.Count - 1

                        If comList.Item(i).ToString = myPort Then
                            TrovatoCom = True
                        End If
                    Next
                    If Not TrovatoCom Then
                        comList.Add(myPort)
                    End If
                End If

            End If
        Next
        'dopo che ha riempito mycomls faccio un oredinamento di tutto
        Dim mycopy As New ArrayList

        ' Clone gives a separate list to iterate, because comList is cleared and refilled inside
        ' the loop.
        mycopy = comList.Clone

        comList.Clear()

        For Each myPort In mycopy
            If Not Me.CheckCommOpened(myPort) Then
                comList.Add(myPort)
            End If

        Next

        ' ArrayList.Sort compares names as strings, so COM1, COM2 and COM10 come out as COM1,
        ' COM10, COM2.
        comList.Sort()

    End Sub

    ' check that the port is free to be opened
    Friend Shared Function PortIsAvailable(ByVal port As String) As Boolean

        ' Opens a throwaway port by name. Access denied or an I/O error means the port is
        ' unavailable, and any other exception, such as one for an invalid name, propagates to the
        ' caller.
        Dim availPort As New SerialPort()
        availPort.PortName = port

        Try
            availPort.Open()
        Catch ex As UnauthorizedAccessException
            Return False
        Catch ex As IO.IOException

            Return False
        End Try
        ' Closed again at once, so the probe leaves the port free for OpenComPort.
        availPort.Close()

        Return True

    End Function


    Friend Shared Function CheckCommOpened(ByVal port As String) As Boolean

        ' The check runs on a freshly created object, not on SelectedPort or PreviousPort.
        Dim availPort As New SerialPort()
        availPort.PortName = port


        Try
            If availPort.IsOpen Then
                Return True
            End If


        Catch ex As UnauthorizedAccessException

            Return False
        End Try

        availPort.Close()

        Return False


    End Function


    ' open the COM port
    Friend Function OpenComPort() As Boolean

        ' Starts False, so every exception path and every skipped branch return False; only a
        ' successful open sets it True.
        OpenComPort = False

        Try

            If comPortExists Then

                ' PreviousPort is closed first, so switching to another port does not leave the
                ' old one open.
                If (PreviousPort.IsOpen) Then
                    Me.CloseComPort(PreviousPort)
                End If

                If Not IsNothing(SelectedPort) Then
                End If

                ' If the port is already open and PortChanged is set, it is closed first so
                ' that Open can run again.
                If Not (SelectedPort.IsOpen) Or PortChanged Then

                    If (SelectedPort.IsOpen) Then
                        Me.CloseComPort(SelectedPort)
                    End If
                    ' ASCII encoding governs how WriteLine turns text into bytes; characters above
                    ' 127 are sent as '?'.
                    SelectedPort.Encoding = System.Text.Encoding.ASCII
                    SelectedPort.Open()
                    If (SelectedPort.IsOpen) Then
                        ' The 110 ms ReadTimeout is what ends the read loop in DataReceived: once
                        ' no byte arrives for that long, Read throws TimeoutException and the
                        ' buffer is trimmed.
                        SelectedPort.ReadTimeout = 110
                        SelectedPort.WriteTimeout = 200
                        ' for the incoming data
                        RemoveHandler SelectedPort.DataReceived, SerialDataReceivedEventHandler1
                        ' Removing before adding keeps exactly one subscription when the same
                        ' SerialPort object is reopened, so a chunk is never handled twice.
                        RemoveHandler SelectedPort.ErrorReceived, SerialErrorReceivedEventHandler1
                        AddHandler SelectedPort.DataReceived, SerialDataReceivedEventHandler1
                        AddHandler SelectedPort.ErrorReceived, SerialErrorReceivedEventHandler1

                        RaiseEvent UserInterfaceData("DisplayCurrentSettings", "", Color.Black)
                        RaiseEvent UserInterfaceData("DisplayStatus", "", Color.Black)

                        OpenComPort = True
                        PortChanged = False

                        ' The timer restarts with TimeOut cleared, so the first chunk after
                        ' opening is not taken as following a pause; clearing RxLocked lets that
                        ' chunk be passed on.
                        tick.Interval = 80
                        tick.TimeOut = False

                        tick.EnableTimer = True
                        RxLocked = False
                    End If
                End If

            End If

        Catch ex As InvalidOperationException

            ' On failure OpenComPort stays False and both change flags become True, so the next
            ' call retries the open.
            ParameterChanged = True
            PortChanged = True
            DisplayException(ModuleName, ex)

        Catch ex As UnauthorizedAccessException
            ParameterChanged = True
            PortChanged = True
            DisplayException(ModuleName, ex)

        Catch ex As System.IO.IOException
            ParameterChanged = True
            PortChanged = True
            DisplayException(ModuleName, ex)

        End Try

    End Function

    ' send a byte[] to the port if possible
    Friend Function WriteToComPort(ByRef lbf() As Byte, ByVal ln As Integer) _
    As Boolean

        Try

            ' Nothing is written, and False is returned, unless SelectedPort exists and is open.
            If SelectedPort Is Nothing OrElse Not SelectedPort.IsOpen Then
                Return False
            End If

            ' Comparing ln with Nothing means comparing it with 0, so a zero length sends nothing
            ' and returns False; an ln larger than lbf makes Write throw ArgumentException, which
            ' is not caught here.
            If ln <> Nothing Then
                SelectedPort.Write(lbf, 0, ln)

            Else
                Return False
            End If

            ' indicate that you have sent
            Return True

        Catch ex As IO.IOException
            ' Each handled exception leaves the Function without a Return, so the caller gets
            ' False.
            DisplayException(ModuleName, ex)
            RaiseEvent UserInterfaceData("DisplayCurrentSettings", "", Color.Black)

        Catch ex As TimeoutException
            DisplayException(ModuleName, ex)

        Catch ex As InvalidOperationException
            DisplayException(ModuleName, ex)
            RaiseEvent UserInterfaceData("DisplayCurrentSettings", "", Color.Black)

        Catch ex As UnauthorizedAccessException
            ' Access denied is the only write error here that closes the port and sets
            ' ParameterChanged, so OpenComPort must run again before the next write.
            DisplayException(ModuleName, ex)
            CloseComPort(SelectedPort)
            ParameterChanged = True
            RaiseEvent UserInterfaceData("DisplayCurrentSettings", "", Color.Black)

        End Try

    End Function    ' send a line of text to the port if possible

    Friend Function WriteLine(ByRef msg As String) As Boolean

        Try
            If SelectedPort Is Nothing OrElse Not SelectedPort.IsOpen Then
                Return False
            End If

            ' In VB a String compared with Nothing counts as equal both when it is Nothing and
            ' when it is empty, so neither is sent and False is returned.
            If msg <> Nothing Then
                ' WriteLine appends the port's NewLine value and encodes the text with the ASCII
                ' encoding set in OpenComPort.
                SelectedPort.WriteLine(msg)
            Else
                Return False
            End If

            ' indicate that you have sent
            Return True

        Catch ex As TimeoutException
            DisplayException(ModuleName, ex)

        Catch ex As InvalidOperationException
            DisplayException(ModuleName, ex)
            RaiseEvent UserInterfaceData("DisplayCurrentSettings", "", Color.Black)

        Catch ex As UnauthorizedAccessException
            DisplayException(ModuleName, ex)
            CloseComPort(SelectedPort)
            ParameterChanged = True
            RaiseEvent UserInterfaceData("DisplayCurrentSettings", "", Color.Black)

        End Try

    End Function

    ' read the data from the port
    Friend Sub DataReceived(ByVal sender As Object, _
                            ByVal e As SerialDataReceivedEventArgs)
        'prepara il ricevitore buffer
        Dim bufferLength As Integer = 1400

        ' Each event reads into a fresh 1400-byte buffer, so no bytes carry over between events.
        Dim buf(bufferLength - 1) As Byte
        Dim lngRx As Integer
        Dim nBytesRec As Integer = 0
        Dim p As Integer = 0
        Dim nCountBytes As Integer = bufferLength

        Try

            ' Read returns what is available, up to nCountBytes, and waits at most ReadTimeout; p
            ' and nCountBytes then advance. For example, reads of 600 and 500 bytes leave p = 1100
            ' and nCountBytes = 300, and a following pause raises TimeoutException.
            Do

                ' read the data
                lngRx = SelectedPort.Read(buf, p, nCountBytes)

                p = p + lngRx
                nCountBytes = nCountBytes - lngRx
                nBytesRec = nBytesRec + lngRx

            Loop While (nCountBytes > 0) AndAlso (lngRx > 0)

        Catch ex As TimeoutException

            ' Trims buf to the bytes actually read, 1100 in the example; with nothing read it
            ' becomes empty. If the loop fills all 1400 bytes, buf is already exact, but after the
            ' other exceptions it keeps 1400 slots and ReceivedDataLength gives the valid count.
            ReDim Preserve buf(nBytesRec - 1)

        Catch ex As InvalidOperationException

            ' Data read before the exception is still counted and passed on below.
            DisplayException(ModuleName, ex)
            RaiseEvent UserInterfaceData("DisplayCurrentSettings", "", Color.Black)
        Catch ex As UnauthorizedAccessException

            DisplayException(ModuleName, ex)
        End Try


        ' Trace: with AddTIme False and FirstChar False, both become True; with AddTIme False and
        ' FirstChar True, nothing changes; with AddTIme True, FirstChar becomes False. AddTIme is
        ' only ever set here, never cleared.
        If Not (AddTIme) Then
            If Not (FirstChar) Then
                FirstChar = True
                AddTIme = True
            End If
        Else
            FirstChar = False
        End If
        If tick.TimeOut Then
            AddTIme = True
        End If
        ' Reset, so the next chunk sees TimeOut True only if a timer tick falls between this chunk
        ' and that one.
        tick.TimeOut = False

        ReceivedDataLength = nBytesRec

        ' While locked, the chunk is dropped: ReceivedDataLength still changes, but no event is
        ' raised until LockReceive is set False or OpenComPort runs again.
        If Not RxLocked Then

            RxLocked = True
            RaiseEvent DataForMonitor(myGlobal.ActionCOM.Append, buf, FirstChar, AddTIme, True)

        End If

    End Sub

    ''' <summary>
    ''' Parses pairs of hex digits, so "1A2B" gives bytes 26 and 43; the text must have even length,
    ''' because an odd last character makes text(i + 1) fall outside the string.
    ''' </summary>
    Private Function stringToByteArray(ByVal text As String) As Byte()

        Dim byteArray(text.Length \ 2 - 1) As Byte
        For i As Integer = 0 To text.Length - 1 Step 2
            byteArray(i \ 2) = Byte.Parse(text(i).ToString + text(i + 1).ToString, System.Globalization.NumberStyles.HexNumber)
        Next
        Return byteArray

    End Function

#End Region


End Class
