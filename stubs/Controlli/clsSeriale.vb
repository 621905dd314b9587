' Replacement for the serial port class of the maker's library, which no package registry serves:
' only the members the wizard calls, on System.IO.Ports.SerialPort.
Imports System.IO.Ports

Public Class clsSeriale
    Friend Port As New SerialPort()

    Public Function Get_Serial() As String()
        Return SerialPort.GetPortNames()
    End Function

    Public Sub Serial_Open(ByVal name As String, ByVal baud As Integer, ByVal parity As Parity, ByVal dataBits As Integer, ByVal stopBits As StopBits, ByVal readTimeout As Integer, ByVal handshake As Handshake)
        Port = New SerialPort(name, baud, parity, dataBits, stopBits)
        Port.ReadTimeout = readTimeout
        Port.Handshake = handshake
        Port.Open()
    End Sub

    Public Sub Serial_Close()
        Port.Close()
    End Sub

    Public Function Serial_isOpen() As Boolean
        Return Port.IsOpen
    End Function
End Class
