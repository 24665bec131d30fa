' Manages the USB HID link between this form and an electronic control unit, and the messages sent
' over that link. The connect button and the two HIDComm1 events drive the connection state.
' ConnectSuccess enables the controls, starts USB_Timer and asks for the base values. A manual
' disconnect or a Disconnected event turns the controls off again and clears the LED arrays. Every
' outgoing message is built in the shared Buffer array and sent with HIDComm1.WriteTo. None of the
' builders clears Buffer, so any byte a builder does not set still holds what an earlier message
' left there. Form load decides from User.dat whether the base-setting controls stay visible.
Imports Microsoft.VisualBasic
Imports System
Imports System.Windows.Forms
Imports System.IO 'Dateizugriff

Partial Public Class Main_form
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "  'ab hier gibt es keine Änderungen!!!

#End Region


#Region "Click Ereignisse"
    Private Sub USB_connect_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles USB_connect_btn.Click
        ' Any error raised in this handler is skipped and execution continues with the next
        ' statement, so a failed Connect gives no message here.
        On Error Resume Next
        ' USB_connected is the toggle state. Only ConnectSuccess sets it to 1, so until that event
        ' fires, a second click runs the connect path again instead of disconnecting.
        If USB_connected = 0 Then
            ' Clearing this flag blocks Benutzereinstellungen_veraendert from sending anything
            ' until it is set to True again.
            Grundwerte_empfangen = False
            HIDComm1.Connect() 'Verbindungsaufbau zum USB-Anschluß
            HIDComm1.Refresh()

        Else

            ' The manual disconnect path repeats the reset done in HIDComm1_Disconnected. It also
            ' zeroes the two gauges, which the event handler does not.
            HIDComm1.Disconnect() 'Verbindung trennen
            Benutzereinstellungen_btn.Enabled = 0
            Grundeinstellung_btn.Enabled = 0
            Fehlerspeicher_btn.Enabled = 0
            Winkelgeber_group.Enabled = 0
            Einschalthoehe_slide.Enabled = 0
            Ausschalthoehe_slide.Enabled = 0
            akt_hoehe_lbl.Enabled = 0
            Hoehe_akt_tnk.Enabled = 0
            ToolStrip_lbl.Text = "USB-Verbindung getrennt"
            USB_Timer.Enabled = 0
            Error_Timer.Enabled = 0
            USB_connected = 0
            Load_group.Enabled = 0

            Geschwindigkeit_gauge.Value = 0
            ZW_Drehzahl_gauge.Value = 0
            ZW_Hubhoehe_btn.Enabled = False
            Dim i As Integer
            ' Resets the five LEDs of the first group and every LED of the second group, then
            ' pushes both arrays to the displays.
            For i = 0 To 4
                LED_Betriebsmeld_1_array(i) = 0
            Next

            For i = 0 To UBound(LED_Betriebsmeld_2_array)
                LED_Betriebsmeld_2_array(i) = 0
            Next

            Betriebsmeld_1_LEDarray.SetValues(LED_Betriebsmeld_1_array)
            Betriebsmeld_2_LEDarray.SetValues(LED_Betriebsmeld_2_array)
            USB_connect_btn.Text = "USB &Connect"
        End If
    End Sub

    'Grudneinstellung  button
    Private Sub Grundeinstellung_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Grundeinstellung_btn.Click

        ' Sends two frames in a row. See Grundeinstellung_USB_Message for their layout.
        Grundeinstellung_USB_Message()

    End Sub

    'Benutzereinstellungen  button
    Private Sub Benutzereinstellungen_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Benutzereinstellungen_btn.Click

        ' The argument 1 goes into byte 7 of the user-settings frame. It is sent only once
        ' Grundwerte_empfangen is True.
        Benutzereinstellungen_veraendert(1)


    End Sub

    Private Sub Kalibrier_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kalibrier_btn.Click

        Kalibrieren_form.Show()

    End Sub
    Private Sub Fehlerspeicher_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Fehlerspeicher_btn.Click
        Error_form.Show()
        ' Error_Timer runs only while the error form is in use. Every disconnect and close path
        ' turns it off again.
        Error_Timer.Enabled = True
    End Sub
