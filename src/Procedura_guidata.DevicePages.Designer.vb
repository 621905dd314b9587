Partial Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Procedura_guidata))
        Me.pBar2.BackgroundImage = Nothing
        Me.pBar2.Font = Nothing
        Me.pBar2.Name = "pBar2"
        Me.pBar2.Value = 35
        '
        'btnLoadStrum
        '
        Me.btnLoadStrum.AccessibleDescription = Nothing
        Me.btnLoadStrum.AccessibleName = Nothing
        resources.ApplyResources(Me.btnLoadStrum, "btnLoadStrum")
        Me.btnLoadStrum.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnLoadStrum.BackgroundImage = Nothing
        Me.btnLoadStrum.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLoadStrum.Font = Nothing
        Me.btnLoadStrum.Image = My.Resources.Resources.apri_da_z_trasp
        Me.btnLoadStrum.Name = "btnLoadStrum"
        Me.btnLoadStrum.UseVisualStyleBackColor = False
        '
        'btnLoadFile
        '
        Me.btnLoadFile.AccessibleDescription = Nothing
        Me.btnLoadFile.AccessibleName = Nothing
        resources.ApplyResources(Me.btnLoadFile, "btnLoadFile")
        Me.btnLoadFile.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnLoadFile.BackgroundImage = Nothing
        Me.btnLoadFile.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLoadFile.Font = Nothing
        Me.btnLoadFile.Image = My.Resources.Resources.apri_da_file_trasp
        Me.btnLoadFile.Name = "btnLoadFile"
        Me.btnLoadFile.UseVisualStyleBackColor = False
        '
        'TabPage29
        '
        Me.TabPage29.AccessibleDescription = Nothing
        Me.TabPage29.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage29, "TabPage29")
        Me.TabPage29.BackColor = System.Drawing.Color.Transparent
        Me.TabPage29.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage29.Controls.Add(Me.Label168)
        Me.TabPage29.Controls.Add(Me.Label101)
        Me.TabPage29.Controls.Add(Me.Label37)
        Me.TabPage29.Controls.Add(Me.Label5)
        Me.TabPage29.Controls.Add(Me.btnSendMultipleStrum)
        Me.TabPage29.Controls.Add(Me.pBar3)
        Me.TabPage29.Controls.Add(Me.btnSendStrum)
        Me.TabPage29.Controls.Add(Me.btnChangeCfg)
        Me.TabPage29.Font = Nothing
        Me.TabPage29.ForeColor = System.Drawing.Color.Black
        Me.TabPage29.Name = "TabPage29"
        Me.TabPage29.UseVisualStyleBackColor = True
        '
        'Label168
        '
        Me.Label168.AccessibleDescription = Nothing
        Me.Label168.AccessibleName = Nothing
        resources.ApplyResources(Me.Label168, "Label168")
        Me.Label168.ForeColor = System.Drawing.Color.White
        Me.Label168.Name = "Label168"
        '
        'Label101
        '
        Me.Label101.AccessibleDescription = Nothing
        Me.Label101.AccessibleName = Nothing
        resources.ApplyResources(Me.Label101, "Label101")
        Me.Label101.ForeColor = System.Drawing.Color.White
        Me.Label101.Name = "Label101"
        '
        'Label37
        '
        Me.Label37.AccessibleDescription = Nothing
        Me.Label37.AccessibleName = Nothing
        resources.ApplyResources(Me.Label37, "Label37")
        Me.Label37.ForeColor = System.Drawing.Color.White
        Me.Label37.Name = "Label37"
        '
        'Label5
        '
        Me.Label5.AccessibleDescription = Nothing
        Me.Label5.AccessibleName = Nothing
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Name = "Label5"
        '
        'btnSendMultipleStrum
        '
        Me.btnSendMultipleStrum.AccessibleDescription = Nothing
        Me.btnSendMultipleStrum.AccessibleName = Nothing
        resources.ApplyResources(Me.btnSendMultipleStrum, "btnSendMultipleStrum")
        Me.btnSendMultipleStrum.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnSendMultipleStrum.BackgroundImage = Nothing
        Me.btnSendMultipleStrum.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSendMultipleStrum.Font = Nothing
        Me.btnSendMultipleStrum.Image = My.Resources.Resources.invia_a_z_multipli_trasp
        Me.btnSendMultipleStrum.Name = "btnSendMultipleStrum"
        Me.btnSendMultipleStrum.UseVisualStyleBackColor = False
        '
        'pBar3
        '
        Me.pBar3.AccessibleDescription = Nothing
        Me.pBar3.AccessibleName = Nothing
        resources.ApplyResources(Me.pBar3, "pBar3")
        Me.pBar3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.pBar3.BackgroundImage = Nothing
        Me.pBar3.Font = Nothing
        Me.pBar3.Name = "pBar3"
        Me.pBar3.Value = 35
        '
        'btnSendStrum
        '
        Me.btnSendStrum.AccessibleDescription = Nothing
        Me.btnSendStrum.AccessibleName = Nothing
        resources.ApplyResources(Me.btnSendStrum, "btnSendStrum")
        Me.btnSendStrum.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnSendStrum.BackgroundImage = Nothing
        Me.btnSendStrum.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSendStrum.Font = Nothing
        Me.btnSendStrum.Image = My.Resources.Resources.invia_a_Z_trasp
        Me.btnSendStrum.Name = "btnSendStrum"
        Me.btnSendStrum.UseVisualStyleBackColor = False
        '
        'btnChangeCfg
        '
        Me.btnChangeCfg.AccessibleDescription = Nothing
        Me.btnChangeCfg.AccessibleName = Nothing
        resources.ApplyResources(Me.btnChangeCfg, "btnChangeCfg")
        Me.btnChangeCfg.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnChangeCfg.BackgroundImage = Nothing
        Me.btnChangeCfg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnChangeCfg.Font = Nothing
        Me.btnChangeCfg.Image = My.Resources.Resources.modifica_trasp
        Me.btnChangeCfg.Name = "btnChangeCfg"
        Me.btnChangeCfg.UseVisualStyleBackColor = False
        '
        'TabPage33
        '
        Me.TabPage33.AccessibleDescription = Nothing
        Me.TabPage33.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage33, "TabPage33")
        Me.TabPage33.BackColor = System.Drawing.Color.Transparent
        Me.TabPage33.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage33.Controls.Add(Me.LabelEnergia)
        Me.TabPage33.Controls.Add(Me.TextBoxEnergia)
        Me.TabPage33.Controls.Add(Me.TextBoxComplessivo2)
        Me.TabPage33.Controls.Add(Me.Label73)
        Me.TabPage33.Controls.Add(Me.TextBoxComplessivo)
        Me.TabPage33.Controls.Add(Me.Label60)
        Me.TabPage33.Controls.Add(Me.picLedErroreZeroCross)
        Me.TabPage33.Controls.Add(Me.Label55)
        Me.TabPage33.Controls.Add(Me.Label78)
        Me.TabPage33.Controls.Add(Me.TextBoxMisuraCOSFI)
        Me.TabPage33.Controls.Add(Me.Label79)
        Me.TabPage33.Controls.Add(Me.TextBoxMisuraVARRMS)
        Me.TabPage33.Controls.Add(Me.Label76)
        Me.TabPage33.Controls.Add(Me.TextBoxMisuraFrequenza)
        Me.TabPage33.Controls.Add(Me.Label77)
        Me.TabPage33.Controls.Add(Me.TextBoxMisuraWATT)
        Me.TabPage33.Controls.Add(Me.Label2)
        Me.TabPage33.Controls.Add(Me.TextBoxMisuraIRMS)
        Me.TabPage33.Controls.Add(Me.Label75)
        Me.TabPage33.Controls.Add(Me.pBarReading)
        Me.TabPage33.Controls.Add(Me.TextBoxMisuraVRMS)
        Me.TabPage33.Controls.Add(Me.Label113)
        Me.TabPage33.Font = Nothing
        Me.TabPage33.ForeColor = System.Drawing.Color.Black
        Me.TabPage33.Name = "TabPage33"
        Me.TabPage33.UseVisualStyleBackColor = True
        '
        'LabelEnergia
        '
        Me.LabelEnergia.AccessibleDescription = Nothing
        Me.LabelEnergia.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelEnergia, "LabelEnergia")
        Me.LabelEnergia.BackColor = System.Drawing.Color.Transparent
        Me.LabelEnergia.ForeColor = System.Drawing.Color.White
        Me.LabelEnergia.Name = "LabelEnergia"
        '
        'TextBoxEnergia
        '
        Me.TextBoxEnergia.AccessibleDescription = Nothing
        Me.TextBoxEnergia.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxEnergia, "TextBoxEnergia")
        Me.TextBoxEnergia.BackgroundImage = Nothing
        Me.TextBoxEnergia.Name = "TextBoxEnergia"
        '
        'TextBoxComplessivo2
        '
        Me.TextBoxComplessivo2.AccessibleDescription = Nothing
        Me.TextBoxComplessivo2.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxComplessivo2, "TextBoxComplessivo2")
        Me.TextBoxComplessivo2.BackgroundImage = Nothing
        Me.TextBoxComplessivo2.Name = "TextBoxComplessivo2"
        '
        'Label73
        '
        Me.Label73.AccessibleDescription = Nothing
        Me.Label73.AccessibleName = Nothing
        resources.ApplyResources(Me.Label73, "Label73")
        Me.Label73.BackColor = System.Drawing.Color.Transparent
        Me.Label73.ForeColor = System.Drawing.Color.White
        Me.Label73.Name = "Label73"
        '
        'TextBoxComplessivo
        '
        Me.TextBoxComplessivo.AccessibleDescription = Nothing
        Me.TextBoxComplessivo.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxComplessivo, "TextBoxComplessivo")
        Me.TextBoxComplessivo.BackgroundImage = Nothing
        Me.TextBoxComplessivo.Name = "TextBoxComplessivo"
        '
        'Label60
        '
        Me.Label60.AccessibleDescription = Nothing
        Me.Label60.AccessibleName = Nothing
        resources.ApplyResources(Me.Label60, "Label60")
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.ForeColor = System.Drawing.Color.White
        Me.Label60.Name = "Label60"
        '
        'picLedErroreZeroCross
        '
        Me.picLedErroreZeroCross.AccessibleDescription = Nothing
        Me.picLedErroreZeroCross.AccessibleName = Nothing
        resources.ApplyResources(Me.picLedErroreZeroCross, "picLedErroreZeroCross")
        Me.picLedErroreZeroCross.BackgroundImage = My.Resources.Resources.led_spento
        Me.picLedErroreZeroCross.Font = Nothing
        Me.picLedErroreZeroCross.ImageLocation = Nothing
        Me.picLedErroreZeroCross.Name = "picLedErroreZeroCross"
        Me.picLedErroreZeroCross.TabStop = False
        '
        'Label55
        '
        Me.Label55.AccessibleDescription = Nothing
        Me.Label55.AccessibleName = Nothing
        resources.ApplyResources(Me.Label55, "Label55")
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.ForeColor = System.Drawing.Color.White
        Me.Label55.Name = "Label55"
        '
        'Label78
        '
        Me.Label78.AccessibleDescription = Nothing
        Me.Label78.AccessibleName = Nothing
        resources.ApplyResources(Me.Label78, "Label78")
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.ForeColor = System.Drawing.Color.White
        Me.Label78.Name = "Label78"
        '
        'TextBoxMisuraCOSFI
        '
        Me.TextBoxMisuraCOSFI.AccessibleDescription = Nothing
        Me.TextBoxMisuraCOSFI.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxMisuraCOSFI, "TextBoxMisuraCOSFI")
        Me.TextBoxMisuraCOSFI.BackgroundImage = Nothing
        Me.TextBoxMisuraCOSFI.Name = "TextBoxMisuraCOSFI"
        '
        'Label79
        '
        Me.Label79.AccessibleDescription = Nothing
        Me.Label79.AccessibleName = Nothing
        resources.ApplyResources(Me.Label79, "Label79")
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.ForeColor = System.Drawing.Color.White
        Me.Label79.Name = "Label79"
        '
        'TextBoxMisuraVARRMS
        '
        Me.TextBoxMisuraVARRMS.AccessibleDescription = Nothing
        Me.TextBoxMisuraVARRMS.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxMisuraVARRMS, "TextBoxMisuraVARRMS")
        Me.TextBoxMisuraVARRMS.BackgroundImage = Nothing
        Me.TextBoxMisuraVARRMS.Name = "TextBoxMisuraVARRMS"
        '
        'Label76
        '
        Me.Label76.AccessibleDescription = Nothing
        Me.Label76.AccessibleName = Nothing
        resources.ApplyResources(Me.Label76, "Label76")
        Me.Label76.BackColor = System.Drawing.Color.Transparent
        Me.Label76.ForeColor = System.Drawing.Color.White
        Me.Label76.Name = "Label76"
        '
        'TextBoxMisuraFrequenza
        '
        Me.TextBoxMisuraFrequenza.AccessibleDescription = Nothing
        Me.TextBoxMisuraFrequenza.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxMisuraFrequenza, "TextBoxMisuraFrequenza")
        Me.TextBoxMisuraFrequenza.BackgroundImage = Nothing
        Me.TextBoxMisuraFrequenza.Name = "TextBoxMisuraFrequenza"
        '
        'Label77
        '
        Me.Label77.AccessibleDescription = Nothing
        Me.Label77.AccessibleName = Nothing
        resources.ApplyResources(Me.Label77, "Label77")
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.ForeColor = System.Drawing.Color.White
        Me.Label77.Name = "Label77"
        '
        'TextBoxMisuraWATT
        '
        Me.TextBoxMisuraWATT.AccessibleDescription = Nothing
        Me.TextBoxMisuraWATT.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxMisuraWATT, "TextBoxMisuraWATT")
        Me.TextBoxMisuraWATT.BackgroundImage = Nothing
        Me.TextBoxMisuraWATT.Name = "TextBoxMisuraWATT"
        '
        'Label2
        '
        Me.Label2.AccessibleDescription = Nothing
        Me.Label2.AccessibleName = Nothing
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Name = "Label2"
        '
        'TextBoxMisuraIRMS
        '
        Me.TextBoxMisuraIRMS.AccessibleDescription = Nothing
        Me.TextBoxMisuraIRMS.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxMisuraIRMS, "TextBoxMisuraIRMS")
        Me.TextBoxMisuraIRMS.BackgroundImage = Nothing
        Me.TextBoxMisuraIRMS.Name = "TextBoxMisuraIRMS"
        '
        'Label75
        '
        Me.Label75.AccessibleDescription = Nothing
        Me.Label75.AccessibleName = Nothing
        resources.ApplyResources(Me.Label75, "Label75")
        Me.Label75.BackColor = System.Drawing.Color.Transparent
        Me.Label75.ForeColor = System.Drawing.Color.White
        Me.Label75.Name = "Label75"
        '
        'pBarReading
        '
        Me.pBarReading.AccessibleDescription = Nothing
        Me.pBarReading.AccessibleName = Nothing
        resources.ApplyResources(Me.pBarReading, "pBarReading")
        Me.pBarReading.BackColor = System.Drawing.Color.LightSkyBlue
        Me.pBarReading.BackgroundImage = Nothing
        Me.pBarReading.Font = Nothing
        Me.pBarReading.Name = "pBarReading"
        Me.pBarReading.Value = 35
        '
        'TextBoxMisuraVRMS
        '
        Me.TextBoxMisuraVRMS.AccessibleDescription = Nothing
        Me.TextBoxMisuraVRMS.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxMisuraVRMS, "TextBoxMisuraVRMS")
        Me.TextBoxMisuraVRMS.BackgroundImage = Nothing
        Me.TextBoxMisuraVRMS.Name = "TextBoxMisuraVRMS"
        '
        'Label113
        '
        Me.Label113.AccessibleDescription = Nothing
        Me.Label113.AccessibleName = Nothing
        resources.ApplyResources(Me.Label113, "Label113")
        Me.Label113.ForeColor = System.Drawing.Color.White
        Me.Label113.Name = "Label113"
        '
        'TabPage1
        '
        Me.TabPage1.AccessibleDescription = Nothing
        Me.TabPage1.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage1.Controls.Add(Me.Label116)
        Me.TabPage1.Controls.Add(Me.DratefenGroupBox18)
        Me.TabPage1.Controls.Add(Me.cmbModbusCom)
        Me.TabPage1.Controls.Add(Me.Label109)
        Me.TabPage1.Font = Nothing
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label116
        '
        Me.Label116.AccessibleDescription = Nothing
        Me.Label116.AccessibleName = Nothing
        resources.ApplyResources(Me.Label116, "Label116")
        Me.Label116.ForeColor = System.Drawing.Color.White
        Me.Label116.Name = "Label116"
        '
        'DratefenGroupBox18
        '
        Me.DratefenGroupBox18.AccessibleDescription = Nothing
        Me.DratefenGroupBox18.AccessibleName = Nothing
        resources.ApplyResources(Me.DratefenGroupBox18, "DratefenGroupBox18")
        Me.DratefenGroupBox18.BackgroundImage = Nothing
        Me.DratefenGroupBox18.Controls.Add(Me.Label112)
        Me.DratefenGroupBox18.Controls.Add(Me.Label111)
        Me.DratefenGroupBox18.Controls.Add(Me.Label110)
        Me.DratefenGroupBox18.Controls.Add(Me.cmbModbusParity)
        Me.DratefenGroupBox18.Controls.Add(Me.cmbModbusBaud)
        Me.DratefenGroupBox18.Controls.Add(Me.numModbusAddr)
        Me.DratefenGroupBox18.Font = Nothing
        Me.DratefenGroupBox18.ForeColor = System.Drawing.Color.White
        Me.DratefenGroupBox18.Name = "DratefenGroupBox18"
        Me.DratefenGroupBox18.TabStop = False
        '
        'Label112
        '
        Me.Label112.AccessibleDescription = Nothing
        Me.Label112.AccessibleName = Nothing
        resources.ApplyResources(Me.Label112, "Label112")
        Me.Label112.ForeColor = System.Drawing.Color.White
        Me.Label112.Name = "Label112"
        '
        'Label111
        '
        Me.Label111.AccessibleDescription = Nothing
        Me.Label111.AccessibleName = Nothing
        resources.ApplyResources(Me.Label111, "Label111")
        Me.Label111.ForeColor = System.Drawing.Color.White
        Me.Label111.Name = "Label111"
        '
        'Label110
        '
        Me.Label110.AccessibleDescription = Nothing
        Me.Label110.AccessibleName = Nothing
        resources.ApplyResources(Me.Label110, "Label110")
        Me.Label110.ForeColor = System.Drawing.Color.White
        Me.Label110.Name = "Label110"
        '
        'cmbModbusParity
        '
        Me.cmbModbusParity.AccessibleDescription = Nothing
        Me.cmbModbusParity.AccessibleName = Nothing
        resources.ApplyResources(Me.cmbModbusParity, "cmbModbusParity")
        Me.cmbModbusParity.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmbModbusParity.BackgroundImage = Nothing
        Me.cmbModbusParity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbModbusParity.ForeColor = System.Drawing.Color.Black
        Me.cmbModbusParity.FormattingEnabled = True
        Me.cmbModbusParity.Items.AddRange(New Object() {resources.GetString("cmbModbusParity.Items"), resources.GetString("cmbModbusParity.Items1"), resources.GetString("cmbModbusParity.Items2")})
        Me.cmbModbusParity.Name = "cmbModbusParity"
        '
        'cmbModbusBaud
        '
        Me.cmbModbusBaud.AccessibleDescription = Nothing
        Me.cmbModbusBaud.AccessibleName = Nothing
        resources.ApplyResources(Me.cmbModbusBaud, "cmbModbusBaud")
        Me.cmbModbusBaud.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmbModbusBaud.BackgroundImage = Nothing
        Me.cmbModbusBaud.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbModbusBaud.ForeColor = System.Drawing.Color.Black
        Me.cmbModbusBaud.FormattingEnabled = True
        Me.cmbModbusBaud.Items.AddRange(New Object() {resources.GetString("cmbModbusBaud.Items"), resources.GetString("cmbModbusBaud.Items1"), resources.GetString("cmbModbusBaud.Items2"), resources.GetString("cmbModbusBaud.Items3"), resources.GetString("cmbModbusBaud.Items4"), resources.GetString("cmbModbusBaud.Items5"), resources.GetString("cmbModbusBaud.Items6")})
        Me.cmbModbusBaud.Name = "cmbModbusBaud"
        '
        'numModbusAddr
        '
        Me.numModbusAddr.AccessibleDescription = Nothing
        Me.numModbusAddr.AccessibleName = Nothing
        resources.ApplyResources(Me.numModbusAddr, "numModbusAddr")
        Me.numModbusAddr.BackColor = System.Drawing.Color.LightSkyBlue
        Me.numModbusAddr.ForeColor = System.Drawing.Color.Black
        Me.numModbusAddr.Maximum = New Decimal(New Integer() {252, 0, 0, 0})
        Me.numModbusAddr.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numModbusAddr.Name = "numModbusAddr"
        Me.numModbusAddr.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'cmbModbusCom
        '
        Me.cmbModbusCom.AccessibleDescription = Nothing
        Me.cmbModbusCom.AccessibleName = Nothing
        resources.ApplyResources(Me.cmbModbusCom, "cmbModbusCom")
        Me.cmbModbusCom.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmbModbusCom.BackgroundImage = Nothing
        Me.cmbModbusCom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbModbusCom.ForeColor = System.Drawing.Color.Black
        Me.cmbModbusCom.FormattingEnabled = True
        Me.cmbModbusCom.Name = "cmbModbusCom"
        '
        'Label109
        '
        Me.Label109.AccessibleDescription = Nothing
        Me.Label109.AccessibleName = Nothing
        resources.ApplyResources(Me.Label109, "Label109")
        Me.Label109.ForeColor = System.Drawing.Color.White
        Me.Label109.Name = "Label109"
        '
        'TabPage7
        '
        Me.TabPage7.AccessibleDescription = Nothing
        Me.TabPage7.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage7, "TabPage7")
        Me.TabPage7.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage7.Controls.Add(Me.GroupBox43)
        Me.TabPage7.Controls.Add(Me.DratefenGroupBoxProtocol)
        Me.TabPage7.Controls.Add(Me.Label133)
        Me.TabPage7.Font = Nothing
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'GroupBox43
        '
        Me.GroupBox43.AccessibleDescription = Nothing
        Me.GroupBox43.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox43, "GroupBox43")
        Me.GroupBox43.BackgroundImage = Nothing
        Me.GroupBox43.Controls.Add(Me.Label148)
        Me.GroupBox43.Controls.Add(Me.cmbMBon)
        Me.GroupBox43.Font = Nothing
        Me.GroupBox43.ForeColor = System.Drawing.Color.White
        Me.GroupBox43.Name = "GroupBox43"
        Me.GroupBox43.TabStop = False
        '
        'Label148
        '
        Me.Label148.AccessibleDescription = Nothing
        Me.Label148.AccessibleName = Nothing
        resources.ApplyResources(Me.Label148, "Label148")
        Me.Label148.ForeColor = System.Drawing.Color.White
        Me.Label148.Name = "Label148"
        '
        'cmbMBon
        '
        Me.cmbMBon.AccessibleDescription = Nothing
        Me.cmbMBon.AccessibleName = Nothing
        resources.ApplyResources(Me.cmbMBon, "cmbMBon")
        Me.cmbMBon.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmbMBon.BackgroundImage = Nothing
        Me.cmbMBon.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMBon.ForeColor = System.Drawing.Color.Black
        Me.cmbMBon.FormattingEnabled = True
        Me.cmbMBon.Items.AddRange(New Object() {resources.GetString("cmbMBon.Items"), resources.GetString("cmbMBon.Items1")})
        Me.cmbMBon.Name = "cmbMBon"
        '
        'DratefenGroupBoxProtocol
        '
        Me.DratefenGroupBoxProtocol.AccessibleDescription = Nothing
        Me.DratefenGroupBoxProtocol.AccessibleName = Nothing
        resources.ApplyResources(Me.DratefenGroupBoxProtocol, "DratefenGroupBoxProtocol")
        Me.DratefenGroupBoxProtocol.BackgroundImage = Nothing
        Me.DratefenGroupBoxProtocol.Controls.Add(Me.NumericUpDownModbusDelayResponse)
        Me.DratefenGroupBoxProtocol.Controls.Add(Me.Label119)
        Me.DratefenGroupBoxProtocol.Controls.Add(Me.Label89)
        Me.DratefenGroupBoxProtocol.Controls.Add(Me.ComboBoxNewParity)
        Me.DratefenGroupBoxProtocol.Controls.Add(Me.NumericUpDownModbusNewAddr)
        Me.DratefenGroupBoxProtocol.Controls.Add(Me.Label139)
        Me.DratefenGroupBoxProtocol.Controls.Add(Me.Label138)
        Me.DratefenGroupBoxProtocol.Controls.Add(Me.ComboBoxNewBaud)
        Me.DratefenGroupBoxProtocol.Font = Nothing
        Me.DratefenGroupBoxProtocol.ForeColor = System.Drawing.Color.White
        Me.DratefenGroupBoxProtocol.Name = "DratefenGroupBoxProtocol"
        Me.DratefenGroupBoxProtocol.TabStop = False
        '
        'NumericUpDownModbusDelayResponse
        '
        Me.NumericUpDownModbusDelayResponse.AccessibleDescription = Nothing
        Me.NumericUpDownModbusDelayResponse.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDownModbusDelayResponse, "NumericUpDownModbusDelayResponse")
        Me.NumericUpDownModbusDelayResponse.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDownModbusDelayResponse.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownModbusDelayResponse.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownModbusDelayResponse.Name = "NumericUpDownModbusDelayResponse"
        Me.NumericUpDownModbusDelayResponse.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label119
        '
        Me.Label119.AccessibleDescription = Nothing
        Me.Label119.AccessibleName = Nothing
        resources.ApplyResources(Me.Label119, "Label119")
        Me.Label119.ForeColor = System.Drawing.Color.White
        Me.Label119.Name = "Label119"
        '
        'Label89
        '
        Me.Label89.AccessibleDescription = Nothing
        Me.Label89.AccessibleName = Nothing
        resources.ApplyResources(Me.Label89, "Label89")
        Me.Label89.ForeColor = System.Drawing.Color.White
        Me.Label89.Name = "Label89"
        '
        'ComboBoxNewParity
        '
        Me.ComboBoxNewParity.AccessibleDescription = Nothing
        Me.ComboBoxNewParity.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxNewParity, "ComboBoxNewParity")
        Me.ComboBoxNewParity.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxNewParity.BackgroundImage = Nothing
        Me.ComboBoxNewParity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxNewParity.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxNewParity.FormattingEnabled = True
        Me.ComboBoxNewParity.Items.AddRange(New Object() {resources.GetString("ComboBoxNewParity.Items"), resources.GetString("ComboBoxNewParity.Items1"), resources.GetString("ComboBoxNewParity.Items2")})
        Me.ComboBoxNewParity.Name = "ComboBoxNewParity"
        '
        'NumericUpDownModbusNewAddr
        '
        Me.NumericUpDownModbusNewAddr.AccessibleDescription = Nothing
        Me.NumericUpDownModbusNewAddr.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDownModbusNewAddr, "NumericUpDownModbusNewAddr")
        Me.NumericUpDownModbusNewAddr.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDownModbusNewAddr.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownModbusNewAddr.Maximum = New Decimal(New Integer() {252, 0, 0, 0})
        Me.NumericUpDownModbusNewAddr.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownModbusNewAddr.Name = "NumericUpDownModbusNewAddr"
        Me.NumericUpDownModbusNewAddr.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label139
        '
        Me.Label139.AccessibleDescription = Nothing
        Me.Label139.AccessibleName = Nothing
        resources.ApplyResources(Me.Label139, "Label139")
        Me.Label139.ForeColor = System.Drawing.Color.White
        Me.Label139.Name = "Label139"
        '
        'Label138
        '
        Me.Label138.AccessibleDescription = Nothing
        Me.Label138.AccessibleName = Nothing
        resources.ApplyResources(Me.Label138, "Label138")
        Me.Label138.ForeColor = System.Drawing.Color.White
        Me.Label138.Name = "Label138"
        '
        'ComboBoxNewBaud
        '
        Me.ComboBoxNewBaud.AccessibleDescription = Nothing
        Me.ComboBoxNewBaud.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxNewBaud, "ComboBoxNewBaud")
        Me.ComboBoxNewBaud.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxNewBaud.BackgroundImage = Nothing
        Me.ComboBoxNewBaud.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxNewBaud.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxNewBaud.FormattingEnabled = True
        Me.ComboBoxNewBaud.Items.AddRange(New Object() {resources.GetString("ComboBoxNewBaud.Items"), resources.GetString("ComboBoxNewBaud.Items1"), resources.GetString("ComboBoxNewBaud.Items2"), resources.GetString("ComboBoxNewBaud.Items3"), resources.GetString("ComboBoxNewBaud.Items4"), resources.GetString("ComboBoxNewBaud.Items5"), resources.GetString("ComboBoxNewBaud.Items6"), resources.GetString("ComboBoxNewBaud.Items7")})
        Me.ComboBoxNewBaud.Name = "ComboBoxNewBaud"
        '
        'Label133
        '
        Me.Label133.AccessibleDescription = Nothing
        Me.Label133.AccessibleName = Nothing
        resources.ApplyResources(Me.Label133, "Label133")
        Me.Label133.ForeColor = System.Drawing.Color.White
        Me.Label133.Name = "Label133"
        '
        'TabPage5
        '
        Me.TabPage5.AccessibleDescription = Nothing
        Me.TabPage5.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage5, "TabPage5")
        Me.TabPage5.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage5.Controls.Add(Me.Label91)
        Me.TabPage5.Controls.Add(Me.ButtonOfflineZ203_1)
        Me.TabPage5.Controls.Add(Me.Label88)
        Me.TabPage5.Controls.Add(Me.Label86)
        Me.TabPage5.Controls.Add(Me.ButtonOfflineZ203)
        Me.TabPage5.Font = Nothing
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Label91
        '
        Me.Label91.AccessibleDescription = Nothing
        Me.Label91.AccessibleName = Nothing
        resources.ApplyResources(Me.Label91, "Label91")
        Me.Label91.ForeColor = System.Drawing.Color.White
        Me.Label91.Name = "Label91"
        '
        'ButtonOfflineZ203_1
        '
        Me.ButtonOfflineZ203_1.AccessibleDescription = Nothing
        Me.ButtonOfflineZ203_1.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonOfflineZ203_1, "ButtonOfflineZ203_1")
        Me.ButtonOfflineZ203_1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ButtonOfflineZ203_1.BackgroundImage = My.Resources.Resources.modulo_z_trasp
        Me.ButtonOfflineZ203_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonOfflineZ203_1.Font = Nothing
        Me.ButtonOfflineZ203_1.Name = "ButtonOfflineZ203_1"
        Me.ButtonOfflineZ203_1.UseVisualStyleBackColor = False
        '
        'Label88
        '
        Me.Label88.AccessibleDescription = Nothing
        Me.Label88.AccessibleName = Nothing
        resources.ApplyResources(Me.Label88, "Label88")
        Me.Label88.ForeColor = System.Drawing.Color.White
        Me.Label88.Name = "Label88"
        '
        'Label86
        '
        Me.Label86.AccessibleDescription = Nothing
        Me.Label86.AccessibleName = Nothing
        resources.ApplyResources(Me.Label86, "Label86")
        Me.Label86.ForeColor = System.Drawing.Color.White
        Me.Label86.Name = "Label86"
        '
        'ButtonOfflineZ203
        '
        Me.ButtonOfflineZ203.AccessibleDescription = Nothing
        Me.ButtonOfflineZ203.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonOfflineZ203, "ButtonOfflineZ203")
        Me.ButtonOfflineZ203.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ButtonOfflineZ203.BackgroundImage = My.Resources.Resources.modulo_z_trasp
        Me.ButtonOfflineZ203.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonOfflineZ203.Font = Nothing
        Me.ButtonOfflineZ203.Name = "ButtonOfflineZ203"
        Me.ButtonOfflineZ203.UseVisualStyleBackColor = False
        '
        'TabPage6
        '
        Me.TabPage6.AccessibleDescription = Nothing
        Me.TabPage6.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage6, "TabPage6")
        Me.TabPage6.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage6.Font = Nothing
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'TabPage8
        '
        Me.TabPage8.AccessibleDescription = Nothing
        Me.TabPage8.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage8, "TabPage8")
        Me.TabPage8.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage8.Font = Nothing
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'TabPage9
        '
        Me.TabPage9.AccessibleDescription = Nothing
        Me.TabPage9.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage9, "TabPage9")
        Me.TabPage9.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage9.Font = Nothing
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'TabPage10
        '
        Me.TabPage10.AccessibleDescription = Nothing
        Me.TabPage10.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage10, "TabPage10")
        Me.TabPage10.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage10.Controls.Add(Me.DratefenGroupBox3)
        Me.TabPage10.Controls.Add(Me.DratefenGroupBox4)
        Me.TabPage10.Controls.Add(Me.Label170)
        Me.TabPage10.Controls.Add(Me.Label173)
        Me.TabPage10.Controls.Add(Me.Label175)
        Me.TabPage10.Controls.Add(Me.Label176)
        Me.TabPage10.Controls.Add(Me.Label177)
        Me.TabPage10.Controls.Add(Me.Label178)
        Me.TabPage10.Controls.Add(Me.Label179)
        Me.TabPage10.Controls.Add(Me.Label180)
        Me.TabPage10.Controls.Add(Me.Label181)
        Me.TabPage10.Controls.Add(Me.btn_sendClone)
        Me.TabPage10.Controls.Add(Me.Label169)
        Me.TabPage10.Controls.Add(Me.pBarMult)
        Me.TabPage10.Controls.Add(Me.numAddrSendMult)
        Me.TabPage10.Font = Nothing
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'DratefenGroupBox3
        '
        Me.DratefenGroupBox3.AccessibleDescription = Nothing
        Me.DratefenGroupBox3.AccessibleName = Nothing
        resources.ApplyResources(Me.DratefenGroupBox3, "DratefenGroupBox3")
        Me.DratefenGroupBox3.BackgroundImage = Nothing
        Me.DratefenGroupBox3.Controls.Add(Me.PictureBoxDipConfClona3)
        Me.DratefenGroupBox3.Controls.Add(Me.Label4)
        Me.DratefenGroupBox3.Controls.Add(Me.PictureBoxDipConfClona2)
        Me.DratefenGroupBox3.Controls.Add(Me.PictureBoxDipConfClona1)
        Me.DratefenGroupBox3.Controls.Add(Me.Label11)
        Me.DratefenGroupBox3.Controls.Add(Me.PictureBoxDipConfClona4)
        Me.DratefenGroupBox3.Controls.Add(Me.Label12)
        Me.DratefenGroupBox3.Controls.Add(Me.PictureBoxDipConfClona5)
        Me.DratefenGroupBox3.Controls.Add(Me.PictureBoxDipConfClona6)
        Me.DratefenGroupBox3.Controls.Add(Me.Label14)
        Me.DratefenGroupBox3.Controls.Add(Me.PictureBoxDipConfClona7)
        Me.DratefenGroupBox3.Controls.Add(Me.PictureBoxDipConfClona8)
        Me.DratefenGroupBox3.Controls.Add(Me.Label16)
        Me.DratefenGroupBox3.Controls.Add(Me.Label43)
        Me.DratefenGroupBox3.Controls.Add(Me.Label47)
        Me.DratefenGroupBox3.Controls.Add(Me.Label53)
        Me.DratefenGroupBox3.Font = Nothing
        Me.DratefenGroupBox3.ForeColor = System.Drawing.Color.White
        Me.DratefenGroupBox3.Name = "DratefenGroupBox3"
        Me.DratefenGroupBox3.TabStop = False
        '
        'PictureBoxDipConfClona3
        '
        Me.PictureBoxDipConfClona3.AccessibleDescription = Nothing
        Me.PictureBoxDipConfClona3.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBoxDipConfClona3, "PictureBoxDipConfClona3")
        Me.PictureBoxDipConfClona3.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.PictureBoxDipConfClona3.Font = Nothing
        Me.PictureBoxDipConfClona3.ImageLocation = Nothing
        Me.PictureBoxDipConfClona3.Name = "PictureBoxDipConfClona3"
        Me.PictureBoxDipConfClona3.TabStop = False
        '
        'Label4
        '
        Me.Label4.AccessibleDescription = Nothing
        Me.Label4.AccessibleName = Nothing
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Name = "Label4"
        '
        'PictureBoxDipConfClona2
        '
        Me.PictureBoxDipConfClona2.AccessibleDescription = Nothing
        Me.PictureBoxDipConfClona2.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBoxDipConfClona2, "PictureBoxDipConfClona2")
        Me.PictureBoxDipConfClona2.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.PictureBoxDipConfClona2.Font = Nothing
        Me.PictureBoxDipConfClona2.ImageLocation = Nothing
        Me.PictureBoxDipConfClona2.Name = "PictureBoxDipConfClona2"
        Me.PictureBoxDipConfClona2.TabStop = False
        '
        'PictureBoxDipConfClona1
        '
        Me.PictureBoxDipConfClona1.AccessibleDescription = Nothing
        Me.PictureBoxDipConfClona1.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBoxDipConfClona1, "PictureBoxDipConfClona1")
        Me.PictureBoxDipConfClona1.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.PictureBoxDipConfClona1.Font = Nothing
        Me.PictureBoxDipConfClona1.ImageLocation = Nothing
        Me.PictureBoxDipConfClona1.Name = "PictureBoxDipConfClona1"
        Me.PictureBoxDipConfClona1.TabStop = False
        '
        'Label11
        '
        Me.Label11.AccessibleDescription = Nothing
        Me.Label11.AccessibleName = Nothing
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Name = "Label11"
        '
        'PictureBoxDipConfClona4
        '
        Me.PictureBoxDipConfClona4.AccessibleDescription = Nothing
        Me.PictureBoxDipConfClona4.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBoxDipConfClona4, "PictureBoxDipConfClona4")
        Me.PictureBoxDipConfClona4.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.PictureBoxDipConfClona4.Font = Nothing
        Me.PictureBoxDipConfClona4.ImageLocation = Nothing
        Me.PictureBoxDipConfClona4.Name = "PictureBoxDipConfClona4"
        Me.PictureBoxDipConfClona4.TabStop = False
        '
        'Label12
        '
        Me.Label12.AccessibleDescription = Nothing
        Me.Label12.AccessibleName = Nothing
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Name = "Label12"
        '
        'PictureBoxDipConfClona5
        '
        Me.PictureBoxDipConfClona5.AccessibleDescription = Nothing
        Me.PictureBoxDipConfClona5.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBoxDipConfClona5, "PictureBoxDipConfClona5")
        Me.PictureBoxDipConfClona5.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.PictureBoxDipConfClona5.Font = Nothing
        Me.PictureBoxDipConfClona5.ImageLocation = Nothing
        Me.PictureBoxDipConfClona5.Name = "PictureBoxDipConfClona5"
        Me.PictureBoxDipConfClona5.TabStop = False
        '
        'PictureBoxDipConfClona6
        '
        Me.PictureBoxDipConfClona6.AccessibleDescription = Nothing
        Me.PictureBoxDipConfClona6.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBoxDipConfClona6, "PictureBoxDipConfClona6")
        Me.PictureBoxDipConfClona6.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.PictureBoxDipConfClona6.Font = Nothing
        Me.PictureBoxDipConfClona6.ImageLocation = Nothing
        Me.PictureBoxDipConfClona6.Name = "PictureBoxDipConfClona6"
        Me.PictureBoxDipConfClona6.TabStop = False
        '
        'Label14
        '
        Me.Label14.AccessibleDescription = Nothing
        Me.Label14.AccessibleName = Nothing
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Name = "Label14"
        '
        'PictureBoxDipConfClona7
        '
        Me.PictureBoxDipConfClona7.AccessibleDescription = Nothing
        Me.PictureBoxDipConfClona7.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBoxDipConfClona7, "PictureBoxDipConfClona7")
        Me.PictureBoxDipConfClona7.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.PictureBoxDipConfClona7.Font = Nothing
        Me.PictureBoxDipConfClona7.ImageLocation = Nothing
        Me.PictureBoxDipConfClona7.Name = "PictureBoxDipConfClona7"
        Me.PictureBoxDipConfClona7.TabStop = False
        '
        'PictureBoxDipConfClona8
        '
        Me.PictureBoxDipConfClona8.AccessibleDescription = Nothing
        Me.PictureBoxDipConfClona8.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBoxDipConfClona8, "PictureBoxDipConfClona8")
        Me.PictureBoxDipConfClona8.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.PictureBoxDipConfClona8.Font = Nothing
        Me.PictureBoxDipConfClona8.ImageLocation = Nothing
        Me.PictureBoxDipConfClona8.Name = "PictureBoxDipConfClona8"
        Me.PictureBoxDipConfClona8.TabStop = False
        '
        'Label16
        '
        Me.Label16.AccessibleDescription = Nothing
        Me.Label16.AccessibleName = Nothing
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Name = "Label16"
        '
        'Label43
        '
        Me.Label43.AccessibleDescription = Nothing
        Me.Label43.AccessibleName = Nothing
        resources.ApplyResources(Me.Label43, "Label43")
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.ForeColor = System.Drawing.Color.White
        Me.Label43.Name = "Label43"
        '
        'Label47
        '
        Me.Label47.AccessibleDescription = Nothing
        Me.Label47.AccessibleName = Nothing
        resources.ApplyResources(Me.Label47, "Label47")
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.ForeColor = System.Drawing.Color.White
        Me.Label47.Name = "Label47"
        '
        'Label53
        '
        Me.Label53.AccessibleDescription = Nothing
        Me.Label53.AccessibleName = Nothing
        resources.ApplyResources(Me.Label53, "Label53")
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.ForeColor = System.Drawing.Color.White
        Me.Label53.Name = "Label53"
        '
        'DratefenGroupBox4
        '
        Me.DratefenGroupBox4.AccessibleDescription = Nothing
        Me.DratefenGroupBox4.AccessibleName = Nothing
        resources.ApplyResources(Me.DratefenGroupBox4, "DratefenGroupBox4")
        Me.DratefenGroupBox4.BackgroundImage = Nothing
        Me.DratefenGroupBox4.Controls.Add(Me.PictureBox15)
        Me.DratefenGroupBox4.Controls.Add(Me.Label61)
        Me.DratefenGroupBox4.Controls.Add(Me.PictureBox16)
        Me.DratefenGroupBox4.Controls.Add(Me.PictureBox17)
        Me.DratefenGroupBox4.Controls.Add(Me.Label62)
        Me.DratefenGroupBox4.Controls.Add(Me.PictureBox18)
        Me.DratefenGroupBox4.Controls.Add(Me.Label63)
        Me.DratefenGroupBox4.Controls.Add(Me.PictureBox19)
        Me.DratefenGroupBox4.Controls.Add(Me.PictureBox20)
        Me.DratefenGroupBox4.Controls.Add(Me.Label64)
        Me.DratefenGroupBox4.Controls.Add(Me.PictureBox21)
        Me.DratefenGroupBox4.Controls.Add(Me.PictureBox22)
        Me.DratefenGroupBox4.Controls.Add(Me.Label65)
        Me.DratefenGroupBox4.Controls.Add(Me.Label66)
        Me.DratefenGroupBox4.Controls.Add(Me.Label67)
        Me.DratefenGroupBox4.Controls.Add(Me.Label68)
        Me.DratefenGroupBox4.Font = Nothing
        Me.DratefenGroupBox4.ForeColor = System.Drawing.Color.White
        Me.DratefenGroupBox4.Name = "DratefenGroupBox4"
        Me.DratefenGroupBox4.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.AccessibleDescription = Nothing
        Me.PictureBox15.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBox15, "PictureBox15")
        Me.PictureBox15.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.PictureBox15.Font = Nothing
        Me.PictureBox15.ImageLocation = Nothing
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.TabStop = False
        '
        'Label61
        '
        Me.Label61.AccessibleDescription = Nothing
        Me.Label61.AccessibleName = Nothing
        resources.ApplyResources(Me.Label61, "Label61")
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.ForeColor = System.Drawing.Color.White
        Me.Label61.Name = "Label61"
        '
        'PictureBox16
        '
        Me.PictureBox16.AccessibleDescription = Nothing
        Me.PictureBox16.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBox16, "PictureBox16")
        Me.PictureBox16.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.PictureBox16.Font = Nothing
        Me.PictureBox16.ImageLocation = Nothing
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.TabStop = False
        '
        'PictureBox17
        '
        Me.PictureBox17.AccessibleDescription = Nothing
        Me.PictureBox17.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBox17, "PictureBox17")
        Me.PictureBox17.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.PictureBox17.Font = Nothing
        Me.PictureBox17.ImageLocation = Nothing
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.TabStop = False
        '
        'Label62
        '
        Me.Label62.AccessibleDescription = Nothing
        Me.Label62.AccessibleName = Nothing
        resources.ApplyResources(Me.Label62, "Label62")
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.ForeColor = System.Drawing.Color.White
        Me.Label62.Name = "Label62"
        '
        'PictureBox18
        '
        Me.PictureBox18.AccessibleDescription = Nothing
        Me.PictureBox18.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBox18, "PictureBox18")
        Me.PictureBox18.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.PictureBox18.Font = Nothing
        Me.PictureBox18.ImageLocation = Nothing
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.TabStop = False
        '
        'Label63
        '
        Me.Label63.AccessibleDescription = Nothing
        Me.Label63.AccessibleName = Nothing
        resources.ApplyResources(Me.Label63, "Label63")
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.ForeColor = System.Drawing.Color.White
        Me.Label63.Name = "Label63"
        '
        'PictureBox19
        '
        Me.PictureBox19.AccessibleDescription = Nothing
        Me.PictureBox19.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBox19, "PictureBox19")
        Me.PictureBox19.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.PictureBox19.Font = Nothing
        Me.PictureBox19.ImageLocation = Nothing
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.TabStop = False
        '
        'PictureBox20
        '
        Me.PictureBox20.AccessibleDescription = Nothing
        Me.PictureBox20.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBox20, "PictureBox20")
        Me.PictureBox20.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.PictureBox20.Font = Nothing
        Me.PictureBox20.ImageLocation = Nothing
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.TabStop = False
        '
        'Label64
        '
        Me.Label64.AccessibleDescription = Nothing
        Me.Label64.AccessibleName = Nothing
        resources.ApplyResources(Me.Label64, "Label64")
        Me.Label64.BackColor = System.Drawing.Color.Transparent
        Me.Label64.ForeColor = System.Drawing.Color.White
        Me.Label64.Name = "Label64"
        '
        'PictureBox21
        '
        Me.PictureBox21.AccessibleDescription = Nothing
        Me.PictureBox21.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBox21, "PictureBox21")
        Me.PictureBox21.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.PictureBox21.Font = Nothing
        Me.PictureBox21.ImageLocation = Nothing
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.TabStop = False
        '
        'PictureBox22
        '
        Me.PictureBox22.AccessibleDescription = Nothing
        Me.PictureBox22.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBox22, "PictureBox22")
        Me.PictureBox22.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.PictureBox22.Font = Nothing
        Me.PictureBox22.ImageLocation = Nothing
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.TabStop = False
        '
        'Label65
        '
        Me.Label65.AccessibleDescription = Nothing
        Me.Label65.AccessibleName = Nothing
        resources.ApplyResources(Me.Label65, "Label65")
        Me.Label65.BackColor = System.Drawing.Color.Transparent
        Me.Label65.ForeColor = System.Drawing.Color.White
        Me.Label65.Name = "Label65"
        '
        'Label66
        '
        Me.Label66.AccessibleDescription = Nothing
        Me.Label66.AccessibleName = Nothing
        resources.ApplyResources(Me.Label66, "Label66")
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.ForeColor = System.Drawing.Color.White
        Me.Label66.Name = "Label66"
        '
        'Label67
        '
        Me.Label67.AccessibleDescription = Nothing
        Me.Label67.AccessibleName = Nothing
        resources.ApplyResources(Me.Label67, "Label67")
        Me.Label67.BackColor = System.Drawing.Color.Transparent
        Me.Label67.ForeColor = System.Drawing.Color.White
        Me.Label67.Name = "Label67"
        '
        'Label68
        '
        Me.Label68.AccessibleDescription = Nothing
        Me.Label68.AccessibleName = Nothing
        resources.ApplyResources(Me.Label68, "Label68")
        Me.Label68.BackColor = System.Drawing.Color.Transparent
        Me.Label68.ForeColor = System.Drawing.Color.White
        Me.Label68.Name = "Label68"
        '
        'Label170
        '
        Me.Label170.AccessibleDescription = Nothing
        Me.Label170.AccessibleName = Nothing
        resources.ApplyResources(Me.Label170, "Label170")
        Me.Label170.ForeColor = System.Drawing.Color.White
        Me.Label170.Name = "Label170"
        '
        'Label173
        '
        Me.Label173.AccessibleDescription = Nothing
        Me.Label173.AccessibleName = Nothing
        resources.ApplyResources(Me.Label173, "Label173")
        Me.Label173.ForeColor = System.Drawing.Color.White
        Me.Label173.Name = "Label173"
        '
        'Label175
        '
        Me.Label175.AccessibleDescription = Nothing
        Me.Label175.AccessibleName = Nothing
        resources.ApplyResources(Me.Label175, "Label175")
        Me.Label175.ForeColor = System.Drawing.Color.White
        Me.Label175.Name = "Label175"
        '
        'Label176
        '
        Me.Label176.AccessibleDescription = Nothing
        Me.Label176.AccessibleName = Nothing
        resources.ApplyResources(Me.Label176, "Label176")
        Me.Label176.ForeColor = System.Drawing.Color.White
        Me.Label176.Name = "Label176"
        '
        'Label177
        '
        Me.Label177.AccessibleDescription = Nothing
        Me.Label177.AccessibleName = Nothing
        resources.ApplyResources(Me.Label177, "Label177")
        Me.Label177.ForeColor = System.Drawing.Color.White
        Me.Label177.Name = "Label177"
        '
        'Label178
        '
        Me.Label178.AccessibleDescription = Nothing
        Me.Label178.AccessibleName = Nothing
        resources.ApplyResources(Me.Label178, "Label178")
        Me.Label178.ForeColor = System.Drawing.Color.White
        Me.Label178.Name = "Label178"
        '
        'Label179
        '
        Me.Label179.AccessibleDescription = Nothing
        Me.Label179.AccessibleName = Nothing
        resources.ApplyResources(Me.Label179, "Label179")
        Me.Label179.ForeColor = System.Drawing.Color.White
        Me.Label179.Name = "Label179"
        '
        'Label180
        '
        Me.Label180.AccessibleDescription = Nothing
        Me.Label180.AccessibleName = Nothing
        resources.ApplyResources(Me.Label180, "Label180")
        Me.Label180.ForeColor = System.Drawing.Color.White
        Me.Label180.Name = "Label180"
        '
        'Label181
        '
        Me.Label181.AccessibleDescription = Nothing
        Me.Label181.AccessibleName = Nothing
        resources.ApplyResources(Me.Label181, "Label181")
        Me.Label181.ForeColor = System.Drawing.Color.White
        Me.Label181.Name = "Label181"
        '
        'btn_sendClone
        '
        Me.btn_sendClone.AccessibleDescription = Nothing
        Me.btn_sendClone.AccessibleName = Nothing
        resources.ApplyResources(Me.btn_sendClone, "btn_sendClone")
        Me.btn_sendClone.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btn_sendClone.BackgroundImage = Nothing
        Me.btn_sendClone.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_sendClone.Font = Nothing
        Me.btn_sendClone.Image = My.Resources.Resources.invia_a_Z_trasp
        Me.btn_sendClone.Name = "btn_sendClone"
        Me.btn_sendClone.UseVisualStyleBackColor = False
        '
        'Label169
        '
        Me.Label169.AccessibleDescription = Nothing
        Me.Label169.AccessibleName = Nothing
        resources.ApplyResources(Me.Label169, "Label169")
        Me.Label169.ForeColor = System.Drawing.Color.White
        Me.Label169.Name = "Label169"
        '
        'pBarMult
        '
        Me.pBarMult.AccessibleDescription = Nothing
        Me.pBarMult.AccessibleName = Nothing
        resources.ApplyResources(Me.pBarMult, "pBarMult")
        Me.pBarMult.BackColor = System.Drawing.Color.LightSkyBlue
        Me.pBarMult.BackgroundImage = Nothing
        Me.pBarMult.Font = Nothing
        Me.pBarMult.Name = "pBarMult"
        Me.pBarMult.Value = 35
        '
        'numAddrSendMult
        '
        Me.numAddrSendMult.AccessibleDescription = Nothing
        Me.numAddrSendMult.AccessibleName = Nothing
        resources.ApplyResources(Me.numAddrSendMult, "numAddrSendMult")
        Me.numAddrSendMult.BackColor = System.Drawing.Color.LightSkyBlue
        Me.numAddrSendMult.ForeColor = System.Drawing.Color.Black
        Me.numAddrSendMult.Maximum = New Decimal(New Integer() {252, 0, 0, 0})
        Me.numAddrSendMult.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numAddrSendMult.Name = "numAddrSendMult"
        Me.numAddrSendMult.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'TabPage11
        '
        Me.TabPage11.AccessibleDescription = Nothing
        Me.TabPage11.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage11, "TabPage11")
        Me.TabPage11.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage11.Font = Nothing
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'TabPage12
        '
        Me.TabPage12.AccessibleDescription = Nothing
        Me.TabPage12.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage12, "TabPage12")
        Me.TabPage12.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage12.Font = Nothing
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'TabPage24
        '
        Me.TabPage24.AccessibleDescription = Nothing
        Me.TabPage24.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage24, "TabPage24")
        Me.TabPage24.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage24.Font = Nothing
        Me.TabPage24.Name = "TabPage24"
        Me.TabPage24.UseVisualStyleBackColor = True
        '
        'TabPage25
        '
        Me.TabPage25.AccessibleDescription = Nothing
        Me.TabPage25.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage25, "TabPage25")
        Me.TabPage25.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage25.Font = Nothing
        Me.TabPage25.Name = "TabPage25"
        Me.TabPage25.UseVisualStyleBackColor = True
        '
        'TabPage32
        '
        Me.TabPage32.AccessibleDescription = Nothing
        Me.TabPage32.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage32, "TabPage32")
        Me.TabPage32.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage32.Font = Nothing
        Me.TabPage32.Name = "TabPage32"
        Me.TabPage32.UseVisualStyleBackColor = True
        '
        'TabPage34
        '
        Me.TabPage34.AccessibleDescription = Nothing
        Me.TabPage34.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage34, "TabPage34")
        Me.TabPage34.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage34.Font = Nothing
        Me.TabPage34.Name = "TabPage34"
        Me.TabPage34.UseVisualStyleBackColor = True
        '
        'TabPage36
        '
        Me.TabPage36.AccessibleDescription = Nothing
        Me.TabPage36.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage36, "TabPage36")
        Me.TabPage36.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage36.Font = Nothing
        Me.TabPage36.Name = "TabPage36"
        Me.TabPage36.UseVisualStyleBackColor = True
        '
        'TabPage37
        '
        Me.TabPage37.AccessibleDescription = Nothing
        Me.TabPage37.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage37, "TabPage37")
        Me.TabPage37.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage37.Font = Nothing
        Me.TabPage37.Name = "TabPage37"
        Me.TabPage37.UseVisualStyleBackColor = True
        '
        'TabPage13
        '
        Me.TabPage13.AccessibleDescription = Nothing
        Me.TabPage13.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage13, "TabPage13")
        Me.TabPage13.BackColor = System.Drawing.Color.LightCyan
        Me.TabPage13.BackgroundImage = Nothing
        Me.TabPage13.Controls.Add(Me.TextBox5)
        Me.TabPage13.Controls.Add(Me.Label17)
        Me.TabPage13.Controls.Add(Me.TextBox6)
        Me.TabPage13.Controls.Add(Me.Label18)
        Me.TabPage13.Controls.Add(Me.Label19)
        Me.TabPage13.Controls.Add(Me.Button3)
        Me.TabPage13.Controls.Add(Me.Button4)
        Me.TabPage13.Controls.Add(Me.Button5)
        Me.TabPage13.Controls.Add(Me.TextBox7)
        Me.TabPage13.Controls.Add(Me.Button6)
        Me.TabPage13.Controls.Add(Me.Button7)
        Me.TabPage13.Controls.Add(Me.NumericUpDown5)
        Me.TabPage13.Controls.Add(Me.Label20)
        Me.TabPage13.Controls.Add(Me.Label21)
        Me.TabPage13.Controls.Add(Me.ComboBox13)
        Me.TabPage13.Controls.Add(Me.Label22)
        Me.TabPage13.Controls.Add(Me.ComboBox14)
        Me.TabPage13.Controls.Add(Me.ComboBox15)
        Me.TabPage13.Controls.Add(Me.Label23)
        Me.TabPage13.Font = Nothing
        Me.TabPage13.Name = "TabPage13"
        '
        'TextBox5
        '
        Me.TextBox5.AccessibleDescription = Nothing
        Me.TextBox5.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox5, "TextBox5")
        Me.TextBox5.BackgroundImage = Nothing
        Me.TextBox5.Font = Nothing
        Me.TextBox5.Name = "TextBox5"
        '
        'Label17
        '
        Me.Label17.AccessibleDescription = Nothing
        Me.Label17.AccessibleName = Nothing
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.Font = Nothing
        Me.Label17.Name = "Label17"
        '
        'TextBox6
        '
        Me.TextBox6.AccessibleDescription = Nothing
        Me.TextBox6.AccessibleName = Nothing
    End Sub

End Class
