' Starts the device stand-in (stubs/Z203Device) behind /dev/ttyUSB0 through socat. The tests run
' under stubs/with-device.sh, which names the stand-in in Z203_DEVICE_EXE and preloads the pty fix.
Imports System.Threading

' One device at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class DeviceStandIn
    Private Shared linea As Process
    ' The stand-in's lines on stderr: "ready", then one for each request it served.
    Public Shared ReadOnly Log As New List(Of String)

    Public Shared Sub Start(model As String, addr As Integer, fw As Integer)
        [Stop]()
        Log.Clear()
        Dim exe As String = Environment.GetEnvironmentVariable("Z203_DEVICE_EXE")
        linea = Socat($"pty,link=/dev/ttyUSB0,raw,echo=0 ""EXEC:mono {exe} {model} {addr} {fw}""")
        Dim ready As New ManualResetEventSlim()
        AddHandler linea.ErrorDataReceived, Sub(s, e)
                                                If e.Data Is Nothing Then Return
                                                SyncLock Log
                                                    Log.Add(e.Data)
                                                End SyncLock
                                                ready.Set()
                                            End Sub
        linea.BeginErrorReadLine()
        Assert.True(ready.Wait(30000) AndAlso Log(0).EndsWith("ready"), "stand-in: " & String.Join(" ", Log))
    End Sub

    Public Shared Sub [Stop]()
        If linea Is Nothing Then Return
        Kill(linea)
        linea = Nothing
    End Sub

    ' Also for tests that join two ptys themselves.
    Public Shared Function Socat(args As String) As Process
        Return Process.Start(New ProcessStartInfo("socat", args) With {.UseShellExecute = False, .RedirectStandardError = True})
    End Function

    ' SIGTERM, so that socat removes its links.
    Public Shared Sub Kill(p As Process)
        Process.Start("kill", p.Id.ToString()).WaitForExit()
        p.WaitForExit()
    End Sub
End Class
