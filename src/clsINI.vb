Imports System.IO

' INI text: [SECTION] lines, each followed by its KEY=VALUE lines. Section and key names match
' without regard to case.
Public Class clsINI

    ' The value of chiave in [sezione], or predefinito when the file, the section or the key is missing.
    Public Shared Function INI_LEGGI(ByVal file As String, ByVal sezione As String, ByVal chiave As String, ByVal predefinito As String) As String
        If Not IO.File.Exists(file) Then Return predefinito
        Dim inSezione As Boolean = False
        For Each riga As String In IO.File.ReadAllLines(file)
            riga = riga.Trim()
            If riga.StartsWith("[") Then
                inSezione = String.Equals(riga.Trim("["c, "]"c), sezione, StringComparison.OrdinalIgnoreCase)
            ElseIf inSezione AndAlso riga.Contains("=") AndAlso String.Equals(riga.Substring(0, riga.IndexOf("=")).Trim(), chiave, StringComparison.OrdinalIgnoreCase) Then
                Return riga.Substring(riga.IndexOf("=") + 1).Trim()
            End If
        Next
        Return predefinito
    End Function

    ' Replaces the key's line in place, else adds it after the last line of its section, else adds
    ' the section at the end. The file and its folder are created when missing. valore is written
    ' as text in the current culture, as INI_LEGGI's callers convert it back.
    Public Shared Sub INI_SCRIVI(ByVal file As String, ByVal sezione As String, ByVal chiave As String, ByVal valore As Object)
        Dim righe As New List(Of String)
        If IO.File.Exists(file) Then
            righe.AddRange(IO.File.ReadAllLines(file))
        Else
            Directory.CreateDirectory(Path.GetDirectoryName(file))
        End If
        Dim nuova As String = chiave & "=" & valore
        Dim fineSezione As Integer = -1
        Dim inSezione As Boolean = False
        For i As Integer = 0 To righe.Count - 1
            Dim riga As String = righe(i).Trim()
            If riga.StartsWith("[") Then
                inSezione = String.Equals(riga.Trim("["c, "]"c), sezione, StringComparison.OrdinalIgnoreCase)
                If inSezione Then fineSezione = i + 1
            ElseIf inSezione AndAlso riga.Contains("=") AndAlso String.Equals(riga.Substring(0, riga.IndexOf("=")).Trim(), chiave, StringComparison.OrdinalIgnoreCase) Then
                righe(i) = nuova
                IO.File.WriteAllLines(file, righe)
                Return
            ElseIf inSezione AndAlso riga <> "" Then
                fineSezione = i + 1
            End If
        Next
        If fineSezione < 0 Then
            righe.Add("[" & sezione & "]")
            righe.Add(nuova)
        Else
            righe.Insert(fineSezione, nuova)
        End If
        IO.File.WriteAllLines(file, righe)
    End Sub

End Class
