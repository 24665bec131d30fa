' Drives the main form from a USB HID link to a control unit and turns UI edits into shared
' fields. USB_Timer_Tick sends a request on every tick, reads one report and dispatches on byte 0:
' 0 is live operating data for the gauges and LEDs, 1 is the stored base settings, and 2 and 3 are
' the two halves of the error memory. The slide, radio, checkbox and combo handlers write their
' values into form-level fields such as Einschalthoehe, Load_enable and Frequenzmessung_enable.
' Most of them then call Benutzereinstellungen_veraendert or Manuelle_steuerung. The flag
' slide_select_ZW decides whether the two height slides edit the PTO heights or the hitch limits,
' so it must be set before slide values are assigned.
Imports NationalInstruments
Imports NationalInstruments.UI
Imports NationalInstruments.UI.WindowsForms

Partial Public Class Main_form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Polls once per tick and parses whatever report comes back. On Error Resume Next lets a bad
    ''' index or conversion skip that one statement while the remaining fields still update.
    ''' </summary>
    Private Sub USB_Timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles USB_Timer.Tick
        'V2.0.0
        On Error Resume Next
        Dim i, j As Integer

        ' Request 1 goes out on every tick, whatever the previous reply was, so the report read
        ' below may answer this request or an earlier one such as 3 or 4.
        Send_USB_Message(1)
        Readbyte = HIDComm1.ReadFrom(63)
        ' Kind 0 is live operating data. Multi-byte values are big-endian pairs, high byte times
        ' 256 plus low byte.
        If Readbyte(0) = 0 Then 'Betriebsabfrage Byte 0
            'Datenbytes einlesen, Betriebsdaten an Anzeige senden
            If (Readbyte(28) < 5) Then LED_Betriebsmeld_1_array(0) = CBool(Readbyte(28) - 1)
            If (Readbyte(29) < 5) Then LED_Betriebsmeld_1_array(1) = CBool(Readbyte(29))
            If (Readbyte(27) < 5) Then LED_Betriebsmeld_1_array(2) = CBool(Readbyte(27) - 1)
            If (Readbyte(38) < 5) Then LED_Betriebsmeld_1_array(3) = CBool(Readbyte(38))
            If (Readbyte(43) < 5) Then LED_Betriebsmeld_1_array(4) = CBool(Readbyte(43))
            ' The LED array controls are updated from the whole Boolean arrays in one call, after
            ' each array has been filled.
            Betriebsmeld_1_LEDarray.SetValues(LED_Betriebsmeld_1_array)
            '
            If (Readbyte(30) < 5) Then LED_Betriebsmeld_2_array(0) = CBool(Readbyte(30) - 1)
            If (Readbyte(31) < 5) Then LED_Betriebsmeld_2_array(1) = CBool(Readbyte(31) - 1)
            If (Readbyte(25) < 5) Then LED_Betriebsmeld_2_array(2) = CBool(Readbyte(25) - 1)
            If (Readbyte(26) < 5) Then LED_Betriebsmeld_2_array(3) = CBool(Readbyte(26) - 1)
            Betriebsmeld_2_LEDarray.SetValues(LED_Betriebsmeld_2_array)
            ' The tank shows lift height in percent, and akt_Hubhoehe keeps a byte copy taken from
            ' the gauge rather than from the raw byte.
            Hoehe_akt_tnk.Value = Readbyte(34) '0-100%
            akt_Hubhoehe = CByte(Hoehe_akt_tnk.Value)
            akt_hoehe_lbl.Text = Readbyte(34) & " %"
            ' Custom division 0 marks the PTO on and off heights, and division 1 marks the hitch
            ' limits (byte 47 on the lower slide, byte 46 on the upper one).
            Einschalthoehe_slide.CustomDivisions(0).Value = Readbyte(41)
            Ausschalthoehe_slide.CustomDivisions(0).Value = Readbyte(42)
            Einschalthoehe_slide.CustomDivisions(1).Value = Readbyte(47)
            Ausschalthoehe_slide.CustomDivisions(1).Value = Readbyte(46)
            ' Bytes 32 and 33 give thousandths: 0x27, 0x10 is 39*256+16 = 10000, which shows as
            ' 10.000.
            Geschwindigkeit_gauge.Value = (Readbyte(32) * 256 + Readbyte(33)) / 1000 '0.000-100.000mph
            ZW_Drehzahl_gauge.Value = Readbyte(36) * 256 + Readbyte(37) '0-5000rpm
            ' Byte 35 is matched against four fixed codes, and any other value shows ERROR.
            Select Case Readbyte(35)
                Case 196
                    Fahrtrichtung_akt_lbl.Text = "Neutral"
                Case 234
                    Fahrtrichtung_akt_lbl.Text = "Parkpos"
                Case 208
                    Fahrtrichtung_akt_lbl.Text = "Vorwärts"
                Case 193
                    Fahrtrichtung_akt_lbl.Text = "Rückwärts"
                Case Else
                    Fahrtrichtung_akt_lbl.Text = "ERROR"
            End Select
            ' The supply voltages are in hundredths of a volt: bytes 4 and 176 give 4*256+176 =
            ' 1200, so 12.00 V.
            Spg_3V3_gauge.Value = (Readbyte(15) * 256 + Readbyte(16)) / 100 'V
            Spg_5V_gauge.Value = (Readbyte(13) * 256 + Readbyte(14)) / 100 'V
            Spg_12V_gauge.Value = (Readbyte(11) * 256 + Readbyte(12)) / 100 'V
            Poti_gauge.Value = (Readbyte(21) * 256 + Readbyte(22)) / 100 'V

            'Also updating the gauge on the other form
            Kalibrieren_form.Poti_spg_gauge.Value = (Readbyte(21) * 256 + Readbyte(22)) / 100

            ' Bytes 30, 31 and 25 to 28 are the same raw bytes that drove the LEDs above, now
            ' turned into text and colours by Taster_Status and Taster_Stat_Farbe.
            Status_Tast_heb_lbl.Text = Taster_Status(Readbyte(30))
            Status_Tast_senk_lbl.Text = Taster_Status(Readbyte(31))
            Status_Tast_1_lbl.Text = Taster_Status(Readbyte(25))
            Taster_aussen_1_lbl.ForeColor = Taster_Stat_Farbe(Readbyte(25))
            Status_Tast_2_lbl.Text = Taster_Status(Readbyte(26))
            Taster_aussen_2_lbl.ForeColor = Taster_Stat_Farbe(Readbyte(26)) 'Sofort-AUS
            Status_ZW_Schalt_lbl.Text = Taster_Status(Readbyte(27))
            Schalter_ZW_lbl.ForeColor = Taster_Stat_Farbe(Readbyte(27)) 'Sofort-AUS
            Status_Tast_CYNOTEC_lbl.Text = Taster_Status(Readbyte(28))
            Schnellaushub_gauge.Value = (Readbyte(44) * 256 + Readbyte(45)) / 100 'A
            Spg_NO_gauge.Value = (Readbyte(17) * 256 + Readbyte(18)) / 100 'V
            Spg_NC_gauge.Value = (Readbyte(19) * 256 + Readbyte(20)) / 100 'V
            Spulenspg_gauge.Value = (Readbyte(23) * 256 + Readbyte(24)) / 100 'V
            ' The four load currents are in hundredths of an ampere, in consecutive byte pairs 3/4
            ' to 9/10.
            I1_gauge.Value = (Readbyte(3) * 256 + Readbyte(4)) / 100 'A
            I2_gauge.Value = (Readbyte(5) * 256 + Readbyte(6)) / 100 'A
            I3_gauge.Value = (Readbyte(7) * 256 + Readbyte(8)) / 100 'A
            I4_gauge.Value = (Readbyte(9) * 256 + Readbyte(10)) / 100 'A
        End If

        ' Kind 1 carries the stored base settings and fills the configuration controls once per
        ' reply.
        If Readbyte(0) = 1 Then 'Grundwerte anfordern
            ' Set before any slide value is assigned, so that any AfterChangeValue these
            ' assignments raise takes the PTO branch and not the hitch branch.
            slide_select_ZW = True

            Einschalthoehe_slide.Value = Readbyte(3)
            Ausschalthoehe_slide.Value = Readbyte(4)
            ' Bytes 5 and 6 set the checkboxes directly and do not raise Click, so the wiring
            ' warning in Taster_links_chk_Click is not shown here.
            Taster_links_chk.Checked = CBool(Readbyte(5))
            Taster_rechts_chk.Checked = CBool(Readbyte(6))
            Winkelgeber_aktiv = Readbyte(7) '0 = Winkelgeber aus / 1 = Winkelgeber an
            Betriebssek_txt.Text = Readbyte(8) 'Sekunden (0-59)
            Betriebsmin_txt.Text = Readbyte(9) 'Minuten (0-59)
            ' Operating hours span two bytes, up to 65535, while seconds and minutes use one byte
            ' each.
            Betriebsstd_txt.Text = Readbyte(10) * 256 + Readbyte(11) 'Stunden (0-65535)

            Seriennummer_edit.Value = Readbyte(12) * 256 + Readbyte(13) '"Serial number"
            Seriennummer = Readbyte(12) * 256 + Readbyte(13)
            Tag_txt.Text = Readbyte(14)
            Monat_txt.Text = Readbyte(15)
            Jahr_txt.Text = Readbyte(16) * 256 + Readbyte(17)

            ' The version number is built as high byte plus low byte over 100: bytes 0 and 105
            ' give 1.05. It is then formatted with two decimals, and a locale comma is replaced by
            ' a dot.
            Hardwareversion = CStr(Readbyte(18) * 256 + (Readbyte(19) / 100))
            Hardwareversion = Format(CDbl(Hardwareversion), "#.00")
            Hardwareversion = Replace(Hardwareversion, ",", ".")
            Hardwareversion_edit.Value = Hardwareversion

            ' The angle offsets are stored in hundredths, so 1234 shows as 12.34. The edit
            ' handlers multiply by 100 again when the user changes them.
            offset_Winkel_unten = Readbyte(20) * 256 + Readbyte(21)
            offset_Winkel_oben = Readbyte(22) * 256 + Readbyte(23)


            offset_unten_edit.Value = offset_Winkel_unten / 100
            offset_oben_edit.Value = offset_Winkel_oben / 100


            Softwareversion = CStr(Readbyte(24) * 256 + Readbyte(25) / 100)

            ' Load slots 1 to 4 each take an enable byte and a function byte, from byte pairs
            ' 26/27 to 32/33.
            Load_enable(1) = CBool(Readbyte(26))
            Load_function(1) = Readbyte(27)
            Load_enable(2) = CBool(Readbyte(28))
            Load_function(2) = Readbyte(29)
            Load_enable(3) = CBool(Readbyte(30))
            Load_function(3) = Readbyte(31)
            Load_enable(4) = CBool(Readbyte(32))
            Load_function(4) = Readbyte(33)

            ' Byte 41 is the upper hitch limit and byte 42 the lower one. They are kept in fields
            ' so the slides can switch to them later.
            hoehe_Kraftheber_oben = Readbyte(41)
            hoehe_Kraftheber_unten = Readbyte(42)

            ' Only 0 or 1 in byte 34 changes the height-monitoring radios, and any other value
            ' leaves them as they were.
            If Readbyte(34) = 0 Then
                hoehenueberwachung_aktiv.Checked = False
                hoehenueberwachung_not_aktiv.Checked = True
                ZW_Hubhoehe_btn.Enabled = False
            End If
            If Readbyte(34) = 1 Then
                hoehenueberwachung_aktiv.Checked = True
                hoehenueberwachung_not_aktiv.Checked = False
                ZW_Hubhoehe_btn.Enabled = True

                ZW_Hubhoehe_btn.Text = "Kraftheber"
                Einschalthoehe_slide.Caption = "Zapfwellen Einschalthöhe"
                Ausschalthoehe_slide.Caption = "Zapfwellen Ausschalthöhe"
                slide_select_ZW = True
                ' The slides are restored from the Einschalthoehe and Ausschalthoehe fields, not
                ' from bytes 3 and 4, and the markers are rebuilt from the same fields.
                Einschalthoehe_slide.Value = Einschalthoehe 'Höhenarray einles
                Ausschalthoehe_slide.Value = Ausschalthoehe
                Einschalthoehe_slide.CustomDivisions(0).Value = Einschalthoehe
                Ausschalthoehe_slide.CustomDivisions(0).Value = Ausschalthoehe
                Einschalthoehe_slide.CustomDivisions(1).Value = hoehe_Kraftheber_unten
                Ausschalthoehe_slide.CustomDivisions(1).Value = hoehe_Kraftheber_oben
            End If

            ' Only 0 or 1 in byte 35 updates the flag, to all bits clear or all bits set.
            If Readbyte(35) = 0 Then CAN_Ventile_aktiv = &H0
            If Readbyte(35) = 1 Then CAN_Ventile_aktiv = &HFF


            Ventil_Einzeit_edit.Value = (Readbyte(36) * 256 + Readbyte(37)) / 1000
            Frequenzmessung_enable = Readbyte(38) '0=CAN, 1=Digital
            ' Setting one radio raises its CheckedChanged, which writes the same value into
            ' Frequenzmessung_enable again, so the two stay consistent.
            If Frequenzmessung_enable = 0 Then
                Speed_CAN.Checked = True
            Else
                Speed_digital.Checked = True
            End If
            ' Byte 39 over 100 gives a factor from 0.00 to 2.55, so 100 becomes 1.00.
            Geschwindigkeit_Faktor_edit.Value = Readbyte(39) / 100 '0-255

            ' Zero selects JD_6020_opt, and any non-zero byte selects JD_6000_opt.
            If Readbyte(40) = 0 Then
                JD_6000_opt.Checked = False
                JD_6020_opt.Checked = True
            Else
                JD_6000_opt.Checked = True
                JD_6020_opt.Checked = False
            End If

            'Software version number formatieren
            Softwareversion = Format(CDbl(Softwareversion), "#.00")
            Softwareversion = Replace(Softwareversion, ",", ".")
            Softwareversion_txt.Text = Softwareversion

            ' Values other than 0 and 1 leave the radios and the group unchanged.
            If Winkelgeber_aktiv = 0 Then
                Winkel1.Checked = True 'Winkel1_CheckedChanged
                Winkel2.Checked = False
                Winkelgeber_group.Enabled = False 'Winkelgeberiste deaktiviert
            ElseIf Winkelgeber_aktiv = 1 Then
                Winkel1.Checked = False
                Winkel2.Checked = True 'Winkel2_CheckedChanged
                Winkelgeber_group.Enabled = True 'Winkelgeberistaktiviert
            End If

            ' If Last1_chk is already checked, its CheckedChanged does not fire, so the combo is
            ' set explicitly below. Setting SelectedIndex raises Last_combo_SelectedIndexChanged,
            ' which writes the slot back.
            Last1_chk.Checked = True

            If Not Load_enable(1) Then
                Last_combo.SelectedIndex = 0
            Else
                Last_combo.SelectedIndex = Load_function(1)
            End If

            ' The sum of the two button bytes (0, 1 or 2) sizes the LED array to 2, 3 or 4
            ' elements and shows the matching outer button labels. Sums above 2 change nothing.
            Select Case Readbyte(5) + Readbyte(6)
                Case 0
                    LED_Betriebsmeld_2_array = New Boolean(1) {}
                    Taster_aussen_1_lbl.Visible = False
                    Taster_aussen_2_lbl.Visible = False
                Case 1
                    LED_Betriebsmeld_2_array = New Boolean(2) {}
                    Taster_aussen_1_lbl.Visible = True
                    Taster_aussen_2_lbl.Visible = False
                Case 2
                    LED_Betriebsmeld_2_array = New Boolean(3) {}
                    Taster_aussen_1_lbl.Visible = True
                    Taster_aussen_2_lbl.Visible = True
            End Select


            ' Raised only after every field above has been written, so code that checks it sees
            ' complete base settings.
            Grundwerte_empfangen = True

        End If

        ' Kind 2 holds error entries 1 to 18, three bytes each for down, up and after. Entry j,
        ' column i is byte j*3+1+i, so j=1, i=1 is byte 5 and j=18, i=3 is byte 58.
        If Readbyte(0) = 2 Then 'Fehler 1-18
            For i = 1 To 3 'Byte's auslesen der zugehörigen Fehlermeldung (down=1;up=2,after=3)
                For j = 1 To 18
                    Fehlerspeicher(j, i) = Readbyte(j * 3 + 1 + i)
                Next
            Next
            ' Asks for the second block. Its reply is handled when a later read returns kind 3.
            Send_USB_Message(4) 'Abfrage Fehler 19-23
        End If

        If Readbyte(0) = 3 Then 'Fehler 19-23
            For i = 1 To 3 'Byte's auslesen der zugehörigen Fehlermeldung (down=1;up=2,after=3)
                For j = 1 To 5
                    ' j from 1 to 5 fills entries 19 to 23 from bytes 5 to 19.
                    Fehlerspeicher(j + 18, i) = Readbyte(j * 3 + 1 + i)
                Next
            Next
        End If

    End Sub

    ''' <summary>
    ''' Both timers run on the UI thread, so no USB_Timer_Tick read happens between this request and
    ''' the call to Fehler_html_schreiben below.
    ''' </summary>
    Private Sub Error_Timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Error_Timer.Tick
        Send_USB_Message(3)
        Fehler_html_schreiben()
    End Sub


    Private Sub offset_oben_edit_ValueChanged(ByVal sender As Object, ByVal e As AxCWUIControlsLib._DCWNumEditEvents_ValueChangedEvent) Handles offset_oben_edit.ValueChanged
        ' Scales the shown value back to hundredths, so 12.34 becomes 1234, the inverse of the
        ' division in the base-settings parse.
        offset_oben = offset_oben_edit.Value * 100 'ASCII-Factor =100
        Benutzereinstellungen_veraendert(0)
    End Sub

    Private Sub offset_unten_edit_ValueChanged(ByVal sender As Object, ByVal e As AxCWUIControlsLib._DCWNumEditEvents_ValueChangedEvent) Handles offset_unten_edit.ValueChanged
        offset_unten = offset_unten_edit.Value * 100 'ASCII-Factor =100
        Benutzereinstellungen_veraendert(0)
    End Sub



    ''' <summary>
    ''' In PTO mode the on-height is capped at 90 so the off-height can stay at least 10 above it.
    ''' With on at 85 and off at 90, off is pushed to 95. Hitch mode keeps the same gap but has no
    ''' cap.
    ''' </summary>
    Private Sub Einschalthoehe_slide_AfterChangeValue(ByVal sender As Object, ByVal e As NationalInstruments.UI.AfterChangeNumericValueEventArgs) Handles Einschalthoehe_slide.AfterChangeValue
        On Error Resume Next
        If slide_select_ZW = True Then
            If Einschalthoehe_slide.Value >= 90 Then
                Einschalthoehe_slide.Value = 90
            End If
            ' Assigning the other slide may raise its own handler, which re-checks the 10-point
            ' gap from the other side.
            If Ausschalthoehe_slide.Value <= Einschalthoehe_slide.Value + 10 Then
                Ausschalthoehe_slide.Value = Einschalthoehe_slide.Value + 10
            End If
            ' The value is stored only in the field for the active mode, so PTO heights and hitch
            ' limits never overwrite each other.
            Einschalthoehe = Einschalthoehe_slide.Value
        Else
            If Ausschalthoehe_slide.Value <= Einschalthoehe_slide.Value + 10 Then
                Ausschalthoehe_slide.Value = Einschalthoehe_slide.Value + 10
            End If
            hoehe_Kraftheber_unten = Einschalthoehe_slide.Value
        End If
        Benutzereinstellungen_veraendert(0)
    End Sub

    ''' <summary>
    ''' Mirror of the lower-slide rule: in PTO mode the off-height is at least 10, and the on-height
    ''' is pulled down to 10 below it. With off at 40 and on at 35, on becomes 30.
    ''' </summary>
    Private Sub Ausschalthoehe_slide_AfterChangeValue(ByVal sender As Object, ByVal e As NationalInstruments.UI.AfterChangeNumericValueEventArgs) Handles Ausschalthoehe_slide.AfterChangeValue
        On Error Resume Next
        If slide_select_ZW = True Then
            If Ausschalthoehe_slide.Value <= 10 Then
                Ausschalthoehe_slide.Value = 10
            End If
            If Einschalthoehe_slide.Value >= Ausschalthoehe_slide.Value - 10 Then
                Einschalthoehe_slide.Value = Ausschalthoehe_slide.Value - 10
            End If
            Ausschalthoehe = Ausschalthoehe_slide.Value
        Else
            If Einschalthoehe_slide.Value >= Ausschalthoehe_slide.Value - 10 Then
                Einschalthoehe_slide.Value = Ausschalthoehe_slide.Value - 10
            End If
            hoehe_Kraftheber_oben = Ausschalthoehe_slide.Value
        End If
        Benutzereinstellungen_veraendert(0)
    End Sub

    ''' <summary>
    ''' Only the radio that becomes checked acts, so the unchecking event of its partner does not
    ''' undo the setting.
    ''' </summary>
    Private Sub Winkel1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Winkel1.CheckedChanged
        If Winkel1.Checked = True Then
            Winkelgeber_aktiv = 0 'Winkelgeber aus
            Winkelgeber_group.Enabled = False 'Winkelgeberist deaktiviert
        End If
    End Sub

    Private Sub Winkel2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Winkel2.CheckedChanged
        If Winkel2.Checked = True Then
            Winkelgeber_aktiv = 1 'Winkelgeber ein
            Winkelgeber_group.Enabled = True 'Winkelgeberist aktiviert
        End If
    End Sub

    ''' <summary>
    ''' Click fires after the checkbox has toggled, so Checked already holds the new state.
    ''' Superuser skips the warning, and Cancel unchecks the box without raising Click again.
    ''' </summary>
    Private Sub Taster_links_chk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Taster_links_chk.Click
        Dim buttonPressed As Integer
        If Taster_links_chk.Checked = True Then
            Taster1_vorhanden = 1
            If Superuser = False Then
                buttonPressed = MsgBox("ACHTUNG!!! Es darf nur der" & vbCrLf & _
                                       "Zalvovia-electronics Kabelsatz" & vbCrLf & _
                                       "IEVS-100 verwendet werden! Andere Taster" & vbCrLf & _
                                       "können der Elektronik schaden zufügen!!", _
                                       MsgBoxStyle.OkCancel, "WARNUNG!!!")
                If buttonPressed = vbOK Then
                    Taster1_vorhanden = 1
                End If
                If buttonPressed = vbCancel Then
                    Taster1_vorhanden = 0
                    Taster_links_chk.Checked = False
                End If
            End If
        Else
            Taster1_vorhanden = 0
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the left button, for Taster2_vorhanden.
    ''' </summary>
    Private Sub Taster_rechts_chk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Taster_rechts_chk.Click
        Dim buttonPressed As Integer
        If Taster_rechts_chk.Checked = True Then
            Taster2_vorhanden = 1
            If Superuser = False Then
                buttonPressed = MsgBox("ACHTUNG!!! Es darf nur der" & vbCrLf & _
                                       "Zalvovia-electronics Kabelsatz" & vbCrLf & _
                                       "IEVS-100 verwendet werden! Andere Taster" & vbCrLf & _
                                       "können der Elektronik schaden zufügen!!", _
                                       MsgBoxStyle.OkCancel, "WARNUNG!!!")
                If buttonPressed = vbOK Then
                    Taster2_vorhanden = 1
                End If
                If buttonPressed = vbCancel Then
                    Taster2_vorhanden = 0
                    Taster_rechts_chk.Checked = False
                End If
            End If
        Else
            Taster2_vorhanden = 0
        End If
    End Sub

    ''' <summary>
    ''' Unchecking leaves the date fields as they are, so they are filled only on the change to
    ''' checked.
    ''' </summary>
    Private Sub Datum_heute_chk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Datum_heute_chk.CheckedChanged
        If Datum_heute_chk.Checked = True Then
            Tag_txt.Text = DateTime.Now.Day.ToString
            Monat_txt.Text = DateTime.Now.Month.ToString
            Jahr_txt.Text = DateTime.Now.Year.ToString

        End If
    End Sub

    ''' <summary>
    ''' Runs on both check and uncheck, so every toggle zeroes the three counter fields.
    ''' </summary>
    Private Sub Betriebsstd_null_chk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Betriebsstd_null_chk.CheckedChanged
        Betriebssek_txt.Text = "0" 'Sekunden (0-59)
        Betriebsmin_txt.Text = "0" 'Minuten (0-59)
        Betriebsstd_txt.Text = "0" 'Stunden (0-65535)
    End Sub

    ''' <summary>
    ''' The two speed radios each set the flag on both edges, and the last event raised decides the
    ''' stored value.
    ''' </summary>
    Private Sub Speed_CAN_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Speed_CAN.CheckedChanged
        If Speed_CAN.Checked = True Then
            Frequenzmessung_enable = 0
        Else
            Frequenzmessung_enable = 1
        End If
    End Sub

    Private Sub Speed_digital_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Speed_digital.CheckedChanged
        If Speed_digital.Checked = True Then
            Frequenzmessung_enable = 1
        Else
            Frequenzmessung_enable = 0
        End If
    End Sub

    ''' <summary>
    ''' Switching on shows the hitch markers (division 1). Switching off forces the slides back to
    ''' PTO mode with the stored heights and hides those markers.
    ''' </summary>
    Private Sub hoehenueberwachung_aktiv_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hoehenueberwachung_aktiv.CheckedChanged
        On Error Resume Next
        If hoehenueberwachung_aktiv.Checked = True Then
            Hoehenueberwachung = 1
            ZW_Hubhoehe_btn.Enabled = True
            Einschalthoehe_slide.CustomDivisions(1).TickVisible = True
            Ausschalthoehe_slide.CustomDivisions(1).TickVisible = True
        Else
            Hoehenueberwachung = 0
            ZW_Hubhoehe_btn.Enabled = False
            ZW_Hubhoehe_btn.Text = "Kraftheber"
            Einschalthoehe_slide.Caption = "Zapfwellen Einschalthöhe"
            Ausschalthoehe_slide.Caption = "Zapfwellen Ausschalthöhe"
            slide_select_ZW = True
            Einschalthoehe_slide.Value = Einschalthoehe 'Höhenarray einlesen
            Ausschalthoehe_slide.Value = Ausschalthoehe
            Einschalthoehe_slide.CustomDivisions(1).TickVisible = False
            Ausschalthoehe_slide.CustomDivisions(1).TickVisible = False
        End If
        ' With paired radios both handlers fire on one switch, so the change is reported twice.
        Benutzereinstellungen_veraendert(0)
    End Sub

    ''' <summary>
    ''' Partner of the handler above. It does not touch the division ticks, so marker visibility
    ''' follows hoehenueberwachung_aktiv alone.
    ''' </summary>
    Private Sub hoehenueberwachung_not_aktiv_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hoehenueberwachung_not_aktiv.CheckedChanged
        On Error Resume Next
        If hoehenueberwachung_not_aktiv.Checked = True Then
            Hoehenueberwachung = 0
            ZW_Hubhoehe_btn.Enabled = False
            ZW_Hubhoehe_btn.Text = "Kraftheber"
            Einschalthoehe_slide.Caption = "Zapfwellen Einschalthöhe"
            Ausschalthoehe_slide.Caption = "Zapfwellen Ausschalthöhe"
            slide_select_ZW = True
            Einschalthoehe_slide.Value = Einschalthoehe 'Höhenarray einlesen
            Ausschalthoehe_slide.Value = Ausschalthoehe
        Else
            Hoehenueberwachung = 1
            ZW_Hubhoehe_btn.Enabled = True
        End If
        Benutzereinstellungen_veraendert(0)
    End Sub


    Private Sub Error_tracking_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Error_tracking_btn.Click
        Instructions_frm.Show()
    End Sub

    ''' <summary>
    ''' Shows the stored function of load 1 in the shared combo, and index 0 stands for a disabled
    ''' load.
    ''' </summary>
    Private Sub Last1_chk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Last1_chk.CheckedChanged
        On Error Resume Next
        If Last1_chk.Checked = True Then
            If Load_enable(1) = True Then
                Last_combo.SelectedIndex = Load_function(1)
            Else
                Last_combo.SelectedIndex = 0
            End If
        End If
    End Sub

    Private Sub Last2_chk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Last2_chk.CheckedChanged
        On Error Resume Next
        If Last2_chk.Checked = True Then
            If Load_enable(2) = True Then
                Last_combo.SelectedIndex = Load_function(2)
            Else
                Last_combo.SelectedIndex = 0
            End If
        End If
    End Sub

    Private Sub Last3_chk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Last3_chk.CheckedChanged
        On Error Resume Next
        If Last3_chk.Checked = True Then
            If Load_enable(3) = True Then
                Last_combo.SelectedIndex = Load_function(3)
            Else
                Last_combo.SelectedIndex = 0
            End If
        End If
    End Sub

    Private Sub Last4_chk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Last4_chk.CheckedChanged
        On Error Resume Next
        If Last4_chk.Checked = True Then
            If Load_enable(4) = True Then
                Last_combo.SelectedIndex = Load_function(4)
            Else
                Last_combo.SelectedIndex = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writes the combo choice into every load slot whose checkbox is checked. Index 0 disables the
    ''' slot and resets its function to 1, so slot 1 at index 3 stores enable True and function 3.
    ''' </summary>
    Private Sub Last_combo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Last_combo.SelectedIndexChanged
        On Error Resume Next
        If Last1_chk.Checked = True Then
            If Last_combo.SelectedIndex > 0 Then
                Load_enable(1) = True
                Load_function(1) = Last_combo.SelectedIndex
            Else
                Load_enable(1) = False
                Load_function(1) = 1
            End If
        End If

        If Last2_chk.Checked = True Then
            If Last_combo.SelectedIndex > 0 Then
                Load_enable(2) = True
                Load_function(2) = Last_combo.SelectedIndex
            Else
                Load_enable(2) = False
                Load_function(2) = 1
            End If
        End If

        If Last3_chk.Checked = True Then
            If Last_combo.SelectedIndex > 0 Then
                Load_enable(3) = True
                Load_function(3) = Last_combo.SelectedIndex
            Else
                Load_enable(3) = False
                Load_function(3) = 1
            End If
        End If

        If Last4_chk.Checked = True Then
            If Last_combo.SelectedIndex > 0 Then
                Load_enable(4) = True
                Load_function(4) = Last_combo.SelectedIndex
            Else
                Load_enable(4) = False
                Load_function(4) = 1
            End If
        End If
        ' Index 4 is the only choice that shows the valve on-time edit.
        If Last_combo.SelectedIndex = 4 Then
            Ventil_Einzeit_edit.Visible = True
        Else
            Ventil_Einzeit_edit.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Each switch handler maps its state to 0 or 1 and calls Manuelle_steuerung on every change.
    ''' </summary>
    Private Sub PTO_switch_StateChanged(ByVal sender As Object, ByVal e As NationalInstruments.UI.ActionEventArgs) Handles PTO_switch.StateChanged
        If PTO_switch.Value = True Then
            PTO_out = 1
        Else
            PTO_out = 0
        End If
        Manuelle_steuerung()
    End Sub

    Private Sub Last_1_switch_StateChanged(ByVal sender As Object, ByVal e As NationalInstruments.UI.ActionEventArgs) Handles Last_1_switch.StateChanged
        If Last_1_switch.Value = True Then
            Last1_out = 1
        Else
            Last1_out = 0
        End If
        Manuelle_steuerung()
    End Sub

    Private Sub Last_2_switch_StateChanged(ByVal sender As Object, ByVal e As NationalInstruments.UI.ActionEventArgs) Handles Last_2_switch.StateChanged
        If Last_2_switch.Value = True Then
            Last2_out = 1
        Else
            Last2_out = 0
        End If
        Manuelle_steuerung()
    End Sub

    Private Sub Last_3_switch_StateChanged(ByVal sender As Object, ByVal e As NationalInstruments.UI.ActionEventArgs) Handles Last_3_switch.StateChanged
        If Last_3_switch.Value = True Then
            Last3_out = 1
        Else
            Last3_out = 0
        End If
        Manuelle_steuerung()
    End Sub

    Private Sub Last_4_switch_StateChanged(ByVal sender As Object, ByVal e As NationalInstruments.UI.ActionEventArgs) Handles Last_4_switch.StateChanged
        If Last_4_switch.Value = True Then
            Last4_out = 1
        Else
            Last4_out = 0
        End If
        Manuelle_steuerung()
    End Sub

    Private Sub Hupe_switch_StateChanged(ByVal sender As Object, ByVal e As NationalInstruments.UI.ActionEventArgs) Handles Hupe_switch.StateChanged
        If Hupe_switch.Value = True Then
            Hupe_out = 1
        Else
            Hupe_out = 0
        End If
        Manuelle_steuerung()
    End Sub

    Private Sub LED1_switch_StateChanged(ByVal sender As Object, ByVal e As NationalInstruments.UI.ActionEventArgs) Handles LED1_switch.StateChanged
        If LED1_switch.Value = True Then
            LED1_out = 1
        Else
            LED1_out = 0
        End If
        Manuelle_steuerung()
    End Sub

    Private Sub LED2_switch_StateChanged(ByVal sender As Object, ByVal e As NationalInstruments.UI.ActionEventArgs) Handles LED2_switch.StateChanged
        If LED2_switch.Value = True Then
            LED2_out = 1
        Else
            LED2_out = 0
        End If
        Manuelle_steuerung()
    End Sub

    ''' <summary>
    ''' Switches the two slides between the PTO heights and the hitch limits. The button's text
    ''' names the mode the next click leads to.
    ''' </summary>
    Private Sub ZW_Hubhoehe_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZW_Hubhoehe_btn.Click
        On Error Resume Next
        If slide_select_ZW = True Then
            ZW_Hubhoehe_btn.Text = "Zapfwelle"
            Einschalthoehe_slide.Caption = "Kraftheber Tiefenbegrenzung"
            Ausschalthoehe_slide.Caption = "Kraftheber Höhenbegrenzung"
            slide_select_ZW = False
            ' The flag is cleared before these assignments, so any AfterChangeValue they raise
            ' stores into the hitch fields and leaves the PTO heights untouched.
            Einschalthoehe_slide.Value = hoehe_Kraftheber_unten
            Ausschalthoehe_slide.Value = hoehe_Kraftheber_oben
        Else
            ZW_Hubhoehe_btn.Text = "Kraftheber"
            Einschalthoehe_slide.Caption = "Zapfwellen Einschalthöhe"
            Ausschalthoehe_slide.Caption = "Zapfwellen Ausschalthöhe"
            slide_select_ZW = True
            ' Restores the PTO heights after the flag is set back, in the same order as the other
            ' branch.
            Einschalthoehe_slide.Value = Einschalthoehe 'Höhenarray einlesen
            Ausschalthoehe_slide.Value = Ausschalthoehe
        End If
    End Sub

End Class