#End Region

#Region "Programm schließen"
    Private Sub Main_form_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Both timers are stopped before Disconnect so that neither can tick against the link
        ' while it is being closed. End then stops the whole process.
        USB_Timer.Enabled = 0
        Error_Timer.Enabled = 0
        HIDComm1.Disconnect()

        End
    End Sub
    Private Sub Ende_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ende_btn.Click
        ' Same teardown sequence as FormClosing.
        USB_Timer.Enabled = 0
        Error_Timer.Enabled = 0
        HIDComm1.Disconnect()

        End
    End Sub

#End Region

#Region "Form Load"

    Private Sub Main_form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ToolStrip_lbl.Text = "Elektronik nicht kontaktiert"
        Seriennummer_edit.Value = 100
        ' Module1.Fehler_zuordnen is called once, before any USB traffic happens.
        Module1.Fehler_zuordnen()

        'Datum eintragen
        Tag_txt.Text = DateTime.Now.Day.ToString()
        ' Day, month and year are taken from the system clock as plain numbers.
        ' Grundeinstellung_USB_Message later sends them as bytes 24 to 27.
        Monat_txt.Text = DateTime.Now.Month.ToString()
        Jahr_txt.Text = DateTime.Now.Year.ToString()


        Try                                                           'ist eine User datei vorhanden Superuser festlegen
            Dim Inhalt As String
            ' If User.dat is missing or cannot be read, an exception is thrown and the Catch block
            ' sets Superuser to False.
            Dim reader As New StreamReader(Application.StartupPath & "/User.dat")
            ' Lesen der gesamten Datei in einer Zeichenfolge
            Inhalt = reader.ReadToEnd()
            reader.Close()
            ' set Superuser mode    
            If Inhalt = "Superuser" Then
                ' The whole file content must equal "Superuser" exactly. ReadToEnd does not trim,
                ' so trailing whitespace or a line break means no match. In that case Superuser is
                ' left unchanged.
                Superuser = True
            End If
        Catch
            Superuser = False
        End Try

        If Superuser = False Then
            ' Hides the base-setting controls, so only a superuser can see or send them.
            Oberflaeche_reduzieren()
        End If

        'Winkelgeber voreinstellungen zuweisen
        Benutzereinstellungen_btn.Enabled = 0
        Grundeinstellung_btn.Enabled = 0
        Fehlerspeicher_btn.Enabled = 0
        Winkelgeber_group.Enabled = 0
        Winkelgeber_aktiv = 0
        Betriebsstd_txt.Text = 0
        Betriebsmin_txt.Text = 0
        Betriebssek_txt.Text = 0

        'Höhen Voreinstellungen zuweisen
        'Ausschalthöhe= 75   Einschalthöhe = 25
        Ausschalthoehe_slide.Value = 75
        ' These slider positions are only starting values. The heights actually sent are taken
        ' from Einschalthoehe and Ausschalthoehe.
        Einschalthoehe_slide.Value = 25

        Taster1_vorhanden = 1
        Taster2_vorhanden = 1
        Taster_links_chk.Checked = True
        Taster_rechts_chk.Checked = True

        Taster_aussen_1_lbl.Visible = 0
        Taster_aussen_2_lbl.Visible = 0

        'LED auf LOW setzen
        Betriebsmeld_1_LEDarray.SetValues(LED_Betriebsmeld_1_array)
        Betriebsmeld_2_LEDarray.SetValues(LED_Betriebsmeld_2_array)

        Einschalthoehe_slide.Enabled = 0
        Ausschalthoehe_slide.Enabled = 0

        'min Max auf Offset oben und unten setzen
        offset_oben_edit.Minimum = 0
        ' offset_unten_edit is capped at 5, so offset_unten derived below is at most 500.
        offset_unten_edit.Maximum = 5
        offset_oben_edit.Enabled = 0
        offset_unten_edit.Enabled = 0

        'neue Minimumwerte einstellen
        offset_oben = offset_oben_edit.Value * 100
        ' The offsets are scaled by 100 and later split into a high and a low byte. For example, 3
        ' gives 300, which is sent as 300\256 = 1 and 300 - 256 = 44.
        offset_unten = offset_unten_edit.Value * 100

        ' The item order fixes each entry's index, and index 0 "aus" is preselected.
        Last_combo.Items.Add("aus")
        Last_combo.Items.Add("Schalter (Allrad)")
        Last_combo.Items.Add("Taster (Differential)")
        Last_combo.Items.Add("CYNOTEC aktiv")
        Last_combo.Items.Add("Höhen- Tiefenbegrenzung")
        Last_combo.SelectedIndex = 0

        Load_group.Enabled = 0
        ZW_Hubhoehe_btn.Enabled = False
        Ventil_Einzeit_edit.Visible = 0

    End Sub

