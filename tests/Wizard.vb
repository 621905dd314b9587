' Drives the wizard as its user does: the form is shown, buttons are clicked, and its modal
' messages are recorded and answered from a WinForms timer. The settings file is written before the
' form starts and restored afterwards.
Public Class Wizard
    Implements IDisposable

    Public Shared ReadOnly Ini As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "Dratefen", "EasyZ203", "Easy_Z_203.ini")
    Public ReadOnly F As Procedura_guidata
    ' The text of every message shown, in order.
    Public ReadOnly Messaggi As New List(Of String)
    ' Answers to the questions (OK and Cancel), in order; with none left, OK.
    Public ReadOnly Risposte As New Queue(Of Boolean)
    ' Run on each other modal dialog (file and folder dialogs) once it is open.
    Public Dialogo As Action(Of Form)
    Private ReadOnly timer As New Timer With {.Interval = 50}
    Private ReadOnly salvato As String

    ' Under the test host Application.ExecutablePath is the host's: the program's files beside its
    ' executable (the default configurations, the help pages) are put there for the run.
    Shared Sub New()
        Dim qui As String = AppDomain.CurrentDomain.BaseDirectory
        Dim la As String = Path.GetDirectoryName(Application.ExecutablePath)
        If String.Equals(Path.GetFullPath(qui).TrimEnd("/"c), la) Then Return
        Dim copiati As New List(Of String)
        For Each nome As String In {"default.z203", "default.z2031", "EasyZ203_en.html", "EasyZ203_it.html"}
            If Not IO.File.Exists(Path.Combine(la, nome)) Then
                IO.File.Copy(Path.Combine(qui, nome), Path.Combine(la, nome))
                copiati.Add(Path.Combine(la, nome))
            End If
        Next
        AddHandler AppDomain.CurrentDomain.ProcessExit, Sub() copiati.ForEach(AddressOf IO.File.Delete)
    End Sub

    Public Sub New(Optional impostazioni As String = "[GENERAL]" & vbLf & "LANGUAGE=en")
        salvato = If(IO.File.Exists(Ini), IO.File.ReadAllText(Ini), Nothing)
        Directory.CreateDirectory(Path.GetDirectoryName(Ini))
        IO.File.WriteAllText(Ini, impostazioni)
        F = New Procedura_guidata()
        F.Show()
        AddHandler timer.Tick, AddressOf Rispondi
        timer.Start()
        Application.DoEvents()
    End Sub

    Private Sub Rispondi(sender As Object, e As EventArgs)
        For Each aperta As Form In Application.OpenForms.Cast(Of Form).ToList()
            Dim m As frmVisualizzaMessaggio = TryCast(aperta, frmVisualizzaMessaggio)
            If m IsNot Nothing AndAlso m.Visible AndAlso m.DialogResult = DialogResult.None Then
                Messaggi.Add(m.txtMessaggio.Text)
                If m.btnAnnulla.Visible AndAlso Risposte.Count > 0 AndAlso Not Risposte.Dequeue() Then m.btnAnnulla.PerformClick() Else m.btnOK.PerformClick()
            ElseIf m Is Nothing AndAlso aperta IsNot F AndAlso aperta.Modal AndAlso Dialogo IsNot Nothing Then
                ' Run after this tick, so that what the dialog opens in turn is answered too.
                aperta.BeginInvoke(Dialogo, aperta)
                Dialogo = Nothing
            End If
        Next
    End Sub

    Public Sub Clic(b As Button)
        Assert.True(b.Visible AndAlso b.Enabled, b.Name & " can't be clicked")
        b.PerformClick()
        Application.DoEvents()
    End Sub

    ' The page shown now (tabs(stato)).
    Public ReadOnly Property Pagina As TabPage
        Get
            Return F.TabControl1.TabPages(0)
        End Get
    End Property

    ' Lets the timers run until fatto holds, at most secondi seconds.
    Public Function Attendi(fatto As Func(Of Boolean), Optional secondi As Integer = 20) As Boolean
        Dim limite As Date = Now.AddSeconds(secondi)
        Do Until fatto() OrElse Now > limite
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return fatto()
    End Function

    ' Connects by hand from the start at the address given, at 9600 bps without parity.
    Public Sub Connetti(Optional indirizzo As Integer = 1)
        Clic(F.btnAvanti)
        Clic(F.btnRicercaMan)
        F.cmbModbusCom.SelectedItem = "/dev/ttyUSB0"
        F.cmbModbusBaud.SelectedIndex = 2
        Prova(indirizzo)
    End Sub

    ' Next on the connection page (11) at the address given.
    Public Sub Prova(indirizzo As Integer)
        F.numModbusAddr.Value = indirizzo
        Clic(F.btnAvanti)
    End Sub

    Private Shared Function Controlli(c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control).SelectMany(Function(x) {x}.Concat(Controlli(x)))
    End Function

    ' Picks the first folder of a folder dialog's tree and confirms it.
    Public Shared Sub ScegliCartella(d As Form)
        Dim albero As TreeView = Controlli(d).OfType(Of TreeView).First()
        albero.SelectedNode = albero.Nodes(0)
        Controlli(d).OfType(Of Button).First(Function(b) b.Text = "OK").PerformClick()
    End Sub

    ' Types the file's path into a file dialog's name box and confirms it.
    Public Shared Sub ScegliFile(d As Form, file As String)
        Controlli(d).OfType(Of ComboBox).Last(Function(c) c.GetType() Is GetType(ComboBox)).Text = file
        Controlli(d).OfType(Of Button).First(Function(b) b.Text = "Save" OrElse b.Text = "Open").PerformClick()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Risposte.Clear()
        If Not F.IsDisposed Then F.Close()
        F.Dispose()
        timer.Dispose()
        If salvato Is Nothing Then IO.File.Delete(Ini) Else IO.File.WriteAllText(Ini, salvato)
    End Sub
End Class
