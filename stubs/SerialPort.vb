' STAND-IN: a serial port for the program's own builds outside Windows. Mono's
' System.IO.Ports.SerialPort can neither open a pseudo-terminal (setting DTR/RTS fails) nor raise
' DataReceived on Linux, so this class, declared in the program's root namespace, is the
' SerialPort that clsComPort creates there. It holds only the members clsComPort and formBase
' use: the port's path is opened with libc (without waiting for a carrier), a thread reads what
' arrives, Read waits up to ReadTimeout (TimeoutException), DataReceived is raised one at a time
' while bytes wait, and Write/WriteLine write through. Line settings (bit rate, handshake) are
' kept but not applied.
Imports System.IO.Ports
Imports System.Runtime.InteropServices
Imports System.Threading

Public Class SerialPort

    Public Property PortName As String = "COM1"
    Public Property BaudRate As Integer = 9600
    Public Property Handshake As Handshake = Handshake.None
    Public Property Encoding As System.Text.Encoding = System.Text.Encoding.ASCII
    Public Property ReadTimeout As Integer = -1
    ''' <summary>
    ''' WriteTimeout is stored but never read: Write keeps retrying until every byte is written,
    ''' while .NET's SerialPort throws TimeoutException once WriteTimeout has passed.
    ''' </summary>
    Public Property WriteTimeout As Integer = -1
    Public Property NewLine As String = vbLf

    Public Event DataReceived As SerialDataReceivedEventHandler
    ''' <summary>
    ''' ErrorReceived is never raised in this stub, while .NET's SerialPort raises it for line
    ''' errors such as framing, overrun or parity.
    ''' </summary>
    Public Event ErrorReceived As SerialErrorReceivedEventHandler

    Private fd As Integer = -1
    Private ricevuti As New Queue(Of Byte)
    Private arrivo As New AutoResetEvent(False)
    Private lettore As Thread
    Private notificatore As Thread

    Public ReadOnly Property IsOpen As Boolean
        Get
            Return fd >= 0
        End Get
    End Property

    Public Sub Open()
        If IsOpen Then Throw New InvalidOperationException("The port is already open.")
        Dim nuovo As Integer = c_open(PortName, O_RDWR Or O_NOCTTY Or O_NONBLOCK)
        If nuovo < 0 Then
            If Marshal.GetLastWin32Error() = EACCES Then Throw New UnauthorizedAccessException("Access to the port '" & PortName & "' is denied.")
            Throw New IO.IOException("The port '" & PortName & "' does not exist or cannot be opened.")
        End If
        fd = nuovo
        ricevuti.Clear()
        lettore = New Thread(AddressOf Leggi) With {.IsBackground = True}
        notificatore = New Thread(AddressOf Notifica) With {.IsBackground = True}
        lettore.Start(nuovo)
        notificatore.Start(nuovo)
    End Sub

    Public Sub Close()
        If Not IsOpen Then Return
        Dim vecchio As Integer = fd
        fd = -1
        arrivo.Set()
        If Thread.CurrentThread IsNot lettore Then lettore.Join()
        c_close(vecchio)
        SyncLock ricevuti
            Monitor.PulseAll(ricevuti)
        End SyncLock
    End Sub

    Public Function Read(ByVal buffer() As Byte, ByVal offset As Integer, ByVal count As Integer) As Integer
        Dim fine As Date = Date.Now.AddMilliseconds(ReadTimeout)
        SyncLock ricevuti
            While ricevuti.Count = 0
                If Not IsOpen Then Throw New InvalidOperationException("The port is closed.")
                Dim attesa As Integer = -1
                If ReadTimeout >= 0 Then
                    attesa = CInt((fine - Date.Now).TotalMilliseconds)
                    If attesa <= 0 Then Throw New TimeoutException("The operation has timed out.")
                End If
                Monitor.Wait(ricevuti, attesa)
            End While
            Dim n As Integer = Math.Min(count, ricevuti.Count)
            For i As Integer = 0 To n - 1
                buffer(offset + i) = ricevuti.Dequeue()
            Next
            Return n
        End SyncLock
    End Function

    Public Sub Write(ByVal buffer() As Byte, ByVal offset As Integer, ByVal count As Integer)
        If Not IsOpen Then Throw New InvalidOperationException("The port is closed.")
        Dim dati(count - 1) As Byte
        Array.Copy(buffer, offset, dati, 0, count)
        Dim scritti As Integer = 0
        While scritti < count
            Dim resto(count - scritti - 1) As Byte
            Array.Copy(dati, scritti, resto, 0, resto.Length)
            Dim n As Integer = c_write(fd, resto, New IntPtr(resto.Length)).ToInt32()
            If n < 0 AndAlso Marshal.GetLastWin32Error() <> EAGAIN Then Throw New IO.IOException("Write to '" & PortName & "' failed.")
            If n < 0 Then Thread.Sleep(1) Else scritti += n
        End While
    End Sub

    Public Sub WriteLine(ByVal text As String)
        Dim dati() As Byte = Encoding.GetBytes(text & NewLine)
        Write(dati, 0, dati.Length)
    End Sub

    ' Moves what arrives on the line into the queue, until the port is closed.
    Private Sub Leggi(ByVal mio As Object)
        Dim buf(4095) As Byte
        Dim p As New PollFd With {.fd = CInt(mio), .events = POLLIN}
        While fd = CInt(mio)
            p.revents = 0
            If c_poll(p, 1, 50) > 0 Then
                Dim n As Integer = c_read(CInt(mio), buf, New IntPtr(buf.Length)).ToInt32()
                If n <= 0 Then
                    Thread.Sleep(50)
                    Continue While
                End If
                SyncLock ricevuti
                    For i As Integer = 0 To n - 1
                        ricevuti.Enqueue(buf(i))
                    Next
                    Monitor.PulseAll(ricevuti)
                End SyncLock
                arrivo.Set()
            End If
        End While
    End Sub

    ' Raises DataReceived, one handler run at a time, while bytes wait in the queue.
    Private Sub Notifica(ByVal mio As Object)
        While fd = CInt(mio)
            arrivo.WaitOne(100)
            Dim inAttesa As Boolean
            SyncLock ricevuti
                inAttesa = ricevuti.Count > 0
            End SyncLock
            ' Handlers get Nothing as the event arguments, while .NET's SerialPort always passes a
            ' SerialDataReceivedEventArgs whose EventType tells characters from end of file.
            If inAttesa AndAlso fd = CInt(mio) Then RaiseEvent DataReceived(Me, Nothing)
        End While
    End Sub

    Private Const O_RDWR As Integer = 2
    Private Const O_NOCTTY As Integer = &H100
    Private Const O_NONBLOCK As Integer = &H800
    Private Const EAGAIN As Integer = 11
    Private Const EACCES As Integer = 13
    Private Const POLLIN As Short = 1

    <StructLayout(LayoutKind.Sequential)>
    Private Structure PollFd
        Public fd As Integer
        Public events As Short
        Public revents As Short
    End Structure

    <DllImport("libc", EntryPoint:="open", SetLastError:=True)>
    Private Shared Function c_open(ByVal path As String, ByVal flags As Integer) As Integer
    End Function
    <DllImport("libc", EntryPoint:="read", SetLastError:=True)>
    Private Shared Function c_read(ByVal fd As Integer, ByVal buf() As Byte, ByVal count As IntPtr) As IntPtr
    End Function
    <DllImport("libc", EntryPoint:="write", SetLastError:=True)>
    Private Shared Function c_write(ByVal fd As Integer, ByVal buf() As Byte, ByVal count As IntPtr) As IntPtr
    End Function
    <DllImport("libc", EntryPoint:="close")>
    Private Shared Function c_close(ByVal fd As Integer) As Integer
    End Function
    <DllImport("libc", EntryPoint:="poll")>
    Private Shared Function c_poll(ByRef fds As PollFd, ByVal nfds As UInteger, ByVal timeout As Integer) As Integer
    End Function

End Class
