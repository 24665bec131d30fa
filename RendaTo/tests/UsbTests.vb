Imports RendaTo

Public Class UsbTests

    ''' <summary>
    ''' Each test starts with this field as Nothing. After it is passed to StartConnected, or set by
    ''' PlugInDevice, the same field names the device that Sent, SetDeviceByte and Directory.Delete
    ''' work on.
    ''' </summary>
    Private device As String

    <Fact>
    Public Sub Connect_enables_the_controls_and_asks_for_the_base_values_and_disconnect_resets()
        ' StartConnected leaves the form connected, so the second click further down is the one
        ' that disconnects.
        Dim form = StartConnected(device)
        Assert.Equal("Kontaktiert zu CYNOTEC - Di", form.ToolStrip_lbl.Text)
        Assert.True(form.Benutzereinstellungen_btn.Enabled)
        Assert.True(form.Fehlerspeicher_btn.Enabled)
        Assert.True(form.Load_group.Enabled)
        ' Grundeinstellung stays off for a normal user even when connected. The superuser test
        ' below finds it enabled.
        Assert.False(form.Grundeinstellung_btn.Enabled)
        Assert.True(form.USB_Timer.Enabled)
        ' The 504C request goes out exactly once per connection, while 41 requests keep coming, so
        ' only non-emptiness is checked for them.
        Assert.Single(Sent(device, "504C"))
        Assert.NotEmpty(Sent(device, "41"))

        ' The connect button toggles. Clicking it while connected resets the status text, disables
        ' the controls, zeroes the gauges and clears both lamp arrays.
        form.USB_connect_btn.PerformClick()
        Assert.Equal("USB-Verbindung getrennt", form.ToolStrip_lbl.Text)
        Assert.False(form.Benutzereinstellungen_btn.Enabled)
        Assert.False(form.Load_group.Enabled)
        Assert.Equal(0, form.ZW_Drehzahl_gauge.Value)
        Assert.Equal(0, form.Geschwindigkeit_gauge.Value)
        Assert.DoesNotContain(True, CType(FieldOf(form, "LED_Betriebsmeld_1_array"), Boolean()))
        Assert.DoesNotContain(True, CType(FieldOf(form, "LED_Betriebsmeld_2_array"), Boolean()))
        Assert.Equal("USB &Connect", form.USB_connect_btn.Text)
    End Sub

    <Fact>
    Public Sub Connect_without_device_enables_nothing()
        ' RENDATO_DEVICE is set to a path under the temp folder that the test never creates,
        ' before the program starts.
        Environment.SetEnvironmentVariable("RENDATO_DEVICE", Path.Combine(Path.GetTempPath(), "no-such-device"))
        Dim form = StartProgram()
        form.USB_connect_btn.PerformClick()
        ' Pump gives the connect attempt time to fail. The button must then still read "USB
        ' &Connect", and the timer must be off.
        Pump(200)
        Assert.Equal("Elektronik nicht kontaktiert", form.ToolStrip_lbl.Text)
        Assert.False(form.Benutzereinstellungen_btn.Enabled)
        Assert.False(form.USB_Timer.Enabled)
        Assert.Equal("USB &Connect", form.USB_connect_btn.Text)
    End Sub

    <Fact>
    Public Sub Base_values_fill_the_form()
        ' Every value asserted here comes from the device's 504C reply. Later tests compare the
        ' outgoing bytes with these values, for example 30/70 for the heights and 0.5/4.5 for the
        ' offsets.
        Dim form = StartConnected(device)
        Assert.Equal(30, form.Einschalthoehe_slide.Value)
        Assert.Equal(70, form.Ausschalthoehe_slide.Value)
        Assert.True(form.Taster_links_chk.Checked And form.Taster_rechts_chk.Checked)
        Assert.Equal({"1234", "34", "12"}, {form.Betriebsstd_txt.Text, form.Betriebsmin_txt.Text, form.Betriebssek_txt.Text})
        Assert.Equal(4711, form.Seriennummer)
        Assert.Equal({"15", "6", "2026"}, {form.Tag_txt.Text, form.Monat_txt.Text, form.Jahr_txt.Text})
        Assert.Equal("1.20", form.Hardwareversion)
        Assert.Equal("2.05", form.Softwareversion_txt.Text)
        Assert.Equal(0.5, form.offset_unten_edit.Value)
        Assert.Equal(4.5, form.offset_oben_edit.Value)
        Assert.True(form.Winkel2.Checked And form.Winkelgeber_group.Enabled)
        ' Load_enable and Load_function are read from index 1, so index 0 is skipped. Loads 1 to 4
        ' come out as enabled/function pairs (1,1), (1,2), (0,1), (1,4).
        Assert.Equal({True, True, False, True}, form.Load_enable.Skip(1).ToArray())
        Assert.Equal({CByte(1), CByte(2), CByte(1), CByte(4)}, form.Load_function.Skip(1).ToArray())
        Assert.Equal(1, form.Last_combo.SelectedIndex)
        Assert.True(form.hoehenueberwachung_aktiv.Checked And form.ZW_Hubhoehe_btn.Enabled)
        Assert.Equal({CByte(80), CByte(20)}, {form.hoehe_Kraftheber_oben, form.hoehe_Kraftheber_unten})
        Assert.Equal(1.5, form.Ventil_Einzeit_edit.Value)
        Assert.True(form.Speed_digital.Checked)
        Assert.Equal(1.25, form.Geschwindigkeit_Faktor_edit.Value)
        Assert.True(form.JD_6000_opt.Checked)
        ' With both Taster boxes checked, the second lamp array has four entries. After the bytes
        ' are zeroed below, it has two.
        Assert.Equal(4, CType(FieldOf(form, "LED_Betriebsmeld_2_array"), Boolean()).Length)
        Assert.True(form.Taster_aussen_2_lbl.Visible)

        ' Bytes 5, 6, 7, 34, 38 and 40 of the stored 504C reply are zeroed. The asserts after the
        ' reconnect show each option these bytes switch off or over.
        For Each change In {Tuple.Create(5, 0), Tuple.Create(6, 0), Tuple.Create(7, 0), Tuple.Create(34, 0), Tuple.Create(38, 0), Tuple.Create(40, 0)}
            SetDeviceByte(device, "504C", change.Item1, CByte(change.Item2))
        Next
        ' Two clicks disconnect and connect again. The changed 504C reply is only read on a fresh
        ' connection, because the request goes out once per connection.
        form.USB_connect_btn.PerformClick()
        form.USB_connect_btn.PerformClick()
        Pump(400)
        Assert.False(form.Taster_links_chk.Checked Or form.Taster_rechts_chk.Checked)
        Assert.Equal(2, CType(FieldOf(form, "LED_Betriebsmeld_2_array"), Boolean()).Length)
        Assert.False(form.Taster_aussen_1_lbl.Visible)
        Assert.True(form.Winkel1.Checked)
        Assert.False(form.Winkelgeber_group.Enabled)
        Assert.True(form.hoehenueberwachung_not_aktiv.Checked)
        Assert.False(form.ZW_Hubhoehe_btn.Enabled)
        Assert.True(form.Speed_CAN.Checked)
        Assert.True(form.JD_6020_opt.Checked)
    End Sub

    <Fact>
    Public Sub Status_report_drives_gauges_labels_and_lamps()
        Dim form = StartConnected(device)
        Assert.Equal(540, form.ZW_Drehzahl_gauge.Value)
        ' The third argument is the number of decimal places compared. So 12.345 must match to
        ' three places, and the voltages below to two.
        Assert.Equal(12.345, form.Geschwindigkeit_gauge.Value, 3)
        Assert.Equal(42, form.Hoehe_akt_tnk.Value)
        Assert.Equal("42 %", form.akt_hoehe_lbl.Text)
        Assert.Equal("Vorwärts", form.Fahrtrichtung_akt_lbl.Text)
        Assert.Equal(13.8, form.Spg_12V_gauge.Value, 2)
        Assert.Equal(2.45, form.Poti_gauge.Value, 2)
        Assert.Equal(2.5, form.I1_gauge.Value, 2)
        Assert.Equal(3.5, form.Schnellaushub_gauge.Value, 2)
        Assert.Equal({False, True, True, False, False}, CType(FieldOf(form, "LED_Betriebsmeld_1_array"), Boolean()))
        Assert.Equal({False, False, False, False}, CType(FieldOf(form, "LED_Betriebsmeld_2_array"), Boolean()))
        Assert.Equal("betätigt", form.Status_ZW_Schalt_lbl.Text)
        Assert.Equal(Color.Green, form.Schalter_ZW_lbl.ForeColor)
        ' Division 0 of each slide shows its own setting, 30 and 70. Division 1 shows the lift
        ' limits: hoehe_Kraftheber_unten 20 on the lower slide and oben 80 on the upper.
        Assert.Equal({30.0, 70.0, 20.0, 80.0}, {form.Einschalthoehe_slide.CustomDivisions(0).Value, form.Ausschalthoehe_slide.CustomDivisions(0).Value,
                                                 form.Einschalthoehe_slide.CustomDivisions(1).Value, form.Ausschalthoehe_slide.CustomDivisions(1).Value})

        ' The three bytes are changed together before one pump. Byte 34 goes straight to the tank
        ' (77 → 77 %). Byte 35 = 196 gives "Neutral".
        SetDeviceByte(device, "41", 35, 196)
        SetDeviceByte(device, "41", 30, 2)
        SetDeviceByte(device, "41", 34, 77)
        Pump(300)
        Assert.Equal("Neutral", form.Fahrtrichtung_akt_lbl.Text)
        Assert.Equal(77, form.Hoehe_akt_tnk.Value)
        Assert.True(CType(FieldOf(form, "LED_Betriebsmeld_2_array"), Boolean())(0))
        Assert.Equal("betätigt", form.Status_Tast_heb_lbl.Text)

        ' With byte 35 = 99 and byte 27 = 9, both the direction label and the ZW switch label read
        ' "ERROR", and lamp 2 of the first array lights.
        SetDeviceByte(device, "41", 35, 99)
        SetDeviceByte(device, "41", 27, 9)
        Pump(300)
        Assert.Equal("ERROR", form.Fahrtrichtung_akt_lbl.Text)
        Assert.True(CType(FieldOf(form, "LED_Betriebsmeld_1_array"), Boolean())(2))
        Assert.Equal("ERROR", form.Status_ZW_Schalt_lbl.Text)
    End Sub

    <Fact>
    Public Sub User_settings_go_out_from_the_form_and_after_base_values_only()
        ' The device is plugged in, but the program is not connected yet, so nothing may be sent
        ' while the slide is moved.
        device = PlugInDevice()
        Dim form = StartProgram()
        ' This 40 is overwritten on connect by the device's 30, as the first byte of the report
        ' shows. Settings go out only after the base values have arrived.
        form.Einschalthoehe_slide.Value = 40
        Assert.Empty(Sent(device, "B1B3B5"))
        form.USB_connect_btn.PerformClick()
        Pump(400)
        form.Benutzereinstellungen_btn.PerformClick()
        Dim report = Sent(device, "B1B3B5").Single()
        ' Bytes 5 and 6 are the two heights. Bytes 10–11 and 12–13 are the offsets times 100, high
        ' byte first: 0*256+50 = 50 for 0.5, and 1*256+194 = 450 for 4.5.
        Assert.Equal({30, 70, 1, 1, 1, 0, 50, 1, 194, 1, 1}, Enumerable.Range(5, 11).Select(Function(i) ReportByte(report, i)))
        ' Bytes 16–23 are the four load enable/function pairs and 24–25 the lift limits 80/20.
        ' Bytes 26–27 give 5*256+220 = 1500, a thousand times Ventil_Einzeit 1.5. Byte 30 is 125
        ' for the factor 1.25.
        Assert.Equal({1, 1, 1, 2, 0, 1, 1, 4, 80, 20, 5, 220, 1, 0, 125, 1}, Enumerable.Range(16, 16).Select(Function(i) ReportByte(report, i)))

        ' Moving the lower slide to 95 leaves it at 90 and pushes the upper one to 100. Moving the
        ' upper one to 5 then leaves 0/10, so the pair stays 10 apart at both ends.
        form.Einschalthoehe_slide.Value = 95
        Assert.Equal({90.0, 100.0}, {form.Einschalthoehe_slide.Value, form.Ausschalthoehe_slide.Value})
        report = Sent(device, "B1B3B5").Last()
        Assert.Equal({90, 100, 0}, {ReportByte(report, 5), ReportByte(report, 6), ReportByte(report, 7)})
        form.Ausschalthoehe_slide.Value = 5
        Assert.Equal({0.0, 10.0}, {form.Einschalthoehe_slide.Value, form.Ausschalthoehe_slide.Value})
        Assert.Equal({CByte(0), CByte(10)}, {form.Einschalthoehe, form.Ausschalthoehe})
        Dim count = Sent(device, "B1B3B5").Count
        ' 4.2 goes out as 1*256+164 = 420 in bytes 12–13.
        form.offset_oben_edit.Value = 4.2
        report = Sent(device, "B1B3B5").Last()
        Assert.Equal({1, 164}, {ReportByte(report, 12), ReportByte(report, 13)})
        ' Byte 28 drops from 1 to 0 when height monitoring is switched off. Two changes must add
        ' at least two reports beyond count.
        form.hoehenueberwachung_not_aktiv.Checked = True
        Assert.Equal(0, ReportByte(Sent(device, "B1B3B5").Last(), 28))
        Assert.True(Sent(device, "B1B3B5").Count > count + 1)
    End Sub

    <Fact>
    Public Sub Superuser_base_settings_send_two_reports()
        AsSuperuser(Sub()
                        Dim form = StartConnected(device)
                        Assert.True(form.Grundeinstellung_btn.Enabled)
                        form.Grundeinstellung_btn.PerformClick()
                        Dim reports = Sent(device, "8890")
                        ' The base settings leave in two reports, told apart by the byte after
                        ' 8890: 92 first, 93 second.
                        Assert.Equal({"889092", "889093"}, reports.Select(Function(r) r.Substring(0, 6)))
                        Assert.Equal({30, 70, 1, 1, 1, 0, 50, 1, 194}, Enumerable.Range(5, 9).Select(Function(i) ReportByte(reports(0), i)))
                        ' Each pair is high byte first. Bytes 20–21 are seconds 12 and minutes 34,
                        ' and 4*256+210 = 1234 hours. Bytes 24–27 are day 15, month 6 and
                        ' 7*256+234 = 2026. Bytes 28–29 give 18*256+103 = 4711, the serial number,
                        ' and 30–31 give 120 for hardware version 1.20.
                        Assert.Equal({12, 34, 4, 210, 15, 6, 7, 234, 18, 103, 0, 120}, Enumerable.Range(20, 12).Select(Function(i) ReportByte(reports(0), i)))
                        ' The second report carries the four load pairs, then two bytes, then
                        ' 80/20, then 5,220 for 1.5 s, then two more bytes. Bytes 27–28 hold 125
                        ' and 1.
                        Assert.Equal({1, 1, 1, 2, 0, 1, 1, 4, 1, 0, 80, 20, 5, 220, 1, 1}, Enumerable.Range(5, 16).Select(Function(i) ReportByte(reports(1), i)))
                        Assert.Equal({125, 1}, {ReportByte(reports(1), 27), ReportByte(reports(1), 28)})
                    End Sub)
    End Sub

    <Fact>
    Public Sub Fault_requests_fill_the_fault_memory()
        Dim form = StartConnected(device)
        form.Fehlerspeicher_btn.PerformClick()
        ' The long pump lets both fault requests run and be answered before the table is read.
        Pump(1200)
        Assert.NotEmpty(Sent(device, "454C01"))
        Assert.NotEmpty(Sent(device, "454C02"))
        Assert.Equal({CByte(1), CByte(3), CByte(0)}, {form.Fehlerspeicher(2, 1), form.Fehlerspeicher(2, 2), form.Fehlerspeicher(2, 3)})
        Assert.Equal({CByte(0), CByte(5), CByte(2)}, {form.Fehlerspeicher(7, 1), form.Fehlerspeicher(7, 2), form.Fehlerspeicher(7, 3)})
        Assert.Equal(CByte(1), form.Fehlerspeicher(13, 3))
        Assert.Equal(CByte(2), form.Fehlerspeicher(20, 2))
        Assert.Equal({CByte(1), CByte(7), CByte(3)}, {form.Fehlerspeicher(22, 1), form.Fehlerspeicher(22, 2), form.Fehlerspeicher(22, 3)})
        ' Byte 9 of the 454C01 reply lands in row 2, column 2. Bytes 15 and 18 of the 454C02 reply
        ' land in rows 22 and 23, three bytes apart per row.
        SetDeviceByte(device, "454C01", 9, 4)
        SetDeviceByte(device, "454C02", 15, 8)
        SetDeviceByte(device, "454C02", 18, 6)
        Pump(1200)
        Assert.Equal(CByte(4), form.Fehlerspeicher(2, 2))
        Assert.Equal(CByte(8), form.Fehlerspeicher(22, 2))
        Assert.Equal(CByte(6), form.Fehlerspeicher(23, 2))
    End Sub

    <Fact>
    Public Sub Clearing_faults_sends_the_clear_report_and_the_master_clear_for_a_superuser()
        Dim form = StartConnected(device)
        form.Fehlerspeicher_btn.PerformClick()
        Pump(100)
        ' A normal user does not see the master-clear box, so the clear report carries 0000 after
        ' A0A2A400.
        Assert.False(Forms.Error_form.Master_loeschen_chk.Visible)
        Forms.Error_form.Fehler_loeschen_btn.PerformClick()
        Assert.StartsWith("A0A2A4000000", Sent(device, "A0A2A4").Single())
    End Sub

    <Fact>
    Public Sub Superuser_master_clear_sends_AB_FF()
        AsSuperuser(Sub()
                        Dim form = StartConnected(device)
                        form.Fehlerspeicher_btn.PerformClick()
                        Pump(100)
                        Forms.Error_form.Master_loeschen_chk.Checked = True
                        Forms.Error_form.Fehler_loeschen_btn.PerformClick()
                        ' With the master box checked, the same report carries AB FF where the
                        ' normal clear has 00 00.
                        Assert.StartsWith("A0A2A400ABFF", Sent(device, "A0A2A4").Single())
                    End Sub)
    End Sub

    <Fact>
    Public Sub Calibration_takes_the_sensor_voltage_and_ok_sends_it()
        Dim form = StartConnected(device)
        form.Kalibrier_btn.PerformClick()
        Pump(100)
        Dim calibration = Forms.Kalibrieren_form
        ' The first confirmation takes the current sensor voltage, 2.45 on Poti_gauge, as the
        ' lower offset.
        calibration.Bestaetigung_btn.PerformClick()
        Assert.Equal(2.45, form.offset_unten_edit.Value, 2)
        ' Bytes 21–22 of the status reply give 1*256+124 = 380, so the second confirmation reads
        ' 3.8 V as the upper offset.
        SetDeviceByte(device, "41", 21, 1)
        SetDeviceByte(device, "41", 22, 124)
        Pump(300)
        calibration.Bestaetigung_btn.PerformClick()
        Assert.Equal(3.8, form.offset_oben_edit.Value, 2)
        Assert.True(calibration.Kal_OK_btn.Visible)
        calibration.Kal_OK_btn.PerformClick()
        Dim report = Sent(device, "B1B3B5").Last()
        ' The sent report puts 2.45 into bytes 10–11 as 0,245 and 3.8 into bytes 12–13 as 1,124,
        ' each a hundred times the voltage.
        Assert.Equal({1, 0, 245, 1, 124}, {ReportByte(report, 7), ReportByte(report, 10), ReportByte(report, 11), ReportByte(report, 12), ReportByte(report, 13)})
        Assert.False(calibration.Visible)
    End Sub

    <Fact>
    Public Sub Calibration_cancel_or_closing_restores_the_offsets()
        Dim form = StartConnected(device)
        form.Kalibrier_btn.PerformClick()
        Pump(100)
        Forms.Kalibrieren_form.Bestaetigung_btn.PerformClick()
        Forms.Kalibrieren_form.Bestaetigung_btn.PerformClick()
        ' Cancelling after both steps brings back the 0.5/4.5 from the base values. Closing the
        ' window after one step does the same.
        Forms.Kalibrieren_form.Kal_Abbr_btn.PerformClick()
        Assert.Equal({0.5, 4.5}, {form.offset_unten_edit.Value, form.offset_oben_edit.Value})
        form.Kalibrier_btn.PerformClick()
        Pump(100)
        Forms.Kalibrieren_form.Bestaetigung_btn.PerformClick()
        Assert.Equal(2.45, form.offset_unten_edit.Value, 2)
        Forms.Kalibrieren_form.Close()
        Assert.Equal({0.5, 4.5}, {form.offset_unten_edit.Value, form.offset_oben_edit.Value})
    End Sub

    <Fact>
    Public Sub Unplugging_the_device_runs_the_disconnected_handler()
        Dim form = StartConnected(device)
        ' The device is a directory, so deleting it unplugs the device. The timer then finds it
        ' gone within the pump.
        Directory.Delete(device, True)
        Pump(300)
        Assert.StartsWith("USB-Verbindung wurde unterbrochen", form.ToolStrip_lbl.Text)
        Assert.False(form.USB_Timer.Enabled)
        Assert.False(form.Benutzereinstellungen_btn.Enabled)
        Assert.False(form.Load_group.Enabled)
        Assert.Equal("USB &Connect", form.USB_connect_btn.Text)
        Assert.DoesNotContain(True, CType(FieldOf(form, "LED_Betriebsmeld_2_array"), Boolean()))
    End Sub

    <Fact>
    Public Sub Ende_ends_the_program()
        Dim form = StartConnected(device)
        form.Ende_btn.PerformClick()
        ' The assert fails whenever the click returns, so the test passes only if the program ends
        ' inside the click.
        Assert.True(False, "the program did not end")
    End Sub

    <Fact>
    Public Sub Closing_the_window_ends_the_program()
        Dim form = StartConnected(device)
        form.Close()
        ' Closing the main window must end the program before control comes back here.
        Assert.True(False, "the program did not end")
    End Sub

End Class
