' Test helper: runs the device stand-in (stubs/Device) on a pseudo-terminal for one test class,
' from a copy of one of its sample configuration files, and stops it afterwards.
Imports System.IO

Public Class Device
    Implements IDisposable

    Public ReadOnly Port As String
    Public ReadOnly ConfigFile As String
    Private ReadOnly socat As Integer

    ''' <param name="without">Keys the device does not know (it answers them with its error reply).</param>
    Public Sub New(sample As String, port As String, ParamArray without As String())
        Dim stubs As String = If(Environment.GetEnvironmentVariable("DEVICE_STUB"), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "stubs", "Device"))
        ConfigFile = Path.Combine(Path.GetTempPath(), Path.GetFileNameWithoutExtension(port) & "-" & Process.GetCurrentProcess().Id & "-" & sample)
        File.WriteAllLines(ConfigFile, File.ReadAllLines(Path.Combine(stubs, sample)).Where(Function(l) Not without.Any(Function(k) l.StartsWith(k & "="))))
        Me.Port = port
        Dim start As New ProcessStartInfo("sh", """" & Path.Combine(stubs, "start-device.sh") & """ """ & ConfigFile & """ " & port) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using p As Process = Process.Start(start)
            Dim output As String = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Dim m = Text.RegularExpressions.Regex.Match(output, "socat pid: (\d+)")
            If Not m.Success Then Throw New InvalidOperationException("device stand-in did not start: " & output)
            socat = CInt(m.Groups(1).Value)
        End Using
    End Sub

    ''' <summary>Changes values at the device, as if measured there (its side file), and waits till the device has taken them.</summary>
    Public Sub SetValues(ParamArray lines As String())
        File.WriteAllLines(ConfigFile & ".tmp", lines)
        File.Move(ConfigFile & ".tmp", ConfigFile & ".set")
        Modal.WaitFor(Function() Not File.Exists(ConfigFile & ".set"))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Try
            Process.GetProcessById(socat).Kill()
        Catch
        End Try
    End Sub
End Class
