Imports System.IO.Ports
Imports System.Threading.Tasks
Imports Controlli

Public Class ModbusTests
    Implements IDisposable

    ' Read register 0 of address 1 (CRC low byte first), and the answer 4864 (0x1300).
    Const Domanda As String = "01-03-00-00-00-01-84-0A"
    Const Risposta As String = "01-03-02-13-00-B5-74"

    Private com As New clsSeriale()
    Private rtu As New clsModbus()
    Private coppia As Process

    ' The test answers as the device through a pty pair: one answer (or "" for none) for each try.
    Private Function Scambio(ParamArray risposte() As String) As Integer()
        ' A pair left by an earlier call is ended first, and the old links are deleted so the wait
        ' below only sees links made by the new process.
        If coppia IsNot Nothing Then DeviceStandIn.Kill(coppia)
        File.Delete("/tmp/mb-master")
        File.Delete("/tmp/mb-device")
        coppia = DeviceStandIn.Socat("pty,link=/tmp/mb-master,raw,echo=0 pty,link=/tmp/mb-device,raw,echo=0")
        While Not (File.Exists("/tmp/mb-master") AndAlso File.Exists("/tmp/mb-device"))
            Threading.Thread.Sleep(50)
        End While
        Dim dev As New SerialPort("/tmp/mb-device") With {.ReadTimeout = 3000}
        dev.Open()
        com.Serial_Open("/tmp/mb-master", 9600, Parity.None, 8, StopBits.One, 100, Handshake.None)
        rtu.Modbus_setSerial(com)
        rtu.Address = 1
        ' The master makes one try for each scripted answer, so each try reads exactly one request
        ' in the loop below.
        rtu.nRetry = risposte.Length
        rtu.Timeout = 300
        ' The read runs on another task because it blocks until an answer or a timeout, while this
        ' thread has to play the device.
        Dim master As Task(Of Integer()) = Task.Run(Function() rtu.Read_Holding_Registers(0, 1))
        For Each r As String In risposte
            Dim req(7) As Byte
            For i As Integer = 0 To 7
                ' With ReadTimeout at 3000, ReadByte throws if the master sends fewer than 8 bytes
                ' in time.
                req(i) = CByte(dev.ReadByte())
            Next
            Assert.Equal(Domanda, BitConverter.ToString(req))
            ' The byte count comes from the text length: "01-03-02-13-00-B5-74" has 20 characters,
            ' and 20 \ 3 + 1 gives 7 bytes.
            If r <> "" Then dev.Write(r.Split("-"c).Select(Function(h) Convert.ToByte(h, 16)).ToArray(), 0, r.Length \ 3 + 1)
        Next
        ' This waits for the master's result, which is empty when no try got a valid answer.
        Scambio = master.Result
        dev.Close()
    End Function

    <Fact>
    Public Sub Lettura_FrameECrc()
        Assert.Equal({4864}, Scambio(Risposta))
    End Sub

    <Theory>
    <InlineData("01-03-02-13-00-B5-75")>
    <InlineData("02-03-02-13-00-F1-74")>
    <InlineData("01-83-02-C0-F1")>
    <InlineData("")>
    Public Sub RispostaNonValida_VuotaERiprova(sbagliata As String)
        ' With one try, each bad answer gives an empty result: a wrong CRC, the wrong address, an
        ' exception frame or silence. With two tries, the valid second answer is read.
        Assert.Empty(Scambio(sbagliata))
        Assert.Equal({4864}, Scambio(sbagliata, Risposta))
    End Sub

    <Fact>
    Public Sub Silenzio_AttendeTimeoutAOgniTentativo()
        Dim t As Stopwatch = Stopwatch.StartNew()
        Assert.Empty(Scambio("", ""))
        ' Two silent tries at 300 ms each take at least 600 ms.
        Assert.InRange(t.ElapsedMilliseconds, 600, 2500)
    End Sub

    ' As checkConnected, check_fw_rel, sendModbus and Timer4_Tick use it, with every parity.
    <Theory>
    <InlineData("Z203", 4864, Parity.None)>
    <InlineData("Z203-1", 18176, Parity.Odd)>
    <InlineData("Z203", 4864, Parity.Even)>
    Public Sub StandIn_ModelloFirmwareScritture(modello As String, atteso As Integer, parita As Parity)
        DeviceStandIn.Start(modello, 7, 912)
        com.Serial_Open("/dev/ttyUSB0", 9600, parita, 8, StopBits.One, 100, Handshake.None)
        rtu.Modbus_setSerial(com)
        rtu.Address = 7
        rtu.nRetry = 1
        rtu.Timeout = 300
        Assert.Equal({atteso}, rtu.Read_Holding_Registers(0, 1))
        Assert.Equal({912}, rtu.Read_Holding_Registers(4, 1))
        Assert.Equal(8, rtu.Write_Single_Register(3, 47818).Length)
        Assert.Equal(8, rtu.Write_Multiple_Register(9, 2, {1, 2, 3}).Length)
        ' Registers 3 to 11 show the single write at 3 and 912 at 4. Registers 9 and 10 hold 1 and
        ' 2, while register 11 stays 0.
        Assert.Equal({47818, 912, 0, 0, 0, 0, 1, 2, 0}, rtu.Read_Holding_Registers(3, 9))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If com.Serial_isOpen Then com.Serial_Close()
        DeviceStandIn.Stop()
        If coppia IsNot Nothing Then DeviceStandIn.Kill(coppia)
    End Sub
End Class
