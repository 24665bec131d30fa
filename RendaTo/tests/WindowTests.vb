Imports RendaTo

Public Class WindowTests

    ''' <summary>
    ''' These controls must all be hidden from a normal user and shown to a superuser.
    ''' </summary>
    Private ReadOnly BaseSettingControls As String() = {"Grundeinstellung_btn", "Seriennummer_edit", "Hardwareversion_edit", "Tag_txt", "Datum_heute_chk", "Betriebsstd_txt", "Betriebsstd_null_chk"}

    Private Function Visible(ByVal form As Main_form, ByVal name As String) As Boolean
        ' Controls.Find with True searches nested containers. Single throws if a name is missing
        ' or appears twice.
        Dim found = form.Controls.Find(name, True).Single()
        Return found.Visible
    End Function

    <Fact>
    Public Sub Start_shows_today_the_status_and_the_loads_and_hides_the_base_settings()
        Dim form = StartProgram()
        ' The date fields start from today, not from stored values, until base values arrive.
        Assert.Equal(DateTime.Now.Day.ToString(), form.Tag_txt.Text)
        Assert.Equal(DateTime.Now.Month.ToString(), form.Monat_txt.Text)
        Assert.Equal(DateTime.Now.Year.ToString(), form.Jahr_txt.Text)
        Assert.Equal("Elektronik nicht kontaktiert", form.ToolStrip_lbl.Text)
        ' Index 0, "aus", is the choice that disables a load, as the load test below shows.
        Assert.Equal({"aus", "Schalter (Allrad)", "Taster (Differential)", "CYNOTEC aktiv", "Höhen- Tiefenbegrenzung"}, form.Last_combo.Items.Cast(Of String)().ToArray())
        Assert.False(form.Superuser)
        For Each name In BaseSettingControls
            Assert.False(Visible(form, name), name)
        Next
        Assert.True(form.Benutzereinstellungen_btn.Visible)
        Assert.True(form.Fehlerspeicher_btn.Visible)
        Assert.False(form.Controls.Contains(form.HIDComm1))
    End Sub

    <Fact>
    Public Sub Superuser_sees_everything()
        AsSuperuser(Sub()
                        Dim form = StartProgram()
                        Assert.True(form.Superuser)
                        For Each name In BaseSettingControls
                            Assert.True(Visible(form, name), name)
                        Next
                    End Sub)
    End Sub

    <Fact>
    Public Sub User_data_dialog_shows_saves_and_clears()
        ' XDG_DATA_HOME points at a new folder, named by a fresh Guid, on each run.
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", Path.Combine(Path.GetTempPath(), "data-" & Guid.NewGuid().ToString("N")))
        Global.RendaTo.My.Settings.Werkstatt = "Werkstatt Nord"
        Dim dialog = Forms.Benutzerdaten_frm
        dialog.Show()
        Pump(50)
        Assert.Equal("Werkstatt Nord", dialog.Werkstatt_txt.Text)
        ' Leeren empties the text boxes only. The stored setting keeps its value until OK is
        ' pressed.
        dialog.Leeren_btn.PerformClick()
        Assert.Equal("", dialog.Werkstatt_txt.Text)
        Assert.Equal("Werkstatt Nord", Global.RendaTo.My.Settings.Werkstatt)
        dialog.Werkstatt_txt.Text = "Werkstatt Nord"
        dialog.Kunde_txt.Text = "Hof Meier"
        dialog.PLZ_txt.Text = "12345"
        dialog.OK_btn.PerformClick()
        Assert.False(dialog.Visible)

        ' Reload drops the in-memory change and reads back what OK saved. Setting the My.Forms
        ' entry to Nothing makes the next access build a new dialog that loads from settings.
        Global.RendaTo.My.Settings.Kunde = "geändert"
        Global.RendaTo.My.Settings.Reload()
        Forms.Benutzerdaten_frm = Nothing
        Forms.Benutzerdaten_frm.Show()
        Pump(50)
        Assert.Equal("Hof Meier", Forms.Benutzerdaten_frm.Kunde_txt.Text)
        Assert.Equal("12345", Forms.Benutzerdaten_frm.PLZ_txt.Text)
        Assert.Equal("Werkstatt Nord", Forms.Benutzerdaten_frm.Werkstatt_txt.Text)
    End Sub

    <Fact>
    Public Sub Checking_a_button_box_warns_a_normal_user_and_cancel_unchecks_it()
        Dim form = StartProgram()
        ' The first click leaves the box unchecked with Taster1_vorhanden 0. The warning comes on
        ' the click that checks it, and Cancel unchecks it again.
        ClickOn(form.Taster_links_chk)
        Assert.Equal(0, form.Taster1_vorhanden)
        Dim warnings = AnswerNextDialog(DialogResult.Cancel)
        ClickOn(form.Taster_links_chk)
        Assert.Equal({"WARNUNG!!!"}, warnings)
        Assert.False(form.Taster_links_chk.Checked)
        Assert.Equal(0, form.Taster1_vorhanden)

        ClickOn(form.Taster_rechts_chk)
        ' Answering OK keeps the box checked and sets Taster2_vorhanden to 1.
        warnings = AnswerNextDialog(DialogResult.OK)
        ClickOn(form.Taster_rechts_chk)
        Assert.Single(warnings)
        Assert.True(form.Taster_rechts_chk.Checked)
        Assert.Equal(1, form.Taster2_vorhanden)
    End Sub

    <Fact>
    Public Sub Superuser_checks_a_button_box_without_warning()
        AsSuperuser(Sub()
                        Dim form = StartProgram()
                        ClickOn(form.Taster_rechts_chk)
                        ' The Cancel answer is never used, because a superuser gets no dialog. The
                        ' box stays checked.
                        Dim warnings = AnswerNextDialog(DialogResult.Cancel)
                        ClickOn(form.Taster_rechts_chk)
                        Pump(200)
                        Assert.Empty(warnings)
                        Assert.True(form.Taster_rechts_chk.Checked)
                        Assert.Equal(1, form.Taster2_vorhanden)
                    End Sub)
    End Sub

    <Fact>
    Public Sub Load_settings_follow_the_chosen_load_and_function()
        ' The combo shows and edits the function of the load whose box was checked last. Function
        ' 4 shows Ventil_Einzeit_edit, and choosing "aus" clears that load's enable flag.
        Dim form = StartProgram()
        form.Last2_chk.Checked = True
        form.Last_combo.SelectedIndex = 4
        Assert.True(form.Load_enable(2))
        Assert.Equal(4, form.Load_function(2))
        Assert.True(form.Ventil_Einzeit_edit.Visible)
        form.Last3_chk.Checked = True
        Assert.Equal(0, form.Last_combo.SelectedIndex)
        Assert.False(form.Ventil_Einzeit_edit.Visible)
        ' Load 3's choice leaves load 2's function at 4, so each load keeps its own value.
        form.Last_combo.SelectedIndex = 2
        Assert.Equal(2, form.Load_function(3))
        Assert.Equal(4, form.Load_function(2))
        form.Last2_chk.Checked = True
        Assert.Equal(4, form.Last_combo.SelectedIndex)
        form.Last_combo.SelectedIndex = 0
        Assert.False(form.Load_enable(2))
    End Sub

    <Fact>
    Public Sub Date_today_and_hours_zero_fill_the_fields()
        ' The date and hours boxes are among the superuser-only controls.
        AsSuperuser(Sub()
                        Dim form = StartProgram()
                        form.Tag_txt.Text = "1" : form.Jahr_txt.Text = "1999"
                        form.Betriebsstd_txt.Text = "17" : form.Betriebsmin_txt.Text = "5"
                        ClickOn(form.Datum_heute_chk)
                        ClickOn(form.Betriebsstd_null_chk)
                        Assert.Equal(DateTime.Now.Day.ToString(), form.Tag_txt.Text)
                        Assert.Equal(DateTime.Now.Year.ToString(), form.Jahr_txt.Text)
                        Assert.Equal("0", form.Betriebsstd_txt.Text)
                        Assert.Equal("0", form.Betriebsmin_txt.Text)
                        Assert.Equal("0", form.Betriebssek_txt.Text)
                    End Sub)
    End Sub

    <Fact>
    Public Sub Calibration_fault_and_help_windows_open_from_their_buttons()
        ' The local device serves only as the argument StartConnected takes. Nothing is sent to it
        ' here.
        Dim device As String = Nothing
        Dim form = StartConnected(device)
        form.Fehlerspeicher_btn.PerformClick()
        Pump(100)
        Assert.True(Forms.Error_form.Visible)
        ' Opening the fault window also starts Error_Timer, which drives the repeated fault
        ' requests.
        Assert.True(form.Error_Timer.Enabled)
        form.Error_tracking_btn.PerformClick()
        Pump(100)
        Assert.True(Forms.Instructions_frm.Visible)
        Assert.Equal("Elektronik", Forms.Instructions_frm.Tree.Nodes(0).Text)
        ' The third child of the first tree node holds 23 entries.
        Assert.Equal(23, Forms.Instructions_frm.Tree.Nodes(0).Nodes(2).Nodes.Count)
        ' With Winkel2 chosen, calibration starts by asking for the lift to be down.
        form.Winkel2.Checked = True
        form.Kalibrier_btn.PerformClick()
        Pump(100)
        Assert.True(Forms.Kalibrieren_form.Visible)
        Assert.Equal("Kraftheber ist unten...", Forms.Kalibrieren_form.Bestaetigung_btn.Text)
    End Sub

End Class
