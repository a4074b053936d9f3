''' <summary>
''' Starts the stand-in simulator from stubs/ once for all tests, on a scene file that each test
''' writes anew.
''' </summary>
Public Class SimulatorFixture
    Implements IDisposable
    Public ReadOnly Scene As String = Path.Combine(Path.GetTempPath(), "Messen01.Tests.scene.txt")
    ReadOnly Simulator As Process

    Public Sub New()
        File.WriteAllText(Scene, "")
        Dim Exe As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Simulator.exe")
        Simulator = Process.Start(New ProcessStartInfo("mono", """" + Exe + """ """ + Scene + """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Simulator.StandardOutput.ReadLine()     'bereit
        Simulator.StandardOutput.ReadToEndAsync()   'liest die Protokollzeilen weg, damit die Pipe nicht volllaeuft
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Simulator.Kill()
    End Sub
End Class
