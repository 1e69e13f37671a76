Imports System.Net
Imports System.Net.Sockets

''' <summary>
''' Starts the device stand-in (stubs/UAC5Device) on a free port of this machine and collects the
''' lines it prints: one for each command it receives.
''' </summary>
Public Class StandIn
    Implements IDisposable

    Public ReadOnly port As Integer = free_port()
    Private ReadOnly lines As New List(Of String)
    Private ReadOnly device As New Process

    Public Sub New()
        device.StartInfo = New ProcessStartInfo("mono", """" & IO.Path.Combine(IO.Path.GetDirectoryName(GetType(StandIn).Assembly.Location), "UAC5Device.exe") & """ " & port) With {
            .UseShellExecute = False, .RedirectStandardOutput = True}
        AddHandler device.OutputDataReceived, Sub(sender, e)
                                                  SyncLock lines
                                                      If e.Data IsNot Nothing Then lines.Add(e.Data)
                                                  End SyncLock
                                              End Sub
        device.Start()
        device.BeginOutputReadLine()
        While count("UAC5 stand-in listening on 127.0.0.1:" & port) = 0
            Threading.Thread.Sleep(20)
        End While
    End Sub

    ''' <summary>
    ''' A port on which nothing listens.
    ''' </summary>
    Public Shared Function free_port() As Integer
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        free_port = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
    End Function

    ''' <summary>
    ''' How often the device has received this line.
    ''' </summary>
    Public Function count(ByVal line As String) As Integer
        SyncLock lines
            Return lines.Where(Function(l) l = line).Count()
        End SyncLock
    End Function

    ''' <summary>
    ''' Whether the device has received this line, given its output 2 s to arrive.
    ''' </summary>
    Public Function received(ByVal line As String) As Boolean
        For wait As Integer = 1 To 100
            If count(line) > 0 Then Return True
            Threading.Thread.Sleep(20)
        Next
        Return False
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        device.Kill()
        device.Dispose()
    End Sub
End Class
