Imports System.Threading

Imports System.IO.Ports

Partial Public Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    'funzione che invia i parametri impostati via modbus
    'ritorna vero in caso di successo, falso se si sono verificati errori
    Public Function sendModbus(ByRef pBar1 As ProgressBar, Optional ByVal sh As Boolean = True) As Boolean
        ' Closes any open port, then reopens it with the connection page settings and writes the
        ' new settings. It returns False at the first empty reply or exception. When sh is False
        ' neither the success nor the error message is shown. pBar1 receives 30, 50 and 100 as the
        ' steps complete.
        Try
            If mCom.Serial_isOpen Then
                mCom.Serial_Close()
            End If
            ' The baud entry must contain a space, and the text before it is the rate, for example
            ' "9600 bps" gives "9600". An entry without a space makes Substring throw, which the
            ' Catch reports as a send error.
            Dim myBaud As String = cmbModbusBaud.Items(cmbModbusBaud.SelectedIndex)
            myBaud = myBaud.Substring(0, myBaud.IndexOf(" "))
            Dim myParity As Parity

            ' Here index 0 is None, 2 is Even and any other index is Odd.
            If cmbModbusParity.SelectedIndex = 0 Then
                myParity = Parity.None
            ElseIf cmbModbusParity.SelectedIndex = 2 Then
                myParity = Parity.Even
            Else
                myParity = Parity.Odd
            End If

            mCom.Serial_Open(cmbModbusCom.Items(cmbModbusCom.SelectedIndex), CInt(myBaud), myParity, 8, StopBits.One, 300, Handshake.None)
            mRtu.Modbus_setSerial(mCom)

            mRtu.nRetry = 3
            mRtu.Address = numModbusAddr.Value
            mRtu.Timeout = 1000

            Dim val() As Integer = {}
            Dim reply() As Byte = {}


            ReDim val(2)
            ' Register 1 packs the new address in the high byte and the parity index in the low
            ' byte. For example address 5 with parity index 2 gives 5*256+2 = 1282. receiveModbus
            ' splits them again with And &H3 and /256.
            val(0) = CInt(NumericUpDownModbusNewAddr.Value * 256)
            val(0) = val(0) + ComboBoxNewParity.SelectedIndex

            reply = mRtu.Write_Single_Register(1, val(0))
            ' An empty reply is the only failure signal from the Modbus layer. The error is
            ' reported with a null exception.
            If reply.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If

            pBar1.Value = 30


            ' Register 2 packs the baud index in the high byte and the response delay in the low
            ' byte. For example baud index 3 with delay 10 gives 778.
            val(0) = ComboBoxNewBaud.SelectedIndex * 256
            val(0) = val(0) + NumericUpDownModbusDelayResponse.Value
            reply = mRtu.Write_Single_Register(2, val(0))
            If reply.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If

            If TipoDispositivo = "Z203-1" Then

                'scrivo rapporto TA
                ReDim val(1)
                ' The ratio is stored doubled and the read side halves it. For example a ratio of
                ' 100 is written as 200. A stored ratio of 5 is shown as "no TA".
                val(0) = CInt(NumericUpDownTARatioZ203_1.Value * 2)

                reply = mRtu.Write_Single_Register(3, val(0))
                If reply.Length = 0 Then
                    sendModbusError(Nothing, sh)
                    Return False
                End If

                'scrivo rete , tipo uscita e ritrasm
                ReDim val(3)
                val(0) = ComboBoxFrequenzaReteZ203_1.SelectedIndex
                ' The output type is stored doubled, for example entry 1 is written as 2. The read
                ' from 199 divides by 2.
                val(1) = ComboBoxTipoUscitaZ203_1.SelectedIndex * 2
                val(2) = ComboBoxRitrasmissioneZ203_1.SelectedIndex

                reply = mRtu.Write_Multiple_Register(6, 3, val)
                If reply.Length = 0 Then
                    sendModbusError(Nothing, sh)
                    Return False
                End If

                'provo a scrivere start1, start2, end1, end2, Uout,Iout perché sia più rapido
                ReDim val(12)

                'se ho scelto corrente 4-20
                If ComboBoxRitrasmissioneZ203_1.SelectedIndex = 1 Then
                    ' For retransmission entry 1 the start values are sent multiplied by 1000, for
                    ' example 4 becomes 4000. The read at 202 divides by 1000 again for the same
                    ' entry.
                    setFloat(val, 0, NumericUpDownStart1.Value * 1000)
                    setFloat(val, 2, NumericUpDownStart2.Value * 1000)
                Else
                    'se ho scelto corrente 0-20
                    setFloat(val, 0, NumericUpDownStart1.Value)
                    setFloat(val, 2, NumericUpDownStart2.Value)
                End If

                setFloat(val, 4, NumericUpDownEnd1.Value)
                setFloat(val, 6, NumericUpDownEnd2.Value)

                ' The 32-bit threshold goes into two registers, high word first. For example
                ' 100000 gives val(8) = 1 and val(9) = 34464.
                Dim myEnergyRatio As Long = NumericUpDownDigitalOutputEnergyRatio.Value
                val(9) = myEnergyRatio And &HFFFF
                val(8) = (myEnergyRatio And &HFFFF0000) / (2 ^ 16)


                ' The 12 registers written from 109 are laid out as: Start1 109-110, Start2
                ' 111-112, End1 113-114, End2 115-116, threshold 117-118, energy ratio 119-120.
                ' receiveModbus reads 117-120 with this same layout.
                setFloat(val, 10, NumericUpDownEnergyRatio.Value)

                'scrivo tutto tranne l'energia
                reply = mRtu.Write_Multiple_Register(109, 12, val)
                If reply.Length = 0 Then
                    sendModbusError(Nothing, sh)
                    Return False
                End If

                'carico valore per reinit counter se ho scelto subito altrimenti salto
                If ComboBoxReinitContatore.SelectedIndex <> 0 Then

                    myEnergyRatio = NumericUpDownInitContatore.Value

                    ' The counter start value goes to 102-103, high word first, before the command
                    ' is written to register 101. The register 101 write only follows once the
                    ' value is in place.
                    val(1) = myEnergyRatio And &HFFFF
                    val(0) = (myEnergyRatio And &HFFFF0000) / (2 ^ 16)

                    reply = mRtu.Write_Multiple_Register(102, 2, val)
                    If reply.Length = 0 Then
                        sendModbusError(Nothing, sh)
                        Return False
                    End If
                    reply = mRtu.Write_Single_Register(101, 47818)
                    If reply.Length = 0 Then
                        sendModbusError(Nothing, sh)
                        Return False
                    End If
                    ' The 500 ms pause separates the two commands written to register 101.
                    Thread.Sleep(500)
                End If


                ' The reply here is assigned but never tested, so the method reports success
                ' whatever this last write returns. The other model gets the same value in
                ' register 40.
                reply = mRtu.Write_Single_Register(101, 25856)
            Else
                pBar1.Value = 50

                ReDim val(0)

                'scrivo rapporto TA
                val(0) = CInt(NumericUpDownTARatio.Value * 2)

                reply = mRtu.Write_Single_Register(3, val(0))
                If reply.Length = 0 Then
                    sendModbusError(Nothing, sh)
                    Return False
                End If

                'reinizializzo il dispositivo
                reply = mRtu.Write_Single_Register(40, 25856)
            End If

            pBar1.Value = 100

            'tutto ok quindi chiudo la com e mostro un msg
            mCom.Serial_Close()
            If sh Then visualizzaMsg(My.Resources.SendOk)
            Return True


        Catch ex As Exception
            sendModbusError(ex, sh)
            Return False
        End Try

    End Function

    'ricostruisce il float
    Private Function getFloat(ByRef reply() As Integer, ByVal ind As Integer) As Single
        ' Two registers form one IEEE-754 single, with the register at ind holding the high word.
        ' Each register is split into bytes in the low-first order BitConverter expects on a
        ' little-endian machine. For example &H3F80 at ind and 0 at ind+1 give 1.0. An empty array
        ' gives 0; otherwise ind+1 must be inside the array.
        Dim temp(3) As Byte
        If reply.Length <> 0 Then
            temp(1) = reply(ind + 1) \ 256
            temp(0) = reply(ind + 1) Mod 256
            temp(3) = reply(ind + 0) \ 256
            temp(2) = reply(ind + 0) Mod 256

            Return BitConverter.ToSingle(temp, 0)
        End If
        Return 0

    End Function

    'setta il float
    Private Sub setFloat(ByRef reply() As Integer, ByVal ind As Integer, ByVal s As Single)
        ' This is the inverse of getFloat: the high word goes to ind and the low word to ind+1.
        ' For example 4000 is &H457A0000, so reply(ind) becomes 17786 (&H457A) and reply(ind+1)
        ' becomes 0.
        Dim temp() As Byte = BitConverter.GetBytes(s)
        reply(ind + 1) = temp(1) * 256 + temp(0)
        reply(ind + 0) = temp(3) * 256 + temp(2)
    End Sub

    'gestisce un errore nella comunicazione modbus
    Private Sub sendModbusError(ByRef ex As Exception, ByVal sh As Boolean)
        If mCom.Serial_isOpen Then
            mCom.Serial_Close()
        End If
        If sh Then visualizzaMsgErrore(My.Resources.SendErr, ex)
    End Sub

    'funzione associata al pulsante "Carica strumento"
    'carica i parametri impostati nel dispositivo e nelle configurazioni precedenti seguendo le query
    Private Sub btnLoadStrum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadStrum.Click
        ' Both load buttons stay disabled and the bar visible for the whole synchronous read. They
        ' are restored on either outcome.
        btnLoadFile.Enabled = False
        btnLoadStrum.Enabled = False
        pBar2.Value = 0
        pBar2.Visible = True

        'leggiamo la configurazione via modbus e richiediamo la relativa tab
        If receiveModbus() Then
            ' Success moves to page 9 and failure goes back to page 1 with the not-connected
            ' status.
            stato = 9
            nuovaTab()
            cmbMBon.SelectedIndex = 0
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
        Else
            'se ho ricevuto errore restituisco pagine di configurazione ed errore
            stato = 1
            txtStato.Text = My.Resources.StNonConnesso
            nuovaTab()
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False

        End If

        btnLoadFile.Enabled = True
        btnLoadStrum.Enabled = True
        pBar2.Value = 0
        pBar2.Visible = False
    End Sub

    'ricostruisce l'energia da due short
    Private Function getUnsignedLong(ByRef reply() As Integer, ByVal ind As Integer) As ULong
        ' High word first, and 65536L forces Long arithmetic. For example 1 and 34464 give 100000.
        Return reply(ind) * 65536L + reply(ind + 1)
    End Function

    'funzione che carica i parametri dalla memoria del device tramite modbus
    'restituisce vero in caso di successo falso altrimenti
    Private Function receiveModbus() As Boolean
        ' Reads registers 1-2 for both models, then 3 and 99 for Z203. The other model
        ' additionally reads 199-201, 202-209, 117-120, 78-79 and 99. Any empty reply closes the
        ' port, reports the error and returns False.
        Try
            'se la com è aperta la chiudo
            If mCom.Serial_isOpen Then
                mCom.Serial_Close()
            End If
            Dim myBaud As String = cmbModbusBaud.Items(cmbModbusBaud.SelectedIndex)
            myBaud = myBaud.Substring(0, myBaud.IndexOf(" "))
            Dim myParity As Parity

            If cmbModbusParity.SelectedIndex = 0 Then
                myParity = Parity.None
            ElseIf cmbModbusParity.SelectedIndex = 2 Then
                myParity = Parity.Even
            Else
                myParity = Parity.Odd
            End If

            mCom.Serial_Open(cmbModbusCom.Items(cmbModbusCom.SelectedIndex), CInt(myBaud), myParity, 8, StopBits.One, 300, Handshake.None)
            mRtu.Modbus_setSerial(mCom)

            mRtu.nRetry = 3
            mRtu.Address = numModbusAddr.Value
            mRtu.Timeout = 300

            Dim val() As Integer = {}


            pBar2.Value = 10

            'devo testare addr baud e parity

            'leggo indirizzo e baud e parity

            mRtu.Timeout = 600

            ReDim val(2)

            val = mRtu.Read_Holding_Registers(1, 2)
            If val.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If

            ' The parity index is in the low two bits and the address is in the high byte.
            ComboBoxNewParity.SelectedIndex = val(0) And &H3
            val(0) = val(0) / 256
            NumericUpDownModbusNewAddr.Value = val(0)

            NumericUpDownModbusDelayResponse.Value = val(1) And &HFF
            val(1) = val(1) \ 256
            ComboBoxNewBaud.SelectedIndex = val(1)

            pBar2.Value = 33

            'leggo rapporto TA
            If TipoDispositivo = "Z203" Then
                ReDim val(1)
                val = mRtu.Read_Holding_Registers(3, 1)
                If val.Length = 0 Then
                    rcvModbusError(Nothing)
                    Return False
                End If

                val(0) = val(0) / 2
                NumericUpDownTARatio.Value = val(0)

                ' A halved ratio of exactly 5 means no TA, and the ratio controls are hidden.
                If NumericUpDownTARatio.Value = 5 Then
                    ComboBoxPresenzaTA.SelectedIndex = 0
                    NumericUpDownTARatio.Visible = False
                    LabelCoefficenteTA.Visible = False
                    LabelCoefficenteTAdiviso5.Visible = False

                Else
                    ComboBoxPresenzaTA.SelectedIndex = 1
                    NumericUpDownTARatio.Visible = True
                    LabelCoefficenteTA.Visible = True
                    LabelCoefficenteTAdiviso5.Visible = True
                End If

                'leggo Uout, tipo uscita, rete
                val = mRtu.Read_Holding_Registers(99, 1)
                If val.Length = 0 Then
                    rcvModbusError(Nothing)
                    Return False
                End If

                'leggo la parte che riguarda le uscite e dipswitch
                val(0) = val(0) >> 8
                'ora provo a calcolare le grandeze da visualizzare
                'uscita
                If (val(0) And &H7) = 0 Then
                    ' Bits 0-2 of the high byte of register 99 hold the retransmitted quantity.
                    ' Codes 0, 1, 2, 3 and 5 map to list entries 0-4, so code 5 lands on entry 4.
                    ' Codes 4, 6 and 7 stop the read with a message naming SW2 6-8.
                    ComboBoxRitrasmissione.SelectedIndex = 0
                ElseIf (val(0) And &H7) = 1 Then
                    ComboBoxRitrasmissione.SelectedIndex = 1
                ElseIf (val(0) And &H7) = 2 Then
                    ComboBoxRitrasmissione.SelectedIndex = 2
                ElseIf (val(0) And &H7) = 3 Then
                    ComboBoxRitrasmissione.SelectedIndex = 3
                ElseIf (val(0) And &H7) = 5 Then
                    ComboBoxRitrasmissione.SelectedIndex = 4
                Else
                    ComboBoxRitrasmissione.SelectedIndex = 0
                    mCom.Serial_Close()
                    visualizzaMsgErrore(My.Resources.WrongDipSwitch + "SW2 - 6, 7, 8", Nothing)
                    Return False
                End If

                'scalatura e tipo uscita e rete
                val(0) = val(0) >> 3
                ' Comparisons chain left to right, so this is ((bits = 3) <> 0) and is true only
                ' when scaling code 3 is in bits 3-4 of the high byte. That code aborts the read
                ' with a message naming SW2 4-5.
                If ((val(0) And &H3) = 3 <> 0) Then
                    visualizzaMsgErrore(My.Resources.WrongDipSwitch + "SW2 - 4, 5", Nothing)
                    ComboBoxScalaturaUscita.SelectedIndex = 0
                    ComboBoxRitrasmissione.SelectedIndex = 0
                    mCom.Serial_Close()
                    Return False
                End If

                ' The rest of the high byte after the shift is: bits 3-4 the scaling, bits 5-6 the
                ' output type, bit 7 the mains frequency. For example &H8A gives quantity 2,
                ' scaling 1, type 0 and frequency 1.
                ComboBoxScalaturaUscita.SelectedIndex = val(0) And &H3
                val(0) = val(0) >> 2
                ComboBoxTipoUscita.SelectedIndex = val(0) And &H3
                val(0) = val(0) >> 2
                ComboBoxFrequenzaRete.SelectedIndex = val(0) And &H1

            Else

                'leggo rapporto TA
                ReDim val(1)
                val = mRtu.Read_Holding_Registers(3, 1)
                If val.Length = 0 Then
                    rcvModbusError(Nothing)
                    Return False
                End If

                ' Integer division halves the stored ratio; 5 again means no TA.
                val(0) = val(0) \ 2
                If val(0) = 5 Then
                    ComboBoxPresenzaTAZ203_1.SelectedIndex = 0
                    NumericUpDownTARatioZ203_1.Visible = False
                Else
                    ComboBoxPresenzaTAZ203_1.SelectedIndex = 1
                    NumericUpDownTARatioZ203_1.Visible = True
                End If
                NumericUpDownTARatioZ203_1.Value = val(0)


                'provo a leggere rete, tipo uscita e ritrasm
                ReDim val(3)
                val = mRtu.Read_Holding_Registers(199, 3)
                If val.Length = 0 Then
                    rcvModbusError(Nothing)
                    Return False
                End If

                ComboBoxFrequenzaReteZ203_1.SelectedIndex = val(0)
                ComboBoxTipoUscitaZ203_1.SelectedIndex = val(1) \ 2
                ComboBoxRitrasmissioneZ203_1.SelectedIndex = val(2)

                'provo a leggere start1, start2, end1, end2, Uout,Iout perché sia più rapido
                ReDim val(8)
                val = mRtu.Read_Holding_Registers(202, 8)
                If val.Length = 0 Then
                    rcvModbusError(Nothing)
                    Return False
                End If

                If ComboBoxRitrasmissioneZ203_1.SelectedIndex = 1 Then
                    NumericUpDownStart1.Value = getFloat(val, 0) / 1000
                    NumericUpDownStart2.Value = getFloat(val, 2) / 1000
                Else
                    NumericUpDownStart1.Value = getFloat(val, 0)
                    NumericUpDownStart2.Value = getFloat(val, 2)
                End If

                NumericUpDownEnd1.Value = getFloat(val, 4)
                NumericUpDownEnd2.Value = getFloat(val, 6)

                ReDim val(4)

                ' Registers 117-118 hold the 32-bit threshold, high word first, and any nonzero
                ' word enables the output. Registers 119-120 hold the energy ratio as a float.
                val = mRtu.Read_Holding_Registers(117, 4)
                If val.Length = 0 Then
                    rcvModbusError(Nothing)
                    Return False
                End If

                'setto enable
                If (val(0) <> 0) Or (val(1) <> 0) Then
                    ComboBoxEnableOutput.SelectedIndex = 1
                Else
                    ComboBoxEnableOutput.SelectedIndex = 0
                End If

                ' setto soglia contatore e ratio energia
                NumericUpDownDigitalOutputEnergyRatio.Value = val(0) * 65536L + val(1)

                NumericUpDownEnergyRatio.Value = getFloat(val, 2)

                'setto reinit counter
                ComboBoxReinitContatore.SelectedIndex = 0

                'legge il valore di inizializzazione del contatore
                ReDim val(2)
                val = mRtu.Read_Holding_Registers(78, 2)
                If val.Length = 0 Then
                    rcvModbusError(Nothing)
                    Return False
                End If

                NumericUpDownInitContatore.Value = getUnsignedLong(val, 0)

                'ora leggo che cosa è stato impostato sul dipswitch lo faccio solo se esso risulta differente da 0,
                '0 indica che non è stato impostato nulla e allora lascio tutto come sta o com'era in precedenza oppure
                'leggo i valori dal db
                val = mRtu.Read_Holding_Registers(99, 1)
                If val.Length = 0 Then
                    rcvModbusError(Nothing)
                    Return False
                End If

                'controllo che almeno una delle cifre sia mneo significativa sia diverso da zero
                If (val(0) And &HFF) Then

                    'carico l'uscita
                    Dim uscita As Integer = val(0) And &H7
                    ' Output codes 0 and 7 leave the retransmission choice as read. Any other code
                    ' n selects entry n-1.
                    If (uscita <> 0) And (uscita <> 7) Then
                        ComboBoxRitrasmissioneZ203_1.SelectedIndex = uscita - 1
                    Else
                        'lascio stare
                    End If

                    'carico il tipo di uscita
                    If (val(0) And &H40) Then
                        ComboBoxTipoUscitaZ203_1.SelectedIndex = (val(0) And &H40) \ 64
                    End If

                    'carico la scalatura
                    If ((val(0) And &H60) / (2 ^ 5)) = 0 Then
                        NumericUpDownEnd1.Value = 0
                        NumericUpDownEnd2.Value = 10
                    ElseIf ((val(0) And &H60) / (2 ^ 5)) = 1 Then
                        NumericUpDownEnd1.Value = 0
                        NumericUpDownEnd2.Value = 5
                    ElseIf ((val(0) And &H60) / (2 ^ 5)) = 2 Then
                        NumericUpDownEnd1.Value = 0
                        NumericUpDownEnd2.Value = 20
                    Else
                        NumericUpDownEnd1.Value = 4
                        NumericUpDownEnd2.Value = 20
                    End If

                    'carico la frequenza
                    ComboBoxFrequenzaReteZ203_1.SelectedIndex = (val(0) And &H80) \ 128

                End If

            End If

            pBar2.Value = 100

            'tutto ok quindi chiudo la com
            mCom.Serial_Close()
            visualizzaMsg(My.Resources.ReadOk)
            Return True


        Catch ex As Exception
            rcvModbusError(ex)
            Return False
        End Try
    End Function

    'gestisce un errore nella comunicazione modbus
    Private Sub rcvModbusError(ByVal ex As Exception)
        If mCom.Serial_isOpen Then
            mCom.Serial_Close()
        End If
        visualizzaMsgErrore(My.Resources.ReadErr, ex)
    End Sub

    'testa la scalatura
    Private Sub TestScalatura(ByVal dip As Integer)
        If (dip And (&H18)) / 8 = 2 Then
            NumericUpDownStart2.Value = NumericUpDownStart2.Value / 2
        ElseIf (dip And (&H18)) / 8 = 4 Then
            NumericUpDownStart2.Value = NumericUpDownStart2.Value / 4
        End If
    End Sub

    'funzione associata al pulsante invio, verifica la modalità quindi invia
    'i messaggi o seleziona un dispositivo usando la ricercaOffline
    Private Sub btnSendStrum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendStrum.Click
        ' In offline mode a device must be found first. If none is found the wizard returns to
        ' page 1 with the first parity and baud entries selected, and Timer2 runs once at once
        ' before starting.
        If offline Then

            If Not ricercaOffline() Then
                'se non trovo ancora nulla restituisco una finestra di errore
                stato = 1
                txtStato.Text = My.Resources.StNonConnesso
                nuovaTab()
                btnIndietro.Enabled = False
                btnAvanti.Enabled = True
                cmbModbusParity.SelectedIndex = 0
                cmbModbusBaud.SelectedIndex = 0

                Timer2_action()
                Timer2.Start()
                Return
            End If

        End If

        btnChangeCfg.Enabled = False
        btnSendStrum.Enabled = False
        pBar3.Value = 0
        pBar3.Visible = True

        ' The Boolean result is not used; with sh left True the outcome message is shown inside
        ' sendModbus.
        sendModbus(pBar3)

        btnChangeCfg.Enabled = True
        btnSendStrum.Enabled = True
        pBar3.Value = 0
        pBar3.Visible = False

        nuovaTab()
    End Sub

    'bottone che permette di cambiare la configurazione senza tornare alla prima pagina
    Private Sub btnChangeCfg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeCfg.Click
        ' Z203 returns to page 3 and the other model to page 4.
        If TipoDispositivo = "Z203" Then
            stato = 3
        Else
            stato = 4
        End If
        nuovaTab()
        btnIndietro.Enabled = True
        btnAvanti.Enabled = True

    End Sub

    'riconverte un valore a 16 bit con segno in un decimale signed
    Private Function getint(ByVal val As Integer) As Integer
        ' Treats val as an unsigned 16-bit value in 0-65535 and returns its two's-complement
        ' meaning. For example 65534 (&HFFFE) gives -2, while &H7FFF is unchanged.
        If (val And &H8000) <> 0 Then
            Return val - 65536
        End If
        Return val

    End Function

    'Funzione che viene richiamata quando esco dalla pagina di testing configurazione
    Private Sub EsciDaTestConfigurazione()
        ' The timer is stopped before the page changes, so no later tick reopens the port for the
        ' test page.
        Timer4.Stop()
        stato = 1
        txtStato.Text = My.Resources.StNonConnesso
        btnAvanti.Enabled = False
        btnIndietro.Enabled = False
        nuovaTab()

    End Sub

    'routine legata al timer che aggiorna il display nella pagina di testing, 
    'carica in 200 e 201 l'informazione su valore e grandezza misurata e in 213 effettua il calcolo
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        ' Every tick opens the port, checks the connection, reads the measurements and closes the
        ' port again. Failed reads leave the test page and report the error; exceptions are
        ' swallowed and the timer keeps running, so the next tick tries again.
        Try
            Dim myBaud As String = cmbModbusBaud.Items(cmbModbusBaud.SelectedIndex)
            myBaud = myBaud.Substring(0, myBaud.IndexOf(" "))
            Dim myParity As Parity

            If cmbModbusParity.SelectedIndex = 0 Then
                myParity = Parity.None
            ElseIf cmbModbusParity.SelectedIndex = 2 Then
                myParity = Parity.Even
            Else
                myParity = Parity.Odd
            End If

            mCom.Serial_Open(cmbModbusCom.Items(cmbModbusCom.SelectedIndex), CInt(myBaud), myParity, 8, StopBits.One, 300, Handshake.None)
            mRtu.Modbus_setSerial(mCom)

            mRtu.nRetry = 3
            mRtu.Address = numModbusAddr.Value
            mRtu.Timeout = 1000

            If checkConnected(cmbModbusCom.Items(cmbModbusCom.SelectedIndex), CInt(myBaud), myParity, numModbusAddr.Value) = False Then
                EsciDaTestConfigurazione()
                rcvModbusError(Nothing)
                Return
            End If

            Dim val() As Integer = {}

            pBarReading.Value = 0

            ReDim val(2)
            val = mRtu.Read_Holding_Registers(80, 2)
            If val.Length = 0 Then
                EsciDaTestConfigurazione()
                rcvModbusError(Nothing)
                Return
            End If
            ' The measurements are kept as Decimal in v, a, p, freq, pr and fi for the
            ' retransmitted-output calculation below.
            Dim v As Decimal = getFloat(val, 0)
            TextBoxMisuraVRMS.Text = String.Format("{0:0.00}", getFloat(val, 0))
            TextBoxMisuraVRMS.Text = TextBoxMisuraVRMS.Text + " V"


            'In 82 e 83 c'è la corrente
            pBarReading.Value = 10
            ReDim val(2)
            val = mRtu.Read_Holding_Registers(82, 2)
            If val.Length = 0 Then
                EsciDaTestConfigurazione()
                rcvModbusError(Nothing)
                Return
            End If
            Dim a As Decimal = getFloat(val, 0)
            TextBoxMisuraIRMS.Text = String.Format("{0:0.0}", getFloat(val, 0))
            TextBoxMisuraIRMS.Text = TextBoxMisuraIRMS.Text + " mA"


            'In 84 e 85 c'è la potenza
            pBarReading.Value = 20
            ReDim val(2)
            val = mRtu.Read_Holding_Registers(84, 2)
            If val.Length = 0 Then
                EsciDaTestConfigurazione()
                rcvModbusError(Nothing)
                Return
            End If
            Dim p As Decimal = getFloat(val, 0)
            TextBoxMisuraWATT.Text = String.Format("{0:0.00}", getFloat(val, 0))
            TextBoxMisuraWATT.Text = TextBoxMisuraWATT.Text + " W"

            'In 86 e 87 c'è la frequenza
            pBarReading.Value = 30
            ReDim val(2)
            val = mRtu.Read_Holding_Registers(86, 2)
            If val.Length = 0 Then
                EsciDaTestConfigurazione()
                rcvModbusError(Nothing)
                Return
            End If
            Dim freq As Decimal = getFloat(val, 0)
            TextBoxMisuraFrequenza.Text = String.Format("{0:0.0}", getFloat(val, 0))
            TextBoxMisuraFrequenza.Text = TextBoxMisuraFrequenza.Text + " Hz"

            'In 88 e 89 c'è la potenza reattiva
            pBarReading.Value = 40
            ReDim val(2)
            val = mRtu.Read_Holding_Registers(88, 2)
            If val.Length = 0 Then
                EsciDaTestConfigurazione()
                rcvModbusError(Nothing)
                Return
            End If
            Dim pr As Decimal = getFloat(val, 0)
            TextBoxMisuraVARRMS.Text = String.Format("{0:0.00}", getFloat(val, 0))
            TextBoxMisuraVARRMS.Text = TextBoxMisuraVARRMS.Text + " VAR"


            'In 90 e 91 c'è il coseno
            pBarReading.Value = 50
            ReDim val(2)
            val = mRtu.Read_Holding_Registers(90, 2)
            If val.Length = 0 Then
                EsciDaTestConfigurazione()
                rcvModbusError(Nothing)
                Return
            End If
            Dim fi As Decimal = getFloat(val, 0)
            TextBoxMisuraCOSFI.Text = String.Format("{0:0.000}", getFloat(val, 0))

            pBarReading.Value = 60

            Dim gr As String = ""

            'qui leggo 78 e 79 se è Z203, in altro modo considero 200 e 201
            If TipoDispositivo = "Z203" Then
                'carichiamo il rapporto dei TA
                ReDim val(1)
                val = mRtu.Read_Holding_Registers(3, 1)
                If val.Length = 0 Then
                    EsciDaTestConfigurazione()
                    rcvModbusError(Nothing)
                    Return
                End If
                ' Register 3 holds the TA ratio doubled, so dividing by 10 gives the ratio over 5.
                ' For example a ratio of 100 is stored as 200 and gives 20.
                Dim rapporto As Decimal = val(0)
                rapporto = rapporto / 10

                pBarReading.Value = 70
                'grandezza ritrasmessa
                ReDim val(1)
                val = mRtu.Read_Holding_Registers(99, 1)
                If val.Length = 0 Then
                    EsciDaTestConfigurazione()
                    rcvModbusError(Nothing)
                    Return
                End If

                'carichiamo il tipo di uscita e agiamo in funzione di quella
                Dim etFlag As Boolean = False
                val(0) = val(0) >> 8
                ' p is reused as the retransmitted measurement and fi as its full-scale value.
                ' Full scale is 500 V for voltage, 5×ratio A for current (read in mA), 2500×ratio
                ' for active and reactive power and 1 for cos φ. Any other code shows dashes.
                If (val(0) And &H7) = 0 Then 'con queste modifiche diventa uscita 0
                    p = v
                    fi = 500
                    gr = My.Resources.TensioneRMS
                ElseIf (val(0) And &H7) = 1 Then
                    p = a / 1000
                    fi = 5 * rapporto
                    gr = My.Resources.CorrenteRMS
                ElseIf (val(0) And &H7) = 2 Then
                    p = p
                    fi = 2500 * rapporto
                    gr = My.Resources.PotenzaAttiva
                ElseIf (val(0) And &H7) = 3 Then
                    p = fi
                    fi = 1
                    gr = My.Resources.CosFi
                ElseIf (val(0) And &H7) = 5 Then
                    p = pr
                    fi = 2500 * rapporto
                    gr = My.Resources.PotenzaReattiva
                Else
                    etFlag = True
                    p = 0
                    gr = ""
                End If

                'qui prendersi la scalatura dalla media apritura (per la uscita)
                'ora uso la scalatura riferendomi a ciò che avevo nella media apertura
                val(0) = val(0) >> 3
                ' Scaling code 3 marks the output as not retransmittable, so dashes are shown.
                If (val(0) And &H3) = 0 Then
                ElseIf (val(0) And &H3) = 1 Then
                ElseIf (val(0) And &H3) = 2 Then
                ElseIf (val(0) And &H3) = 3 Then
                    etFlag = True
                End If


                'qui controllare il segno
                val(0) = val(0) >> 2
                ' Output = span / full scale × measurement, and the 4-20 mA range adds 4. For
                ' example 230 V on 0-10 V gives 10/500*230 = 4.6 V, and on 4-20 mA gives
                ' 16/500*230+4 = 11.36 mA. Bits 5-6 select 0-10 V, 0-5 V, 0-20 mA or 4-20 mA.
                If (etFlag = False) Then
                    If (val(0) And &H3) = 0 Then
                        p = 10 / fi * p
                        TextBoxComplessivo2.Text = gr
                        TextBoxComplessivo.Text = String.Format("{0:0.00}", p) + " V"

                    ElseIf (val(0) And &H3) = 1 Then
                        p = 5 / fi * p
                        TextBoxComplessivo2.Text = gr
                        TextBoxComplessivo.Text = String.Format("{0:0.00}", p) + " V"

                    ElseIf (val(0) And &H3) = 2 Then
                        p = 20 / fi * p
                        TextBoxComplessivo2.Text = gr
                        TextBoxComplessivo.Text = String.Format("{0:0.00}", p) + " mA"

                    Else
                        p = 16 / fi * p + 4
                        TextBoxComplessivo2.Text = gr
                        TextBoxComplessivo.Text = String.Format("{0:0.00}", p) + " mA"
                    End If
                Else

                    'ho scelto una grandezza che non può essere ritrasmessa
                    TextBoxComplessivo.Text = "------------------------"
                    TextBoxComplessivo2.Text = "------------------------"


                End If

            Else

                ReDim val(2)
                val = mRtu.Read_Holding_Registers(78, 2) 'anzichè 200 e 201
                If val.Length = 0 Then
                    EsciDaTestConfigurazione()
                    rcvModbusError(Nothing)
                    Return
                End If


                TextBoxEnergia.Text = getUnsignedLong(val, 0)
                'ora prendo dal 200 le misure
                val = mRtu.Read_Holding_Registers(200, 2)
                If val.Length = 0 Then
                    EsciDaTestConfigurazione()
                    rcvModbusError(Nothing)
                    Return
                End If

                'setto uscite e label
                Dim unitaMisura As String
                Dim limiteSuperiore As Single

                ' Output codes 0 and 1 of register 200 are voltage ranges capped at 10 V; any
                ' other code is a current range capped at 20 mA. Register 201 selects the quantity
                ' label; a code above 5 leaves the label empty.
                If (val(0) = 0) Or (val(0) = 1) Then
                    unitaMisura = " V"
                    limiteSuperiore = 10
                Else
                    unitaMisura = " mA"
                    limiteSuperiore = 20
                End If

                If (val(1) = 0) Then
                    gr = My.Resources.TensioneRMS
                ElseIf (val(1) = 1) Then
                    gr = My.Resources.CorrenteRMS
                ElseIf (val(1) = 2) Then
                    gr = My.Resources.PotenzaAttiva
                ElseIf (val(1) = 3) Then
                    gr = My.Resources.CosFi
                ElseIf (val(1) = 4) Then 'frequenza
                    gr = My.Resources.Frequency
                ElseIf (val(1) = 5) Then
                    gr = My.Resources.PotenzaReattiva
                End If

                TextBoxComplessivo2.Text = gr

                'prendo finalmente la misura
                val = mRtu.Read_Holding_Registers(213, 2)
                If val.Length = 0 Then
                    EsciDaTestConfigurazione()
                    rcvModbusError(Nothing)
                    Return
                End If

                Dim myValue As Single = getFloat(val, 0)

                ' Readings below 0 or above the range cap are shown as "< 0.00" or "> cap" rather
                ' than as a number.
                If myValue < 0 Then
                    TextBoxComplessivo.Text = "< 0.00" + unitaMisura
                ElseIf myValue > limiteSuperiore Then
                    TextBoxComplessivo.Text = "> " + String.Format("{0:0.00}", limiteSuperiore) + unitaMisura
                Else
                    TextBoxComplessivo.Text = String.Format("{0:0.00}", myValue) + unitaMisura
                End If

                'Misure:
                '0=rms voltage
                '1=rms current
                '2=active power
                '3=cosphi
                '4=frequency
                '5=Reactive Power

            End If
            'qui leggiamo vari bit di errore
            pBarReading.Value = 90
            ReDim val(1)
            val = mRtu.Read_Holding_Registers(92, 1)
            If val.Length = 0 Then
                EsciDaTestConfigurazione()
                rcvModbusError(Nothing)
                Return
            End If

            ' Bit 7 of register 92 lights the zero-cross error LED.
            If (val(0) And &H80) Then
                picLedErroreZeroCross.BackgroundImage = My.Resources.led_acceso
            Else
                picLedErroreZeroCross.BackgroundImage = My.Resources.led_spento
            End If

            pBarReading.Value = 100
            mCom.Serial_Close()


        Catch ex As Exception
            'non posso far comparire messaggi di errore legati alla comunicazione modbus
            If mCom.Serial_isOpen Then
                mCom.Serial_Close()
            End If
        End Try

    End Sub

End Class
