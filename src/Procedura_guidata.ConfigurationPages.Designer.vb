Partial Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Procedura_guidata))
        resources.ApplyResources(Me.btnStopRicAut, "btnStopRicAut")
        Me.btnStopRicAut.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnStopRicAut.BackgroundImage = Nothing
        Me.btnStopRicAut.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnStopRicAut.Font = Nothing
        Me.btnStopRicAut.Image = My.Resources.Resources.stop_trasp
        Me.btnStopRicAut.Name = "btnStopRicAut"
        Me.btnStopRicAut.UseVisualStyleBackColor = False
        '
        'pBarRicercaAut
        '
        Me.pBarRicercaAut.AccessibleDescription = Nothing
        Me.pBarRicercaAut.AccessibleName = Nothing
        resources.ApplyResources(Me.pBarRicercaAut, "pBarRicercaAut")
        Me.pBarRicercaAut.BackColor = System.Drawing.Color.LightSkyBlue
        Me.pBarRicercaAut.BackgroundImage = Nothing
        Me.pBarRicercaAut.Font = Nothing
        Me.pBarRicercaAut.Name = "pBarRicercaAut"
        Me.pBarRicercaAut.Value = 50
        '
        'TabPage2
        '
        Me.TabPage2.AccessibleDescription = Nothing
        Me.TabPage2.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.BackColor = System.Drawing.Color.Transparent
        Me.TabPage2.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage2.Controls.Add(Me.TextBoxEnd2)
        Me.TabPage2.Controls.Add(Me.Label71)
        Me.TabPage2.Controls.Add(Me.Label72)
        Me.TabPage2.Controls.Add(Me.TextBoxStart2)
        Me.TabPage2.Controls.Add(Me.TextBoxEnd1)
        Me.TabPage2.Controls.Add(Me.Label70)
        Me.TabPage2.Controls.Add(Me.Label69)
        Me.TabPage2.Controls.Add(Me.TextBoxStart1)
        Me.TabPage2.Controls.Add(Me.ComboBoxPresenzaTA)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.LabelCoefficenteTAdiviso5)
        Me.TabPage2.Controls.Add(Me.ComboBoxTipoUscita)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.ComboBoxScalaturaUscita)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.NumericUpDownTARatio)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.LabelCoefficenteTA)
        Me.TabPage2.Controls.Add(Me.ComboBoxRitrasmissione)
        Me.TabPage2.Controls.Add(Me.Label147)
        Me.TabPage2.Controls.Add(Me.ComboBoxFrequenzaRete)
        Me.TabPage2.Controls.Add(Me.Label130)
        Me.TabPage2.Font = Nothing
        Me.TabPage2.ForeColor = System.Drawing.Color.Black
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TextBoxEnd2
        '
        Me.TextBoxEnd2.AccessibleDescription = Nothing
        Me.TextBoxEnd2.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxEnd2, "TextBoxEnd2")
        Me.TextBoxEnd2.BackgroundImage = Nothing
        Me.TextBoxEnd2.Name = "TextBoxEnd2"
        Me.TextBoxEnd2.ReadOnly = True
        '
        'Label71
        '
        Me.Label71.AccessibleDescription = Nothing
        Me.Label71.AccessibleName = Nothing
        resources.ApplyResources(Me.Label71, "Label71")
        Me.Label71.ForeColor = System.Drawing.Color.White
        Me.Label71.Name = "Label71"
        '
        'Label72
        '
        Me.Label72.AccessibleDescription = Nothing
        Me.Label72.AccessibleName = Nothing
        resources.ApplyResources(Me.Label72, "Label72")
        Me.Label72.ForeColor = System.Drawing.Color.White
        Me.Label72.Name = "Label72"
        '
        'TextBoxStart2
        '
        Me.TextBoxStart2.AccessibleDescription = Nothing
        Me.TextBoxStart2.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxStart2, "TextBoxStart2")
        Me.TextBoxStart2.BackgroundImage = Nothing
        Me.TextBoxStart2.Name = "TextBoxStart2"
        Me.TextBoxStart2.ReadOnly = True
        '
        'TextBoxEnd1
        '
        Me.TextBoxEnd1.AccessibleDescription = Nothing
        Me.TextBoxEnd1.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxEnd1, "TextBoxEnd1")
        Me.TextBoxEnd1.BackgroundImage = Nothing
        Me.TextBoxEnd1.Name = "TextBoxEnd1"
        Me.TextBoxEnd1.ReadOnly = True
        '
        'Label70
        '
        Me.Label70.AccessibleDescription = Nothing
        Me.Label70.AccessibleName = Nothing
        resources.ApplyResources(Me.Label70, "Label70")
        Me.Label70.ForeColor = System.Drawing.Color.White
        Me.Label70.Name = "Label70"
        '
        'Label69
        '
        Me.Label69.AccessibleDescription = Nothing
        Me.Label69.AccessibleName = Nothing
        resources.ApplyResources(Me.Label69, "Label69")
        Me.Label69.ForeColor = System.Drawing.Color.White
        Me.Label69.Name = "Label69"
        '
        'TextBoxStart1
        '
        Me.TextBoxStart1.AccessibleDescription = Nothing
        Me.TextBoxStart1.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxStart1, "TextBoxStart1")
        Me.TextBoxStart1.BackgroundImage = Nothing
        Me.TextBoxStart1.Name = "TextBoxStart1"
        Me.TextBoxStart1.ReadOnly = True
        '
        'ComboBoxPresenzaTA
        '
        Me.ComboBoxPresenzaTA.AccessibleDescription = Nothing
        Me.ComboBoxPresenzaTA.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxPresenzaTA, "ComboBoxPresenzaTA")
        Me.ComboBoxPresenzaTA.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxPresenzaTA.BackgroundImage = Nothing
        Me.ComboBoxPresenzaTA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxPresenzaTA.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxPresenzaTA.FormattingEnabled = True
        Me.ComboBoxPresenzaTA.Items.AddRange(New Object() {resources.GetString("ComboBoxPresenzaTA.Items"), resources.GetString("ComboBoxPresenzaTA.Items1")})
        Me.ComboBoxPresenzaTA.Name = "ComboBoxPresenzaTA"
        '
        'Label9
        '
        Me.Label9.AccessibleDescription = Nothing
        Me.Label9.AccessibleName = Nothing
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Name = "Label9"
        '
        'LabelCoefficenteTAdiviso5
        '
        Me.LabelCoefficenteTAdiviso5.AccessibleDescription = Nothing
        Me.LabelCoefficenteTAdiviso5.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelCoefficenteTAdiviso5, "LabelCoefficenteTAdiviso5")
        Me.LabelCoefficenteTAdiviso5.ForeColor = System.Drawing.Color.White
        Me.LabelCoefficenteTAdiviso5.Name = "LabelCoefficenteTAdiviso5"
        '
        'ComboBoxTipoUscita
        '
        Me.ComboBoxTipoUscita.AccessibleDescription = Nothing
        Me.ComboBoxTipoUscita.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxTipoUscita, "ComboBoxTipoUscita")
        Me.ComboBoxTipoUscita.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxTipoUscita.BackgroundImage = Nothing
        Me.ComboBoxTipoUscita.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTipoUscita.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxTipoUscita.FormattingEnabled = True
        Me.ComboBoxTipoUscita.Items.AddRange(New Object() {resources.GetString("ComboBoxTipoUscita.Items"), resources.GetString("ComboBoxTipoUscita.Items1"), resources.GetString("ComboBoxTipoUscita.Items2"), resources.GetString("ComboBoxTipoUscita.Items3")})
        Me.ComboBoxTipoUscita.Name = "ComboBoxTipoUscita"
        '
        'Label3
        '
        Me.Label3.AccessibleDescription = Nothing
        Me.Label3.AccessibleName = Nothing
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Name = "Label3"
        '
        'ComboBoxScalaturaUscita
        '
        Me.ComboBoxScalaturaUscita.AccessibleDescription = Nothing
        Me.ComboBoxScalaturaUscita.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxScalaturaUscita, "ComboBoxScalaturaUscita")
        Me.ComboBoxScalaturaUscita.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxScalaturaUscita.BackgroundImage = Nothing
        Me.ComboBoxScalaturaUscita.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxScalaturaUscita.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxScalaturaUscita.FormattingEnabled = True
        Me.ComboBoxScalaturaUscita.Items.AddRange(New Object() {resources.GetString("ComboBoxScalaturaUscita.Items"), resources.GetString("ComboBoxScalaturaUscita.Items1"), resources.GetString("ComboBoxScalaturaUscita.Items2")})
        Me.ComboBoxScalaturaUscita.Name = "ComboBoxScalaturaUscita"
        '
        'Label8
        '
        Me.Label8.AccessibleDescription = Nothing
        Me.Label8.AccessibleName = Nothing
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Name = "Label8"
        '
        'NumericUpDownTARatio
        '
        Me.NumericUpDownTARatio.AccessibleDescription = Nothing
        Me.NumericUpDownTARatio.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDownTARatio, "NumericUpDownTARatio")
        Me.NumericUpDownTARatio.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDownTARatio.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownTARatio.Maximum = New Decimal(New Integer() {32000, 0, 0, 0})
        Me.NumericUpDownTARatio.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownTARatio.Name = "NumericUpDownTARatio"
        Me.NumericUpDownTARatio.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label7
        '
        Me.Label7.AccessibleDescription = Nothing
        Me.Label7.AccessibleName = Nothing
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Name = "Label7"
        '
        'LabelCoefficenteTA
        '
        Me.LabelCoefficenteTA.AccessibleDescription = Nothing
        Me.LabelCoefficenteTA.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelCoefficenteTA, "LabelCoefficenteTA")
        Me.LabelCoefficenteTA.ForeColor = System.Drawing.Color.White
        Me.LabelCoefficenteTA.Name = "LabelCoefficenteTA"
        '
        'ComboBoxRitrasmissione
        '
        Me.ComboBoxRitrasmissione.AccessibleDescription = Nothing
        Me.ComboBoxRitrasmissione.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxRitrasmissione, "ComboBoxRitrasmissione")
        Me.ComboBoxRitrasmissione.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxRitrasmissione.BackgroundImage = Nothing
        Me.ComboBoxRitrasmissione.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxRitrasmissione.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxRitrasmissione.FormattingEnabled = True
        Me.ComboBoxRitrasmissione.Items.AddRange(New Object() {resources.GetString("ComboBoxRitrasmissione.Items"), resources.GetString("ComboBoxRitrasmissione.Items1"), resources.GetString("ComboBoxRitrasmissione.Items2"), resources.GetString("ComboBoxRitrasmissione.Items3"), resources.GetString("ComboBoxRitrasmissione.Items4")})
        Me.ComboBoxRitrasmissione.Name = "ComboBoxRitrasmissione"
        '
        'Label147
        '
        Me.Label147.AccessibleDescription = Nothing
        Me.Label147.AccessibleName = Nothing
        resources.ApplyResources(Me.Label147, "Label147")
        Me.Label147.ForeColor = System.Drawing.Color.White
        Me.Label147.Name = "Label147"
        '
        'ComboBoxFrequenzaRete
        '
        Me.ComboBoxFrequenzaRete.AccessibleDescription = Nothing
        Me.ComboBoxFrequenzaRete.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxFrequenzaRete, "ComboBoxFrequenzaRete")
        Me.ComboBoxFrequenzaRete.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxFrequenzaRete.BackgroundImage = Nothing
        Me.ComboBoxFrequenzaRete.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxFrequenzaRete.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxFrequenzaRete.FormattingEnabled = True
        Me.ComboBoxFrequenzaRete.Items.AddRange(New Object() {resources.GetString("ComboBoxFrequenzaRete.Items"), resources.GetString("ComboBoxFrequenzaRete.Items1")})
        Me.ComboBoxFrequenzaRete.Name = "ComboBoxFrequenzaRete"
        '
        'Label130
        '
        Me.Label130.AccessibleDescription = Nothing
        Me.Label130.AccessibleName = Nothing
        resources.ApplyResources(Me.Label130, "Label130")
        Me.Label130.ForeColor = System.Drawing.Color.White
        Me.Label130.Name = "Label130"
        '
        'TabPage3
        '
        Me.TabPage3.AccessibleDescription = Nothing
        Me.TabPage3.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage3, "TabPage3")
        Me.TabPage3.BackColor = System.Drawing.Color.Transparent
        Me.TabPage3.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage3.Controls.Add(Me.LabelUnitaMisuraStart2)
        Me.TabPage3.Controls.Add(Me.LabelUnitaMisuraStart1)
        Me.TabPage3.Controls.Add(Me.LabelUnitaMisuraEnd2)
        Me.TabPage3.Controls.Add(Me.LabelUnitaMisuraEnd1)
        Me.TabPage3.Controls.Add(Me.NumericUpDownEnd2)
        Me.TabPage3.Controls.Add(Me.NumericUpDownEnd1)
        Me.TabPage3.Controls.Add(Me.NumericUpDownStart2)
        Me.TabPage3.Controls.Add(Me.NumericUpDownStart1)
        Me.TabPage3.Controls.Add(Me.Label45)
        Me.TabPage3.Controls.Add(Me.Label81)
        Me.TabPage3.Controls.Add(Me.Label82)
        Me.TabPage3.Controls.Add(Me.Label83)
        Me.TabPage3.Controls.Add(Me.ComboBoxPresenzaTAZ203_1)
        Me.TabPage3.Controls.Add(Me.Label84)
        Me.TabPage3.Controls.Add(Me.LabelCoefficenteTAdiviso5Z203_1)
        Me.TabPage3.Controls.Add(Me.ComboBoxTipoUscitaZ203_1)
        Me.TabPage3.Controls.Add(Me.Label87)
        Me.TabPage3.Controls.Add(Me.NumericUpDownTARatioZ203_1)
        Me.TabPage3.Controls.Add(Me.Label90)
        Me.TabPage3.Controls.Add(Me.LabelCoefficenteTAZ203_1)
        Me.TabPage3.Controls.Add(Me.ComboBoxRitrasmissioneZ203_1)
        Me.TabPage3.Controls.Add(Me.Label92)
        Me.TabPage3.Controls.Add(Me.ComboBoxFrequenzaReteZ203_1)
        Me.TabPage3.Controls.Add(Me.Label93)
        Me.TabPage3.Font = Nothing
        Me.TabPage3.ForeColor = System.Drawing.Color.White
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'LabelUnitaMisuraStart2
        '
        Me.LabelUnitaMisuraStart2.AccessibleDescription = Nothing
        Me.LabelUnitaMisuraStart2.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelUnitaMisuraStart2, "LabelUnitaMisuraStart2")
        Me.LabelUnitaMisuraStart2.ForeColor = System.Drawing.Color.White
        Me.LabelUnitaMisuraStart2.Name = "LabelUnitaMisuraStart2"
        '
        'LabelUnitaMisuraStart1
        '
        Me.LabelUnitaMisuraStart1.AccessibleDescription = Nothing
        Me.LabelUnitaMisuraStart1.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelUnitaMisuraStart1, "LabelUnitaMisuraStart1")
        Me.LabelUnitaMisuraStart1.ForeColor = System.Drawing.Color.White
        Me.LabelUnitaMisuraStart1.Name = "LabelUnitaMisuraStart1"
        '
        'LabelUnitaMisuraEnd2
        '
        Me.LabelUnitaMisuraEnd2.AccessibleDescription = Nothing
        Me.LabelUnitaMisuraEnd2.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelUnitaMisuraEnd2, "LabelUnitaMisuraEnd2")
        Me.LabelUnitaMisuraEnd2.ForeColor = System.Drawing.Color.White
        Me.LabelUnitaMisuraEnd2.Name = "LabelUnitaMisuraEnd2"
        '
        'LabelUnitaMisuraEnd1
        '
        Me.LabelUnitaMisuraEnd1.AccessibleDescription = Nothing
        Me.LabelUnitaMisuraEnd1.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelUnitaMisuraEnd1, "LabelUnitaMisuraEnd1")
        Me.LabelUnitaMisuraEnd1.ForeColor = System.Drawing.Color.White
        Me.LabelUnitaMisuraEnd1.Name = "LabelUnitaMisuraEnd1"
        '
        'NumericUpDownEnd2
        '
        Me.NumericUpDownEnd2.AccessibleDescription = Nothing
        Me.NumericUpDownEnd2.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDownEnd2, "NumericUpDownEnd2")
        Me.NumericUpDownEnd2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDownEnd2.DecimalPlaces = 1
        Me.NumericUpDownEnd2.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownEnd2.Maximum = New Decimal(New Integer() {32000, 0, 0, 0})
        Me.NumericUpDownEnd2.Name = "NumericUpDownEnd2"
        '
        'NumericUpDownEnd1
        '
        Me.NumericUpDownEnd1.AccessibleDescription = Nothing
        Me.NumericUpDownEnd1.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDownEnd1, "NumericUpDownEnd1")
        Me.NumericUpDownEnd1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDownEnd1.DecimalPlaces = 1
        Me.NumericUpDownEnd1.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownEnd1.Maximum = New Decimal(New Integer() {32000, 0, 0, 0})
        Me.NumericUpDownEnd1.Name = "NumericUpDownEnd1"
        '
        'NumericUpDownStart2
        '
        Me.NumericUpDownStart2.AccessibleDescription = Nothing
        Me.NumericUpDownStart2.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDownStart2, "NumericUpDownStart2")
        Me.NumericUpDownStart2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDownStart2.DecimalPlaces = 3
        Me.NumericUpDownStart2.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownStart2.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NumericUpDownStart2.Name = "NumericUpDownStart2"
        '
        'NumericUpDownStart1
        '
        Me.NumericUpDownStart1.AccessibleDescription = Nothing
        Me.NumericUpDownStart1.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDownStart1, "NumericUpDownStart1")
        Me.NumericUpDownStart1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDownStart1.DecimalPlaces = 3
        Me.NumericUpDownStart1.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownStart1.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NumericUpDownStart1.Name = "NumericUpDownStart1"
        '
        'Label45
        '
        Me.Label45.AccessibleDescription = Nothing
        Me.Label45.AccessibleName = Nothing
        resources.ApplyResources(Me.Label45, "Label45")
        Me.Label45.ForeColor = System.Drawing.Color.White
        Me.Label45.Name = "Label45"
        '
        'Label81
        '
        Me.Label81.AccessibleDescription = Nothing
        Me.Label81.AccessibleName = Nothing
        resources.ApplyResources(Me.Label81, "Label81")
        Me.Label81.ForeColor = System.Drawing.Color.White
        Me.Label81.Name = "Label81"
        '
        'Label82
        '
        Me.Label82.AccessibleDescription = Nothing
        Me.Label82.AccessibleName = Nothing
        resources.ApplyResources(Me.Label82, "Label82")
        Me.Label82.ForeColor = System.Drawing.Color.White
        Me.Label82.Name = "Label82"
        '
        'Label83
        '
        Me.Label83.AccessibleDescription = Nothing
        Me.Label83.AccessibleName = Nothing
        resources.ApplyResources(Me.Label83, "Label83")
        Me.Label83.ForeColor = System.Drawing.Color.White
        Me.Label83.Name = "Label83"
        '
        'ComboBoxPresenzaTAZ203_1
        '
        Me.ComboBoxPresenzaTAZ203_1.AccessibleDescription = Nothing
        Me.ComboBoxPresenzaTAZ203_1.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxPresenzaTAZ203_1, "ComboBoxPresenzaTAZ203_1")
        Me.ComboBoxPresenzaTAZ203_1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxPresenzaTAZ203_1.BackgroundImage = Nothing
        Me.ComboBoxPresenzaTAZ203_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxPresenzaTAZ203_1.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxPresenzaTAZ203_1.FormattingEnabled = True
        Me.ComboBoxPresenzaTAZ203_1.Items.AddRange(New Object() {resources.GetString("ComboBoxPresenzaTAZ203_1.Items"), resources.GetString("ComboBoxPresenzaTAZ203_1.Items1")})
        Me.ComboBoxPresenzaTAZ203_1.Name = "ComboBoxPresenzaTAZ203_1"
        '
        'Label84
        '
        Me.Label84.AccessibleDescription = Nothing
        Me.Label84.AccessibleName = Nothing
        resources.ApplyResources(Me.Label84, "Label84")
        Me.Label84.ForeColor = System.Drawing.Color.White
        Me.Label84.Name = "Label84"
        '
        'LabelCoefficenteTAdiviso5Z203_1
        '
        Me.LabelCoefficenteTAdiviso5Z203_1.AccessibleDescription = Nothing
        Me.LabelCoefficenteTAdiviso5Z203_1.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelCoefficenteTAdiviso5Z203_1, "LabelCoefficenteTAdiviso5Z203_1")
        Me.LabelCoefficenteTAdiviso5Z203_1.ForeColor = System.Drawing.Color.White
        Me.LabelCoefficenteTAdiviso5Z203_1.Name = "LabelCoefficenteTAdiviso5Z203_1"
        '
        'ComboBoxTipoUscitaZ203_1
        '
        Me.ComboBoxTipoUscitaZ203_1.AccessibleDescription = Nothing
        Me.ComboBoxTipoUscitaZ203_1.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxTipoUscitaZ203_1, "ComboBoxTipoUscitaZ203_1")
        Me.ComboBoxTipoUscitaZ203_1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxTipoUscitaZ203_1.BackgroundImage = Nothing
        Me.ComboBoxTipoUscitaZ203_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTipoUscitaZ203_1.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxTipoUscitaZ203_1.FormattingEnabled = True
        Me.ComboBoxTipoUscitaZ203_1.Items.AddRange(New Object() {resources.GetString("ComboBoxTipoUscitaZ203_1.Items"), resources.GetString("ComboBoxTipoUscitaZ203_1.Items1")})
        Me.ComboBoxTipoUscitaZ203_1.Name = "ComboBoxTipoUscitaZ203_1"
        '
        'Label87
        '
        Me.Label87.AccessibleDescription = Nothing
        Me.Label87.AccessibleName = Nothing
        resources.ApplyResources(Me.Label87, "Label87")
        Me.Label87.ForeColor = System.Drawing.Color.White
        Me.Label87.Name = "Label87"
        '
        'NumericUpDownTARatioZ203_1
        '
        Me.NumericUpDownTARatioZ203_1.AccessibleDescription = Nothing
        Me.NumericUpDownTARatioZ203_1.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDownTARatioZ203_1, "NumericUpDownTARatioZ203_1")
        Me.NumericUpDownTARatioZ203_1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDownTARatioZ203_1.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownTARatioZ203_1.Maximum = New Decimal(New Integer() {32000, 0, 0, 0})
        Me.NumericUpDownTARatioZ203_1.Name = "NumericUpDownTARatioZ203_1"
        '
        'Label90
        '
        Me.Label90.AccessibleDescription = Nothing
        Me.Label90.AccessibleName = Nothing
        resources.ApplyResources(Me.Label90, "Label90")
        Me.Label90.BackColor = System.Drawing.Color.Transparent
        Me.Label90.ForeColor = System.Drawing.Color.White
        Me.Label90.Name = "Label90"
        '
        'LabelCoefficenteTAZ203_1
        '
        Me.LabelCoefficenteTAZ203_1.AccessibleDescription = Nothing
        Me.LabelCoefficenteTAZ203_1.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelCoefficenteTAZ203_1, "LabelCoefficenteTAZ203_1")
        Me.LabelCoefficenteTAZ203_1.ForeColor = System.Drawing.Color.White
        Me.LabelCoefficenteTAZ203_1.Name = "LabelCoefficenteTAZ203_1"
        '
        'ComboBoxRitrasmissioneZ203_1
        '
        Me.ComboBoxRitrasmissioneZ203_1.AccessibleDescription = Nothing
        Me.ComboBoxRitrasmissioneZ203_1.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxRitrasmissioneZ203_1, "ComboBoxRitrasmissioneZ203_1")
        Me.ComboBoxRitrasmissioneZ203_1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxRitrasmissioneZ203_1.BackgroundImage = Nothing
        Me.ComboBoxRitrasmissioneZ203_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxRitrasmissioneZ203_1.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxRitrasmissioneZ203_1.FormattingEnabled = True
        Me.ComboBoxRitrasmissioneZ203_1.Items.AddRange(New Object() {resources.GetString("ComboBoxRitrasmissioneZ203_1.Items"), resources.GetString("ComboBoxRitrasmissioneZ203_1.Items1"), resources.GetString("ComboBoxRitrasmissioneZ203_1.Items2"), resources.GetString("ComboBoxRitrasmissioneZ203_1.Items3"), resources.GetString("ComboBoxRitrasmissioneZ203_1.Items4"), resources.GetString("ComboBoxRitrasmissioneZ203_1.Items5")})
        Me.ComboBoxRitrasmissioneZ203_1.Name = "ComboBoxRitrasmissioneZ203_1"
        '
        'Label92
        '
        Me.Label92.AccessibleDescription = Nothing
        Me.Label92.AccessibleName = Nothing
        resources.ApplyResources(Me.Label92, "Label92")
        Me.Label92.ForeColor = System.Drawing.Color.White
        Me.Label92.Name = "Label92"
        '
        'ComboBoxFrequenzaReteZ203_1
        '
        Me.ComboBoxFrequenzaReteZ203_1.AccessibleDescription = Nothing
        Me.ComboBoxFrequenzaReteZ203_1.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxFrequenzaReteZ203_1, "ComboBoxFrequenzaReteZ203_1")
        Me.ComboBoxFrequenzaReteZ203_1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxFrequenzaReteZ203_1.BackgroundImage = Nothing
        Me.ComboBoxFrequenzaReteZ203_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxFrequenzaReteZ203_1.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxFrequenzaReteZ203_1.FormattingEnabled = True
        Me.ComboBoxFrequenzaReteZ203_1.Items.AddRange(New Object() {resources.GetString("ComboBoxFrequenzaReteZ203_1.Items"), resources.GetString("ComboBoxFrequenzaReteZ203_1.Items1")})
        Me.ComboBoxFrequenzaReteZ203_1.Name = "ComboBoxFrequenzaReteZ203_1"
        '
        'Label93
        '
        Me.Label93.AccessibleDescription = Nothing
        Me.Label93.AccessibleName = Nothing
        resources.ApplyResources(Me.Label93, "Label93")
        Me.Label93.ForeColor = System.Drawing.Color.White
        Me.Label93.Name = "Label93"
        '
        'TabPage4
        '
        Me.TabPage4.AccessibleDescription = Nothing
        Me.TabPage4.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage4, "TabPage4")
        Me.TabPage4.BackColor = System.Drawing.Color.Transparent
        Me.TabPage4.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage4.Controls.Add(Me.LabelDigOut2)
        Me.TabPage4.Controls.Add(Me.LabelDigOut1)
        Me.TabPage4.Controls.Add(Me.NumericUpDownDigitalOutputEnergyRatio)
        Me.TabPage4.Controls.Add(Me.LabelValoreIniziale)
        Me.TabPage4.Controls.Add(Me.NumericUpDownInitContatore)
        Me.TabPage4.Controls.Add(Me.ComboBoxReinitContatore)
        Me.TabPage4.Controls.Add(Me.Label96)
        Me.TabPage4.Controls.Add(Me.ComboBoxEnableOutput)
        Me.TabPage4.Controls.Add(Me.Label95)
        Me.TabPage4.Controls.Add(Me.NumericUpDownEnergyRatio)
        Me.TabPage4.Controls.Add(Me.Label98)
        Me.TabPage4.Controls.Add(Me.Label80)
        Me.TabPage4.Font = Nothing
        Me.TabPage4.ForeColor = System.Drawing.Color.Black
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'LabelDigOut2
        '
        Me.LabelDigOut2.AccessibleDescription = Nothing
        Me.LabelDigOut2.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelDigOut2, "LabelDigOut2")
        Me.LabelDigOut2.ForeColor = System.Drawing.Color.White
        Me.LabelDigOut2.Name = "LabelDigOut2"
        '
        'LabelDigOut1
        '
        Me.LabelDigOut1.AccessibleDescription = Nothing
        Me.LabelDigOut1.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelDigOut1, "LabelDigOut1")
        Me.LabelDigOut1.ForeColor = System.Drawing.Color.White
        Me.LabelDigOut1.Name = "LabelDigOut1"
        '
        'NumericUpDownDigitalOutputEnergyRatio
        '
        Me.NumericUpDownDigitalOutputEnergyRatio.AccessibleDescription = Nothing
        Me.NumericUpDownDigitalOutputEnergyRatio.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDownDigitalOutputEnergyRatio, "NumericUpDownDigitalOutputEnergyRatio")
        Me.NumericUpDownDigitalOutputEnergyRatio.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDownDigitalOutputEnergyRatio.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownDigitalOutputEnergyRatio.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.NumericUpDownDigitalOutputEnergyRatio.Maximum = New Decimal(New Integer() {-1, 0, 0, 0})
        Me.NumericUpDownDigitalOutputEnergyRatio.Name = "NumericUpDownDigitalOutputEnergyRatio"
        '
        'LabelValoreIniziale
        '
        Me.LabelValoreIniziale.AccessibleDescription = Nothing
        Me.LabelValoreIniziale.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelValoreIniziale, "LabelValoreIniziale")
        Me.LabelValoreIniziale.ForeColor = System.Drawing.Color.White
        Me.LabelValoreIniziale.Name = "LabelValoreIniziale"
        '
        'NumericUpDownInitContatore
        '
        Me.NumericUpDownInitContatore.AccessibleDescription = Nothing
        Me.NumericUpDownInitContatore.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDownInitContatore, "NumericUpDownInitContatore")
        Me.NumericUpDownInitContatore.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDownInitContatore.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownInitContatore.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.NumericUpDownInitContatore.Maximum = New Decimal(New Integer() {-1, 0, 0, 0})
        Me.NumericUpDownInitContatore.Name = "NumericUpDownInitContatore"
        '
        'ComboBoxReinitContatore
        '
        Me.ComboBoxReinitContatore.AccessibleDescription = Nothing
        Me.ComboBoxReinitContatore.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxReinitContatore, "ComboBoxReinitContatore")
        Me.ComboBoxReinitContatore.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxReinitContatore.BackgroundImage = Nothing
        Me.ComboBoxReinitContatore.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxReinitContatore.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxReinitContatore.FormattingEnabled = True
        Me.ComboBoxReinitContatore.Items.AddRange(New Object() {resources.GetString("ComboBoxReinitContatore.Items"), resources.GetString("ComboBoxReinitContatore.Items1")})
        Me.ComboBoxReinitContatore.Name = "ComboBoxReinitContatore"
        '
        'Label96
        '
        Me.Label96.AccessibleDescription = Nothing
        Me.Label96.AccessibleName = Nothing
        resources.ApplyResources(Me.Label96, "Label96")
        Me.Label96.ForeColor = System.Drawing.Color.White
        Me.Label96.Name = "Label96"
        '
        'ComboBoxEnableOutput
        '
        Me.ComboBoxEnableOutput.AccessibleDescription = Nothing
        Me.ComboBoxEnableOutput.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxEnableOutput, "ComboBoxEnableOutput")
        Me.ComboBoxEnableOutput.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxEnableOutput.BackgroundImage = Nothing
        Me.ComboBoxEnableOutput.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEnableOutput.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxEnableOutput.FormattingEnabled = True
        Me.ComboBoxEnableOutput.Items.AddRange(New Object() {resources.GetString("ComboBoxEnableOutput.Items"), resources.GetString("ComboBoxEnableOutput.Items1")})
        Me.ComboBoxEnableOutput.Name = "ComboBoxEnableOutput"
        '
        'Label95
        '
        Me.Label95.AccessibleDescription = Nothing
        Me.Label95.AccessibleName = Nothing
        resources.ApplyResources(Me.Label95, "Label95")
        Me.Label95.ForeColor = System.Drawing.Color.White
        Me.Label95.Name = "Label95"
        '
        'NumericUpDownEnergyRatio
        '
        Me.NumericUpDownEnergyRatio.AccessibleDescription = Nothing
        Me.NumericUpDownEnergyRatio.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDownEnergyRatio, "NumericUpDownEnergyRatio")
        Me.NumericUpDownEnergyRatio.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDownEnergyRatio.DecimalPlaces = 5
        Me.NumericUpDownEnergyRatio.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownEnergyRatio.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.NumericUpDownEnergyRatio.Maximum = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.NumericUpDownEnergyRatio.Name = "NumericUpDownEnergyRatio"
        Me.NumericUpDownEnergyRatio.Value = New Decimal(New Integer() {1, 0, 0, 196608})
        '
        'Label98
        '
        Me.Label98.AccessibleDescription = Nothing
        Me.Label98.AccessibleName = Nothing
        resources.ApplyResources(Me.Label98, "Label98")
        Me.Label98.ForeColor = System.Drawing.Color.White
        Me.Label98.Name = "Label98"
        '
        'Label80
        '
        Me.Label80.AccessibleDescription = Nothing
        Me.Label80.AccessibleName = Nothing
        resources.ApplyResources(Me.Label80, "Label80")
        Me.Label80.BackColor = System.Drawing.Color.Transparent
        Me.Label80.ForeColor = System.Drawing.Color.White
        Me.Label80.Name = "Label80"
        '
        'TabPage26
        '
        Me.TabPage26.AccessibleDescription = Nothing
        Me.TabPage26.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage26, "TabPage26")
        Me.TabPage26.BackColor = System.Drawing.Color.Transparent
        Me.TabPage26.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage26.Controls.Add(Me.DratefenGroupBox2)
        Me.TabPage26.Controls.Add(Me.Label46)
        Me.TabPage26.Controls.Add(Me.Label162)
        Me.TabPage26.Controls.Add(Me.Label94)
        Me.TabPage26.Controls.Add(Me.Label44)
        Me.TabPage26.Controls.Add(Me.Label42)
        Me.TabPage26.Controls.Add(Me.pBar1)
        Me.TabPage26.Controls.Add(Me.DratefenGroupBox1)
        Me.TabPage26.Controls.Add(Me.Btn_InviaCfg)
        Me.TabPage26.Controls.Add(Me.ButtonTornaMenuCfg)
        Me.TabPage26.Controls.Add(Me.btnSaveCfgFile)
        Me.TabPage26.Font = Nothing
        Me.TabPage26.ForeColor = System.Drawing.Color.Black
        Me.TabPage26.Name = "TabPage26"
        Me.TabPage26.UseVisualStyleBackColor = True
        '
        'DratefenGroupBox2
        '
        Me.DratefenGroupBox2.AccessibleDescription = Nothing
        Me.DratefenGroupBox2.AccessibleName = Nothing
        resources.ApplyResources(Me.DratefenGroupBox2, "DratefenGroupBox2")
        Me.DratefenGroupBox2.BackgroundImage = Nothing
        Me.DratefenGroupBox2.Controls.Add(Me.picSwitchConf3)
        Me.DratefenGroupBox2.Controls.Add(Me.Label15)
        Me.DratefenGroupBox2.Controls.Add(Me.picSwitchConf2)
        Me.DratefenGroupBox2.Controls.Add(Me.picSwitchConf1)
        Me.DratefenGroupBox2.Controls.Add(Me.Label41)
        Me.DratefenGroupBox2.Controls.Add(Me.picSwitchConf4)
        Me.DratefenGroupBox2.Controls.Add(Me.Label48)
        Me.DratefenGroupBox2.Controls.Add(Me.picSwitchConf5)
        Me.DratefenGroupBox2.Controls.Add(Me.picSwitchConf6)
        Me.DratefenGroupBox2.Controls.Add(Me.Label54)
        Me.DratefenGroupBox2.Controls.Add(Me.picSwitchConf7)
        Me.DratefenGroupBox2.Controls.Add(Me.picSwitchConf8)
        Me.DratefenGroupBox2.Controls.Add(Me.Label56)
        Me.DratefenGroupBox2.Controls.Add(Me.Label57)
        Me.DratefenGroupBox2.Controls.Add(Me.Label58)
        Me.DratefenGroupBox2.Controls.Add(Me.Label59)
        Me.DratefenGroupBox2.Font = Nothing
        Me.DratefenGroupBox2.ForeColor = System.Drawing.Color.White
        Me.DratefenGroupBox2.Name = "DratefenGroupBox2"
        Me.DratefenGroupBox2.TabStop = False
        '
        'picSwitchConf3
        '
        Me.picSwitchConf3.AccessibleDescription = Nothing
        Me.picSwitchConf3.AccessibleName = Nothing
        resources.ApplyResources(Me.picSwitchConf3, "picSwitchConf3")
        Me.picSwitchConf3.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.picSwitchConf3.Font = Nothing
        Me.picSwitchConf3.ImageLocation = Nothing
        Me.picSwitchConf3.Name = "picSwitchConf3"
        Me.picSwitchConf3.TabStop = False
        '
        'Label15
        '
        Me.Label15.AccessibleDescription = Nothing
        Me.Label15.AccessibleName = Nothing
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Name = "Label15"
        '
        'picSwitchConf2
        '
        Me.picSwitchConf2.AccessibleDescription = Nothing
        Me.picSwitchConf2.AccessibleName = Nothing
        resources.ApplyResources(Me.picSwitchConf2, "picSwitchConf2")
        Me.picSwitchConf2.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.picSwitchConf2.Font = Nothing
        Me.picSwitchConf2.ImageLocation = Nothing
        Me.picSwitchConf2.Name = "picSwitchConf2"
        Me.picSwitchConf2.TabStop = False
        '
        'picSwitchConf1
        '
        Me.picSwitchConf1.AccessibleDescription = Nothing
        Me.picSwitchConf1.AccessibleName = Nothing
        resources.ApplyResources(Me.picSwitchConf1, "picSwitchConf1")
        Me.picSwitchConf1.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.picSwitchConf1.Font = Nothing
        Me.picSwitchConf1.ImageLocation = Nothing
        Me.picSwitchConf1.Name = "picSwitchConf1"
        Me.picSwitchConf1.TabStop = False
        '
        'Label41
        '
        Me.Label41.AccessibleDescription = Nothing
        Me.Label41.AccessibleName = Nothing
        resources.ApplyResources(Me.Label41, "Label41")
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.ForeColor = System.Drawing.Color.White
        Me.Label41.Name = "Label41"
        '
        'picSwitchConf4
        '
        Me.picSwitchConf4.AccessibleDescription = Nothing
        Me.picSwitchConf4.AccessibleName = Nothing
        resources.ApplyResources(Me.picSwitchConf4, "picSwitchConf4")
        Me.picSwitchConf4.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.picSwitchConf4.Font = Nothing
        Me.picSwitchConf4.ImageLocation = Nothing
        Me.picSwitchConf4.Name = "picSwitchConf4"
        Me.picSwitchConf4.TabStop = False
        '
        'Label48
        '
        Me.Label48.AccessibleDescription = Nothing
        Me.Label48.AccessibleName = Nothing
        resources.ApplyResources(Me.Label48, "Label48")
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.ForeColor = System.Drawing.Color.White
        Me.Label48.Name = "Label48"
        '
        'picSwitchConf5
        '
        Me.picSwitchConf5.AccessibleDescription = Nothing
        Me.picSwitchConf5.AccessibleName = Nothing
        resources.ApplyResources(Me.picSwitchConf5, "picSwitchConf5")
        Me.picSwitchConf5.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.picSwitchConf5.Font = Nothing
        Me.picSwitchConf5.ImageLocation = Nothing
        Me.picSwitchConf5.Name = "picSwitchConf5"
        Me.picSwitchConf5.TabStop = False
        '
        'picSwitchConf6
        '
        Me.picSwitchConf6.AccessibleDescription = Nothing
        Me.picSwitchConf6.AccessibleName = Nothing
        resources.ApplyResources(Me.picSwitchConf6, "picSwitchConf6")
        Me.picSwitchConf6.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.picSwitchConf6.Font = Nothing
        Me.picSwitchConf6.ImageLocation = Nothing
        Me.picSwitchConf6.Name = "picSwitchConf6"
        Me.picSwitchConf6.TabStop = False
        '
        'Label54
        '
        Me.Label54.AccessibleDescription = Nothing
        Me.Label54.AccessibleName = Nothing
        resources.ApplyResources(Me.Label54, "Label54")
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.ForeColor = System.Drawing.Color.White
        Me.Label54.Name = "Label54"
        '
        'picSwitchConf7
        '
        Me.picSwitchConf7.AccessibleDescription = Nothing
        Me.picSwitchConf7.AccessibleName = Nothing
        resources.ApplyResources(Me.picSwitchConf7, "picSwitchConf7")
        Me.picSwitchConf7.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.picSwitchConf7.Font = Nothing
        Me.picSwitchConf7.ImageLocation = Nothing
        Me.picSwitchConf7.Name = "picSwitchConf7"
        Me.picSwitchConf7.TabStop = False
        '
        'picSwitchConf8
        '
        Me.picSwitchConf8.AccessibleDescription = Nothing
        Me.picSwitchConf8.AccessibleName = Nothing
        resources.ApplyResources(Me.picSwitchConf8, "picSwitchConf8")
        Me.picSwitchConf8.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.picSwitchConf8.Font = Nothing
        Me.picSwitchConf8.ImageLocation = Nothing
        Me.picSwitchConf8.Name = "picSwitchConf8"
        Me.picSwitchConf8.TabStop = False
        '
        'Label56
        '
        Me.Label56.AccessibleDescription = Nothing
        Me.Label56.AccessibleName = Nothing
        resources.ApplyResources(Me.Label56, "Label56")
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.ForeColor = System.Drawing.Color.White
        Me.Label56.Name = "Label56"
        '
        'Label57
        '
        Me.Label57.AccessibleDescription = Nothing
        Me.Label57.AccessibleName = Nothing
        resources.ApplyResources(Me.Label57, "Label57")
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.ForeColor = System.Drawing.Color.White
        Me.Label57.Name = "Label57"
        '
        'Label58
        '
        Me.Label58.AccessibleDescription = Nothing
        Me.Label58.AccessibleName = Nothing
        resources.ApplyResources(Me.Label58, "Label58")
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.ForeColor = System.Drawing.Color.White
        Me.Label58.Name = "Label58"
        '
        'Label59
        '
        Me.Label59.AccessibleDescription = Nothing
        Me.Label59.AccessibleName = Nothing
        resources.ApplyResources(Me.Label59, "Label59")
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.ForeColor = System.Drawing.Color.White
        Me.Label59.Name = "Label59"
        '
        'Label46
        '
        Me.Label46.AccessibleDescription = Nothing
        Me.Label46.AccessibleName = Nothing
        resources.ApplyResources(Me.Label46, "Label46")
        Me.Label46.ForeColor = System.Drawing.Color.White
        Me.Label46.Name = "Label46"
        '
        'Label162
        '
        Me.Label162.AccessibleDescription = Nothing
        Me.Label162.AccessibleName = Nothing
        resources.ApplyResources(Me.Label162, "Label162")
        Me.Label162.ForeColor = System.Drawing.Color.White
        Me.Label162.Name = "Label162"
        '
        'Label94
        '
        Me.Label94.AccessibleDescription = Nothing
        Me.Label94.AccessibleName = Nothing
        resources.ApplyResources(Me.Label94, "Label94")
        Me.Label94.ForeColor = System.Drawing.Color.White
        Me.Label94.Name = "Label94"
        '
        'Label44
        '
        Me.Label44.AccessibleDescription = Nothing
        Me.Label44.AccessibleName = Nothing
        resources.ApplyResources(Me.Label44, "Label44")
        Me.Label44.ForeColor = System.Drawing.Color.White
        Me.Label44.Name = "Label44"
        '
        'Label42
        '
        Me.Label42.AccessibleDescription = Nothing
        Me.Label42.AccessibleName = Nothing
        resources.ApplyResources(Me.Label42, "Label42")
        Me.Label42.ForeColor = System.Drawing.Color.White
        Me.Label42.Name = "Label42"
        '
        'pBar1
        '
        Me.pBar1.AccessibleDescription = Nothing
        Me.pBar1.AccessibleName = Nothing
        resources.ApplyResources(Me.pBar1, "pBar1")
        Me.pBar1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.pBar1.BackgroundImage = Nothing
        Me.pBar1.Font = Nothing
        Me.pBar1.Name = "pBar1"
        Me.pBar1.Value = 35
        '
        'DratefenGroupBox1
        '
        Me.DratefenGroupBox1.AccessibleDescription = Nothing
        Me.DratefenGroupBox1.AccessibleName = Nothing
        resources.ApplyResources(Me.DratefenGroupBox1, "DratefenGroupBox1")
        Me.DratefenGroupBox1.BackgroundImage = Nothing
        Me.DratefenGroupBox1.Controls.Add(Me.LabelBaud)
        Me.DratefenGroupBox1.Controls.Add(Me.LabelAddr)
        Me.DratefenGroupBox1.Controls.Add(Me.picSwitchAddr3)
        Me.DratefenGroupBox1.Controls.Add(Me.labelSwitchAddr8)
        Me.DratefenGroupBox1.Controls.Add(Me.picSwitchAddr2)
        Me.DratefenGroupBox1.Controls.Add(Me.picSwitchAddr1)
        Me.DratefenGroupBox1.Controls.Add(Me.labelSwitchAddr7)
        Me.DratefenGroupBox1.Controls.Add(Me.picSwitchAddr4)
        Me.DratefenGroupBox1.Controls.Add(Me.labelSwitchAddr6)
        Me.DratefenGroupBox1.Controls.Add(Me.picSwitchAddr5)
        Me.DratefenGroupBox1.Controls.Add(Me.picSwitchAddr6)
        Me.DratefenGroupBox1.Controls.Add(Me.labelSwitchAddr5)
        Me.DratefenGroupBox1.Controls.Add(Me.picSwitchAddr7)
        Me.DratefenGroupBox1.Controls.Add(Me.picSwitchAddr8)
        Me.DratefenGroupBox1.Controls.Add(Me.labelSwitchAddr4)
        Me.DratefenGroupBox1.Controls.Add(Me.labelSwitchAddr1)
        Me.DratefenGroupBox1.Controls.Add(Me.labelSwitchAddr3)
        Me.DratefenGroupBox1.Controls.Add(Me.labelSwitchAddr2)
        Me.DratefenGroupBox1.Font = Nothing
        Me.DratefenGroupBox1.ForeColor = System.Drawing.Color.White
        Me.DratefenGroupBox1.Name = "DratefenGroupBox1"
        Me.DratefenGroupBox1.TabStop = False
        '
        'LabelBaud
        '
        Me.LabelBaud.AccessibleDescription = Nothing
        Me.LabelBaud.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelBaud, "LabelBaud")
        Me.LabelBaud.BackColor = System.Drawing.Color.Transparent
        Me.LabelBaud.ForeColor = System.Drawing.Color.White
        Me.LabelBaud.Name = "LabelBaud"
        '
        'LabelAddr
        '
        Me.LabelAddr.AccessibleDescription = Nothing
        Me.LabelAddr.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelAddr, "LabelAddr")
        Me.LabelAddr.BackColor = System.Drawing.Color.Transparent
        Me.LabelAddr.ForeColor = System.Drawing.Color.White
        Me.LabelAddr.Name = "LabelAddr"
        '
        'picSwitchAddr3
        '
        Me.picSwitchAddr3.AccessibleDescription = Nothing
        Me.picSwitchAddr3.AccessibleName = Nothing
        resources.ApplyResources(Me.picSwitchAddr3, "picSwitchAddr3")
        Me.picSwitchAddr3.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.picSwitchAddr3.Font = Nothing
        Me.picSwitchAddr3.ImageLocation = Nothing
        Me.picSwitchAddr3.Name = "picSwitchAddr3"
        Me.picSwitchAddr3.TabStop = False
        '
        'labelSwitchAddr8
        '
        Me.labelSwitchAddr8.AccessibleDescription = Nothing
        Me.labelSwitchAddr8.AccessibleName = Nothing
        resources.ApplyResources(Me.labelSwitchAddr8, "labelSwitchAddr8")
        Me.labelSwitchAddr8.BackColor = System.Drawing.Color.Transparent
        Me.labelSwitchAddr8.ForeColor = System.Drawing.Color.White
        Me.labelSwitchAddr8.Name = "labelSwitchAddr8"
        '
        'picSwitchAddr2
        '
        Me.picSwitchAddr2.AccessibleDescription = Nothing
        Me.picSwitchAddr2.AccessibleName = Nothing
        resources.ApplyResources(Me.picSwitchAddr2, "picSwitchAddr2")
        Me.picSwitchAddr2.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.picSwitchAddr2.Font = Nothing
        Me.picSwitchAddr2.ImageLocation = Nothing
        Me.picSwitchAddr2.Name = "picSwitchAddr2"
        Me.picSwitchAddr2.TabStop = False
        '
        'picSwitchAddr1
        '
        Me.picSwitchAddr1.AccessibleDescription = Nothing
        Me.picSwitchAddr1.AccessibleName = Nothing
        resources.ApplyResources(Me.picSwitchAddr1, "picSwitchAddr1")
        Me.picSwitchAddr1.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.picSwitchAddr1.Font = Nothing
        Me.picSwitchAddr1.ImageLocation = Nothing
        Me.picSwitchAddr1.Name = "picSwitchAddr1"
        Me.picSwitchAddr1.TabStop = False
        '
        'labelSwitchAddr7
        '
        Me.labelSwitchAddr7.AccessibleDescription = Nothing
        Me.labelSwitchAddr7.AccessibleName = Nothing
        resources.ApplyResources(Me.labelSwitchAddr7, "labelSwitchAddr7")
        Me.labelSwitchAddr7.BackColor = System.Drawing.Color.Transparent
        Me.labelSwitchAddr7.ForeColor = System.Drawing.Color.White
        Me.labelSwitchAddr7.Name = "labelSwitchAddr7"
        '
        'picSwitchAddr4
        '
        Me.picSwitchAddr4.AccessibleDescription = Nothing
        Me.picSwitchAddr4.AccessibleName = Nothing
        resources.ApplyResources(Me.picSwitchAddr4, "picSwitchAddr4")
        Me.picSwitchAddr4.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.picSwitchAddr4.Font = Nothing
        Me.picSwitchAddr4.ImageLocation = Nothing
        Me.picSwitchAddr4.Name = "picSwitchAddr4"
        Me.picSwitchAddr4.TabStop = False
        '
        'labelSwitchAddr6
        '
        Me.labelSwitchAddr6.AccessibleDescription = Nothing
        Me.labelSwitchAddr6.AccessibleName = Nothing
        resources.ApplyResources(Me.labelSwitchAddr6, "labelSwitchAddr6")
        Me.labelSwitchAddr6.BackColor = System.Drawing.Color.Transparent
        Me.labelSwitchAddr6.ForeColor = System.Drawing.Color.White
        Me.labelSwitchAddr6.Name = "labelSwitchAddr6"
        '
        'picSwitchAddr5
        '
        Me.picSwitchAddr5.AccessibleDescription = Nothing
        Me.picSwitchAddr5.AccessibleName = Nothing
        resources.ApplyResources(Me.picSwitchAddr5, "picSwitchAddr5")
        Me.picSwitchAddr5.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.picSwitchAddr5.Font = Nothing
        Me.picSwitchAddr5.ImageLocation = Nothing
        Me.picSwitchAddr5.Name = "picSwitchAddr5"
        Me.picSwitchAddr5.TabStop = False
        '
        'picSwitchAddr6
        '
        Me.picSwitchAddr6.AccessibleDescription = Nothing
        Me.picSwitchAddr6.AccessibleName = Nothing
        resources.ApplyResources(Me.picSwitchAddr6, "picSwitchAddr6")
        Me.picSwitchAddr6.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.picSwitchAddr6.Font = Nothing
        Me.picSwitchAddr6.ImageLocation = Nothing
        Me.picSwitchAddr6.Name = "picSwitchAddr6"
        Me.picSwitchAddr6.TabStop = False
        '
        'labelSwitchAddr5
        '
        Me.labelSwitchAddr5.AccessibleDescription = Nothing
        Me.labelSwitchAddr5.AccessibleName = Nothing
        resources.ApplyResources(Me.labelSwitchAddr5, "labelSwitchAddr5")
        Me.labelSwitchAddr5.BackColor = System.Drawing.Color.Transparent
        Me.labelSwitchAddr5.ForeColor = System.Drawing.Color.White
        Me.labelSwitchAddr5.Name = "labelSwitchAddr5"
        '
        'picSwitchAddr7
        '
        Me.picSwitchAddr7.AccessibleDescription = Nothing
        Me.picSwitchAddr7.AccessibleName = Nothing
        resources.ApplyResources(Me.picSwitchAddr7, "picSwitchAddr7")
        Me.picSwitchAddr7.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.picSwitchAddr7.Font = Nothing
        Me.picSwitchAddr7.ImageLocation = Nothing
        Me.picSwitchAddr7.Name = "picSwitchAddr7"
        Me.picSwitchAddr7.TabStop = False
        '
        'picSwitchAddr8
        '
        Me.picSwitchAddr8.AccessibleDescription = Nothing
        Me.picSwitchAddr8.AccessibleName = Nothing
        resources.ApplyResources(Me.picSwitchAddr8, "picSwitchAddr8")
        Me.picSwitchAddr8.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.picSwitchAddr8.Font = Nothing
        Me.picSwitchAddr8.ImageLocation = Nothing
        Me.picSwitchAddr8.Name = "picSwitchAddr8"
        Me.picSwitchAddr8.TabStop = False
        '
        'labelSwitchAddr4
        '
        Me.labelSwitchAddr4.AccessibleDescription = Nothing
        Me.labelSwitchAddr4.AccessibleName = Nothing
        resources.ApplyResources(Me.labelSwitchAddr4, "labelSwitchAddr4")
        Me.labelSwitchAddr4.BackColor = System.Drawing.Color.Transparent
        Me.labelSwitchAddr4.ForeColor = System.Drawing.Color.White
        Me.labelSwitchAddr4.Name = "labelSwitchAddr4"
        '
        'labelSwitchAddr1
        '
        Me.labelSwitchAddr1.AccessibleDescription = Nothing
        Me.labelSwitchAddr1.AccessibleName = Nothing
        resources.ApplyResources(Me.labelSwitchAddr1, "labelSwitchAddr1")
        Me.labelSwitchAddr1.BackColor = System.Drawing.Color.Transparent
        Me.labelSwitchAddr1.ForeColor = System.Drawing.Color.White
        Me.labelSwitchAddr1.Name = "labelSwitchAddr1"
        '
        'labelSwitchAddr3
        '
        Me.labelSwitchAddr3.AccessibleDescription = Nothing
        Me.labelSwitchAddr3.AccessibleName = Nothing
        resources.ApplyResources(Me.labelSwitchAddr3, "labelSwitchAddr3")
        Me.labelSwitchAddr3.BackColor = System.Drawing.Color.Transparent
        Me.labelSwitchAddr3.ForeColor = System.Drawing.Color.White
        Me.labelSwitchAddr3.Name = "labelSwitchAddr3"
        '
        'labelSwitchAddr2
        '
        Me.labelSwitchAddr2.AccessibleDescription = Nothing
        Me.labelSwitchAddr2.AccessibleName = Nothing
        resources.ApplyResources(Me.labelSwitchAddr2, "labelSwitchAddr2")
        Me.labelSwitchAddr2.BackColor = System.Drawing.Color.Transparent
        Me.labelSwitchAddr2.ForeColor = System.Drawing.Color.White
        Me.labelSwitchAddr2.Name = "labelSwitchAddr2"
        '
        'Btn_InviaCfg
        '
        Me.Btn_InviaCfg.AccessibleDescription = Nothing
        Me.Btn_InviaCfg.AccessibleName = Nothing
        resources.ApplyResources(Me.Btn_InviaCfg, "Btn_InviaCfg")
        Me.Btn_InviaCfg.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Btn_InviaCfg.BackgroundImage = Nothing
        Me.Btn_InviaCfg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_InviaCfg.Font = Nothing
        Me.Btn_InviaCfg.Image = My.Resources.Resources.invia_a_Z_trasp
        Me.Btn_InviaCfg.Name = "Btn_InviaCfg"
        Me.Btn_InviaCfg.UseVisualStyleBackColor = False
        '
        'ButtonTornaMenuCfg
        '
        Me.ButtonTornaMenuCfg.AccessibleDescription = Nothing
        Me.ButtonTornaMenuCfg.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonTornaMenuCfg, "ButtonTornaMenuCfg")
        Me.ButtonTornaMenuCfg.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ButtonTornaMenuCfg.BackgroundImage = My.Resources.Resources.torna_menu
        Me.ButtonTornaMenuCfg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonTornaMenuCfg.Font = Nothing
        Me.ButtonTornaMenuCfg.Name = "ButtonTornaMenuCfg"
        Me.ButtonTornaMenuCfg.UseVisualStyleBackColor = False
        '
        'btnSaveCfgFile
        '
        Me.btnSaveCfgFile.AccessibleDescription = Nothing
        Me.btnSaveCfgFile.AccessibleName = Nothing
        resources.ApplyResources(Me.btnSaveCfgFile, "btnSaveCfgFile")
        Me.btnSaveCfgFile.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnSaveCfgFile.BackgroundImage = Nothing
        Me.btnSaveCfgFile.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSaveCfgFile.Font = Nothing
        Me.btnSaveCfgFile.Image = My.Resources.Resources.salva_su_file_trasp
        Me.btnSaveCfgFile.Name = "btnSaveCfgFile"
        Me.btnSaveCfgFile.UseVisualStyleBackColor = False
        '
        'TabPage27
        '
        Me.TabPage27.AccessibleDescription = Nothing
        Me.TabPage27.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage27, "TabPage27")
        Me.TabPage27.BackColor = System.Drawing.Color.Transparent
        Me.TabPage27.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage27.Controls.Add(Me.Label125)
        Me.TabPage27.Controls.Add(Me.Label36)
        Me.TabPage27.Controls.Add(Me.Label10)
        Me.TabPage27.Controls.Add(Me.Label6)
        Me.TabPage27.Controls.Add(Me.btnTestCfg)
        Me.TabPage27.Controls.Add(Me.btnModCfg)
        Me.TabPage27.Controls.Add(Me.btnNuovaCfg)
        Me.TabPage27.Font = Nothing
        Me.TabPage27.ForeColor = System.Drawing.Color.Black
        Me.TabPage27.Name = "TabPage27"
        Me.TabPage27.UseVisualStyleBackColor = True
        '
        'Label125
        '
        Me.Label125.AccessibleDescription = Nothing
        Me.Label125.AccessibleName = Nothing
        resources.ApplyResources(Me.Label125, "Label125")
        Me.Label125.ForeColor = System.Drawing.Color.White
        Me.Label125.Name = "Label125"
        '
        'Label36
        '
        Me.Label36.AccessibleDescription = Nothing
        Me.Label36.AccessibleName = Nothing
        resources.ApplyResources(Me.Label36, "Label36")
        Me.Label36.ForeColor = System.Drawing.Color.White
        Me.Label36.Name = "Label36"
        '
        'Label10
        '
        Me.Label10.AccessibleDescription = Nothing
        Me.Label10.AccessibleName = Nothing
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Name = "Label10"
        '
        'Label6
        '
        Me.Label6.AccessibleDescription = Nothing
        Me.Label6.AccessibleName = Nothing
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Name = "Label6"
        '
        'btnTestCfg
        '
        Me.btnTestCfg.AccessibleDescription = Nothing
        Me.btnTestCfg.AccessibleName = Nothing
        resources.ApplyResources(Me.btnTestCfg, "btnTestCfg")
        Me.btnTestCfg.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnTestCfg.BackgroundImage = Nothing
        Me.btnTestCfg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTestCfg.Font = Nothing
        Me.btnTestCfg.Image = My.Resources.Resources.prova_conf_trasp
        Me.btnTestCfg.Name = "btnTestCfg"
        Me.btnTestCfg.UseVisualStyleBackColor = False
        '
        'btnModCfg
        '
        Me.btnModCfg.AccessibleDescription = Nothing
        Me.btnModCfg.AccessibleName = Nothing
        resources.ApplyResources(Me.btnModCfg, "btnModCfg")
        Me.btnModCfg.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnModCfg.BackgroundImage = Nothing
        Me.btnModCfg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnModCfg.Font = Nothing
        Me.btnModCfg.Image = My.Resources.Resources.apri_conf_trasp_z
        Me.btnModCfg.Name = "btnModCfg"
        Me.btnModCfg.UseVisualStyleBackColor = False
        '
        'btnNuovaCfg
        '
        Me.btnNuovaCfg.AccessibleDescription = Nothing
        Me.btnNuovaCfg.AccessibleName = Nothing
        resources.ApplyResources(Me.btnNuovaCfg, "btnNuovaCfg")
        Me.btnNuovaCfg.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnNuovaCfg.BackgroundImage = Nothing
        Me.btnNuovaCfg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnNuovaCfg.Font = Nothing
        Me.btnNuovaCfg.Image = My.Resources.Resources.new_conf_trasp
        Me.btnNuovaCfg.Name = "btnNuovaCfg"
        Me.btnNuovaCfg.UseVisualStyleBackColor = False
        '
        'TabPage28
        '
        Me.TabPage28.AccessibleDescription = Nothing
        Me.TabPage28.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage28, "TabPage28")
        Me.TabPage28.BackColor = System.Drawing.Color.Transparent
        Me.TabPage28.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage28.Controls.Add(Me.Label100)
        Me.TabPage28.Controls.Add(Me.Label35)
        Me.TabPage28.Controls.Add(Me.Label34)
        Me.TabPage28.Controls.Add(Me.pBar2)
        Me.TabPage28.Controls.Add(Me.btnLoadStrum)
        Me.TabPage28.Controls.Add(Me.btnLoadFile)
        Me.TabPage28.Font = Nothing
        Me.TabPage28.ForeColor = System.Drawing.Color.Black
        Me.TabPage28.Name = "TabPage28"
        Me.TabPage28.UseVisualStyleBackColor = True
        '
        'Label100
        '
        Me.Label100.AccessibleDescription = Nothing
        Me.Label100.AccessibleName = Nothing
        resources.ApplyResources(Me.Label100, "Label100")
        Me.Label100.ForeColor = System.Drawing.Color.White
        Me.Label100.Name = "Label100"
        '
        'Label35
        '
        Me.Label35.AccessibleDescription = Nothing
        Me.Label35.AccessibleName = Nothing
        resources.ApplyResources(Me.Label35, "Label35")
        Me.Label35.ForeColor = System.Drawing.Color.White
        Me.Label35.Name = "Label35"
        '
        'Label34
        '
        Me.Label34.AccessibleDescription = Nothing
        Me.Label34.AccessibleName = Nothing
        resources.ApplyResources(Me.Label34, "Label34")
        Me.Label34.ForeColor = System.Drawing.Color.White
        Me.Label34.Name = "Label34"
        '
        'pBar2
        '
        Me.pBar2.AccessibleDescription = Nothing
        Me.pBar2.AccessibleName = Nothing
        resources.ApplyResources(Me.pBar2, "pBar2")
        Me.pBar2.BackColor = System.Drawing.Color.LightSkyBlue
    End Sub

End Class
