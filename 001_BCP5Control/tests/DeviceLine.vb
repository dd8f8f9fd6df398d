''' <summary>
''' Starts the device stand-in behind a pseudo-terminal (socat) with the data file given, and stops
''' it on Dispose. PortName is the serial port to give the program.
''' </summary>
Public Class DeviceLine
    Implements IDisposable

    Private ReadOnly Socat As Process
    Public ReadOnly PortName As String
    Public ReadOnly SettingsFile As String

    Public Sub New(ByVal ParamArray dataLines() As String)
        Dim dir As String = Path.Combine(Path.GetTempPath(), "bcp-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Dim data As String = Path.Combine(dir, "device.txt")
        File.WriteAllLines(data, dataLines)
        PortName = Path.Combine(dir, "tty")
        SettingsFile = Path.Combine(dir, "settings.bin")
        Dim device As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Device.exe")
        Socat = Process.Start(New ProcessStartInfo("socat",
            String.Format("PTY,link={0},raw,echo=0 ""EXEC:mono {1} {2} {3}""", PortName, device, data, SettingsFile)) With {.UseShellExecute = False})
        Dim started As Date = Now
        Do Until File.Exists(PortName) OrElse (Now - started).TotalSeconds > 10
            Threading.Thread.Sleep(50)
        Loop
        Threading.Thread.Sleep(300)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not Socat.HasExited Then Socat.Kill()
        Socat.WaitForExit()
    End Sub
End Class
