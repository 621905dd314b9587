' Saves the wizard's device settings to an INI-style file, loads them back from a user-chosen
' file, and loads a default file stored beside the executable. TipoDispositivo selects which
' controls and keys are used: "Z203" gets one set, and any other value gets the Z203_1 set with
' its extra scaled numeric fields. The Modbus keys are shared by both. Combo boxes go through
' encodeCmb and decodeCmb as "text,index" strings, and on load only the index is used. Before
' output-scale values are loaded, ImpostaMaximumMinimum and its two helpers reshape NumericUpDown
' ranges so those values fit.
Imports System.IO
Partial Public Class Procedura_guidata
    Inherits System.Windows.Forms.Form

#Region "Variabili di stato"

    'Chiavi

#End Region

#Region "Procedure"
    ''' <summary>
    ''' Writes the device-specific keys first and then the Modbus keys, which are written whatever
    ''' the device type, all under sezMain.
    ''' </summary>
    Private Sub btnSaveCfgFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveCfgFile.Click
        Try
            Dim SaveFileDialog1 As New System.Windows.Forms.SaveFileDialog
            With SaveFileDialog1
                .Title = My.Resources.SelSaveFile
                .InitialDirectory = wkdir
                ' The extension filter follows the device type, so each type only offers its own
                ' file kind; any value other than "Z203" falls to the .z2031 filter.
                If TipoDispositivo = "Z203" Then
                    .Filter = "(*.z203) | *.z203"
                Else
                    .Filter = "(*.z2031) | *.z2031"
                End If
                If .ShowDialog = DialogResult.OK Then
                    Dim file As String = .FileName
                    ' Deleting any existing file and creating it again means the save starts from
                    ' an empty file instead of adding keys on top of an older one.
                    If IO.File.Exists(file) Then
                        IO.File.Delete(file)
                    End If
                    ' Close is needed because File.Create returns an open FileStream, which would
                    ' keep the file locked while the keys are written.
                    IO.File.Create(file).Close()

                    If TipoDispositivo = "Z203" Then
                        clsINI.INI_SCRIVI(file, sezMain, KeyTARatio, NumericUpDownTARatio.Value)
                        ' Each combo is stored as its item text plus its index, for example "50,1"
                        ' for the item "50" at index 1.
                        clsINI.INI_SCRIVI(file, sezMain, KeyFrequenza, encodeCmb(ComboBoxFrequenzaRete))
                        clsINI.INI_SCRIVI(file, sezMain, KeyGrandezzaRitrasmessa, encodeCmb(ComboBoxRitrasmissione))
                        clsINI.INI_SCRIVI(file, sezMain, KeyScalatura, encodeCmb(ComboBoxScalaturaUscita))
                        clsINI.INI_SCRIVI(file, sezMain, KeyTipoUscita, encodeCmb(ComboBoxTipoUscita))
                    Else
                        clsINI.INI_SCRIVI(file, sezMain, KeyTARatio, NumericUpDownTARatioZ203_1.Value)
                        clsINI.INI_SCRIVI(file, sezMain, KeyFrequenza, encodeCmb(ComboBoxFrequenzaReteZ203_1))
                        clsINI.INI_SCRIVI(file, sezMain, KeyGrandezzaRitrasmessaZ203_1, encodeCmb(ComboBoxRitrasmissioneZ203_1))
                        clsINI.INI_SCRIVI(file, sezMain, KeyTipoUscitaZ203_1, encodeCmb(ComboBoxTipoUscitaZ203_1))

                        ' The scaled values are kept as whole numbers; assigning the Decimal
                        ' product to Int64 rounds to the nearest integer, with ties going to the
                        ' even number.
                        Dim num As Int64

                        ' Start values are multiplied by 1000 and divided by 1000 again on load,
                        ' so 4.5 is stored as 4500.
                        num = NumericUpDownStart1.Value * 1000
                        clsINI.INI_SCRIVI(file, sezMain, KeyInizioScalaIngresso, num)
                        num = NumericUpDownStart2.Value * 1000
                        clsINI.INI_SCRIVI(file, sezMain, KeyFineScalaIngresso, num)

                        ' End values keep one decimal digit through the ×10 scaling, so 12.3 is
                        ' stored as 123.
                        num = NumericUpDownEnd1.Value * 10 'pA
                        clsINI.INI_SCRIVI(file, sezMain, KeyInizioScalaUscita, num)
                        num = NumericUpDownEnd2.Value * 10 'pA
                        clsINI.INI_SCRIVI(file, sezMain, KeyFineScalaUscita, num)

                        ' Energy ratio keeps five decimal digits, so 1.25 is stored as 125000.
                        num = NumericUpDownEnergyRatio.Value * 100000
                        clsINI.INI_SCRIVI(file, sezMain, KeyEnergyRatio, num)

                        clsINI.INI_SCRIVI(file, sezMain, KeyReinitContatore, encodeCmb(ComboBoxReinitContatore))
                        clsINI.INI_SCRIVI(file, sezMain, KeyValoreInitContatore, NumericUpDownInitContatore.Value)
                        clsINI.INI_SCRIVI(file, sezMain, KeyDigitalOutputEnable, encodeCmb(ComboBoxEnableOutput))
                        clsINI.INI_SCRIVI(file, sezMain, KeyDigitalOutputEnergyRatio, NumericUpDownDigitalOutputEnergyRatio.Value)

                    End If

                    clsINI.INI_SCRIVI(file, sezMain, keyModConfiguration, encodeCmb(cmbMBon))
                    clsINI.INI_SCRIVI(file, sezMain, keyModAddr, NumericUpDownModbusNewAddr.Value)
                    clsINI.INI_SCRIVI(file, sezMain, keyModBaud, encodeCmb(ComboBoxNewBaud))
                    clsINI.INI_SCRIVI(file, sezMain, keyModParity, encodeCmb(ComboBoxNewParity))
                    clsINI.INI_SCRIVI(file, sezMain, keyModResponse, NumericUpDownModbusDelayResponse.Value)
                End If
            End With
        Catch ex As Exception
            ' Any failure, including a combo with no selection in encodeCmb, lands here; keys
            ' already written stay in the file.
            visualizzaMsgErrore(My.Resources.ErrSaveFile, ex)
        End Try
    End Sub
    ''' <summary>
    ''' Builds "text,index" from the selected item. A selection is required, because with
    ''' SelectedIndex -1 the Items lookup throws and the error reaches the caller's Catch.
    ''' </summary>
    Private Function encodeCmb(ByRef c As ComboBox) As String
        Dim indice As Integer
        indice = c.SelectedIndex
        Return CStr(c.Items(indice)) + "," + String.Format("{0}", indice)
    End Function

    ''' <summary>
    ''' Only the part after the first comma is used, so "9600,2" gives index 2 and the item text is
    ''' ignored. The combo's item order must therefore match the order used when the file was saved.
    ''' Item text is assumed to contain no comma. A string with no comma is used whole and must
    ''' itself convert to an integer.
    ''' </summary>
    Private Sub decodeCmb(ByRef c As ComboBox, s As String)
        c.SelectedIndex = s.Substring(s.IndexOf(",") + 1)
    End Sub
    Private Sub btnLoadFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadFile.Click
        Try
            Dim OpenFileDialog1 As New System.Windows.Forms.OpenFileDialog
            With OpenFileDialog1
                .CheckFileExists = True
                .Multiselect = False
                .Title = My.Resources.SelLoadFile
                .InitialDirectory = wkdir
                If TipoDispositivo = "Z203" Then
                    .Filter = "(*.z203) | *.z203"
                Else
                    .Filter = "(*.z2031) | *.z2031"
                End If
                If .ShowDialog = DialogResult.OK Then
                    Dim file As String = .FileName

                    ' The shared Modbus settings are read first, using the same keys for both
                    ' device types.
                    decodeCmb(cmbMBon, clsINI.INI_LEGGI(file, sezMain, keyModConfiguration, ""))
                    NumericUpDownModbusNewAddr.Value = clsINI.INI_LEGGI(file, sezMain, keyModAddr, "")
                    decodeCmb(ComboBoxNewBaud, clsINI.INI_LEGGI(file, sezMain, keyModBaud, ""))
                    decodeCmb(ComboBoxNewParity, clsINI.INI_LEGGI(file, sezMain, keyModParity, ""))
                    NumericUpDownModbusDelayResponse.Value = clsINI.INI_LEGGI(file, sezMain, keyModResponse, "")

                    If TipoDispositivo = "Z203" Then
                        NumericUpDownTARatio.Value = clsINI.INI_LEGGI(file, sezMain, KeyTARatio, "")
                        decodeCmb(ComboBoxFrequenzaRete, clsINI.INI_LEGGI(file, sezMain, KeyFrequenza, ""))
                        decodeCmb(ComboBoxRitrasmissione, clsINI.INI_LEGGI(file, sezMain, KeyGrandezzaRitrasmessa, ""))
                        decodeCmb(ComboBoxScalaturaUscita, clsINI.INI_LEGGI(file, sezMain, KeyScalatura, ""))
                        decodeCmb(ComboBoxTipoUscita, clsINI.INI_LEGGI(file, sezMain, KeyTipoUscita, ""))

                        ' A ratio of exactly 5 selects the first ComboBoxPresenzaTA entry and
                        ' hides the ratio label and input. Any other value selects the second
                        ' entry and shows them, which keeps the combo consistent with the loaded
                        ' number.
                        If NumericUpDownTARatio.Value = 5 Then
                            ComboBoxPresenzaTA.SelectedIndex = 0
                            LabelCoefficenteTA.Visible = False
                            LabelCoefficenteTAdiviso5.Visible = False
                            NumericUpDownTARatio.Visible = False
                        Else
                            ComboBoxPresenzaTA.SelectedIndex = 1
                            LabelCoefficenteTA.Visible = True
                            LabelCoefficenteTAdiviso5.Visible = True
                            NumericUpDownTARatio.Visible = True
                        End If
                    Else
                        NumericUpDownTARatioZ203_1.Value = clsINI.INI_LEGGI(file, sezMain, KeyTARatio, "")
                        decodeCmb(ComboBoxFrequenzaReteZ203_1, clsINI.INI_LEGGI(file, sezMain, KeyFrequenza, ""))
                        decodeCmb(ComboBoxRitrasmissioneZ203_1, clsINI.INI_LEGGI(file, sezMain, KeyGrandezzaRitrasmessaZ203_1, ""))
                        decodeCmb(ComboBoxTipoUscitaZ203_1, clsINI.INI_LEGGI(file, sezMain, KeyTipoUscitaZ203_1, ""))

                        ' The End range must be set before the End values are assigned, because
                        ' NumericUpDown.Value throws ArgumentOutOfRangeException outside Minimum
                        ' to Maximum. Output type index 0 gives 0 to 10 and anything else gives 0
                        ' to 20, so a stored 150 (15.0) loads only with the wider range.
                        If ComboBoxTipoUscitaZ203_1.SelectedIndex = 0 Then
                            ImpostaMaximumMinimum(NumericUpDownEnd1, 10, 0)
                            ImpostaMaximumMinimum(NumericUpDownEnd2, 10, 0)
                        Else
                            ImpostaMaximumMinimum(NumericUpDownEnd1, 20, 0)
                            ImpostaMaximumMinimum(NumericUpDownEnd2, 20, 0)
                        End If

                        ' CDbl turns the stored integer text back into a number, and dividing by
                        ' the save factor undoes the scaling, so 4500 becomes 4.5.
                        NumericUpDownStart1.Value = CDbl(clsINI.INI_LEGGI(file, sezMain, KeyInizioScalaIngresso, "")) / 1000 'mA
                        NumericUpDownStart2.Value = CDbl(clsINI.INI_LEGGI(file, sezMain, KeyFineScalaIngresso, "")) / 1000 'mA

                        NumericUpDownEnd1.Value = CDbl(clsINI.INI_LEGGI(file, sezMain, KeyInizioScalaUscita, "")) / 10 'pA
                        NumericUpDownEnd2.Value = CDbl(clsINI.INI_LEGGI(file, sezMain, KeyFineScalaUscita, "")) / 10 'pA
                        NumericUpDownEnergyRatio.Value = CDbl(clsINI.INI_LEGGI(file, sezMain, KeyEnergyRatio, "")) / 100000

                        decodeCmb(ComboBoxReinitContatore, clsINI.INI_LEGGI(file, sezMain, KeyReinitContatore, ""))
                        NumericUpDownInitContatore.Value = clsINI.INI_LEGGI(file, sezMain, KeyValoreInitContatore, "")
                        decodeCmb(ComboBoxEnableOutput, clsINI.INI_LEGGI(file, sezMain, KeyDigitalOutputEnable, ""))
                        NumericUpDownDigitalOutputEnergyRatio.Value = clsINI.INI_LEGGI(file, sezMain, KeyDigitalOutputEnergyRatio, "")

                        If NumericUpDownTARatioZ203_1.Value = 5 Then
                            ComboBoxPresenzaTAZ203_1.SelectedIndex = 0
                            LabelCoefficenteTAZ203_1.Visible = False
                            LabelCoefficenteTAdiviso5Z203_1.Visible = False
                            NumericUpDownTARatioZ203_1.Visible = False
                        Else
                            ComboBoxPresenzaTAZ203_1.SelectedIndex = 1
                            LabelCoefficenteTAZ203_1.Visible = True
                            LabelCoefficenteTAdiviso5Z203_1.Visible = True
                            NumericUpDownTARatioZ203_1.Visible = True
                        End If
                    End If
                    ' After a successful load the wizard moves to state 9 through nuovaTab, with
                    ' only the back button left enabled. A failed load skips this and keeps the
                    ' current step.
                    stato = 9
                    nuovaTab()
                    btnIndietro.Enabled = True
                    btnAvanti.Enabled = False
                End If
            End With
        Catch ex As Exception
            ' A missing key, a non-numeric value or an out-of-range number throws here. Controls
            ' set before the failure keep their new values.
            visualizzaMsgErrore(My.Resources.ErrLoadFile, ex)
        End Try
    End Sub
    ''' <summary>
    ''' Order matters because NumericUpDown raises Maximum when Minimum is set above it, and lowers
    ''' Minimum when Maximum is set below it. For example, with the range at 15–20 and a new 0–10,
    ''' newmax 10 is below the minimum 15, so Minimum moves to 0 first and Maximum to 10 second, and
    ''' neither step disturbs the other bound.
    ''' </summary>
    Private Sub ImpostaMaximumMinimum(ByRef nud As NumericUpDown, newmax As Single, newmin As Single)
        If newmax < nud.Minimum Then
            SpostaMinimum(nud, newmin)
            SpostaMaximum(nud, newmax)
        Else
            SpostaMaximum(nud, newmax)
            SpostaMinimum(nud, newmin)
        End If
    End Sub
    ''' <summary>
    ''' When the range shrinks, the value is clamped first. A value of 15 with newmax 10 becomes 10,
    ''' then Maximum becomes 10.
    ''' </summary>
    Private Sub SpostaMaximum(ByRef nud As NumericUpDown, newmax As Single)
        If newmax < nud.Maximum Then
            If nud.Value > newmax Then
                nud.Value = newmax
            End If
        End If
        nud.Maximum = newmax
    End Sub
    ''' <summary>
    ''' Mirrors SpostaMaximum: when the lower bound rises, a value below it is raised to it before
    ''' Minimum changes.
    ''' </summary>
    Private Sub SpostaMinimum(ByRef nud As NumericUpDown, newmin As Single)
        If newmin > nud.Minimum Then
            If nud.Value < newmin Then
                nud.Value = newmin
            End If
        End If
        nud.Minimum = newmin
    End Sub
    ''' <summary>
    ''' Reads default.z203 or default.z2031 from the executable's folder and records the path in
    ''' default_ini. It fills the controls the same way btnLoadFile_Click does but leaves the wizard
    ''' step and buttons unchanged, and errors are reported with ErrLoadFileDef.
    ''' </summary>
    Private Sub loadCfgDefFromFile()
        Try
            If TipoDispositivo = "Z203" Then
                default_ini = System.IO.Path.Combine(System.IO.Path.GetDirectoryName(Application.ExecutablePath), "default.z203")
            Else
                default_ini = System.IO.Path.Combine(System.IO.Path.GetDirectoryName(Application.ExecutablePath), "default.z2031")
            End If
            'carico il file di configurazione predefinito
            Dim file As String = default_ini

            decodeCmb(cmbMBon, clsINI.INI_LEGGI(file, sezMain, keyModConfiguration, ""))
            NumericUpDownModbusNewAddr.Value = clsINI.INI_LEGGI(file, sezMain, keyModAddr, "")
            decodeCmb(ComboBoxNewBaud, clsINI.INI_LEGGI(file, sezMain, keyModBaud, ""))
            decodeCmb(ComboBoxNewParity, clsINI.INI_LEGGI(file, sezMain, keyModParity, ""))
            NumericUpDownModbusDelayResponse.Value = clsINI.INI_LEGGI(file, sezMain, keyModResponse, "")

            If TipoDispositivo = "Z203" Then
                NumericUpDownTARatio.Value = clsINI.INI_LEGGI(file, sezMain, KeyTARatio, "")
                decodeCmb(ComboBoxFrequenzaRete, clsINI.INI_LEGGI(file, sezMain, KeyFrequenza, ""))
                decodeCmb(ComboBoxRitrasmissione, clsINI.INI_LEGGI(file, sezMain, KeyGrandezzaRitrasmessa, ""))
                decodeCmb(ComboBoxScalaturaUscita, clsINI.INI_LEGGI(file, sezMain, KeyScalatura, ""))
                decodeCmb(ComboBoxTipoUscita, clsINI.INI_LEGGI(file, sezMain, KeyTipoUscita, ""))

                If NumericUpDownTARatio.Value = 5 Then
                    ComboBoxPresenzaTA.SelectedIndex = 0
                    LabelCoefficenteTA.Visible = False
                    LabelCoefficenteTAdiviso5.Visible = False
                    NumericUpDownTARatio.Visible = False
                Else
                    ComboBoxPresenzaTA.SelectedIndex = 1
                    LabelCoefficenteTA.Visible = True
                    LabelCoefficenteTAdiviso5.Visible = True
                    NumericUpDownTARatio.Visible = True
                End If
            Else
                NumericUpDownTARatioZ203_1.Value = clsINI.INI_LEGGI(file, sezMain, KeyTARatio, "")
                decodeCmb(ComboBoxFrequenzaReteZ203_1, clsINI.INI_LEGGI(file, sezMain, KeyFrequenza, ""))
                decodeCmb(ComboBoxRitrasmissioneZ203_1, clsINI.INI_LEGGI(file, sezMain, KeyGrandezzaRitrasmessaZ203_1, ""))
                decodeCmb(ComboBoxTipoUscitaZ203_1, clsINI.INI_LEGGI(file, sezMain, KeyTipoUscitaZ203_1, ""))

                ' The range must be set before the End values for the same reason as in the load
                ' handler, or defaults beyond 10 would throw.
                If ComboBoxTipoUscitaZ203_1.SelectedIndex = 0 Then
                    ImpostaMaximumMinimum(NumericUpDownEnd1, 10, 0)
                    ImpostaMaximumMinimum(NumericUpDownEnd2, 10, 0)
                Else
                    ImpostaMaximumMinimum(NumericUpDownEnd1, 20, 0)
                    ImpostaMaximumMinimum(NumericUpDownEnd2, 20, 0)
                End If

                NumericUpDownStart1.Value = CDbl(clsINI.INI_LEGGI(file, sezMain, KeyInizioScalaIngresso, "")) / 1000 'mA
                NumericUpDownStart2.Value = CDbl(clsINI.INI_LEGGI(file, sezMain, KeyFineScalaIngresso, "")) / 1000 'mA

                NumericUpDownEnd1.Value = CDbl(clsINI.INI_LEGGI(file, sezMain, KeyInizioScalaUscita, "")) / 10 'pA
                NumericUpDownEnd2.Value = CDbl(clsINI.INI_LEGGI(file, sezMain, KeyFineScalaUscita, "")) / 10 'pA
                NumericUpDownEnergyRatio.Value = CDbl(clsINI.INI_LEGGI(file, sezMain, KeyEnergyRatio, "")) / 100000

                decodeCmb(ComboBoxReinitContatore, clsINI.INI_LEGGI(file, sezMain, KeyReinitContatore, ""))
                NumericUpDownInitContatore.Value = clsINI.INI_LEGGI(file, sezMain, KeyValoreInitContatore, "")
                decodeCmb(ComboBoxEnableOutput, clsINI.INI_LEGGI(file, sezMain, KeyDigitalOutputEnable, ""))
                NumericUpDownDigitalOutputEnergyRatio.Value = clsINI.INI_LEGGI(file, sezMain, KeyDigitalOutputEnergyRatio, "")

                ' Applies the same ratio-5 rule as the load handler, so defaults and loaded files
                ' show the ratio controls in the same way.
                If NumericUpDownTARatioZ203_1.Value = 5 Then
                    ComboBoxPresenzaTAZ203_1.SelectedIndex = 0
                    LabelCoefficenteTAZ203_1.Visible = False
                    LabelCoefficenteTAdiviso5Z203_1.Visible = False
                    NumericUpDownTARatioZ203_1.Visible = False
                Else
                    ComboBoxPresenzaTAZ203_1.SelectedIndex = 1
                    LabelCoefficenteTAZ203_1.Visible = True
                    LabelCoefficenteTAdiviso5Z203_1.Visible = True
                    NumericUpDownTARatioZ203_1.Visible = True
                End If
            End If
        Catch ex As Exception
            visualizzaMsgErrore(My.Resources.ErrLoadFileDef, ex)
        End Try

    End Sub
    ''' <summary>
    ''' Moves the wizard to state 10 with only the back button enabled, then starts Timer4 once the
    ''' tab is shown.
    ''' </summary>
    Private Sub btnTestCfg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTestCfg.Click
        stato = 10
        nuovaTab()
        btnAvanti.Enabled = False
        btnIndietro.Enabled = True
        ' The energy label and box are hidden for "Z203" and shown for every other device type.
        If TipoDispositivo = "Z203" Then
            LabelEnergia.Visible = False
            TextBoxEnergia.Visible = False
        Else
            LabelEnergia.Visible = True
            TextBoxEnergia.Visible = True
        End If

        Timer4.Start()
    End Sub

    ''' <summary>
    ''' Splits v into two 16-bit words, high word first, at reply(ind) and reply(ind + 1). For
    ''' example, 100000 gives 1 and 34464. CInt throws OverflowException when v \ 65536 exceeds
    ''' Integer.MaxValue, so v must stay below 2^47.
    ''' </summary>
    Private Sub setUnsignedLong(ByRef reply() As Integer, ind As Integer, v As ULong)
        reply(ind) = CInt(v \ 65536)
        reply(ind + 1) = v Mod 65536
    End Sub
#End Region
End Class
