' Runs the wizard form's menus, navigation buttons and configuration pages. The constructor builds
' the settings file path, applies the saved UI culture and then builds the controls; everything
' else reacts to clicks, combo changes and timer ticks. Navigation sets the shared state number
' stato, adjusts btnIndietro and btnAvanti and calls nuovaTab, and showHelp uses the same number
' to pick the help topic. Configuration combos redraw DIP switch images, which are mirrored onto
' the clone page, and refresh the summary range texts. Timer2 keeps the serial port list current
' while a port page is open.
Imports System.IO
Imports System.Xml
Imports Controlli

Partial Public Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Initialises the form's shared state before any control exists. The culture must be set
    ''' before InitializeComponent, because localized resources and My.Resources strings are
    ''' resolved against CurrentUICulture when they are loaded.
    ''' </summary>
    Sub New()
        MyBase.New()

        mCom = New Controlli.clsSeriale()
        mRtu = New Controlli.clsModbus()
        tabs = New System.Windows.Forms.TabPage() {}
        ' Wizard state starts at 0. Every navigation handler below overwrites stato before calling
        ' nuovaTab, and showHelp turns the current value into a help keyword.
        stato = 0
        sezMain = "CONFIGURATION"
        KeyTARatio = "TA RATIO"
        KeyFrequenza = "FREQUENCY"
        KeyGrandezzaRitrasmessa = "RETRANSMITTED"
        KeyScalatura = "SCALE"
        KeyTipoUscita = "OUTPUT TYPE"
        KeyGrandezzaRitrasmessaZ203_1 = "RETRANSMITTED Z203_1"
        KeyTipoUscitaZ203_1 = "OUTPUT TYPE Z203_1"
        KeyInizioScalaIngresso = "INPUT START SCALE Z203_1"
        KeyFineScalaIngresso = "INPUT STOP SCALE Z203_1"
        KeyInizioScalaUscita = "OUTPUT START SCALE Z203_1"
        KeyFineScalaUscita = "OUTPUT STOP SCALE Z203_1"
        KeyEnergyRatio = "ENERGY RATIO"
        KeyReinitContatore = "REINIT COUNTER"
        KeyValoreInitContatore = "INIT COUNTER VALUE"
        KeyDigitalOutputEnable = "DIGITAL OUTPUT ENABLE"
        KeyDigitalOutputEnergyRatio = "DIGITAL OUTPUT ENERGY RATIO"
        keyModConfiguration = "MODBUS CONFIGURATION"
        keyModAddr = "MODBUS ADDRESS"
        keyModBaud = "MODBUS BAUD"
        keyModParity = "MODBUS PARITY"
        keyModResponse = "MODBUS RESPONSE"
        VALIs = New Integer() {}
        dimVALIS = 0
        wkdir = ""
        ra_values = New String() {"0,0,1-15", "4,0,1-15", "2,0,1-15", "6,0,1-15"}
        ra_index = 0
        ra_addr = 0
        ra_addr_max = 0
        ra_total = 0
        ra_tent = 0
        ra_newAddr = True
        offline = False
        TipoDispositivo = "NON SI SA"
        ' TabPage10 is created before InitializeComponent, so it already exists when the designer
        ' code runs.
        TabPage10 = New DratefenTabPage()

        ' The settings file sits under My Documents\Dratefen\EasyZ203 and its path is built the
        ' same way on every start.
        inifile = System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments)
        inifile = System.IO.Path.Combine(inifile, "Dratefen")
        inifile = System.IO.Path.Combine(inifile, "EasyZ203")
        inifile = System.IO.Path.Combine(inifile, "Easy_Z_203.ini")

        Try
            ' Reads the saved culture name, defaulting to "en". If the INI read fails or the
            ' stored name is not a valid culture, CreateSpecificCulture throws, and the Catch
            ' applies "en" to both the formatting culture and the UI culture.
            cult = clsINI.INI_LEGGI(inifile, sezGenerale, keyLang, "en")
            ' CurrentCulture also controls number formatting. For example, the "{0:0.00}"
            ' summaries in AggiornaStringheRiassuntive print a comma as the decimal separator
            ' under a culture such as "it".
            System.Threading.Thread.CurrentThread.CurrentCulture = System.Globalization.CultureInfo.CreateSpecificCulture(cult)
            System.Threading.Thread.CurrentThread.CurrentUICulture = System.Globalization.CultureInfo.CreateSpecificCulture(cult)
        Catch ex As Exception
            cult = "en"
            System.Threading.Thread.CurrentThread.CurrentCulture = System.Globalization.CultureInfo.CreateSpecificCulture(cult)
            System.Threading.Thread.CurrentThread.CurrentUICulture = System.Globalization.CultureInfo.CreateSpecificCulture(cult)
        End Try

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint Or _
                    ControlStyles.EnableNotifyMessage Or _
                    ControlStyles.OptimizedDoubleBuffer Or _
                    ControlStyles.UserPaint, True)
        ' Double buffering, together with painting only in WM_PAINT, reduces flicker when many
        ' picture boxes and labels change at once. AllPaintingInWmPaint only takes effect together
        ' with UserPaint, which is why both flags are set.
        Me.UpdateStyles()


    End Sub

    ''' <summary>
    ''' Every close path, including the Exit menu's Me.Close, passes through this confirmation. If
    ''' visualizzaConfermaMsg returns False, the close is cancelled and the form stays open.
    ''' </summary>
    Private Sub Procedura_guidata_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Not visualizzaConfermaMsg(My.Resources.FinePrg) Then
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Removes every item from the menu strip and puts back only FileToolStripMenuItem1, so the
    ''' other top-level menus disappear from the strip.
    ''' </summary>
    Public Sub EasySetupInit()
        MenuStrip1.Items.Clear()
        MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem1})
    End Sub

    ''' <summary>
    ''' Opens the folder browser on the work folder stored in the INI file. The new folder is
    ''' written back only when the user confirms with OK. On Cancel, wkdir keeps the value just read
    ''' from the INI file rather than any earlier in-memory value.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        wkdir = clsINI.INI_LEGGI(inifile, sezGenerale, keyWkDir, "")
        Dim dlg As New FolderBrowserDialog()
        dlg.Description = My.Resources.WorkDir
        dlg.SelectedPath = wkdir
        If dlg.ShowDialog() = DialogResult.OK Then
            wkdir = dlg.SelectedPath
            clsINI.INI_SCRIVI(inifile, sezGenerale, keyWkDir, wkdir)
        End If
    End Sub

    ''' <summary>
    ''' Stops Timer3 before returning to state 1, so no further tick runs on that page. Both
    ''' navigation buttons stay disabled on the resulting page.
    ''' </summary>
    Private Sub btnStopRicAut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnStopRicAut.Click
        Timer3.Stop()
        stato = 1
        txtStato.Text = My.Resources.StNonConnesso
        nuovaTab()
        btnIndietro.Enabled = False
        btnAvanti.Enabled = False
    End Sub

    Private Sub btnHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        showHelp()
    End Sub

    ''' <summary>
    ''' Stops all three timers before going back to state 1. This keeps their tick handlers,
    ''' including the Timer2 port-list refresh, from running while the home page is shown.
    ''' </summary>
    Private Sub ButtonHome_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonHome.Click
        Timer4.Stop()
        Timer3.Stop()
        Timer2.Stop()
        stato = 1
        txtStato.Text = My.Resources.StNonConnesso
        btnAvanti.Enabled = True
        btnIndietro.Enabled = True
        nuovaTab()
    End Sub

    ''' <summary>
    ''' Builds a Version from the three characters after the first one, with 0 as the revision. For
    ''' example, "v123" gives 1.2.3.0. A string shorter than four characters, or a non-digit in
    ''' positions 1 to 3, throws; checkVersione catches that exception and reports it.
    ''' </summary>
    Private Function convertVersionDratefen(ByVal s As String) As Version
        Return New Version(CInt(s.Substring(1, 1)), CInt(s.Substring(2, 1)), CInt(s.Substring(3, 1)), 0)
    End Function

    ''' <summary>
    ''' Reads an XML document from the address stored in the INI file. It accepts the document only
    ''' if its root element has the name stored under keyUpdateName. It then keeps the last
    ''' "version" text and the last "url" text it finds under any element. The result is compared
    ''' with the running assembly's version, and the user is offered the download page or told that
    ''' no newer version exists.
    ''' </summary>
    Private Sub checkVersione()
        Dim versioneDisponibile As Version = Nothing
        Dim urlAggiornamento As String = ""
        Dim reader As XmlTextReader = Nothing
        Try
            Dim urlVersione As String = clsINI.INI_LEGGI(inifile, sezGenerale, keyUpdate, "")
            reader = New XmlTextReader(urlVersione)
            ' With no resolver, the reader does not fetch external DTDs or entities referenced by
            ' the downloaded document.
            reader.XmlResolver = Nothing
            reader.MoveToContent()
            Dim nodoCorrente As String = ""
            ' If the root name does not match, no child node is read. versioneDisponibile then
            ' stays Nothing, and the comparison below reports the program as up to date.
            If reader.NodeType = XmlNodeType.Element And reader.Name = clsINI.INI_LEGGI(inifile, sezGenerale, keyUpdateName, "") Then
                While reader.Read()
                    If reader.NodeType = XmlNodeType.Element Then
                        nodoCorrente = reader.Name
                    ElseIf reader.NodeType = XmlNodeType.Text And reader.HasValue Then
                        If nodoCorrente = "version" Then
                            versioneDisponibile = convertVersionDratefen(reader.Value)
                        ElseIf nodoCorrente = "url" Then
                            urlAggiornamento = reader.Value
                        End If
                    End If
                End While
            End If
            reader.Close()
            If System.Reflection.Assembly.GetExecutingAssembly().GetName().Version.CompareTo(versioneDisponibile) < 0 Then
                If visualizzaConfermaMsg(My.Resources.nuovaVersione) Then
                    Dim uriAggiornamento As Uri = Nothing
                    ' The update address is opened only if it parses as an absolute http or https
                    ' URI. Any other text, including an empty url element, is silently skipped
                    ' even when the user agreed.
                    If Uri.TryCreate(urlAggiornamento, UriKind.Absolute, uriAggiornamento) AndAlso (uriAggiornamento.Scheme = Uri.UriSchemeHttp OrElse uriAggiornamento.Scheme = Uri.UriSchemeHttps) Then
                        Process.Start(urlAggiornamento)
                    End If
                End If
            Else
                visualizzaMsg(My.Resources.versioneAggiornata)
            End If
        Catch ex As Exception
            ' Closes the reader on the error path as well, since the Close call above is skipped
            ' when reading or parsing throws.
            If reader IsNot Nothing Then reader.Close()
            visualizzaMsgErrore(My.Resources.Aggiornamento, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Index 0 of cmbMBon hides all eight address switch labels and pictures and shows LabelBaud
    ''' and LabelAddr. Any other index does the opposite, so exactly one of the two groups is
    ''' visible.
    ''' </summary>
    Private Sub stato6()
        If cmbMBon.SelectedIndex = 0 Then
            labelSwitchAddr1.Visible = False
            labelSwitchAddr2.Visible = False
            labelSwitchAddr3.Visible = False
            labelSwitchAddr4.Visible = False
            labelSwitchAddr5.Visible = False
            labelSwitchAddr6.Visible = False
            labelSwitchAddr7.Visible = False
            labelSwitchAddr8.Visible = False
            picSwitchAddr1.Visible = False
            picSwitchAddr2.Visible = False
            picSwitchAddr3.Visible = False
            picSwitchAddr4.Visible = False
            picSwitchAddr5.Visible = False
            picSwitchAddr6.Visible = False
            picSwitchAddr7.Visible = False
            picSwitchAddr8.Visible = False
            LabelBaud.Visible = True
            LabelAddr.Visible = True
        Else
            labelSwitchAddr1.Visible = True
            labelSwitchAddr2.Visible = True
            labelSwitchAddr3.Visible = True
            labelSwitchAddr4.Visible = True
            labelSwitchAddr5.Visible = True
            labelSwitchAddr6.Visible = True
            labelSwitchAddr7.Visible = True
            labelSwitchAddr8.Visible = True
            picSwitchAddr1.Visible = True
            picSwitchAddr2.Visible = True
            picSwitchAddr3.Visible = True
            picSwitchAddr4.Visible = True
            picSwitchAddr5.Visible = True
            picSwitchAddr6.Visible = True
            picSwitchAddr7.Visible = True
            picSwitchAddr8.Visible = True
            LabelBaud.Visible = False
            LabelAddr.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Looks up the help keyword in the INI section sezHelp followed by the culture name, with the
    ''' state number as the key. For example, stato 11 under culture "it" reads key "11" in section
    ''' sezHelp &amp; "it". A missing key returns an empty keyword. If either the lookup or ShowHelp
    ''' throws, the help file opens at its default page instead.
    ''' </summary>
    Private Sub showHelp()
        Dim chiave As String
        Dim helpFile As String = Path.Combine(Path.GetDirectoryName(Application.ExecutablePath), My.Resources.HelpFile)
        Try
            chiave = clsINI.INI_LEGGI(inifile, sezHelp & cult, String.Format("{0}", stato), "")
            Help.ShowHelp(Me, helpFile, HelpNavigator.KeywordIndex, chiave)
        Catch ex As Exception
            Help.ShowHelp(Me, helpFile)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the port list from mCom.Get_Serial in descending string order. Because the sort
    ''' compares text, "COM1", "COM10" and "COM3" end up listed as "COM3", "COM10", "COM1". Timer2
    ''' calls this repeatedly, so ports that appear or disappear are picked up while the page is
    ''' open.
    ''' </summary>
    Private Sub Timer2_action()
        Try
            ' The selection is captured before Items.Clear, because clearing the list discards it.
            Dim portaSelezionata As Object = cmbModbusCom.SelectedItem
            Dim porte As String() = mCom.Get_Serial()
            Array.Sort(porte)
            Array.Reverse(porte)
            cmbModbusCom.Items.Clear()
            For i As Integer = 0 To porte.Length - 1
                cmbModbusCom.Items.Add(porte(i))
            Next
            If porte.Length > 0 Then
                ' The old selection is restored by port name. A port no longer listed leaves
                ' nothing selected.
                cmbModbusCom.SelectedItem = portaSelezionata
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Runs on every Timer2 tick while Timer2 is running. The handlers that start it also call
    ''' Timer2_action once directly, so the list is filled before the first tick.
    ''' </summary>
    Private Sub Timer2_Tick_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Timer2_action()
    End Sub

    ''' <summary>
    ''' Moves to state 8, where only btnIndietro is enabled.
    ''' </summary>
    Private Sub btnModCfg_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnModCfg.Click
        stato = 8
        btnAvanti.Enabled = False
        btnIndietro.Enabled = True
        nuovaTab()
    End Sub

    ''' <summary>
    ''' Returns to state 7, the same state the offline buttons open.
    ''' </summary>
    Private Sub ButtonTornaMenuCfg_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonTornaMenuCfg.Click
        stato = 7
        btnAvanti.Enabled = False
        btnIndietro.Enabled = True
        nuovaTab()
    End Sub

    Private Sub LinguaToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinguaToolStripMenuItem1.Click
        cambiaLingua(True)
    End Sub

    Private Sub ControllaAggiornamentoToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ControllaAggiornamentoToolStripMenuItem1.Click
        checkVersione()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Opens state 11 with parity and baud reset to entries 0 and 4. It fills the port list at
    ''' once, starts the periodic refresh and switches offline mode off.
    ''' </summary>
    Private Sub btnRicercaMan_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRicercaMan.Click
        stato = 11
        nuovaTab()
        btnIndietro.Enabled = True
        btnAvanti.Enabled = True
        cmbModbusParity.SelectedIndex = 0
        cmbModbusBaud.SelectedIndex = 4
        Timer2_action()
        Timer2.Start()
        setOffline(False)
    End Sub

    ''' <summary>
    ''' In offline mode, sending first needs ricercaOffline to succeed; otherwise a message is shown
    ''' and nothing is sent. Before sending, it selects cmbMBon index 1 and copies numAddrSendMult
    ''' into NumericUpDownModbusNewAddr. If sendModbus returns False, the wizard falls back to state
    ''' 2, with baud entry 6 and a running port refresh.
    ''' </summary>
    Private Sub btn_sendClone_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_sendClone.Click
        If offline AndAlso Not ricercaOffline() Then
            visualizzaMsg(My.Resources.impostaAddrModbus1)
            Return
        End If
        ' Changing cmbMBon to index 1 raises cmbMBon_SelectedIndexChanged, which enables the
        ' protocol group box. The event fires only if the index was different before.
        cmbMBon.SelectedIndex = 1
        NumericUpDownModbusNewAddr.Value = numAddrSendMult.Value
        pBarMult.Value = 0
        pBarMult.Visible = True
        Dim esito As Boolean = sendModbus(pBarMult, True)
        pBarMult.Value = 0
        pBarMult.Visible = False
        If Not esito Then
            stato = 2
            txtStato.Text = My.Resources.StNonConnesso
            nuovaTab()
            btnIndietro.Enabled = True
            btnAvanti.Enabled = True
            cmbModbusParity.SelectedIndex = 0
            cmbModbusBaud.SelectedIndex = 6
            Timer2_action()
            Timer2.Start()
        End If
    End Sub

    ''' <summary>
    ''' Opens state 17, with btnAvanti disabled.
    ''' </summary>
    Private Sub btnSendMultipleStrum_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSendMultipleStrum.Click
        stato = 17
        nuovaTab()
        btnIndietro.Enabled = True
        btnAvanti.Enabled = False
    End Sub

    ''' <summary>
    ''' Index 0 disables the whole protocol group box. Any other index enables it.
    ''' </summary>
    Private Sub cmbMBon_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMBon.SelectedIndexChanged
        If cmbMBon.SelectedIndex = 0 Then
            DratefenGroupBoxProtocol.Enabled = False
        Else
            DratefenGroupBoxProtocol.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' In offline mode, if ricercaOffline fails, the wizard moves to state 6 to choose a port
    ''' instead of sending, and returns without sending. Otherwise the configuration is sent with
    ''' pBar1 as progress, and the Boolean result is not used here.
    ''' </summary>
    Private Sub Btn_InviaCfg_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_InviaCfg.Click
        If offline AndAlso Not ricercaOffline() Then
            stato = 6
            nuovaTab()
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
            ' Parity and baud fall back to their first entries only when nothing is selected, so
            ' earlier choices are kept.
            If cmbModbusParity.SelectedIndex = -1 Then
                cmbModbusParity.SelectedIndex = 0
            End If
            If cmbModbusBaud.SelectedIndex = -1 Then
                cmbModbusBaud.SelectedIndex = 0
            End If
            Timer2_action()
            Timer2.Start()
            Return
        End If
        pBar1.Value = 0
        pBar1.Visible = True
        sendModbus(pBar1, True)
        pBar1.Value = 0
        pBar1.Visible = False
    End Sub

    ''' <summary>
    ''' Maps a negative 16-bit value onto its unsigned equivalent by adding 65536. For example, -1
    ''' gives 65535 and -32768 gives 32768. Non-negative inputs are returned unchanged.
    ''' </summary>
    Private Function Int32_To_UnsignedShort(ByVal val As Integer) As Integer
        Dim risultato As Integer
        If val < 0 Then
            risultato = 65536 + val
        Else
            risultato = val
        End If
        Return risultato
    End Function

    ''' <summary>
    ''' Index 0 forces the ratio to 5 and hides the ratio controls. With ratio 5, the factor ratio/5
    ''' in AggiornaStringheRiassuntive becomes 1. Setting Value raises
    ''' NumericUpDownTARatio_ValueChanged when the value actually changes, which refreshes the
    ''' summaries.
    ''' </summary>
    Private Sub ComboBoxPresenzaTA_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxPresenzaTA.SelectedIndexChanged
        If ComboBoxPresenzaTA.SelectedIndex = 0 Then
            NumericUpDownTARatio.Value = 5
            NumericUpDownTARatio.Visible = False
            LabelCoefficenteTA.Visible = False
            LabelCoefficenteTAdiviso5.Visible = False
        Else
            NumericUpDownTARatio.Visible = True
            LabelCoefficenteTA.Visible = True
            LabelCoefficenteTAdiviso5.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Network frequency is drawn on switch 1 only: index 0 shows it off, any other index shows it
    ''' on. The summary texts do not depend on frequency, so only the clone page is refreshed.
    ''' </summary>
    Private Sub ComboBoxFrequenzaRete_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxFrequenzaRete.SelectedIndexChanged
        If ComboBoxFrequenzaRete.SelectedIndex = 0 Then
            picSwitchConf1.BackgroundImage = My.Resources.dip_generic_off
        Else
            picSwitchConf1.BackgroundImage = My.Resources.dip_generic_on
        End If
        AggiornaDipPaginaClonazione()
    End Sub

    ''' <summary>
    ''' The quantity index is drawn on switches 6, 7 and 8. Indexes 0 to 3 appear as the binary
    ''' values 000, 001, 010 and 011. Index 4 appears as 101, not 100. Any index other than 0 to 4
    ''' leaves the three images unchanged.
    ''' </summary>
    Private Sub ComboBoxRitrasmissione_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxRitrasmissione.SelectedIndexChanged
        If ComboBoxRitrasmissione.SelectedIndex = 0 Then
            picSwitchConf6.BackgroundImage = My.Resources.dip_generic_off
            picSwitchConf7.BackgroundImage = My.Resources.dip_generic_off
            picSwitchConf8.BackgroundImage = My.Resources.dip_generic_off
        ElseIf ComboBoxRitrasmissione.SelectedIndex = 1 Then
            picSwitchConf6.BackgroundImage = My.Resources.dip_generic_off
            picSwitchConf7.BackgroundImage = My.Resources.dip_generic_off
            picSwitchConf8.BackgroundImage = My.Resources.dip_generic_on
        ElseIf ComboBoxRitrasmissione.SelectedIndex = 2 Then
            picSwitchConf6.BackgroundImage = My.Resources.dip_generic_off
            picSwitchConf7.BackgroundImage = My.Resources.dip_generic_on
            picSwitchConf8.BackgroundImage = My.Resources.dip_generic_off
        ElseIf ComboBoxRitrasmissione.SelectedIndex = 3 Then
            picSwitchConf6.BackgroundImage = My.Resources.dip_generic_off
            picSwitchConf7.BackgroundImage = My.Resources.dip_generic_on
            picSwitchConf8.BackgroundImage = My.Resources.dip_generic_on
        ElseIf ComboBoxRitrasmissione.SelectedIndex = 4 Then
            picSwitchConf6.BackgroundImage = My.Resources.dip_generic_on
            picSwitchConf7.BackgroundImage = My.Resources.dip_generic_off
            picSwitchConf8.BackgroundImage = My.Resources.dip_generic_on
        End If
        AggiornaDipPaginaClonazione()
        AggiornaStringheRiassuntive()
    End Sub

    ''' <summary>
    ''' Scaling is drawn on switches 4 and 5: index 0 as 00, index 1 as 01 and index 2 as 10.
    ''' </summary>
    Private Sub ComboBoxScalaturaUscita_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxScalaturaUscita.SelectedIndexChanged
        If ComboBoxScalaturaUscita.SelectedIndex = 0 Then
            picSwitchConf4.BackgroundImage = My.Resources.dip_generic_off
            picSwitchConf5.BackgroundImage = My.Resources.dip_generic_off
        ElseIf ComboBoxScalaturaUscita.SelectedIndex = 1 Then
            picSwitchConf4.BackgroundImage = My.Resources.dip_generic_off
            picSwitchConf5.BackgroundImage = My.Resources.dip_generic_on
        ElseIf ComboBoxScalaturaUscita.SelectedIndex = 2 Then
            picSwitchConf4.BackgroundImage = My.Resources.dip_generic_on
            picSwitchConf5.BackgroundImage = My.Resources.dip_generic_off
        End If
        AggiornaDipPaginaClonazione()
        AggiornaStringheRiassuntive()
    End Sub

    ''' <summary>
    ''' Output type is drawn on switches 2 and 3 as the index in two-bit binary: 0 as 00, 1 as 01, 2
    ''' as 10 and 3 as 11.
    ''' </summary>
    Private Sub ComboBoxTipoUscita_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxTipoUscita.SelectedIndexChanged
        If ComboBoxTipoUscita.SelectedIndex = 0 Then
            picSwitchConf2.BackgroundImage = My.Resources.dip_generic_off
            picSwitchConf3.BackgroundImage = My.Resources.dip_generic_off
        ElseIf ComboBoxTipoUscita.SelectedIndex = 1 Then
            picSwitchConf2.BackgroundImage = My.Resources.dip_generic_off
            picSwitchConf3.BackgroundImage = My.Resources.dip_generic_on
        ElseIf ComboBoxTipoUscita.SelectedIndex = 2 Then
            picSwitchConf2.BackgroundImage = My.Resources.dip_generic_on
            picSwitchConf3.BackgroundImage = My.Resources.dip_generic_off
        ElseIf ComboBoxTipoUscita.SelectedIndex = 3 Then
            picSwitchConf2.BackgroundImage = My.Resources.dip_generic_on
            picSwitchConf3.BackgroundImage = My.Resources.dip_generic_on
        End If
        AggiornaDipPaginaClonazione()
        AggiornaStringheRiassuntive()
    End Sub

    ''' <summary>
    ''' Copies all eight configuration switch images onto the clone page. Every handler that changes
    ''' a switch image calls this afterwards, so both pages always show the same positions.
    ''' </summary>
    Private Sub AggiornaDipPaginaClonazione()
        PictureBoxDipConfClona1.BackgroundImage = picSwitchConf1.BackgroundImage
        PictureBoxDipConfClona2.BackgroundImage = picSwitchConf2.BackgroundImage
        PictureBoxDipConfClona3.BackgroundImage = picSwitchConf3.BackgroundImage
        PictureBoxDipConfClona4.BackgroundImage = picSwitchConf4.BackgroundImage
        PictureBoxDipConfClona5.BackgroundImage = picSwitchConf5.BackgroundImage
        PictureBoxDipConfClona6.BackgroundImage = picSwitchConf6.BackgroundImage
        PictureBoxDipConfClona7.BackgroundImage = picSwitchConf7.BackgroundImage
        PictureBoxDipConfClona8.BackgroundImage = picSwitchConf8.BackgroundImage
    End Sub

    ''' <summary>
    ''' Builds the input and output range texts from the three combos and the TA ratio. For example,
    ''' scaling index 1 gives a full scale of 50. With quantity index 1 and ratio 100, the top value
    ''' is 5 × 50 / 100 = 2.5, times 100 / 5, which is 20, shown as "20.00 A". Values are formatted
    ''' with the current culture.
    ''' </summary>
    Private Sub AggiornaStringheRiassuntive()
        Dim fondoScala As Decimal
        If ComboBoxScalaturaUscita.SelectedIndex = 0 Then
            fondoScala = 100
        ElseIf ComboBoxScalaturaUscita.SelectedIndex = 1 Then
            fondoScala = 50
        Else
            ' Any scaling index other than 0 or 1, including -1 when nothing is selected, is
            ' treated as full scale 25.
            fondoScala = 25
        End If

        ' If the output type combo has no selection, TextBoxEnd1 and TextBoxEnd2 keep their
        ' previous text.
        If ComboBoxTipoUscita.SelectedIndex = 0 Then
            TextBoxEnd1.Text = "0 V"
            TextBoxEnd2.Text = "10 V"
        ElseIf ComboBoxTipoUscita.SelectedIndex = 1 Then
            TextBoxEnd1.Text = "0 V"
            TextBoxEnd2.Text = "5 V"
        ElseIf ComboBoxTipoUscita.SelectedIndex = 2 Then
            TextBoxEnd1.Text = "0 mA"
            TextBoxEnd2.Text = "20 mA"
        ElseIf ComboBoxTipoUscita.SelectedIndex = 3 Then
            TextBoxEnd1.Text = "4 mA"
            TextBoxEnd2.Text = "20 mA"
        End If

        Dim valore As Decimal
        If ComboBoxRitrasmissione.SelectedIndex = 0 Then
            valore = 500D * fondoScala / 100D
            TextBoxStart1.Text = "0 Vrms"
            TextBoxStart2.Text = String.Format("{0:0.00}", valore) & " V"
        ElseIf ComboBoxRitrasmissione.SelectedIndex = 1 Then
            ' Current, active power and the index-4 quantity are multiplied by ratio/5. Voltage
            ' and the dimensionless index-3 quantity are not.
            valore = 5D * fondoScala / 100D
            valore = valore * (NumericUpDownTARatio.Value / 5D)
            TextBoxStart1.Text = "0 Arms"
            TextBoxStart2.Text = String.Format("{0:0.00}", valore) & " A"
        ElseIf ComboBoxRitrasmissione.SelectedIndex = 2 Then
            valore = 2500D * fondoScala / 100D
            valore = valore * (NumericUpDownTARatio.Value / 5D)
            TextBoxStart1.Text = "0 W"
            TextBoxStart2.Text = String.Format("{0:0.00}", valore) & " W"
        ElseIf ComboBoxRitrasmissione.SelectedIndex = 3 Then
            valore = 1D * fondoScala / 100D
            TextBoxStart1.Text = "0"
            TextBoxStart2.Text = String.Format("{0:0.00}", valore)
        ElseIf ComboBoxRitrasmissione.SelectedIndex = 4 Then
            valore = 2500D * fondoScala / 100D
            valore = valore * (NumericUpDownTARatio.Value / 5D)
            TextBoxStart1.Text = "0 Var"
            TextBoxStart2.Text = String.Format("{0:0.00}", valore) & " Var"
        End If
    End Sub

    ''' <summary>
    ''' Keeps the summary in step with the TA ratio, including the forced value 5 set when the ratio
    ''' controls are hidden.
    ''' </summary>
    Private Sub NumericUpDownTARatio_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownTARatio.ValueChanged
        AggiornaStringheRiassuntive()
    End Sub

    ''' <summary>
    ''' Same behaviour as ComboBoxPresenzaTA for the second device's page: index 0 forces ratio 5
    ''' and hides the ratio controls.
    ''' </summary>
    Private Sub ComboBoxPresenzaTAZ203_1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxPresenzaTAZ203_1.SelectedIndexChanged
        If ComboBoxPresenzaTAZ203_1.SelectedIndex = 0 Then
            NumericUpDownTARatioZ203_1.Value = 5
            NumericUpDownTARatioZ203_1.Visible = False
            LabelCoefficenteTAZ203_1.Visible = False
            LabelCoefficenteTAdiviso5Z203_1.Visible = False
        Else
            NumericUpDownTARatioZ203_1.Visible = True
            LabelCoefficenteTAZ203_1.Visible = True
            LabelCoefficenteTAdiviso5Z203_1.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Loads a default start and stop value with matching unit labels for each of the six
    ''' quantities. For example, index 4 sets 45 to 65 Hz. Any manual edit of NumericUpDownStart1 or
    ''' NumericUpDownStart2 is overwritten whenever the quantity changes.
    ''' </summary>
    Private Sub ComboBoxRitrasmissioneZ203_1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxRitrasmissioneZ203_1.SelectedIndexChanged
        If ComboBoxRitrasmissioneZ203_1.SelectedIndex = 0 Then
            LabelUnitaMisuraStart1.Text = "V"
            LabelUnitaMisuraStart2.Text = "V"
            NumericUpDownStart1.Value = 0
            NumericUpDownStart2.Value = 500
        ElseIf ComboBoxRitrasmissioneZ203_1.SelectedIndex = 1 Then
            LabelUnitaMisuraStart1.Text = "A"
            LabelUnitaMisuraStart2.Text = "A"
            NumericUpDownStart1.Value = 0
            NumericUpDownStart2.Value = 5
        ElseIf ComboBoxRitrasmissioneZ203_1.SelectedIndex = 2 Then
            LabelUnitaMisuraStart1.Text = "W"
            LabelUnitaMisuraStart2.Text = "W"
            NumericUpDownStart1.Value = 0
            NumericUpDownStart2.Value = 2500
        ElseIf ComboBoxRitrasmissioneZ203_1.SelectedIndex = 3 Then
            LabelUnitaMisuraStart1.Text = ""
            LabelUnitaMisuraStart2.Text = ""
            NumericUpDownStart1.Value = 0
            NumericUpDownStart2.Value = 1
        ElseIf ComboBoxRitrasmissioneZ203_1.SelectedIndex = 4 Then
            LabelUnitaMisuraStart1.Text = "Hz"
            LabelUnitaMisuraStart2.Text = "Hz"
            NumericUpDownStart1.Value = 45
            NumericUpDownStart2.Value = 65
        ElseIf ComboBoxRitrasmissioneZ203_1.SelectedIndex = 5 Then
            LabelUnitaMisuraStart1.Text = "Var"
            LabelUnitaMisuraStart2.Text = "Var"
            NumericUpDownStart1.Value = 0
            NumericUpDownStart2.Value = 2500
        End If
    End Sub

    ''' <summary>
    ''' The range call comes before each Value assignment. A NumericUpDown throws if Value is set
    ''' outside its Minimum to Maximum range, so this order matters when switching between the 0 to
    ''' 10 scale and the 0 to 20 scale. Index 0 selects volts; every other index selects milliamps.
    ''' </summary>
    Private Sub ComboBoxTipoUscitaZ203_1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxTipoUscitaZ203_1.SelectedIndexChanged
        If ComboBoxTipoUscitaZ203_1.SelectedIndex = 0 Then
            LabelUnitaMisuraEnd1.Text = "V"
            LabelUnitaMisuraEnd2.Text = "V"
            ImpostaMaximumMinimum(NumericUpDownEnd1, 10.0F, 0.0F)
            ImpostaMaximumMinimum(NumericUpDownEnd2, 10.0F, 0.0F)
            NumericUpDownEnd1.Value = 0
            NumericUpDownEnd2.Value = 10
        Else
            LabelUnitaMisuraEnd1.Text = "mA"
            LabelUnitaMisuraEnd2.Text = "mA"
            ImpostaMaximumMinimum(NumericUpDownEnd1, 20.0F, 0.0F)
            ImpostaMaximumMinimum(NumericUpDownEnd2, 20.0F, 0.0F)
            NumericUpDownEnd1.Value = 0
            NumericUpDownEnd2.Value = 20
        End If
    End Sub

    ''' <summary>
    ''' Records the device type chosen on this button, then opens state 7 in offline mode.
    ''' Btn_InviaCfg and btn_sendClone check offline mode before sending.
    ''' </summary>
    Private Sub ButtonOfflineZ203_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonOfflineZ203.Click
        TipoDispositivo = "Z203"
        stato = 7
        nuovaTab()
        btnIndietro.Enabled = True
        btnAvanti.Enabled = False
        setOffline(True)
    End Sub

    ''' <summary>
    ''' Same as the button above, but records the other device type.
    ''' </summary>
    Private Sub ButtonOfflineZ203_1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonOfflineZ203_1.Click
        TipoDispositivo = "Z203-1"
        stato = 7
        nuovaTab()
        btnIndietro.Enabled = True
        btnAvanti.Enabled = False
        setOffline(True)
    End Sub

    ''' <summary>
    ''' The initial counter value is shown only for a nonzero index. Hiding the control leaves its
    ''' value untouched.
    ''' </summary>
    Private Sub ComboBoxReinitContatore_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxReinitContatore.SelectedIndexChanged
        If ComboBoxReinitContatore.SelectedIndex = 0 Then
            LabelValoreIniziale.Visible = False
            NumericUpDownInitContatore.Visible = False
        Else
            LabelValoreIniziale.Visible = True
            NumericUpDownInitContatore.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Index 0 zeroes and hides the pulse ratio. Any other index sets it to 1 and shows it, so a
    ''' ratio entered earlier is replaced whenever the selection changes to a nonzero index.
    ''' </summary>
    Private Sub ComboBoxEnableOutput_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxEnableOutput.SelectedIndexChanged
        If ComboBoxEnableOutput.SelectedIndex = 0 Then
            LabelDigOut1.Visible = False
            LabelDigOut2.Visible = False
            NumericUpDownDigitalOutputEnergyRatio.Value = 0
            NumericUpDownDigitalOutputEnergyRatio.Visible = False
        Else
            LabelDigOut1.Visible = True
            LabelDigOut2.Visible = True
            NumericUpDownDigitalOutputEnergyRatio.Value = 1
            NumericUpDownDigitalOutputEnergyRatio.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same help lookup as btnHelp, driven by the current stato.
    ''' </summary>
    Private Sub HelpToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem1.Click
        showHelp()
    End Sub

End Class
