''' <summary>
''' Tests clsINI reading and writing against a file two folders deep inside a new temporary
''' directory. xUnit builds a fresh instance for each test, so each test gets its own GUID folder,
''' and Dispose deletes that folder afterwards. The sub level means the writer has to create any
''' missing folders itself.
''' </summary>
Public Class IniTests
    Implements IDisposable

    Private ReadOnly cartella As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())
    Private ReadOnly file As String = Path.Combine(cartella, "sub", "t.ini")

    Private Sub Scrivi(ParamArray righe() As String)
        Directory.CreateDirectory(Path.GetDirectoryName(file))
        IO.File.WriteAllLines(file, righe)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Directory.Exists(cartella) Then Directory.Delete(cartella, True)
    End Sub

    <Fact>
    Public Sub Leggi_FileSezioneOChiaveMancanti_DannoIlDefault()
        ' This read happens before any file exists.
        Assert.Equal("d", clsINI.INI_LEGGI(file, "A", "K", "d"))
        Scrivi("[A]", "K=1", "[B]", "J=2")
        Assert.Equal("d", clsINI.INI_LEGGI(file, "C", "K", "d"))
        Assert.Equal("d", clsINI.INI_LEGGI(file, "A", "J", "d"))
    End Sub

    <Fact>
    Public Sub Leggi_IgnoraMaiuscole()
        Scrivi("[general]", "language=it")
        Assert.Equal("it", clsINI.INI_LEGGI(file, "GENERAL", "LANGUAGE", "en"))
    End Sub

    <Fact>
    Public Sub Scrivi_CreaCartellaEFile()
        clsINI.INI_SCRIVI(file, "GENERAL", "UPDATE", "x")
        Assert.Equal({"[GENERAL]", "UPDATE=x"}, IO.File.ReadAllLines(file))
    End Sub

    <Fact>
    Public Sub Scrivi_SostituisceSulPosto()
        Scrivi("[A]", "K=1", "J=2", "[B]", "K=3")
        ' Section and key match case-insensitively. The line keeps its place but takes the new
        ' spelling of the key, and the Decimal 5 is written as plain 5.
        clsINI.INI_SCRIVI(file, "a", "k", 5D)
        Assert.Equal({"[A]", "k=5", "J=2", "[B]", "K=3"}, IO.File.ReadAllLines(file))
    End Sub

    <Fact>
    Public Sub Scrivi_AggiungeInFondoASezioneOFile()
        Scrivi("[A]", "K=1", "", "[B]", "K=3")
        clsINI.INI_SCRIVI(file, "A", "N", 7L)
        clsINI.INI_SCRIVI(file, "C", "K", "9")
        ' A new key goes after the last key of its section, ahead of the blank line. An unknown
        ' section is added at the end of the file.
        Assert.Equal({"[A]", "K=1", "N=7", "", "[B]", "K=3", "[C]", "K=9"}, IO.File.ReadAllLines(file))
    End Sub

End Class
