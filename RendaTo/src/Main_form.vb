<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Main_form
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Speed_CAN As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents hoehenueberwachung_not_aktiv As System.Windows.Forms.RadioButton
    Friend WithEvents hoehenueberwachung_aktiv As System.Windows.Forms.RadioButton
    Friend WithEvents Ventil_Einzeit_edit As AxCWUIControlsLib.AxCWNumEdit
    Friend WithEvents Geschwindigkeit_Faktor_edit As AxCWUIControlsLib.AxCWNumEdit
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Basic_settings As System.Windows.Forms.GroupBox
    Friend WithEvents JD_6020_opt As System.Windows.Forms.RadioButton
    Friend WithEvents JD_6000_opt As System.Windows.Forms.RadioButton

    '********************************************DEKLARATION DER VARIABLEN******************************************************************************
    Public Buffer(32) As Byte                                   'Array mit 32 byte für Usb daten
    ''' <summary>
    ''' VB array declarations give the upper index, so Buffer(32) holds 33 bytes, indices 0 to 32,
    ''' one more than BufferSize. Change both together if the report length changes.
    ''' </summary>
    Public BufferSize As Integer = 32                           'Größe des Datensaces 32
    ''' <summary>
    ''' Field initializers run inside Sub New before InitializeComponent. This one calibration form
    ''' therefore exists before any control of Main_form and lives as long as this form instance.
    ''' </summary>
    Public Kalibr As New Kalibrieren_form                       'erstellt ein neues Kalibrierformular
    Public Seriennummer As Integer                              'Seriennummer 
    Public Softwareversion As String                            'Softwareversion
    Public Hardwareversion As String                            'Hardwareversion
    ''' <summary>
    ''' Readbyte(64) holds 65 bytes, indices 0 to 64.
    ''' </summary>
    Private Readbyte(64) As Byte                                'Array mit 64 Empfangdaten
    Public Superuser As Boolean                                 'Superuser Variable                            
    ''' <summary>
    ''' The two upper bounds give 31 rows (0 to 30) by 4 columns (0 to 3), which is 124 bytes in
    ''' all.
    ''' </summary>
    Public Fehlerspeicher(30, 3) As Byte                        'Fehlerspeecher Array
    Private Grundwerte_empfangen As Boolean                     'Boolsche Variable ob Grundwerte empfangen worden sind
    ''' <summary>
    ''' Five flags, indices 0 to 4.
    ''' </summary>
    Private LED_Betriebsmeld_1_array(4) As Boolean              'Boolsche Arrayvariable Betriebsmeldeled
    ''' <summary>
    ''' Two flags, indices 0 and 1.
    ''' </summary>
    Private LED_Betriebsmeld_2_array(1) As Boolean              'Boolsche Arrayvariable Betriebsmeldeled
    ''' <summary>
    ''' A Byte holds 0 to 255. With default integer overflow checks, assigning a larger or negative
    ''' Integer here throws OverflowException instead of wrapping. The same applies to the other
    ''' Byte settings below.
    ''' </summary>
    Public Einschalthoehe As Byte                             'Wert Einschalthoehe
    Public Ausschalthoehe As Byte                             'Wert Ausschalthoehe
    Public Taster1_vorhanden As Byte                            'Boolsche Variable Taster 1 vorhanden
    Public Taster2_vorhanden As Byte                            'Boolsche Variable Taster 2 vorhanden
    Public Winkelgeber_aktiv As Byte                            'Boolsche Variable Winkelgeber aktiv
    Public offset_oben As Double                                'Wert offset_oben
    Public offset_unten As Double                               'Wert offset_unten
    Public akt_Hubhoehe As Byte                                 'aktuelle Hubhoehe
    ''' <summary>
    ''' Both load arrays have five entries, indices 0 to 4.
    ''' </summary>
    Public Load_enable(4) As Boolean                            'Boolschers Array Lastbaustein angeschlossen
    Public Load_function(4) As Byte                             'Einstellung der Last
    Public Hoehenueberwachung As Byte                           'Einstellung Hoehenueberwachung
    Public CAN_Ventile_aktiv As Byte                            'Boolsche Variable CAN_Ventile_aktiv
    Public hoehe_Kraftheber_oben As Byte
    Public hoehe_Kraftheber_unten As Byte
    Public Frequenzmessung_enable As Byte

    '****chekboxes Eingang ***
    Private slide_select_ZW As Boolean                          'wenn True= Zwischenwellen drehzahl true false= Geschwidi
    Private offset_Winkel_unten As Integer
    Private offset_Winkel_oben As Integer

    Private Taster_1_tooltip As String
    Private Taster_2_tooltip As String
    Private Schalter_ZW_tooltip As String
    Private USB_connected As Boolean
    Private PTO_out As Byte
    Private Last1_out As Byte
    Private Last2_out As Byte
    Private Last3_out As Byte
    Private Last4_out As Byte
    Private Hupe_out As Byte
    Private LED1_out As Byte
    Private LED2_out As Byte

    ''' <summary>
    ''' InitializeComponent creates and wires all the controls declared above, so code that touches
    ''' them must run after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The Nothing check covers a form whose designer code never creates the container.
            ' When disposing is False, on the finalizer path, managed objects are left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This runs in Finally so the base form is released even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
