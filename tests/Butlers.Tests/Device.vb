''' <summary>
''' Runs the device stand-in on a free loopback port, from a folder of its own so that a test can
''' write the device.ini it reports.
''' </summary>
Public NotInheritable Class Device
    Implements IDisposable

    Public ReadOnly Port As Integer
    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "butlerdevice-" & Guid.NewGuid().ToString("N"))
    Private running As Process

    Public Sub New(Optional ByVal ini As String = Nothing)
        Directory.CreateDirectory(Folder)
        Dim built As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "..", "stubs", "ButlerDevice", "bin"))
        For Each file As String In {"ButlerDevice.exe", "ButlerDevice.exe.config", "device.ini"}
            IO.File.Copy(Path.Combine(built, file), Path.Combine(Folder, file))
        Next
        If ini IsNot Nothing Then WriteIni(ini)
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Port = CType(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
        Start()
    End Sub

    Public Sub Start()
        running = Process.Start(New ProcessStartInfo(Path.Combine(Folder, "ButlerDevice.exe"), Port.ToString()) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        running.StandardOutput.ReadLine()
    End Sub

    Public Sub [Stop]()
        If Not running.HasExited Then running.Kill()
        running.WaitForExit()
    End Sub

    ''' <summary>
    ''' The sample device.ini with the given lines set.
    ''' </summary>
    Public Sub WriteIni(ByVal lines As String)
        Dim sample As String = IO.File.ReadAllText(Path.Combine(Folder, "device.ini"))
        IO.File.WriteAllText(Path.Combine(Folder, "device.ini"), sample & vbLf & lines)
    End Sub

    ''' <summary>
    ''' A link to the stand-in (one client at a time: close it before the program connects).
    ''' </summary>
    Public Function Connect() As Butler
        Dim link As New Butler
        Assert.True(link.Connect("127.0.0.1", Port))
        Return link
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        [Stop]()
        Directory.Delete(Folder, True)
    End Sub

End Class
