' Replacement for the Modbus RTU master class of the maker's library, which no package registry
' serves: only the members the wizard calls (functions 3, 6 and 16).

Public Class clsModbus
    Private com As clsSeriale
    Public Address As Integer = 1
    Public nRetry As Integer = 1
    Public Timeout As Integer = 1000

    Public Sub Modbus_setSerial(ByVal serial As clsSeriale)
        com = serial
    End Sub

    Public Function Read_Holding_Registers(ByVal start As Integer, ByVal count As Integer) As Integer()
        Dim a As Byte() = Query(New Integer() {3, start, count}, 5 + 2 * count)
        Dim v(If(a.Length = 0, -1, count - 1)) As Integer
        For i As Integer = 0 To v.Length - 1
            v(i) = a(3 + 2 * i) * 256 + a(4 + 2 * i)
        Next
        Return v
    End Function

    Public Function Write_Single_Register(ByVal register As Integer, ByVal value As Integer) As Byte()
        Return Query(New Integer() {6, register, value}, 8)
    End Function

    Public Function Write_Multiple_Register(ByVal start As Integer, ByVal count As Integer, ByVal values() As Integer) As Byte()
        Dim w As New List(Of Integer) From {16, start, count, -2 * count}
        For i As Integer = 0 To count - 1
            w.Add(values(i))
        Next
        Return Query(w.ToArray(), 8)
    End Function

    ' w: function code, then 16-bit words (a negative one is a single byte); n: the answer's length.
    ' Returns the whole answer, or an empty array when no valid one came within nRetry tries.
    Private Function Query(ByVal w As Integer(), ByVal n As Integer) As Byte()
        Dim req As New List(Of Byte) From {CByte(Address), CByte(w(0))}
        For i As Integer = 1 To w.Length - 1
            If w(i) < 0 Then req.Add(CByte(-w(i))) Else req.AddRange({CByte(w(i) >> 8 And 255), CByte(w(i) And 255)})
        Next
        Dim c As Integer = Crc(req, req.Count)
        req.AddRange({CByte(c And 255), CByte(c >> 8)})
        Dim sp As IO.Ports.SerialPort = com.Port
        For t As Integer = 1 To Math.Max(nRetry, 1)
            sp.DiscardInBuffer()
            sp.Write(req.ToArray(), 0, req.Count)
            Dim a As New List(Of Byte)
            Dim limit As Date = Now.AddMilliseconds(Timeout)
            ' An exception answer (function + 128, code, CRC) is complete at 5 bytes.
            Do While a.Count < n AndAlso Now < limit AndAlso Not (a.Count = 5 AndAlso a(1) > 127)
                If sp.BytesToRead > 0 Then a.Add(CByte(sp.ReadByte())) Else Threading.Thread.Sleep(2)
            Loop
            If a.Count = n AndAlso a(0) = Address AndAlso a(1) = w(0) AndAlso Crc(a, n) = 0 Then Return a.ToArray()
        Next
        Return New Byte() {}
    End Function

    ' CRC-16 of Modbus (0xA001, start 0xFFFF); over a frame and its CRC it gives 0.
    Private Function Crc(ByVal b As List(Of Byte), ByVal n As Integer) As Integer
        Dim c As Integer = &HFFFF
        For i As Integer = 0 To n - 1
            c = c Xor b(i)
            For j As Integer = 1 To 8
                If (c And 1) <> 0 Then c = (c >> 1) Xor &HA001 Else c = c >> 1
            Next
        Next
        Return c
    End Function
End Class