#End Region

#Region "USB Messages"

    'USB Nachricht senden
    Private Sub Send_USB_Message(ByVal Befehl As Byte)
        ' BufferSize is set to 32 only here. The other senders rely on it already holding its
        ' value.
        BufferSize = 32

        ' Command &H1 sets one header byte and &H2 sets two. &H3 and &H4 share the first two bytes
        ' and differ only in byte 2 (1 or 2). Any other value leaves Buffer as it is but still
        ' sends it.
        Select Case Befehl

            Case &H1

                Buffer(0) = "&H" & Hex(&H41)

            Case &H2

                Buffer(0) = "&H" & Hex(&H50)
                Buffer(1) = "&H" & Hex(&H4C)
            Case &H3

                Buffer(0) = "&H" & Hex(&H45)
                Buffer(1) = "&H" & Hex(&H4C)
                Buffer(2) = &H1

            Case &H4
                Buffer(0) = "&H" & Hex(&H45)
                Buffer(1) = "&H" & Hex(&H4C)
                Buffer(2) = &H2
        End Select
        ' The frame goes out with whatever else Buffer still contains from earlier messages.
        HIDComm1.WriteTo(Buffer, BufferSize)

    End Sub
    Private Sub Grundeinstellung_USB_Message()


        ' First frame, header &H88 &H90 &H92. Bytes 3, 4 and 14 to 19 are not set and keep their
        ' previous contents.
        Buffer(0) = "&H88"          'Befehlscode f?r Grundeinstellungen ?ndern
        Buffer(1) = "&H90"
        Buffer(2) = "&H92"


        Buffer(5) = Einschalthoehe          'Einschalth?he
        Buffer(6) = Ausschalthoehe          'Ausschalth?he
        Buffer(7) = Taster1_vorhanden       'Tastencodierung 
        Buffer(8) = Taster2_vorhanden
        Buffer(9) = Winkelgeber_aktiv       'Winkelgeber Offset  unten  16 Bit Gr??e
        ' Each 16-bit value is split as high = value \ 256 and low = value - high * 256.
        Buffer(10) = offset_unten \ 256
        Buffer(11) = offset_unten - Buffer(10) * 256
        Buffer(12) = offset_oben \ 256      'Winkelgeber Offset  oben
        Buffer(13) = offset_oben - Buffer(12) * 256

        Buffer(20) = Betriebssek_txt.Text            'Betriebsstundenz?hler Sekunden
        Buffer(21) = Betriebsmin_txt.Text            'Betriebsstundenz?hler Minuten
        ' The hours text is converted to a number before the split. For example, 1000 gives 3 and
        ' 232.
        Buffer(22) = Betriebsstd_txt.Text \ 256      'Betriebsstundenz?hler Stunden
        Buffer(23) = Betriebsstd_txt.Text - Buffer(22) * 256
        Buffer(24) = Tag_txt.Text
        Buffer(25) = Monat_txt.Text
        Buffer(26) = Jahr_txt.Text \ 256
        Buffer(27) = Jahr_txt.Text - Buffer(26) * 256
        ' With the serial number preset to 100 at load, this gives high 0 and low 100.
        Buffer(28) = Seriennummer_edit.Value \ 256              'Seriennummer Schl?ssel
        Buffer(29) = Seriennummer_edit.Value - Buffer(28) * 256
        Buffer(30) = Hardwareversion_edit.Value \ 256           'Hardwareversionnummer
        Buffer(31) = Hardwareversion_edit.Value - Buffer(30) * 256
        HIDComm1.WriteTo(Buffer, BufferSize)

        'Grundeinstellungen Ltungsb

        Buffer(0) = "&H88"          'Befehlscode f?r Grundeinstellungen ?ndern
        ' Second frame, same Buffer, third header byte &H93. It overwrites only bytes 5 to 20, 27
        ' and 28. Bytes 21 to 26 and 29 to 31 still carry the time, date, serial and hardware
        ' values from the first frame.
        Buffer(1) = "&H90"
        Buffer(2) = "&H93"
        ' Each enable flag is reduced to 0 or 1, and the function code follows it in the next
        ' byte.
        If Load_enable(1) = 0 Then
            Buffer(5) = 0
        Else
            Buffer(5) = 1
        End If
        Buffer(6) = Load_function(1)
        If Load_enable(2) = 0 Then
            Buffer(7) = 0
        Else
            Buffer(7) = 1
        End If
        Buffer(8) = Load_function(2)
        If Load_enable(3) = 0 Then
            Buffer(9) = 0
        Else
            Buffer(9) = 1
        End If
        Buffer(10) = Load_function(3)
        If Load_enable(4) = 0 Then
            Buffer(11) = 0
        Else
            Buffer(11) = 1
        End If
        Buffer(12) = Load_function(4)
        Buffer(13) = Hoehenueberwachung
        ' The byte is 0 if any of the four load functions equals 4, otherwise 1.
        If Load_function(1) = 4 Or Load_function(2) = 4 Or Load_function(3) = 4 Or Load_function(4) = 4 Then Buffer(14) = 0 Else Buffer(14) = &H1
        Buffer(15) = hoehe_Kraftheber_oben
        Buffer(16) = hoehe_Kraftheber_unten
        ' The valve time is converted to thousandths and split into two bytes. For example, 1.5
        ' gives 1500, sent as 5 and 220.
        Buffer(17) = (Ventil_Einzeit_edit.Value * 1000) \ 256
        Buffer(18) = Ventil_Einzeit_edit.Value * 1000 - Buffer(17) * 256

        ' Digital is tested last, so it wins if both are checked. If neither is checked, the
        ' previous Frequenzmessung_enable value is sent.
        If Speed_CAN.Checked Then Frequenzmessung_enable = 0
        If Speed_digital.Checked Then Frequenzmessung_enable = 1
        Buffer(19) = Frequenzmessung_enable  ' Freqenzmessung eingeschaltet  0:deaktiviert

        Buffer(20) = 1      ' Mindestdauer This SCT must transmitted with value 1, otherwise the software can´t put into operation
        ' The factor is scaled by 100 into a single byte. For example, 1.25 gives 125.
        Buffer(27) = Geschwindigkeit_Faktor_edit.Value * 100
        If JD_6000_opt.Checked Then
            Buffer(28) = 1
        Else
            Buffer(28) = 0
        End If

        HIDComm1.WriteTo(Buffer, BufferSize)

    End Sub

    'Benutzereinstellungen vom Benutzer ge?ndert
    'anhang der Subroutine erkennen,welche Werte gesendet und welcher Buffer benutzt werden?
    'Bufferteile nur senden,wenn in der subroutine ge?ndert (hei?t nicht immer alles senden)
    Sub Benutzereinstellungen_veraendert(ByVal Werte_uebernehmen As Byte)

        ' Errors are ignored, so a failing conversion or write does not stop the form.
        On Error Resume Next

        ' Nothing is sent until the base values have been received.
        If Grundwerte_empfangen Then

            Buffer(0) = "&HB1"          'Befehlscode f?r Grundeinstellungen ?ndern
            Buffer(1) = "&HB3"
            Buffer(2) = "&HB5"
            Buffer(5) = Einschalthoehe
            Buffer(6) = Ausschalthoehe
            ' This byte carries the caller's argument unchanged.
            Buffer(7) = Werte_uebernehmen
            Buffer(8) = Winkelgeber_aktiv       'Winkelgeber aktiv
            If JD_6000_opt.Checked Then
                Buffer(9) = 1
            Else
                Buffer(9) = 0
            End If
            ' Same 16-bit high and low split as in the base-settings frame.
            Buffer(10) = offset_unten \ 256
            Buffer(11) = offset_unten - Buffer(10) * 256
            Buffer(12) = offset_oben \ 256      'Winkelgeber Offset  oben
            Buffer(13) = offset_oben - Buffer(12) * 256
            Buffer(14) = Taster1_vorhanden       'Tastencodierung 
            Buffer(15) = Taster2_vorhanden
            If Load_enable(1) = 0 Then Buffer(16) = 0 Else Buffer(16) = 1
            Buffer(17) = Load_function(1)
            If Load_enable(2) = 0 Then Buffer(18) = 0 Else Buffer(18) = 1
            Buffer(19) = Load_function(2)
            If Load_enable(3) = 0 Then Buffer(20) = 0 Else Buffer(20) = 1
            Buffer(21) = Load_function(3)
            If Load_enable(4) = 0 Then Buffer(22) = 0 Else Buffer(22) = 1
            Buffer(23) = Load_function(4)
            Buffer(24) = hoehe_Kraftheber_oben
            Buffer(25) = hoehe_Kraftheber_unten
            Buffer(26) = (Ventil_Einzeit_edit.Value * 1000) \ 256
            Buffer(27) = Ventil_Einzeit_edit.Value * 1000 - Buffer(26) * 256
            Buffer(28) = Hoehenueberwachung

            ' Same rule as byte 14 of the second base-settings frame, here placed in byte 29.
            If Load_function(1) = 4 Or Load_function(2) = 4 Or Load_function(3) = 4 Or Load_function(4) = 4 Then Buffer(29) = 0 Else Buffer(29) = &H1

            Buffer(30) = Geschwindigkeit_Faktor_edit.Value * 100

            If Speed_CAN.Checked Then Frequenzmessung_enable = 0
            If Speed_digital.Checked Then Frequenzmessung_enable = 1
            Buffer(31) = Frequenzmessung_enable ' Freqenzmessung eingeschaltet  0:deaktiviert 

            HIDComm1.WriteTo(Buffer, BufferSize)
        End If

    End Sub

    'Fehlerspeicher lˆschen
    Public Sub Fehlerspeicher_loeschen()

        Buffer(0) = "&HA0"
        Buffer(1) = "&HA2"
        Buffer(2) = "&HA4"       'Befehlscode

        ' The Master_loeschen_chk state on the error form decides between the two byte patterns.
        ' Byte 3 is not set here.
        If Error_form.Master_loeschen_chk.Checked Then
            Buffer(4) = "&HAB"
            Buffer(5) = "&HFF"     'Master löschen
        Else
            Buffer(4) = 0        'alle Fehlerlogs löschen
            Buffer(5) = 0
        End If

        HIDComm1.WriteTo(Buffer, BufferSize)

    End Sub

    ''' <summary>
    ''' Sends the current output variables as one frame. Bytes 2 and 3 keep their previous contents.
    ''' </summary>
    Public Sub Manuelle_steuerung()

        Buffer(0) = "&H" & Hex(&H4D)
        Buffer(1) = "&H" & Hex(&H53)

        'manuelles heben senken
        Buffer(4) = Last1_out
        Buffer(5) = Last2_out
        Buffer(6) = Last3_out
        Buffer(7) = Last4_out
        Buffer(8) = PTO_out
        Buffer(9) = Hupe_out

        Buffer(10) = LED1_out
        Buffer(11) = LED2_out
        Buffer(12) = 0  'LED3  muss immmer 0 enthalten, sonst geht der Bl?tzevorgang nicht
        Buffer(13) = 0  'LED4 Blinkvorgang

        HIDComm1.WriteTo(Buffer, BufferSize)

    End Sub

#End Region

#Region "HIDComm Events"
    'USB-Verbindung erfolgreich aufgebaut
    Private Sub HIDComm1_ConnectSuccess(ByVal sender As System.Object, ByVal e As AxVBHIDComm.__HIDComm_ConnectSuccessEvent) Handles HIDComm1.ConnectSuccess

        Dim name As String

        ' The product string reported by the device is cut to its first 12 characters for the
        ' status text.
        name = HIDComm1.get_MatchProduct()
        name = Microsoft.VisualBasic.Left(name, 12)         'In Abh?ngigkeit des Boards CYNOTEC - Diagnose
        ToolStrip_lbl.Text = "Kontaktiert zu " + name       ' Board Name anzeigen

        Benutzereinstellungen_btn.Enabled = 1
        Fehlerspeicher_btn.Enabled = 1
        ' The base-settings button is enabled only for a superuser. Winkelgeber_group stays
        ' disabled on connect.
        If Superuser Then Grundeinstellung_btn.Enabled = 1
        Einschalthoehe_slide.Enabled = 1
        Ausschalthoehe_slide.Enabled = 1
        akt_hoehe_lbl.Enabled = 1
        Hoehe_akt_tnk.Enabled = 1
        offset_oben_edit.Enabled = 1
        offset_unten_edit.Enabled = 1
        USB_Timer.Enabled = 1               'Timer enable
        Load_group.Enabled = 1
        ' Requests the base values before USB_connected is set.
        Grundwerte()                        'Grundwerte erfragen
        USB_connected = 1
        USB_connect_btn.Text = "USB &Disconnect"

    End Sub

    'USB-Verbindung getrennt
    Private Sub HIDComm1_Disconnected(ByVal sender As System.Object, ByVal e As AxVBHIDComm.__HIDComm_DisconnectedEvent) Handles HIDComm1.Disconnected

        ' Resets the same controls and LED arrays as the manual disconnect, but the gauges keep
        ' their last values.
        Grundeinstellung_btn.Enabled = 0
        Fehlerspeicher_btn.Enabled = 0
        Winkelgeber_group.Enabled = 0
        Einschalthoehe_slide.Enabled = 0
        Ausschalthoehe_slide.Enabled = 0
        ' Resetting USB_connected makes the next button click try to connect again.
        ToolStrip_lbl.Text = "USB-Verbindung wurde unterbrochen!!! Bitte USB Kabel prüfen oder Zündung einschalten!!!"
        USB_Timer.Enabled = 0
        Error_Timer.Enabled = 0
        USB_connected = 0
        Load_group.Enabled = 0
        ZW_Hubhoehe_btn.Enabled = False

        USB_connect_btn.Text = "USB &Connect"

        Dim i As Integer
        For i = 0 To 4
            LED_Betriebsmeld_1_array(i) = 0
        Next
        Benutzereinstellungen_btn.Enabled = False

        For i = 0 To UBound(LED_Betriebsmeld_2_array)
            LED_Betriebsmeld_2_array(i) = 0
        Next

        Betriebsmeld_1_LEDarray.SetValues(LED_Betriebsmeld_1_array)
        Betriebsmeld_2_LEDarray.SetValues(LED_Betriebsmeld_2_array)


    End Sub
#End Region

#Region "Subs"

    'Grundwerte erfragen,Grundeinstellung ubertragen
    Private Sub Grundwerte()
        ' Sends command &H2 and reads straight afterwards. The value returned by ReadFrom(63) is
        ' stored in Readbyte.
        Send_USB_Message(&H2)
        Readbyte = HIDComm1.ReadFrom(63)
    End Sub

    'Oberfläche reduzieren: die Grundeinstellungen sind nur für den Superuser
    Private Sub Oberflaeche_reduzieren()
        ' Hides the base-setting button and the serial, hardware, date and operating-hours fields,
        ' together with their labels.
        Grundeinstellung_btn.Visible = False
        Seriennummer_edit.Visible = False
        Hardwareversion_edit.Visible = False
        Tag_txt.Visible = False
        Monat_txt.Visible = False
        Jahr_txt.Visible = False
        Datum_heute_chk.Visible = False
        Betriebsstd_txt.Visible = False
        Betriebsmin_txt.Visible = False
        Betriebssek_txt.Visible = False
        Betriebsstd_null_chk.Visible = False
        Label15.Visible = False
        Label16.Visible = False
        Label19.Visible = False
        Label20.Visible = False
        Label25.Visible = False
        Label26.Visible = False
        Label29.Visible = False
    End Sub

#End Region

End Class
