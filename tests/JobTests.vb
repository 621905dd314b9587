' One test for each job of the wizard, driven from the program's start as its user does, against
' the device stand-in on /dev/ttyUSB0; then the error paths those jobs check.
Public Class JobTests
    Implements IDisposable

    ''' <summary>
    ''' A new Wizard is created by each test and freed in Dispose. Tests that restart the wizard
    ''' dispose the old one before assigning another.
    ''' </summary>
    Private w As Wizard

    ''' <summary>
    ''' Uses the current UI culture, so the expected texts follow the language the test process runs
    ''' in. A check in another language has to pass its culture explicitly.
    ''' </summary>
    Private Shared Function Testo(nome As String) As String
        Return Global.EasyZ203.My.Resources.Resources.ResourceManager.GetString(nome)
    End Function

    ''' <summary>
    ''' Compares images by their top-left pixel only. The cast throws for an Image that is not a
    ''' Bitmap.
    ''' </summary>
    Private Shared Function Colore(immagine As Image) As Color
        Return CType(immagine, Bitmap).GetPixel(0, 0)
    End Function

    ' Writes a register of the stand-in (at address 1 unless told), as a test's own step.
    Private Shared Sub Registro(r As Integer, valore As Integer, Optional indirizzo As Integer = 1)
        ' Opens a connection of its own at 9600 baud, no parity, 8 data bits and one stop bit,
        ' then closes it again, so the port is free for the wizard that most tests create
        ' afterwards.
        Dim com As New Controlli.clsSeriale()
        Dim rtu As New Controlli.clsModbus()
        com.Serial_Open("/dev/ttyUSB0", 9600, IO.Ports.Parity.None, 8, IO.Ports.StopBits.One, 100, IO.Ports.Handshake.None)
        rtu.Modbus_setSerial(com)
        rtu.Address = indirizzo
        ' A Modbus RTU reply to a single-register write echoes the address, function, register and
        ' value, plus a 2-byte CRC: 8 bytes in all.
        Assert.Equal(8, rtu.Write_Single_Register(r, valore).Length)
        com.Serial_Close()
    End Sub

    Private Shared Function Scritto(riga As String) As Boolean
        SyncLock DeviceStandIn.Log
            Return DeviceStandIn.Log.Contains(riga)
        End SyncLock
    End Function

    ''' <summary>
    ''' Goes through the start page, then the offline branch, then the model; True picks the Z203-1.
    ''' </summary>
    Private Sub Offline(z2031 As Boolean)
        w.Clic(w.F.btnAvanti)
        w.Clic(w.F.btnOffline)
        w.Clic(If(z2031, w.F.ButtonOfflineZ203_1, w.F.ButtonOfflineZ203))
    End Sub

    ' From the menu: Modify, then load the file through the open dialog.
    Private Sub CaricaFile(file As String)
        w.Clic(w.F.btnModCfg)
        ' Assigned before the click that brings up the open dialog, which the handler answers with
        ' file.
        w.Dialogo = Sub(d) Wizard.ScegliFile(d, file)
        w.Clic(w.F.btnLoadFile)
    End Sub

    ''' <summary>
    ''' Runs after every test, passing or failing, so the next test finds no wizard and no socat
    ''' link left over.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If w IsNot Nothing Then w.Dispose()
        DeviceStandIn.Stop()
    End Sub

    <Fact>
    Public Sub Avvio_VersioneENonConnesso()
        w = New Wizard()
        Assert.Same(w.F.TabPage35, w.Pagina)
        Assert.Equal("VER 1.00", w.F.Label_version.Text)
        Assert.Equal(Testo("StNonConnesso"), w.F.txtStato.Text)
    End Sub

    <Theory>
    <InlineData("Z203")>
    <InlineData("Z203-1")>
    Public Sub ConnessioneManuale_PortaAlMenu(modello As String)
        ' Address 4 is used here and in the register write below. For the Z203, 19 * 256 + 128 =
        ' 4992, whose high byte is 19. For the Z203-1, 71 * 256 + 128 = 18304, whose high byte is
        ' 71.
        DeviceStandIn.Start(modello, 4, 912)
        ' The model is the high byte of register 0, whatever its low byte holds.
        Registro(0, If(modello = "Z203", 19, 71) * 256 + 128, 4)
        w = New Wizard()
        w.Connetti(4)
        Assert.Same(w.F.TabPage27, w.Pagina)
        ' Substring(4) is empty for Z203 and "-1" for Z203-1. Single also requires that no other
        ' message appeared.
        Assert.Equal(Testo("ConnessoaZ") & modello.Substring(4) & " : /dev/ttyUSB0 Addr : 4 Baud : 9600 Parity : None", w.Messaggi.Single())
        Assert.Equal(Testo("StConnesso").Replace("Z-203", modello) & "912", w.F.txtStato.Text)
    End Sub

    <Fact>
    Public Sub ConnessioneManuale_Errori()
        DeviceStandIn.Start("Z203", 1, 909)
        w = New Wizard()
        w.Connetti(1)
        w.Prova(2)
        w.F.cmbModbusCom.SelectedIndex = -1
        w.Prova(1)
        Assert.Equal({Testo("FwError"), Testo("NonConnessoaZ"), Testo("NonConnessoaZ")}, w.Messaggi)
        Assert.Same(w.F.TabPage1, w.Pagina)
        Assert.Equal(Testo("StNonConnesso"), w.F.txtStato.Text)
    End Sub

    <Fact>
    Public Sub RicercaAutomatica_TrovaFermaNonTrova()
        DeviceStandIn.Start("Z203-1", 3, 912)
        w = New Wizard()
        w.Clic(w.F.btnAvanti)
        w.Clic(w.F.btnRicercaAut)
        Assert.True(w.Attendi(Function() w.Pagina Is w.F.TabPage27, 60))
        Assert.Equal(Testo("ConnessoaZ") & "-1 : /dev/ttyUSB0 Addr : 3 Baud : 2400 Parity : None", w.Messaggi.Single())
        Assert.Equal({0, 0, 3}, {w.F.cmbModbusBaud.SelectedIndex, w.F.cmbModbusParity.SelectedIndex, CInt(w.F.numModbusAddr.Value)})

        w.Clic(w.F.btnIndietro)
        ' While a search runs, the page is TabPage31; stopping the search returns to TabPage30.
        w.Clic(w.F.btnRicercaAut)
        Assert.Same(w.F.TabPage31, w.Pagina)
        w.Clic(w.F.btnStopRicAut)
        Assert.Same(w.F.TabPage30, w.Pagina)

        DeviceStandIn.Stop()
        w.Clic(w.F.btnRicercaAut)
        Assert.True(w.Attendi(Function() w.Pagina Is w.F.TabPage30, 60))
        ' This check runs only when SerialPort.GetPortNames lists at least one port.
        If IO.Ports.SerialPort.GetPortNames().Length > 0 Then Assert.Equal(Testo("NonTrovatoZ"), w.Messaggi.Last())
    End Sub

    <Fact>
    Public Sub Offline_Z203_1_SenzaDispositivo()
        w = New Wizard()
        Offline(True)
        Assert.Same(w.F.TabPage27, w.Pagina)
        ' With no device, the test, load-from-device and send buttons all stay disabled; the
        ' non-short-circuit Or evaluates all three.
        Assert.False(w.F.btnTestCfg.Enabled Or w.F.btnLoadStrum.Enabled Or w.F.Btn_InviaCfg.Enabled)
        w.Clic(w.F.btnNuovaCfg)
        ' The Z203-1's new configuration opens on TabPage3, while the Z203's opens on TabPage2.
        Assert.Same(w.F.TabPage3, w.Pagina)
    End Sub

    <Fact>
    Public Sub NuovaConfigurazione_Z203()
        w = New Wizard()
        Offline(False)
        w.Clic(w.F.btnNuovaCfg)
        Assert.Same(w.F.TabPage2, w.Pagina)
        Assert.Equal("500.00 V", w.F.TextBoxStart2.Text)
        w.F.ComboBoxPresenzaTA.SelectedIndex = 1
        w.F.NumericUpDownTARatio.Value = 100
        w.F.ComboBoxRitrasmissione.SelectedIndex = 1
        w.F.ComboBoxScalaturaUscita.SelectedIndex = 1
        w.F.ComboBoxTipoUscita.SelectedIndex = 3
        Assert.Equal({"0 Arms", "50.00 A", "4 mA", "20 mA"}, {w.F.TextBoxStart1.Text, w.F.TextBoxStart2.Text, w.F.TextBoxEnd1.Text, w.F.TextBoxEnd2.Text})
        Dim acceso As Color = Colore(Global.EasyZ203.My.Resources.Resources.dip_generic_on)
        ' Each switch counts as on when the top-left pixel of its picture matches that of
        ' dip_generic_on.
        Assert.Equal({False, True, True, False, True, False, False, True}, {w.F.picSwitchConf1, w.F.picSwitchConf2, w.F.picSwitchConf3, w.F.picSwitchConf4, w.F.picSwitchConf5, w.F.picSwitchConf6, w.F.picSwitchConf7, w.F.picSwitchConf8}.Select(Function(p) Colore(p.BackgroundImage) = acceso))
        w.Clic(w.F.btnAvanti)
        Assert.Same(w.F.TabPage7, w.Pagina)
        w.Clic(w.F.btnAvanti)
        Assert.Same(w.F.TabPage26, w.Pagina)
        Assert.True(w.F.LabelBaud.Visible And Not w.F.picSwitchAddr1.Visible)
        Assert.Empty(w.Messaggi)
    End Sub

    <Fact>
    Public Sub NuovaConfigurazione_Z203_1()
        w = New Wizard()
        Offline(True)
        w.Clic(w.F.btnNuovaCfg)
        Assert.Equal(500D, w.F.NumericUpDownStart2.Value)
        w.Clic(w.F.btnAvanti)
        Assert.Same(w.F.TabPage4, w.Pagina)
        ' Both fields stay hidden until their combos are moved to index 1.
        Assert.False(w.F.NumericUpDownInitContatore.Visible Or w.F.NumericUpDownDigitalOutputEnergyRatio.Visible)
        w.F.ComboBoxReinitContatore.SelectedIndex = 1
        w.F.ComboBoxEnableOutput.SelectedIndex = 1
        Assert.True(w.F.NumericUpDownInitContatore.Visible And w.F.NumericUpDownDigitalOutputEnergyRatio.Visible)
        w.Clic(w.F.btnAvanti)
        Assert.Same(w.F.TabPage7, w.Pagina)
        w.Clic(w.F.btnAvanti)
        Assert.Same(w.F.TabPage26, w.Pagina)
        Assert.Empty(w.Messaggi)
    End Sub

    <Fact>
    Public Sub SalvaECaricaFile_Z203_1()
        ' Uses a unique temporary name, so repeated runs never meet an old file.
        Dim file As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".z2031")
        w = New Wizard()
        Offline(True)
        w.Clic(w.F.btnNuovaCfg)
        w.Clic(w.F.btnAvanti)
        w.F.NumericUpDownEnergyRatio.Value = 2.5D
        w.F.ComboBoxReinitContatore.SelectedIndex = 1
        w.F.NumericUpDownInitContatore.Value = 777
        w.Clic(w.F.btnAvanti)
        w.F.cmbMBon.SelectedIndex = 1
        w.F.NumericUpDownModbusNewAddr.Value = 9
        w.Clic(w.F.btnAvanti)
        w.Dialogo = Sub(d) Wizard.ScegliFile(d, file)
        w.Clic(w.F.btnSaveCfgFile)
        ' The value is saved scaled: 2.5 × 100000 = 250000.
        Assert.Equal("250000", clsINI.INI_LEGGI(file, "CONFIGURATION", "ENERGY RATIO", ""))

        ' These are changed before reloading, so the final assertion shows the values came from
        ' the file.
        w.F.NumericUpDownEnergyRatio.Value = 1
        w.F.NumericUpDownModbusNewAddr.Value = 1
        w.Clic(w.F.ButtonTornaMenuCfg)
        CaricaFile(file)
        ' The file is deleted before the assertions, so a failing assertion still leaves no file
        ' behind.
        IO.File.Delete(file)
        Assert.Same(w.F.TabPage29, w.Pagina)
        Assert.Equal({2.5D, 777D, 9D}, {w.F.NumericUpDownEnergyRatio.Value, w.F.NumericUpDownInitContatore.Value, w.F.NumericUpDownModbusNewAddr.Value})
        Assert.Empty(w.Messaggi)
    End Sub

    <Fact>
    Public Sub CaricaFile_Illeggibile()
        Dim file As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".z203")
        ' Putting x in place of the value under MODBUS CONFIGURATION makes the load fail with
        ' ErrLoadFile, and the page stays on TabPage28.
        IO.File.WriteAllText(file, "[CONFIGURATION]" & vbLf & "MODBUS CONFIGURATION=x")
        w = New Wizard()
        Offline(False)
        CaricaFile(file)
        IO.File.Delete(file)
        Assert.Equal(Testo("ErrLoadFile"), w.Messaggi.First())
        Assert.Same(w.F.TabPage28, w.Pagina)
    End Sub

    <Theory>
    <InlineData("Z203")>
    <InlineData("Z203-1")>
    Public Sub CaricaDaStrumento(modello As String)
        DeviceStandIn.Start(modello, 1, 912)
        Registro(3, 200)
        Registro(2, 3 * 256 + 200)        ' 9600 bps, response delay 200
        If modello = "Z203-1" Then Registro(117, &HB2D0)   ' threshold 3,000,000,000 = &HB2D05E00
        If modello = "Z203-1" Then Registro(118, &H5E00)
        w = New Wizard()
        w.Connetti()
        w.Clic(w.F.btnModCfg)
        w.Clic(w.F.btnLoadStrum)
        Assert.Same(w.F.TabPage29, w.Pagina)
        Assert.Equal(Testo("ReadOk"), w.Messaggi.Last())
        Assert.Equal({3, 0, 1, 200}, {w.F.ComboBoxNewBaud.SelectedIndex, w.F.ComboBoxNewParity.SelectedIndex, CInt(w.F.NumericUpDownModbusNewAddr.Value), CInt(w.F.NumericUpDownModbusDelayResponse.Value)})
        If modello = "Z203" Then
            ' Register 3 was written as 200, yet the CT ratio expected back is 100.
            Assert.Equal({1, 100}, {w.F.ComboBoxPresenzaTA.SelectedIndex, CInt(w.F.NumericUpDownTARatio.Value)})
        Else
            Assert.Equal({1, 100, 500, 1234}, {w.F.ComboBoxPresenzaTAZ203_1.SelectedIndex, CInt(w.F.NumericUpDownTARatioZ203_1.Value), CInt(w.F.NumericUpDownStart2.Value), CInt(w.F.NumericUpDownInitContatore.Value)})
            ' 3000000000 exceeds Integer.MaxValue, so it is compared as a Decimal. Its two
            ' register writes are 45776 (&HB2D0) and 24064 (&H5E00).
            Assert.Equal(3000000000D, w.F.NumericUpDownDigitalOutputEnergyRatio.Value)
        End If
    End Sub

    <Fact>
    Public Sub CaricaDaStrumento_DipSwitchErrato()
        DeviceStandIn.Start("Z203", 1, 912)
        ' The load is refused: the message names SW2 switches 6, 7 and 8, and the wizard goes back
        ' to TabPage30.
        Registro(99, &H400)
        w = New Wizard()
        w.Connetti()
        w.Clic(w.F.btnModCfg)
        w.Clic(w.F.btnLoadStrum)
        Assert.Equal(Testo("WrongDipSwitch") & "SW2 - 6, 7, 8", w.Messaggi.Last())
        Assert.Same(w.F.TabPage30, w.Pagina)
    End Sub

    <Fact>
    Public Sub InviaAlloStrumento_Z203_1_ECloni()
        DeviceStandIn.Start("Z203-1", 1, 912)
        w = New Wizard()
        w.Connetti()
        w.Clic(w.F.btnModCfg)
        w.Clic(w.F.btnLoadStrum)
        ' After loading, only the delay changes. The register-2 write then carries 3 * 256 + 10 =
        ' 778, which is baud index 3 plus the new delay.
        w.F.NumericUpDownModbusDelayResponse.Value = 10
        w.Clic(w.F.btnSendStrum)
        Assert.Equal(Testo("SendOk"), w.Messaggi.Last())
        Assert.True(Scritto("write 1-1: 256") And Scritto("write 2-2: 778") And Scritto("write 101-101: 25856"))

        ' A Z203 put on the line in its place refuses the Z203-1's registers 6-8.
        DeviceStandIn.Start("Z203", 1, 912)
        w.Clic(w.F.btnSendStrum)
        Assert.Equal(Testo("SendErr"), w.Messaggi.Last())
        DeviceStandIn.Start("Z203-1", 1, 912)

        w.Clic(w.F.btnSendMultipleStrum)
        Assert.Same(w.F.TabPage10, w.Pagina)
        w.F.numAddrSendMult.Value = 5
        w.Clic(w.F.btn_sendClone)
        Assert.Equal(Testo("SendOk"), w.Messaggi.Last())
        ' 1280 is 5 × 256, where the earlier write for address 1 was 256 = 1 × 256.
        Assert.True(Scritto("write 1-1: 1280"))
    End Sub

    <Fact>
    Public Sub InviaAlloStrumento_Z203_ErroriEOffline()
        DeviceStandIn.Start("Z203", 1, 912)
        w = New Wizard()
        w.Connetti()
        w.Clic(w.F.btnNuovaCfg)
        w.Clic(w.F.btnAvanti)
        w.Clic(w.F.btnAvanti)
        ' Sends a new Z203 configuration, left at its defaults, from the last page.
        w.Clic(w.F.Btn_InviaCfg)
        Assert.Equal(Testo("SendOk"), w.Messaggi.Last())
        Assert.True(Scritto("write 3-3: 10") And Scritto("write 40-40: 25856"))
        w.F.numModbusAddr.Value = 9
        w.Clic(w.F.Btn_InviaCfg)
        Assert.Equal(Testo("SendErr"), w.Messaggi.Last())

        w.Clic(w.F.ButtonHome)
        w.Clic(w.F.btnOffline)
        w.Clic(w.F.ButtonOfflineZ203)
        CaricaFile(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "default.z203"))
        ' Counted so the assertion shows that the offline send adds no message at all.
        Dim n As Integer = w.Messaggi.Count
        w.Clic(w.F.btnSendStrum)
        Assert.Same(w.F.TabPage30, w.Pagina)
        Assert.Equal(n, w.Messaggi.Count)
    End Sub

    <Theory>
    <InlineData("Z203")>
    <InlineData("Z203-1")>
    Public Sub ProvaConfigurazione_Misure(modello As String)
        DeviceStandIn.Start(modello, 1, 912)
        Registro(92, &H80)
        w = New Wizard()
        w.Connetti()
        w.Clic(w.F.btnTestCfg)
        Assert.Same(w.F.TabPage33, w.Pagina)
        ' The readings fill in while the page is open. The wait ends when the COSFI box has text
        ' and the progress bar reaches 100.
        Assert.True(w.Attendi(Function() w.F.TextBoxMisuraCOSFI.Text <> "" AndAlso w.F.pBarReading.Value = 100))
        Assert.Equal({"230.00 V", "1000.0 mA", "225.40 W", "50.0 Hz", "45.80 VAR", "0.980"}, {w.F.TextBoxMisuraVRMS.Text, w.F.TextBoxMisuraIRMS.Text, w.F.TextBoxMisuraWATT.Text, w.F.TextBoxMisuraFrequenza.Text, w.F.TextBoxMisuraVARRMS.Text, w.F.TextBoxMisuraCOSFI.Text})
        Assert.Equal({Testo("TensioneRMS"), "4.60 V"}, {w.F.TextBoxComplessivo2.Text, w.F.TextBoxComplessivo.Text})
        ' This is true only for the Z203-1, where the energy box is shown holding 1234; for the
        ' Z203 the box must be hidden or show something else.
        Assert.Equal(modello = "Z203-1", w.F.TextBoxEnergia.Visible AndAlso w.F.TextBoxEnergia.Text = "1234")
        Assert.Equal(Colore(Global.EasyZ203.My.Resources.Resources.led_acceso), Colore(w.F.picLedErroreZeroCross.BackgroundImage))
        If modello = "Z203" Then
            ' The Z203's output is worked out here: 1000 mA of 5 A, then 2500 var of 5000 (CT ratio 10).
            Registro(99, &H100)
            Assert.True(w.Attendi(Function() w.F.TextBoxComplessivo2.Text = Testo("CorrenteRMS")))
            ' 1000 mA is a fifth of 5 A, and 2500 var is half of 5000. The expected 2.00 V and
            ' 5.00 V are those same fractions of 10 V.
            Assert.Equal("2.00 V", w.F.TextBoxComplessivo.Text)
            Registro(3, 20)
            Registro(88, &H451C)
            Registro(89, &H4000)
            Registro(99, &H500)
            Assert.True(w.Attendi(Function() w.F.TextBoxComplessivo2.Text = Testo("PotenzaReattiva")))
            Assert.Equal("5.00 V", w.F.TextBoxComplessivo.Text)
        End If

        w.F.numModbusAddr.Value = 9
        Assert.True(w.Attendi(Function() w.Pagina Is w.F.TabPage30))
        Assert.Equal(Testo("ReadErr"), w.Messaggi.Last())
    End Sub

    <Fact>
    Public Sub Navigazione()
        w = New Wizard()
        w.Clic(w.F.btnAvanti)
        ' Each Back undoes one Next; the checks land on the start page, the Z203's first page and
        ' TabPage7.
        w.Clic(w.F.btnIndietro)
        Assert.Same(w.F.TabPage35, w.Pagina)
        Offline(False)
        w.Clic(w.F.btnNuovaCfg)
        w.Clic(w.F.btnAvanti)
        w.Clic(w.F.btnIndietro)
        Assert.Same(w.F.TabPage2, w.Pagina)
        w.Clic(w.F.btnAvanti)
        w.Clic(w.F.btnAvanti)
        w.Clic(w.F.btnIndietro)
        Assert.Same(w.F.TabPage7, w.Pagina)
        w.Clic(w.F.btnAvanti)
        w.Clic(w.F.ButtonTornaMenuCfg)
        Assert.Same(w.F.TabPage27, w.Pagina)
        ' Loads the default Z203 file from beside the tests; Change then reopens the first page,
        ' and Home goes to TabPage30.
        CaricaFile(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "default.z203"))
        w.Clic(w.F.btnChangeCfg)
        Assert.Same(w.F.TabPage2, w.Pagina)
        w.Clic(w.F.ButtonHome)
        Assert.Same(w.F.TabPage30, w.Pagina)
        Assert.Empty(w.Messaggi)
    End Sub

    <Fact>
    Public Sub Aiuto_FileAccantoAlProgramma()
        w = New Wizard()
        w.Clic(w.F.btnHelp)
        w.F.HelpToolStripMenuItem1.PerformClick()
        ' Only checks that the help file is present beside the executable; opening it must add no
        ' message.
        Assert.True(IO.File.Exists(Path.Combine(Path.GetDirectoryName(Application.ExecutablePath), Testo("HelpFile"))))
        Assert.Empty(w.Messaggi)
    End Sub

    <Fact>
    Public Sub Lingua_ItalianoAlRiavvio()
        w = New Wizard()
        ' Answers the language dialog by picking Italian and confirming.
        w.Dialogo = Sub(d)
                        Dim l As frmSelezioneLinguaggio = d
                        l.rbItaliano.Checked = True
                        l.btnOK.PerformClick()
                    End Sub
        w.F.LinguaToolStripMenuItem1.PerformClick()
        Assert.True(w.Attendi(Function() w.Messaggi.Count > 0, 5))
        Assert.Equal(Testo("avvertimentoRestart"), w.Messaggi.Single())
        ' Wizard.Ini holds the settings the menu wrote. Its text seeds the next wizard, as a
        ' restart would.
        Dim impostazioni As String = IO.File.ReadAllText(Wizard.Ini)
        Assert.Contains("LANGUAGE=it", impostazioni)
        w.Dispose()

        w = New Wizard(impostazioni)
        ' Testo would use the current UI culture, so the Italian text is asked for explicitly
        ' here.
        Assert.Equal(Global.EasyZ203.My.Resources.Resources.ResourceManager.GetString("StNonConnesso", Globalization.CultureInfo.GetCultureInfo("it")), w.F.txtStato.Text)
        Offline(False)
        w.Clic(w.F.btnNuovaCfg)
        ' Italian formatting uses a decimal comma, against 500.00 V in English.
        Assert.Equal("500,00 V", w.F.TextBoxStart2.Text)
    End Sub

    <Fact>
    Public Sub ControlloAggiornamenti()
        ' Goes four levels up from the test output folder to reach stubs/version.xml.
        Dim documento As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "stubs", "version.xml"))
        w = New Wizard("[GENERAL]" & vbLf & "UPDATE=" & documento & vbLf & "UPDATE-NAME=EasyZ203")
        w.Risposte.Enqueue(False)
        w.F.ControllaAggiornamentoToolStripMenuItem1.PerformClick()
        ' Wizard.Ini is changed between clicks. The three checks are expected to give, in order,
        ' nuovaVersione for the matching name, versioneAggiornata for another name, and
        ' Aggiornamento for a missing document, followed by a message naming
        ' FileNotFoundException.
        clsINI.INI_SCRIVI(Wizard.Ini, "GENERAL", "UPDATE-NAME", "Altro")
        w.F.ControllaAggiornamentoToolStripMenuItem1.PerformClick()
        clsINI.INI_SCRIVI(Wizard.Ini, "GENERAL", "UPDATE", documento & ".manca")
        w.F.ControllaAggiornamentoToolStripMenuItem1.PerformClick()
        Assert.Equal({Testo("nuovaVersione"), Testo("versioneAggiornata"), Testo("Aggiornamento")}, w.Messaggi.Take(3))
        Assert.Contains("FileNotFoundException", w.Messaggi.Last())
    End Sub

    <Fact>
    Public Sub Uscita_ChiedeConferma()
        w = New Wizard()
        ' The queued False refuses the first exit and keeps the form. Nothing is queued for the
        ' second exit, which must end with the form disposed.
        w.Risposte.Enqueue(False)
        w.F.ExitToolStripMenuItem.PerformClick()
        Assert.True(w.F.Visible)
        w.F.ExitToolStripMenuItem.PerformClick()
        Assert.True(w.F.IsDisposed)
        Assert.Equal({Testo("FinePrg"), Testo("FinePrg")}, w.Messaggi)
    End Sub

    <Fact>
    Public Sub CartellaDiLavoro_ScrittaNelleImpostazioni()
        w = New Wizard("[GENERAL]" & vbLf & "WORKING DIR=" & Path.GetTempPath())
        ' ScegliCartella answers the folder dialog. The saved folder must then end in Desktop
        ' rather than being the temporary path.
        w.Dialogo = AddressOf Wizard.ScegliCartella
        w.F.ToolStripMenuItem1.PerformClick()
        Assert.EndsWith("Desktop", clsINI.INI_LEGGI(Wizard.Ini, "GENERAL", "WORKING DIR", ""))
    End Sub

    <Fact>
    Public Sub EasySetupInit_SoloMenuFile()
        w = New Wizard()
        ' Called directly; afterwards the menu bar must hold the File menu alone.
        w.F.EasySetupInit()
        Assert.Same(w.F.FileToolStripMenuItem1, w.F.MenuStrip1.Items.Cast(Of ToolStripItem).Single())
    End Sub
End Class
