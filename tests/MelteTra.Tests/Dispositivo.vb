Imports System.IO
Imports System.Threading

''' <summary>
''' The line and the device for one test: a socat pseudo-terminal pair (/dev/ttyS80 for the
''' program, /dev/ttyS81 for the device) and the device stand-in on its end, with its output kept.
''' </summary>
Public NotInheritable Class Dispositivo
    Implements IDisposable

    Public Const Porta As String = "/dev/ttyS80"
    Private ReadOnly socat As Process
    Private ReadOnly standIn As Process
    Private ReadOnly righe As New List(Of String)

    Public Sub New(ByVal ParamArray opzioni() As String)
        Scollega()
        socat = Process.Start(New ProcessStartInfo("socat", "pty,raw,echo=0,link=/dev/ttyS80 pty,raw,echo=0,link=/dev/ttyS81") With {.UseShellExecute = False})
        Programma.Attendi(Function() File.Exists("/dev/ttyS80") And File.Exists("/dev/ttyS81"))
        Dim info As New ProcessStartInfo("mono", """" & Path.Combine(Radice(), "stubs/DeviceStandIn/bin/Debug/net48/DeviceStandIn.exe") & """ " & String.Join(" ", opzioni)) With {
            .UseShellExecute = False, .RedirectStandardOutput = True}
        standIn = Process.Start(info)
        AddHandler standIn.OutputDataReceived, Sub(s, e)
                                                   If e.Data IsNot Nothing Then SyncLock righe : righe.Add(e.Data) : End SyncLock
                                               End Sub
        standIn.BeginOutputReadLine()
        Programma.Attendi(Function() Uscita.Contains("device stand-in on"))
    End Sub

    ''' <summary>What the stand-in printed so far, one line per request.</summary>
    Public ReadOnly Property Uscita As String
        Get
            SyncLock righe
                Return String.Join(vbLf, righe)
            End SyncLock
        End Get
    End Property

    ''' <summary>The device goes silent; the line stays.</summary>
    Public Sub Spegni()
        standIn.Kill()
        standIn.WaitForExit(5000)
    End Sub

    ''' <summary>The repository's root, found upward from the test assembly.</summary>
    Public Shared Function Radice() As String
        Dim d As String = AppDomain.CurrentDomain.BaseDirectory
        While Not Directory.Exists(Path.Combine(d, "stubs"))
            d = Path.GetDirectoryName(d.TrimEnd("/"c))
        End While
        Return d
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each p As Process In {standIn, socat}
            Try
                p.Kill()
                p.WaitForExit(5000)
            Catch ex As Exception
            End Try
        Next
        Scollega()
    End Sub

    ' socat leaves its links behind when it is killed.
    Private Shared Sub Scollega()
        For Each link As String In {"/dev/ttyS80", "/dev/ttyS81"}
            If File.Exists(link) OrElse New FileInfo(link).Attributes.HasFlag(FileAttributes.ReparsePoint) Then File.Delete(link)
        Next
    End Sub
End Class
