' Stand-in for one Z203 or Z203-1 transducer on a Modbus RTU line (the device is not to be had
' here): `mono Z203Device.exe MODEL ADDR FW`, MODEL Z203 or Z203-1. It reads the line on stdin,
' answers on stdout (socat joins them to a pty) and prints each request it served on stderr.
Imports System.Collections.Concurrent

Module Z203Device
    Dim reg(249) As Integer
    Dim addr As Integer
    Dim z2031 As Boolean

    Sub Main(ByVal args() As String)
        addr = CInt(args(1))
        z2031 = args(0) = "Z203-1"
        reg(0) = If(z2031, 71, 19) * 256
        reg(1) = addr * 256               ' parity None
        reg(2) = 3 * 256 + 1              ' 9600 bps, delay 1
        reg(3) = 10                       ' CT ratio 5 (none), doubled
        reg(4) = CInt(args(2))
        reg(79) = 1234                    ' energy counter
        SetFloat(80, 230, 1000, 225.4F, 50, 45.8F, 0.98F)  ' V, mA, W, Hz, VAR, cos phi
        If z2031 Then
            SetFloat(119, 1)              ' energy ratio
            SetFloat(202, 0, 500, 0, 10)  ' Start1, Start2, End1, End2
            SetFloat(213, 4.6F)           ' output value
        End If
        Console.Error.WriteLine("{0} at address {1}, firmware {2}: ready", args(0), addr, reg(4))

        Dim q As New BlockingCollection(Of Byte)
        Dim reader As New Threading.Thread(
            Sub()
                Dim inp As IO.Stream = Console.OpenStandardInput()
                Dim b(255) As Byte
                Dim n As Integer = inp.Read(b, 0, b.Length)
                While n > 0
                    For i As Integer = 0 To n - 1
                        q.Add(b(i))
                    Next
                    n = inp.Read(b, 0, b.Length)
                End While
                q.CompleteAdding()
            End Sub)
        reader.IsBackground = True
        reader.Start()

        Dim f As New List(Of Byte)
        Dim x As Byte
        While Not q.IsCompleted
            ' A silence ends whatever was not a frame.
            If Not q.TryTake(x, 50) Then
                f.Clear()
                Continue While
            End If
            f.Add(x)
            If f.Count >= 2 AndAlso f(1) <> 3 AndAlso f(1) <> 6 AndAlso f(1) <> 16 Then f.RemoveAt(0)
            Dim n As Integer = If(f.Count >= 2 AndAlso f(1) <> 16, 8, If(f.Count >= 7, 9 + f(6), 256))
            If f.Count >= n Then
                If Crc(f, n) = 0 Then
                    If f(0) = addr Then Serve(f.ToArray())
                    f.Clear()
                Else
                    f.RemoveAt(0)
                End If
            End If
        End While
    End Sub

    Sub SetFloat(ByVal r As Integer, ByVal ParamArray v() As Single)
        For i As Integer = 0 To v.Length - 1
            Dim b() As Byte = BitConverter.GetBytes(v(i))
            reg(r + 2 * i) = b(3) * 256 + b(2)
            reg(r + 2 * i + 1) = b(1) * 256 + b(0)
        Next
    End Sub

    Sub Serve(ByVal f() As Byte)
        Dim fn As Integer = f(1)
        Dim start As Integer = f(2) * 256 + f(3)
        Dim n As Integer = If(fn = 6, 1, f(4) * 256 + f(5))
        Dim a As New List(Of Byte) From {f(0), f(1)}
        Dim vals As New List(Of Integer)
        ' A Z203 has none of the Z203-1's registers 6-8 and 101-120 to write.
        Dim soloZ2031 As Boolean = fn <> 3 AndAlso (start <= 8 AndAlso start + n > 6 OrElse start <= 120 AndAlso start + n > 101)
        If n < 1 OrElse n > 125 OrElse start + n > reg.Length OrElse (fn = 16 AndAlso f(6) <> 2 * n) OrElse (soloZ2031 AndAlso Not z2031) Then
            a(1) = CByte(fn + 128)
            a.Add(2)                      ' illegal data address
            Console.Error.WriteLine("refused function {0} at {1}, {2} registers", fn, start, n)
        Else
            If fn = 3 Then a.Add(CByte(2 * n))
            If fn <> 3 Then a.AddRange({f(2), f(3), f(4), f(5)})
            For i As Integer = 0 To n - 1
                If fn = 6 Then Store(start, f(4) * 256 + f(5))
                If fn = 16 Then Store(start + i, f(7 + 2 * i) * 256 + f(8 + 2 * i))
                If fn = 3 Then a.AddRange({CByte(reg(start + i) >> 8), CByte(reg(start + i) And 255)})
                vals.Add(reg(start + i))
            Next
            Console.Error.WriteLine("{0} {1}-{2}: {3}", If(fn = 3, "read", "write"), start, start + n - 1, String.Join(" ", vals))
        End If
        Dim c As Integer = Crc(a, a.Count)
        a.AddRange({CByte(c And 255), CByte(c >> 8)})
        Dim o As IO.Stream = Console.OpenStandardOutput()
        o.Write(a.ToArray(), 0, a.Count)
        o.Flush()
    End Sub

    ' What is written to 6-8 and 109-116 reads back at 199-201 and 202-209.
    Sub Store(ByVal r As Integer, ByVal v As Integer)
        reg(r) = v
        If r >= 6 AndAlso r <= 8 Then reg(r + 193) = v
        If r >= 109 AndAlso r <= 116 Then reg(r + 93) = v
    End Sub

    Function Crc(ByVal b As List(Of Byte), ByVal n As Integer) As Integer
        Dim c As Integer = &HFFFF
        For i As Integer = 0 To n - 1
            c = c Xor b(i)
            For j As Integer = 1 To 8
                If (c And 1) <> 0 Then c = (c >> 1) Xor &HA001 Else c = c >> 1
            Next
        Next
        Return c
    End Function
End Module
