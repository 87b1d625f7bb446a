Imports System.IO
Imports System.Net.Sockets

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the charge-controller stand-in (stubs/ClassicDevice) on 127.0.0.1 with the given register
''' file lines, on a free port unless one is named.
''' </summary>
Friend Class Device
    Implements IDisposable
    Public ReadOnly Port As Integer
    Private ReadOnly server As Process
    Private ReadOnly file As String = Path.GetTempFileName()

    Public Sub New(ByVal lines As String(), Optional ByVal port As Integer = 0)
        IO.File.WriteAllLines(file, lines)
        If port = 0 Then
            Dim probe As New TcpListener(System.Net.IPAddress.Loopback, 0)
            probe.Start()
            port = CType(probe.LocalEndpoint, System.Net.IPEndPoint).Port
            probe.Stop()
        End If
        Me.Port = port
        Dim exe As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ClassicDevice.exe")
        server = Process.Start(New ProcessStartInfo("mono", """" & exe & """ " & port & " """ & file & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        server.StandardOutput.ReadLine() ' the stand-in prints a line once it listens
    End Sub

    ''' <summary>
    ''' Points both Classics at this machine, on ports that the tests choose, and saves that before
    ''' anything polls.
    ''' </summary>
    Public Shared Sub PointSettingsAt(ByVal port1 As Integer, ByVal port2 As Integer)
        My.Settings.Classic1IP = "127.0.0.1"
        My.Settings.Classic1Port = port1
        My.Settings.Classic2IP = "127.0.0.1"
        My.Settings.Classic2Port = port2
        ReadValue1.ipAddress = "127.0.0.1"
        ReadValue1.tcpPort = port1
        My.Settings.Save()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not server.HasExited Then server.Kill()
        server.WaitForExit()
        IO.File.Delete(file)
    End Sub
End Class
