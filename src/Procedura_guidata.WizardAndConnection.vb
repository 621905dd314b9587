' This form is a step-by-step wizard for configuring a Z203 or Z203-1 device over serial Modbus
' RTU. At load, all tab pages are moved into the array tabs, and the integer stato selects which
' single page is shown; the forward and back button handlers map one stato to the next, and
' nuovaTab swaps the visible page. Connecting is a two-step probe through the shared mCom and mRtu
' objects: checkConnected reads holding register 0 to identify the model, then check_fw_rel reads
' register 4 as the firmware value. Automatic search runs one probe per Timer3 tick over each
' serial port and each address range in ra_values, using the ricaut* and ra_* fields as its
' cursor.
Imports System.Threading
Imports System.IO
Imports System.Net.Sockets

Partial Public Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Section and key names for the INI file, which is read and written through clsINI;
    ''' sezGenerale holds the working directory and the language.
    ''' </summary>
    Public Shared sezGenerale As String = "GENERAL"
    Public Shared sezHelp As String = "HELP-"
    Public Shared keyWkDir As String = "WORKING DIR"    'cartella di lavoro
    Public Shared keyLang As String = "LANGUAGE"        'lingua
    Public Shared keyStart As String = "FIRSTSTART"     'boolean
    Public Shared keyUpdate As String = "UPDATE"         'boolean se presente un aggiornamento
    Public Shared keyUpdateName As String = "UPDATE-NAME"
    ''' <summary>
    ''' The default configuration file sits in the same folder as the executable.
    ''' </summary>
    Public Shared default_ini As String = Path.Combine(Path.GetDirectoryName(Application.ExecutablePath), "default.z203")

    ''' <summary>
    ''' Shows frmVisualizzaMessaggio modally in mode 2, placed from this form's location and size,
    ''' and returns True only when the dialog closes with OK.
    ''' </summary>
    Public Function visualizzaConfermaMsg(ByVal s As String) As Boolean
        Dim form As New frmVisualizzaMessaggio(2, s, Me.Location, Me.Size)
        If (form.ShowDialog() = Windows.Forms.DialogResult.OK) Then
            Return True
        Else
            Return False
        End If
    End Function
    Public Sub visualizzaMsg(ByVal s As String)
        Dim form As New frmVisualizzaMessaggio(1, s, Me.Location, Me.Size)
        form.ShowDialog()
    End Sub
    ''' <summary>
    ''' The first dialog shows the caller's text; a second dialog with the full ex.ToString (type,
    ''' message and stack) follows only when an exception is given.
    ''' </summary>
    Public Sub visualizzaMsgErrore(ByVal s As String, ByVal ex As Exception)
        Dim form As New frmVisualizzaMessaggio(1, s, Me.Location, Me.Size)
        form.ShowDialog()
        If ex IsNot Nothing Then
            Dim form1 As New frmVisualizzaMessaggio(1, ex.ToString, Me.Location, Me.Size)
            form1.ShowDialog()
        End If
    End Sub

    Private Sub Procedura_guidata_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Each pass removes index 0, so tabs(i) keeps the designer order of the pages and the
        ' control ends up empty. From then on the control holds exactly one page, which nuovaTab
        ' relies on.
        ReDim tabs(TabControl1.TabCount - 1)
        Dim i As Integer
        For i = 0 To TabControl1.TabCount - 1
            tabs(i) = TabControl1.TabPages.Item(0)
            TabControl1.TabPages.RemoveAt(0)
        Next i

        ' The wizard starts in state 0 with back disabled; page titles are blanked so the tabs act
        ' only as containers.
        stato = 0
        TabControl1.TabPages.Add(tabs(stato))                       'tab visualizzato
        TabControl1.TabPages.Item(0).Text = ""
        btnIndietro.Enabled = False
        btnAvanti.Enabled = True
        ButtonHome.Enabled = True

        ' Selecting index 0 guarantees a baud and parity item exists when state 11 reads
        ' SelectedIndex.
        cmbModbusParity.SelectedIndex = 0
        cmbModbusBaud.SelectedIndex = 0

        txtStato.Text = My.Resources.StNonConnesso

        Dim v As Version = System.Reflection.Assembly.GetExecutingAssembly().GetName.Version
        ' Build is appended to Minor with no separator, so version 1.2.5 shows as "VER 1.25".
        Label_version.Text = String.Format("VER {0}.{1}{2}", v.Major, v.Minor, v.Build)

        ' The working directory comes from the INI file and defaults to an empty string when the
        ' key is absent.
        wkdir = clsINI.INI_LEGGI(inifile, sezGenerale, keyWkDir, "")
    End Sub

    'scelta linguaggio
    Private Sub cambiaLingua(ByVal b As Boolean)
        ' The chosen culture is written to the INI file only when the dialog returns OK; it is
        ' saved rather than applied, so b asks for a restart warning.
        Dim sceltaLing As New frmSelezioneLinguaggio(cult)
        If sceltaLing.ShowDialog = Windows.Forms.DialogResult.OK Then
            clsINI.INI_SCRIVI(inifile, sezGenerale, keyLang, sceltaLing.cult)
            If b Then
                visualizzaMsg(My.Resources.avvertimentoRestart)
            End If
        End If
    End Sub

    'da' al buffer di registri r il valore word della stringa s partendo da pos
    Private Sub buildWord(ByRef reply() As Integer, ByVal pos As Integer, ByVal s As String)
        ' Packs two characters into each register: the second character goes in the high byte and
        ' the first in the low byte. For "AB" this gives 66*256+65 = 16961 at reply(pos). An
        ' odd-length string is padded with a null character, and reply must hold pos + length/2
        ' entries.
        Dim c1, c2 As Integer
        If s.Length Mod 2 Then s = s & vbNullChar
        Dim i As Integer
        For i = 0 To s.Length / 2 - 1
            c1 = Asc(s(2 * i + 1))
            c2 = Asc(s(2 * i))
            reply(pos + i) = c1 * 256 + c2
        Next

    End Sub


    'spostamento a destra
    Private Function Right_Shift(ByVal valore As UInteger, ByVal nr_bit As Integer) As UInteger
        ' Shifting right is integer division by 2^nr_bit with the remainder dropped, for example
        ' 4864 shifted by 8 gives 19.
        Return valore \ (2 ^ nr_bit)
    End Function


    'spostamento a sinistra
    Private Function Left_Shift(ByVal valore As UInteger, ByVal nr_bit As Integer) As UInteger
        ' The product goes through CUInt, so a result above UInteger.MaxValue, such as 1 shifted
        ' by 32, raises OverflowException.
        Return CUInt(valore * (2 ^ nr_bit))
    End Function

    ''' <summary>
    ''' Closing the port here releases the COM port when the wizard is closed in any state.
    ''' </summary>
    Private Sub Procedura_guidata_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        If mCom.Serial_isOpen Then mCom.Serial_Close()
    End Sub

    ''' <summary>
    ''' Forward moves are 0→1, 3→12, 4→5→12, 12→6 (which runs stato6), 13→14→12, and 11 runs the
    ''' connection test. Any other state keeps stato unchanged, but nuovaTab at the end still
    ''' reloads its page.
    ''' </summary>
    Private Sub btnAvanti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAvanti.Click
        If stato = 0 Then
            stato = 1
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
            txtStato.Text = My.Resources.StNonConnesso
        ElseIf stato = 3 Then
            stato = 12
            btnAvanti.Enabled = True
            btnIndietro.Enabled = True
        ElseIf stato = 4 Then
            stato = 5
            btnAvanti.Enabled = True
            btnIndietro.Enabled = True
        ElseIf stato = 5 Then
            stato = 12
            btnAvanti.Enabled = True
            btnIndietro.Enabled = True
        ElseIf stato = 12 Then 'PARAMETRI DI IMPIANTO
            stato = 6
            stato6()
            btnAvanti.Enabled = False
            btnIndietro.Enabled = True

        ElseIf stato = 13 Then
            stato = 14
            btnAvanti.Enabled = True
            btnIndietro.Enabled = True
        ElseIf stato = 14 Then
            stato = 12
            btnAvanti.Enabled = True
            btnIndietro.Enabled = True

        ElseIf stato = 11 Then
            ' Leaving offline mode re-enables the buttons that talk to the instrument. The baud
            ' text is cut at its first space, and the resulting string converts implicitly to the
            ' Integer parameter.
            setOffline(False)
            Try
                Dim s As String = cmbModbusBaud.Items.Item(cmbModbusBaud.SelectedIndex)

                s = s.Substring(0, s.IndexOf(" "))

                ' Identification runs first and leaves the port open; the firmware read then
                ' reopens the port with more retries. Only when both succeed does the wizard move
                ' to state 7.
                If checkConnected(cmbModbusCom.Items.Item(cmbModbusCom.SelectedIndex), s, cmbModbusParity.SelectedIndex, Convert.ToInt32(numModbusAddr.Value)) Then
                    If check_fw_rel(cmbModbusCom.Items.Item(cmbModbusCom.SelectedIndex), s, cmbModbusParity.SelectedIndex, Convert.ToInt32(numModbusAddr.Value)) Then

                        Timer2.Stop()
                        stato = 7
                        btnAvanti.Enabled = False

                        btnIndietro.Enabled = True
                        ' For the Z203-1 model, "-1" is appended after the device name in the
                        ' confirmation text.
                        If TipoDispositivo = "Z203-1" Then
                            visualizzaMsg(My.Resources.ConnessoaZ + "-1 : " + cmbModbusCom.SelectedItem + " Addr : " + String.Format("{0}", numModbusAddr.Value) + " Baud : " + s + " Parity : " + cmbModbusParity.SelectedItem)
                        Else
                            visualizzaMsg(My.Resources.ConnessoaZ + " : " + cmbModbusCom.SelectedItem + " Addr : " + String.Format("{0}", numModbusAddr.Value) + " Baud : " + s + " Parity : " + cmbModbusParity.SelectedItem)
                        End If

                        showStatoConnesso()

                    Else
                        visualizzaMsg(My.Resources.FwError)
                        txtStato.Text = My.Resources.StNonConnesso
                        stato = 11
                        btnAvanti.Enabled = True
                        btnIndietro.Enabled = True
                    End If
                Else
                    visualizzaMsg(My.Resources.NonConnessoaZ)
                    txtStato.Text = My.Resources.StNonConnesso
                    stato = 11
                    btnAvanti.Enabled = True
                    btnIndietro.Enabled = True
                End If
            Catch ex As Exception
                visualizzaMsg(My.Resources.NonConnessoaZ)
                txtStato.Text = My.Resources.StNonConnesso
            End Try

        End If
        ' Runs after every branch so the visible page always matches stato.
        nuovaTab()

    End Sub

    ''' <summary>
    ''' The protocol group box is usable only when cmbMBon is not on its first item.
    ''' </summary>
    Private Sub stato12()
        If cmbMBon.SelectedIndex = 0 Then
            DratefenGroupBoxProtocol.Enabled = False
        Else
            DratefenGroupBoxProtocol.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' The StConnesso text is split on "Z-203", TipoDispositivo is inserted between the two halves,
    ''' and fw is appended. The resource must contain "Z-203", otherwise parole(1) is out of range.
    ''' </summary>
    Private Sub showStatoConnesso()
        txtStato.Text = My.Resources.StConnesso
        Dim parole() As String = Split(txtStato.Text, "Z-203")
        txtStato.Text = parole(0) & TipoDispositivo & parole(1) & String.Format("{0}", fw)

    End Sub

    Private Sub showStatoDisconnesso()
        txtStato.Text = My.Resources.StNonConnesso
    End Sub
    ''' <summary>
    ''' stato must be a valid index into tabs; an out-of-range state throws before the new page is
    ''' added, leaving the control empty.
    ''' </summary>
    Private Sub nuovaTab()
        TabControl1.TabPages.RemoveAt(0)
        TabControl1.TabPages.Add(tabs(stato))
        TabControl1.TabPages.Item(0).Text = ""
    End Sub


    'ricerca lo strumento solo offline,
    'se vi e' una connessione valida (strumento connesso) ferma il ciclo
    Private Function ricercaOffline() As Boolean
        ' Ports are filled into the combo in descending order, and each one is probed at 2400
        ' baud, no parity, address 1. The loop stops at the first port that answers, leaving that
        ' port open, and both paths return False with the status showing not connected.
        Dim s() As String = mCom.Get_Serial
        Array.Sort(s)
        Array.Reverse(s)
        If s.Length > 0 Then
            cmbModbusCom.Items.Clear()
            cmbModbusCom.Items.AddRange(s)
            cmbModbusCom.SelectedIndex = 0

            Dim i As Integer
            For i = 0 To s.Length - 1
                If checkConnected(s(i), 2400, 0, 1) Then
                    txtStato.Text = My.Resources.StNonConnesso
                    Return False
                End If
            Next
        End If
        txtStato.Text = My.Resources.StNonConnesso
        Return False
    End Function

    ''' <summary>
    ''' Starts the automatic search: the state 2 page is shown, both navigation buttons are locked,
    ''' and the progress bar and cursors are reset.
    ''' </summary>
    Private Sub btnRicercaAut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRicercaAut.Click

        stato = 2
        nuovaTab()
        setOffline(False)
        btnIndietro.Enabled = False
        btnAvanti.Enabled = False
        pBarRicercaAut.Value = 0

        ricautAddr = 1
        ricautBaud = 0
        ricautParity = 0

        ' Sorting is by string, so COM1, COM10, COM2 reversed gives COM2, COM10, COM1 as the probe
        ' order.
        ricautComs = mCom.Get_Serial
        Array.Sort(ricautComs)
        Array.Reverse(ricautComs)
        If ricautComs.Length > 0 Then
            ricautIndCom = 0

            ra_index = 0
            ra_newAddr = False
            Dim i As Integer
            Dim lenAddr As Integer = 0
            ' Each ra_values entry is parsed as "baudIndex,parity,first-last" and counts its
            ' inclusive address range, so "0,0,1-5" adds 5. The total probe count is ports times
            ' the sum of all ranges.
            For i = 0 To ra_values.Length - 1
                Dim s As String = ra_values(i)
                s = s.Substring(s.IndexOf(",") + 1)
                s = s.Substring(s.IndexOf(",") + 1)
                Dim ind1 As String = s.Substring(0, s.IndexOf("-"))
                Dim ind2 As String = s.Substring(s.IndexOf("-") + 1)
                lenAddr = lenAddr + CInt(ind2) - CInt(ind1) + 1
            Next
            ra_total = ricautComs.Length * lenAddr
            ra_tent = 1

            ' One probe runs per tick, so the UI thread stays responsive between probes.
            Timer3.Start()

            Exit Sub
        End If
        ' With no serial ports found, the wizard returns to state 1 without probing.
        stato = 1
        txtStato.Text = My.Resources.StNonConnesso
        nuovaTab()
        btnIndietro.Enabled = True
        btnAvanti.Enabled = False

    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Timer2_action()

    End Sub

    ''' <summary>
    ''' Any open port is closed first. Parity index 0 maps to None, 2 to Even, and anything else to
    ''' Odd. A single retry with a 300 timeout keeps each scan step short. On success the port stays
    ''' open and TipoDispositivo is set for later branches.
    ''' </summary>
    Private Function checkConnected(ByVal com As String, ByVal baud As Integer, ByVal p As Integer, ByVal addr As Integer) As Boolean
        Try
            If mCom.Serial_isOpen Then
                mCom.Serial_Close()
            End If
            Dim parita As IO.Ports.Parity
            If p = 0 Then
                parita = IO.Ports.Parity.None
            ElseIf p = 2 Then
                parita = IO.Ports.Parity.Even
            Else
                parita = IO.Ports.Parity.Odd
            End If

            mCom.Serial_Open( _
                    com, _
                    baud, _
                    parita, _
                    8, _
                    IO.Ports.StopBits.One, _
                    100, _
                    IO.Ports.Handshake.None)
            mRtu.Modbus_setSerial(mCom)
            mRtu.nRetry = 1
            mRtu.Timeout = 300
            mRtu.Address = addr
            Dim rg() As Integer = mRtu.Read_Holding_Registers(0, 1) '0 modello potenza-tensione
            If rg.Length = 1 Then
                ' The high byte is the model: 4864 gives 4864 \ 256 = 19, read as Z203, and 18176
                ' gives 71, read as Z203-1. Any other model closes the port and returns False.
                Dim modello As Integer = rg(0) \ 256
                If modello = 19 Then
                    TipoDispositivo = "Z203"
                    Return True
                ElseIf modello = 71 Then
                    TipoDispositivo = "Z203-1"
                    Return True
                End If
            End If

            ' A reply of the wrong length or an unknown model closes the port, so a failed probe
            ' leaves nothing open.
            mCom.Serial_Close()
            Return False

        Catch ex As Exception
            If mCom.Serial_isOpen Then
                mCom.Serial_Close()
            End If
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Reopens with the same settings but 3 retries and an 800 timeout, then stores register 4 in
    ''' fw even when it is rejected. Values below 910 fail (909 gives False, 910 gives True), and
    ''' the port is closed on both outcomes.
    ''' </summary>
    Private Function check_fw_rel(ByVal com As String, ByVal baud As Integer, ByVal p As Integer, ByVal addr As Integer) As Boolean
        Try
            If mCom.Serial_isOpen Then
                mCom.Serial_Close()
            End If
            Dim parita As IO.Ports.Parity
            If p = 0 Then
                parita = IO.Ports.Parity.None
            ElseIf p = 2 Then
                parita = IO.Ports.Parity.Even
            Else
                parita = IO.Ports.Parity.Odd
            End If

            mCom.Serial_Open( _
                    com, _
                    baud, _
                    parita, _
                    8, _
                    IO.Ports.StopBits.One, _
                    100, _
                    IO.Ports.Handshake.None)
            mRtu.Modbus_setSerial(mCom)
            mRtu.nRetry = 3
            mRtu.Timeout = 800
            mRtu.Address = addr

            Dim rg() As Integer = mRtu.Read_Holding_Registers(4, 1)
            If rg.Length = 1 Then
                fw = rg(0)
                If rg(0) < 910 Then
                    mCom.Serial_Close()
                    Return False
                Else
                    mCom.Serial_Close()
                    Return True
                End If

            End If
        Catch ex As Exception
            If mCom.Serial_isOpen Then
                mCom.Serial_Close()
            End If
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Back moves mostly reverse the forward map: 1, 3, 4, 7, 8, 11 and 13 return to 1 or 0, 5→4,
    ''' 6→12, 9→8, 10→7, 14→13, 17→9. State 2 has no branch, but both buttons are disabled while the
    ''' search runs.
    ''' </summary>
    Private Sub btnIndietro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIndietro.Click
        If stato = 0 Then
            stato = 0
            btnIndietro.Enabled = False
            btnAvanti.Enabled = True
        ElseIf stato = 1 Then
            stato = 0
            btnIndietro.Enabled = False
            btnAvanti.Enabled = True
            txtStato.Text = My.Resources.StNonConnesso
        ElseIf stato = 3 Then
            stato = 1
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
            txtStato.Text = My.Resources.StNonConnesso
        ElseIf stato = 4 Then
            stato = 1
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
            txtStato.Text = My.Resources.StNonConnesso
        ElseIf stato = 5 Then
            stato = 4
            btnIndietro.Enabled = True
            btnAvanti.Enabled = True
        ElseIf stato = 6 Then
            stato = 12
            stato12()
            btnIndietro.Enabled = True
            btnAvanti.Enabled = True
        ElseIf stato = 7 Then
            stato = 1
            btnIndietro.Enabled = True
            btnAvanti.Enabled = True
            txtStato.Text = My.Resources.StNonConnesso

        ElseIf stato = 8 Then
            stato = 1
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
            txtStato.Text = My.Resources.StNonConnesso

        ElseIf stato = 9 Then
            stato = 8
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False

        ElseIf stato = 10 Then 'ricerca automatica
            stato = 7
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
            Timer2.Stop()
            Timer3.Stop()
            Timer4.Stop()
        ElseIf stato = 11 Then 'test connessione
            stato = 1
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
            Timer2.Stop()
        ElseIf stato = 12 Then 'PARAMETRI DI IMPIANTO
            ' The previous page depends on the model, so a Z203 returns to 3 and any other model
            ' to 5. This matches btnNuovaCfg, which starts a Z203 at 3 and others at 4.
            If TipoDispositivo = "Z203" Then
                stato = 3
            Else
                stato = 5
            End If
            btnIndietro.Enabled = True
            btnAvanti.Enabled = True

        ElseIf stato = 13 Then
            stato = 1
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
            txtStato.Text = My.Resources.StNonConnesso
        ElseIf stato = 14 Then
            stato = 13
            btnIndietro.Enabled = True
            btnAvanti.Enabled = True
        ElseIf stato = 17 Then
            stato = 9 'provo a cominciare su impianto standard
            btnAvanti.Enabled = False
            btnIndietro.Enabled = True
        End If
        nuovaTab()
    End Sub

    ''' <summary>
    ''' Offline mode jumps straight to state 13 and disables the actions that need a connected
    ''' instrument.
    ''' </summary>
    Private Sub btnOffline_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOffline.Click
        stato = 13
        nuovaTab()
        btnIndietro.Enabled = True
        btnAvanti.Enabled = False
        setOffline(True)
    End Sub

    ''' <summary>
    ''' Offline disables the test, load-from-instrument and send-configuration buttons, while
    ''' btnSendStrum stays enabled in both modes.
    ''' </summary>
    Private Sub setOffline(ByVal b As Boolean)
        offline = b
        If b Then
            btnTestCfg.Enabled = False
            btnLoadStrum.Enabled = False
            btnSendStrum.Enabled = True
            Btn_InviaCfg.Enabled = False
        Else
            Btn_InviaCfg.Enabled = True
            btnTestCfg.Enabled = True
            btnLoadStrum.Enabled = True
            btnSendStrum.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' The timer is stopped first so a slow probe never overlaps the next tick; it restarts at the
    ''' end only while the search continues.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Timer3.Stop()

        ' With 2 ports and 10 addresses, ra_total is 20, so the first tick shows 5 and the last
        ' tick shows 100. The Double result is rounded when assigned to Value.
        pBarRicercaAut.Value = ra_tent * 100 / ra_total
        ra_tent = ra_tent + 1
        ' The first field of the entry indexes cmbModbusBaud, whose item text gives the speed
        ' before its first space. The second field is the parity index, and the third is the
        ' address range.
        Dim s As String = ra_values(ra_index)
        Dim index As String = s.Substring(0, s.IndexOf(","))
        Dim v_i As Integer = Integer.Parse(index)
        s = s.Substring(s.IndexOf(",") + 1)
        Dim ss As String = cmbModbusBaud.Items.Item(v_i)
        Dim Vel As String = ss.Substring(0, ss.IndexOf(" "))
        Dim serPar As String = s.Substring(0, s.IndexOf(","))

        s = s.Substring(s.IndexOf(",") + 1)
        Dim ind1 As String = s.Substring(0, s.IndexOf("-"))
        Dim ind2 As String = s.Substring(s.IndexOf("-") + 1)
        ' ra_newAddr is False only when an entry has just been reached, so its range is loaded
        ' once and then walked address by address.
        If Not ra_newAddr Then
            ra_addr = CInt(ind1)
            ra_addr_max = CInt(ind2)
            ra_newAddr = True
        End If


        'esegue la connessione
        If checkConnected(ricautComs(ricautIndCom), CInt(Vel), CInt(serPar), ra_addr) Then

            If (check_fw_rel(ricautComs(ricautIndCom), CInt(Vel), CInt(serPar), ra_addr)) Then

                Timer2.Stop()
                cmbModbusCom.Items.Clear()
                cmbModbusCom.Items.AddRange(ricautComs)
                cmbModbusCom.SelectedIndex = ricautIndCom
                cmbModbusBaud.SelectedIndex = v_i
                cmbModbusParity.SelectedIndex = CInt(serPar)
                numModbusAddr.Value = ra_addr

                stato = 7
                btnIndietro.Enabled = True
                btnAvanti.Enabled = True
                nuovaTab()
                If TipoDispositivo = "Z203-1" Then
                    visualizzaMsg(My.Resources.ConnessoaZ + "-1 : " + cmbModbusCom.SelectedItem + " Addr : " + String.Format("{0}", numModbusAddr.Value) + " Baud : " + Vel + " Parity : " + cmbModbusParity.SelectedItem)
                Else
                    visualizzaMsg(My.Resources.ConnessoaZ + " : " + cmbModbusCom.SelectedItem + " Addr : " + String.Format("{0}", numModbusAddr.Value) + " Baud : " + Vel + " Parity : " + cmbModbusParity.SelectedItem)
                End If
                showStatoConnesso()
                Exit Sub
            Else
                ' Firmware that is too old ends the whole search at state 1 rather than trying
                ' further addresses.
                visualizzaMsg(My.Resources.FwError)
                txtStato.Text = My.Resources.StNonConnesso

                stato = 1
                nuovaTab()
                btnIndietro.Enabled = True
                btnAvanti.Enabled = False

                Exit Sub
            End If
        End If

        'non mi ha risposto oppure non e' lo strumento che cerco
        ra_addr = ra_addr + 1
        If ra_addr > ra_addr_max Then
            ra_index = ra_index + 1
            If ra_index = ra_values.Length Then
                ricautIndCom = ricautIndCom + 1
                If ricautIndCom = ricautComs.Length Then
                    visualizzaMsg(My.Resources.NonTrovatoZ)
                    txtStato.Text = My.Resources.StNonConnesso
                    stato = 1
                    nuovaTab()
                    btnIndietro.Enabled = True
                    btnAvanti.Enabled = False
                    Exit Sub
                Else
                    ra_index = 0
                End If

            End If
            ra_newAddr = False
        End If
        Timer3.Start()
    End Sub


    ''' <summary>
    ''' Default configuration values are loaded from file, and the first parameter page depends on
    ''' the detected model: a Z203 starts at 3, any other model at 4.
    ''' </summary>
    Private Sub btnNuovaCfg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuovaCfg.Click
        If TipoDispositivo = "Z203" Then
            stato = 3
        Else
            stato = 4
        End If
        btnIndietro.Enabled = True
        btnAvanti.Enabled = True

        loadCfgDefFromFile()
        nuovaTab()

    End Sub

End Class
