' Declares the fields of the Procedura_guidata form's partial class, which other parts of the
' class share. They hold the serial and Modbus connection objects, the tab pages and a state
' counter, the settings and key names that go into the .ini file, the bookkeeping for searching
' for a new address, and the designer-generated controls for the energy counter and digital output
' settings.
Imports System.IO
Imports System.Threading
Imports Controlli
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    Dim cult As String 'contiene la lingua del PC (it o en)

    Dim mode As Integer ' 1 = metodo guidato; 2 = importazione da file; 3 = uso diretto
    Dim flag_test_configurazione As Boolean
    Public inifile As String
    ''' <summary>
    ''' Kept at form level, so every method of the class sees the same serial and Modbus instances.
    ''' </summary>
    Dim mCom As clsSeriale
    Dim mRtu As clsModbus

    Dim tabs() As TabPage
    Dim stato As Integer

    ' dati da scrivere e leggere su file .ini
    Dim ricautComs() As String
    Dim ricautIndCom As Integer
    Dim ricautBaud As Integer
    Dim ricautParity As Integer
    Dim ricautAddr As Integer

    Dim sezMain As String
    Dim KeyTARatio As String
    Dim KeyFrequenza As String
    Dim KeyGrandezzaRitrasmessa As String
    Dim KeyScalatura As String
    Dim KeyTipoUscita As String

    ''' <summary>
    ''' Z203_1 variants of the output keys, kept apart from the generic ones so that each
    ''' TipoDispositivo value can read and write its own keys.
    ''' </summary>
    Dim KeyGrandezzaRitrasmessaZ203_1 As String
    Dim KeyTipoUscitaZ203_1 As String

    Dim KeyInizioScalaIngresso As String
    Dim KeyFineScalaIngresso As String
    Dim KeyInizioScalaUscita As String
    Dim KeyFineScalaUscita As String
    Dim KeyEnergyRatio As String
    Dim KeyReinitContatore As String
    Dim KeyValoreInitContatore As String
    Dim KeyDigitalOutputEnable As String
    Dim KeyDigitalOutputEnergyRatio As String

    'ricerca lettura nuovo addr
    Dim ra_values() As String
    ''' <summary>
    ''' The ra_ fields are shared across calls, so the address search can keep its position,
    ''' attempts and result between steps.
    ''' </summary>
    Dim ra_index As Integer
    Dim ra_addr As Integer
    Dim ra_addr_max As Integer
    Dim ra_total As Integer
    Dim ra_tent As Integer
    Dim ra_newAddr As Boolean

    ' dati Modbus
    Dim keyModConfiguration As String
    Dim keyModAddr As String
    Dim keyModBaud As String
    Dim keyModParity As String
    Dim keyModResponse As String

    Dim VALIs() As Integer ' array che conterrà tutte le variabili lette
    ''' <summary>
    ''' The count of variables is kept separately from the VALIs array.
    ''' </summary>
    Dim dimVALIS As Integer
    Dim wkdir As String

    Dim offline As Boolean	'	in caso di offline il file di configurazione viene aperto dalla cartella associata, senza passare per il serial port

    Dim fw As Integer

    Dim TipoDispositivo As String ' "Z203" o "Z203_1"

    ''' <summary>
    ''' Container created by the designer for the form's components.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The controls are declared WithEvents so that Handles clauses elsewhere in the class can
    ''' attach their event handlers.
    ''' </summary>
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents ButtonOfflineZ203_1 As System.Windows.Forms.Button
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxEnableOutput As System.Windows.Forms.ComboBox
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownEnergyRatio As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownInitContatore As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboBoxReinitContatore As System.Windows.Forms.ComboBox
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents LabelDigOut2 As System.Windows.Forms.Label
    Friend WithEvents LabelDigOut1 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownDigitalOutputEnergyRatio As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelValoreIniziale As System.Windows.Forms.Label
    Friend WithEvents LabelEnergia As System.Windows.Forms.Label
    Friend WithEvents TextBoxEnergia As System.Windows.Forms.TextBox

End Class
