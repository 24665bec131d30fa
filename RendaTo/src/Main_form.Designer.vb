Partial Class Main_form
    Inherits System.Windows.Forms.Form

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main_form))
        Dim ScaleCustomDivision1 As NationalInstruments.UI.ScaleCustomDivision = New NationalInstruments.UI.ScaleCustomDivision
        Dim ScaleCustomDivision2 As NationalInstruments.UI.ScaleCustomDivision = New NationalInstruments.UI.ScaleCustomDivision
        Dim ScaleCustomDivision3 As NationalInstruments.UI.ScaleCustomDivision = New NationalInstruments.UI.ScaleCustomDivision
        Dim ScaleCustomDivision4 As NationalInstruments.UI.ScaleCustomDivision = New NationalInstruments.UI.ScaleCustomDivision
        Dim ScaleRangeFill1 As NationalInstruments.UI.ScaleRangeFill = New NationalInstruments.UI.ScaleRangeFill
        Dim ScaleRangeFill2 As NationalInstruments.UI.ScaleRangeFill = New NationalInstruments.UI.ScaleRangeFill
        Dim ScaleRangeFill3 As NationalInstruments.UI.ScaleRangeFill = New NationalInstruments.UI.ScaleRangeFill
        Dim ScaleRangeFill4 As NationalInstruments.UI.ScaleRangeFill = New NationalInstruments.UI.ScaleRangeFill
        Dim ScaleRangeFill5 As NationalInstruments.UI.ScaleRangeFill = New NationalInstruments.UI.ScaleRangeFill
        Dim ScaleRangeFill6 As NationalInstruments.UI.ScaleRangeFill = New NationalInstruments.UI.ScaleRangeFill
        Dim ScaleRangeFill7 As NationalInstruments.UI.ScaleRangeFill = New NationalInstruments.UI.ScaleRangeFill
        Dim ScaleRangeFill8 As NationalInstruments.UI.ScaleRangeFill = New NationalInstruments.UI.ScaleRangeFill
        Dim ScaleRangeFill9 As NationalInstruments.UI.ScaleRangeFill = New NationalInstruments.UI.ScaleRangeFill
        Dim ScaleRangeFill10 As NationalInstruments.UI.ScaleRangeFill = New NationalInstruments.UI.ScaleRangeFill
        Me.Tabcontrol1 = New System.Windows.Forms.TabControl
        Me.Status_tab = New System.Windows.Forms.TabPage
        Me.Basic_settings = New System.Windows.Forms.GroupBox
        Me.JD_6020_opt = New System.Windows.Forms.RadioButton
        Me.JD_6000_opt = New System.Windows.Forms.RadioButton
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.hoehenueberwachung_not_aktiv = New System.Windows.Forms.RadioButton
        Me.hoehenueberwachung_aktiv = New System.Windows.Forms.RadioButton
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.Speed_digital = New System.Windows.Forms.RadioButton
        Me.Speed_CAN = New System.Windows.Forms.RadioButton
        Me.Load_group = New System.Windows.Forms.GroupBox
        Me.Ventil_Einzeit_edit = New AxCWUIControlsLib.AxCWNumEdit
        Me.Last_combo = New System.Windows.Forms.ComboBox
        Me.Last4_chk = New System.Windows.Forms.RadioButton
        Me.Last3_chk = New System.Windows.Forms.RadioButton
        Me.Last2_chk = New System.Windows.Forms.RadioButton
        Me.Last1_chk = New System.Windows.Forms.RadioButton
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Fehlerspeicher_btn = New System.Windows.Forms.Button
        Me.Seriennummer_edit = New AxCWUIControlsLib.AxCWNumEdit
        Me.Betriebsstd_null_chk = New System.Windows.Forms.CheckBox
        Me.Datum_heute_chk = New System.Windows.Forms.CheckBox
        Me.Softwareversion_txt = New System.Windows.Forms.TextBox
        Me.Hardwareversion_edit = New AxCWUIControlsLib.AxCWNumEdit
        Me.Benutzereinstellungen_btn = New System.Windows.Forms.Button
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Betriebssek_txt = New System.Windows.Forms.TextBox
        Me.Betriebsmin_txt = New System.Windows.Forms.TextBox
        Me.Betriebsstd_txt = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Winkelgeber_group = New System.Windows.Forms.GroupBox
        Me.Kalibrier_btn = New System.Windows.Forms.Button
        Me.offset_unten_edit = New AxCWUIControlsLib.AxCWNumEdit
        Me.offset_oben_edit = New AxCWUIControlsLib.AxCWNumEdit
        Me.AxCWNumEdit1 = New AxCWUIControlsLib.AxCWNumEdit
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Jahr_txt = New System.Windows.Forms.TextBox
        Me.Monat_txt = New System.Windows.Forms.TextBox
        Me.Tag_txt = New System.Windows.Forms.TextBox
        Me.Grundeinstellung_btn = New System.Windows.Forms.Button
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.Taster_rechts_chk = New System.Windows.Forms.CheckBox
        Me.Taster_links_chk = New System.Windows.Forms.CheckBox
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Winkel2 = New System.Windows.Forms.RadioButton
        Me.Winkel1 = New System.Windows.Forms.RadioButton
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Geschwindigkeit_Faktor_edit = New AxCWUIControlsLib.AxCWNumEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Fahrtrichtung_akt_lbl = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Geschwindigkeit_gauge = New NationalInstruments.UI.WindowsForms.Gauge
        Me.ZW_Drehzahl_gauge = New NationalInstruments.UI.WindowsForms.Gauge
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Taster_aussen_2_lbl = New System.Windows.Forms.Label
        Me.Taster_aussen_1_lbl = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Schalter_ZW_lbl = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.HMS_Taster_lbl = New System.Windows.Forms.Label
        Me.Betriebsmeld_1_LEDarray = New NationalInstruments.UI.WindowsForms.LedArray
        Me.Betriebsmeld_2_LEDarray = New NationalInstruments.UI.WindowsForms.LedArray
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.ZW_Hubhoehe_btn = New System.Windows.Forms.Button
        Me.akt_hoehe_lbl = New System.Windows.Forms.Label
        Me.Einschalthoehe_slide = New NationalInstruments.UI.WindowsForms.Slide
        Me.Ausschalthoehe_slide = New NationalInstruments.UI.WindowsForms.Slide
        Me.Hoehe_akt_tnk = New NationalInstruments.UI.WindowsForms.Tank
        Me.Eingang_tab = New System.Windows.Forms.TabPage
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Schnellaushub_gauge = New NationalInstruments.UI.WindowsForms.Gauge
        Me.Poti_gauge = New NationalInstruments.UI.WindowsForms.Gauge
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Status_Tast_CYNOTEC_lbl = New System.Windows.Forms.Label
        Me.Status_ZW_Schalt_lbl = New System.Windows.Forms.Label
        Me.Status_Tast_2_lbl = New System.Windows.Forms.Label
        Me.Status_Tast_1_lbl = New System.Windows.Forms.Label
        Me.Status_Tast_senk_lbl = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Status_Tast_heb_lbl = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Spg_12V_gauge = New NationalInstruments.UI.WindowsForms.Gauge
        Me.Spg_5V_gauge = New NationalInstruments.UI.WindowsForms.Gauge
        Me.Spg_3V3_gauge = New NationalInstruments.UI.WindowsForms.Gauge
        Me.Ausgang_tab = New System.Windows.Forms.TabPage
        Me.LED2_switch = New NationalInstruments.UI.WindowsForms.Switch
        Me.LED1_switch = New NationalInstruments.UI.WindowsForms.Switch
        Me.Hupe_switch = New NationalInstruments.UI.WindowsForms.Switch
        Me.Groupbox2 = New System.Windows.Forms.GroupBox
        Me.PTO_switch = New NationalInstruments.UI.WindowsForms.Switch
        Me.Spulenspg_gauge = New NationalInstruments.UI.WindowsForms.Gauge
        Me.Spg_NC_gauge = New NationalInstruments.UI.WindowsForms.Gauge
        Me.Spg_NO_gauge = New NationalInstruments.UI.WindowsForms.Gauge
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.I1_gauge = New NationalInstruments.UI.WindowsForms.Gauge
        Me.Last_4_switch = New NationalInstruments.UI.WindowsForms.Switch
        Me.I2_gauge = New NationalInstruments.UI.WindowsForms.Gauge
        Me.Last_3_switch = New NationalInstruments.UI.WindowsForms.Switch
        Me.I3_gauge = New NationalInstruments.UI.WindowsForms.Gauge
        Me.Last_2_switch = New NationalInstruments.UI.WindowsForms.Switch
        Me.I4_gauge = New NationalInstruments.UI.WindowsForms.Gauge
        Me.Last_1_switch = New NationalInstruments.UI.WindowsForms.Switch
        Me.USB_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.USB_connect_btn = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Ende_btn = New System.Windows.Forms.Button
        Me.ToolStrip = New System.Windows.Forms.StatusStrip
        Me.ToolStrip_lbl = New System.Windows.Forms.ToolStripStatusLabel
        Me.HIDComm1 = New AxVBHIDComm.AxHIDComm
        Me.Error_tracking_btn = New System.Windows.Forms.Button
        Me.Error_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.HelpProvider = New System.Windows.Forms.HelpProvider
        Me.Tabcontrol1.SuspendLayout()
        Me.Status_tab.SuspendLayout()
        Me.Basic_settings.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.Load_group.SuspendLayout()
        CType(Me.Ventil_Einzeit_edit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Seriennummer_edit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Hardwareversion_edit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Winkelgeber_group.SuspendLayout()
        CType(Me.offset_unten_edit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.offset_oben_edit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxCWNumEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.Geschwindigkeit_Faktor_edit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Geschwindigkeit_gauge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZW_Drehzahl_gauge, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.Betriebsmeld_1_LEDarray.ItemTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Betriebsmeld_2_LEDarray.ItemTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.Einschalthoehe_slide, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ausschalthoehe_slide, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Hoehe_akt_tnk, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Eingang_tab.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.Schnellaushub_gauge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Poti_gauge, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.Spg_12V_gauge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Spg_5V_gauge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Spg_3V3_gauge, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Ausgang_tab.SuspendLayout()
        CType(Me.LED2_switch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LED1_switch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Hupe_switch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Groupbox2.SuspendLayout()
        CType(Me.PTO_switch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Spulenspg_gauge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Spg_NC_gauge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Spg_NO_gauge, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.I1_gauge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Last_4_switch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.I2_gauge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Last_3_switch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.I3_gauge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Last_2_switch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.I4_gauge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Last_1_switch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip.SuspendLayout()
        CType(Me.HIDComm1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Tabcontrol1
        '
        Me.Tabcontrol1.AccessibleDescription = Nothing
        Me.Tabcontrol1.AccessibleName = Nothing
        resources.ApplyResources(Me.Tabcontrol1, "Tabcontrol1")
        Me.Tabcontrol1.BackgroundImage = Nothing
        Me.Tabcontrol1.Controls.Add(Me.Status_tab)
        Me.Tabcontrol1.Controls.Add(Me.Eingang_tab)
        Me.Tabcontrol1.Controls.Add(Me.Ausgang_tab)
        Me.Tabcontrol1.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.Tabcontrol1, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Tabcontrol1, CType(resources.GetObject("Tabcontrol1.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Tabcontrol1, Nothing)
        Me.Tabcontrol1.Name = "Tabcontrol1"
        Me.Tabcontrol1.SelectedIndex = 0
        Me.HelpProvider.SetShowHelp(Me.Tabcontrol1, CType(resources.GetObject("Tabcontrol1.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Tabcontrol1, resources.GetString("Tabcontrol1.ToolTip"))
        '
        'Status_tab
        '
        Me.Status_tab.AccessibleDescription = Nothing
        Me.Status_tab.AccessibleName = Nothing
        resources.ApplyResources(Me.Status_tab, "Status_tab")
        Me.Status_tab.BackgroundImage = Nothing
        Me.Status_tab.Controls.Add(Me.Basic_settings)
        Me.Status_tab.Controls.Add(Me.GroupBox9)
        Me.Status_tab.Controls.Add(Me.GroupBox5)
        Me.Status_tab.Controls.Add(Me.GroupBox4)
        Me.Status_tab.Controls.Add(Me.GroupBox3)
        Me.Status_tab.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.Status_tab, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Status_tab, CType(resources.GetObject("Status_tab.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Status_tab, Nothing)
        Me.Status_tab.Name = "Status_tab"
        Me.HelpProvider.SetShowHelp(Me.Status_tab, CType(resources.GetObject("Status_tab.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Status_tab, resources.GetString("Status_tab.ToolTip"))
        Me.Status_tab.UseVisualStyleBackColor = True
        '
        'Basic_settings
        '
        Me.Basic_settings.AccessibleDescription = Nothing
        Me.Basic_settings.AccessibleName = Nothing
        resources.ApplyResources(Me.Basic_settings, "Basic_settings")
        Me.Basic_settings.BackgroundImage = Nothing
        Me.Basic_settings.Controls.Add(Me.JD_6020_opt)
        Me.Basic_settings.Controls.Add(Me.JD_6000_opt)
        Me.Basic_settings.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.Basic_settings, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Basic_settings, CType(resources.GetObject("Basic_settings.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Basic_settings, Nothing)
        Me.Basic_settings.Name = "Basic_settings"
        Me.HelpProvider.SetShowHelp(Me.Basic_settings, CType(resources.GetObject("Basic_settings.ShowHelp"), Boolean))
        Me.Basic_settings.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Basic_settings, resources.GetString("Basic_settings.ToolTip"))
        '
        'JD_6020_opt
        '
        Me.JD_6020_opt.AccessibleDescription = Nothing
        Me.JD_6020_opt.AccessibleName = Nothing
        resources.ApplyResources(Me.JD_6020_opt, "JD_6020_opt")
        Me.JD_6020_opt.BackgroundImage = Nothing
        Me.JD_6020_opt.Checked = True
        Me.JD_6020_opt.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.JD_6020_opt, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.JD_6020_opt, CType(resources.GetObject("JD_6020_opt.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.JD_6020_opt, Nothing)
        Me.JD_6020_opt.Name = "JD_6020_opt"
        Me.HelpProvider.SetShowHelp(Me.JD_6020_opt, CType(resources.GetObject("JD_6020_opt.ShowHelp"), Boolean))
        Me.JD_6020_opt.TabStop = True
        Me.ToolTip1.SetToolTip(Me.JD_6020_opt, resources.GetString("JD_6020_opt.ToolTip"))
        Me.JD_6020_opt.UseVisualStyleBackColor = True
        '
        'JD_6000_opt
        '
        Me.JD_6000_opt.AccessibleDescription = Nothing
        Me.JD_6000_opt.AccessibleName = Nothing
        resources.ApplyResources(Me.JD_6000_opt, "JD_6000_opt")
        Me.JD_6000_opt.BackgroundImage = Nothing
        Me.JD_6000_opt.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.JD_6000_opt, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.JD_6000_opt, CType(resources.GetObject("JD_6000_opt.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.JD_6000_opt, Nothing)
        Me.JD_6000_opt.Name = "JD_6000_opt"
        Me.HelpProvider.SetShowHelp(Me.JD_6000_opt, CType(resources.GetObject("JD_6000_opt.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.JD_6000_opt, resources.GetString("JD_6000_opt.ToolTip"))
        Me.JD_6000_opt.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.AccessibleDescription = Nothing
        Me.GroupBox9.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox9, "GroupBox9")
        Me.GroupBox9.BackgroundImage = Nothing
        Me.GroupBox9.Controls.Add(Me.GroupBox13)
        Me.GroupBox9.Controls.Add(Me.GroupBox12)
        Me.GroupBox9.Controls.Add(Me.Load_group)
        Me.GroupBox9.Controls.Add(Me.Label29)
        Me.GroupBox9.Controls.Add(Me.Label26)
        Me.GroupBox9.Controls.Add(Me.Label25)
        Me.GroupBox9.Controls.Add(Me.Fehlerspeicher_btn)
        Me.GroupBox9.Controls.Add(Me.Seriennummer_edit)
        Me.GroupBox9.Controls.Add(Me.Betriebsstd_null_chk)
        Me.GroupBox9.Controls.Add(Me.Datum_heute_chk)
        Me.GroupBox9.Controls.Add(Me.Softwareversion_txt)
        Me.GroupBox9.Controls.Add(Me.Hardwareversion_edit)
        Me.GroupBox9.Controls.Add(Me.Benutzereinstellungen_btn)
        Me.GroupBox9.Controls.Add(Me.Label21)
        Me.GroupBox9.Controls.Add(Me.Label20)
        Me.GroupBox9.Controls.Add(Me.Betriebssek_txt)
        Me.GroupBox9.Controls.Add(Me.Betriebsmin_txt)
        Me.GroupBox9.Controls.Add(Me.Betriebsstd_txt)
        Me.GroupBox9.Controls.Add(Me.Label19)
        Me.GroupBox9.Controls.Add(Me.Winkelgeber_group)
        Me.GroupBox9.Controls.Add(Me.Label16)
        Me.GroupBox9.Controls.Add(Me.Label15)
        Me.GroupBox9.Controls.Add(Me.Jahr_txt)
        Me.GroupBox9.Controls.Add(Me.Monat_txt)
        Me.GroupBox9.Controls.Add(Me.Tag_txt)
        Me.GroupBox9.Controls.Add(Me.Grundeinstellung_btn)
        Me.GroupBox9.Controls.Add(Me.GroupBox11)
        Me.GroupBox9.Controls.Add(Me.GroupBox10)
        Me.GroupBox9.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.GroupBox9, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.GroupBox9, CType(resources.GetObject("GroupBox9.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.GroupBox9, Nothing)
        Me.GroupBox9.Name = "GroupBox9"
        Me.HelpProvider.SetShowHelp(Me.GroupBox9, CType(resources.GetObject("GroupBox9.ShowHelp"), Boolean))
        Me.GroupBox9.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox9, resources.GetString("GroupBox9.ToolTip"))
        '
        'GroupBox13
        '
        Me.GroupBox13.AccessibleDescription = Nothing
        Me.GroupBox13.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox13, "GroupBox13")
        Me.GroupBox13.BackgroundImage = Nothing
        Me.GroupBox13.Controls.Add(Me.hoehenueberwachung_not_aktiv)
        Me.GroupBox13.Controls.Add(Me.hoehenueberwachung_aktiv)
        Me.GroupBox13.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.GroupBox13, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.GroupBox13, CType(resources.GetObject("GroupBox13.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.GroupBox13, Nothing)
        Me.GroupBox13.Name = "GroupBox13"
        Me.HelpProvider.SetShowHelp(Me.GroupBox13, CType(resources.GetObject("GroupBox13.ShowHelp"), Boolean))
        Me.GroupBox13.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox13, resources.GetString("GroupBox13.ToolTip"))
        '
        'hoehenueberwachung_not_aktiv
        '
        Me.hoehenueberwachung_not_aktiv.AccessibleDescription = Nothing
        Me.hoehenueberwachung_not_aktiv.AccessibleName = Nothing
        resources.ApplyResources(Me.hoehenueberwachung_not_aktiv, "hoehenueberwachung_not_aktiv")
        Me.hoehenueberwachung_not_aktiv.BackgroundImage = Nothing
        Me.hoehenueberwachung_not_aktiv.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.hoehenueberwachung_not_aktiv, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.hoehenueberwachung_not_aktiv, CType(resources.GetObject("hoehenueberwachung_not_aktiv.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.hoehenueberwachung_not_aktiv, Nothing)
        Me.hoehenueberwachung_not_aktiv.Name = "hoehenueberwachung_not_aktiv"
        Me.HelpProvider.SetShowHelp(Me.hoehenueberwachung_not_aktiv, CType(resources.GetObject("hoehenueberwachung_not_aktiv.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.hoehenueberwachung_not_aktiv, resources.GetString("hoehenueberwachung_not_aktiv.ToolTip"))
        Me.hoehenueberwachung_not_aktiv.UseVisualStyleBackColor = True
        '
        'hoehenueberwachung_aktiv
        '
        Me.hoehenueberwachung_aktiv.AccessibleDescription = Nothing
        Me.hoehenueberwachung_aktiv.AccessibleName = Nothing
        resources.ApplyResources(Me.hoehenueberwachung_aktiv, "hoehenueberwachung_aktiv")
        Me.hoehenueberwachung_aktiv.BackgroundImage = Nothing
        Me.hoehenueberwachung_aktiv.Checked = True
        Me.hoehenueberwachung_aktiv.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.hoehenueberwachung_aktiv, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.hoehenueberwachung_aktiv, CType(resources.GetObject("hoehenueberwachung_aktiv.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.hoehenueberwachung_aktiv, Nothing)
        Me.hoehenueberwachung_aktiv.Name = "hoehenueberwachung_aktiv"
        Me.HelpProvider.SetShowHelp(Me.hoehenueberwachung_aktiv, CType(resources.GetObject("hoehenueberwachung_aktiv.ShowHelp"), Boolean))
        Me.hoehenueberwachung_aktiv.TabStop = True
        Me.ToolTip1.SetToolTip(Me.hoehenueberwachung_aktiv, resources.GetString("hoehenueberwachung_aktiv.ToolTip"))
        Me.hoehenueberwachung_aktiv.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.AccessibleDescription = Nothing
        Me.GroupBox12.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox12, "GroupBox12")
        Me.GroupBox12.BackgroundImage = Nothing
        Me.GroupBox12.Controls.Add(Me.Speed_digital)
        Me.GroupBox12.Controls.Add(Me.Speed_CAN)
        Me.GroupBox12.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.GroupBox12, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.GroupBox12, CType(resources.GetObject("GroupBox12.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.GroupBox12, Nothing)
        Me.GroupBox12.Name = "GroupBox12"
        Me.HelpProvider.SetShowHelp(Me.GroupBox12, CType(resources.GetObject("GroupBox12.ShowHelp"), Boolean))
        Me.GroupBox12.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox12, resources.GetString("GroupBox12.ToolTip"))
        '
        'Speed_digital
        '
        Me.Speed_digital.AccessibleDescription = Nothing
        Me.Speed_digital.AccessibleName = Nothing
        resources.ApplyResources(Me.Speed_digital, "Speed_digital")
        Me.Speed_digital.BackgroundImage = Nothing
        Me.Speed_digital.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.Speed_digital, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Speed_digital, CType(resources.GetObject("Speed_digital.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Speed_digital, Nothing)
        Me.Speed_digital.Name = "Speed_digital"
        Me.HelpProvider.SetShowHelp(Me.Speed_digital, CType(resources.GetObject("Speed_digital.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Speed_digital, resources.GetString("Speed_digital.ToolTip"))
        Me.Speed_digital.UseVisualStyleBackColor = True
        '
        'Speed_CAN
        '
        Me.Speed_CAN.AccessibleDescription = Nothing
        Me.Speed_CAN.AccessibleName = Nothing
        resources.ApplyResources(Me.Speed_CAN, "Speed_CAN")
        Me.Speed_CAN.BackgroundImage = Nothing
        Me.Speed_CAN.Checked = True
        Me.Speed_CAN.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.Speed_CAN, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Speed_CAN, CType(resources.GetObject("Speed_CAN.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Speed_CAN, Nothing)
        Me.Speed_CAN.Name = "Speed_CAN"
        Me.HelpProvider.SetShowHelp(Me.Speed_CAN, CType(resources.GetObject("Speed_CAN.ShowHelp"), Boolean))
        Me.Speed_CAN.TabStop = True
        Me.ToolTip1.SetToolTip(Me.Speed_CAN, resources.GetString("Speed_CAN.ToolTip"))
        Me.Speed_CAN.UseVisualStyleBackColor = True
        '
        'Load_group
        '
        Me.Load_group.AccessibleDescription = Nothing
        Me.Load_group.AccessibleName = Nothing
        resources.ApplyResources(Me.Load_group, "Load_group")
        Me.Load_group.BackgroundImage = Nothing
        Me.Load_group.Controls.Add(Me.Ventil_Einzeit_edit)
        Me.Load_group.Controls.Add(Me.Last_combo)
        Me.Load_group.Controls.Add(Me.Last4_chk)
        Me.Load_group.Controls.Add(Me.Last3_chk)
        Me.Load_group.Controls.Add(Me.Last2_chk)
        Me.Load_group.Controls.Add(Me.Last1_chk)
        Me.Load_group.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.Load_group, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Load_group, CType(resources.GetObject("Load_group.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Load_group, Nothing)
        Me.Load_group.Name = "Load_group"
        Me.HelpProvider.SetShowHelp(Me.Load_group, CType(resources.GetObject("Load_group.ShowHelp"), Boolean))
        Me.Load_group.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Load_group, resources.GetString("Load_group.ToolTip"))
        '
        'Ventil_Einzeit_edit
        '
        Me.Ventil_Einzeit_edit.AccessibleDescription = Nothing
        Me.Ventil_Einzeit_edit.AccessibleName = Nothing
        resources.ApplyResources(Me.Ventil_Einzeit_edit, "Ventil_Einzeit_edit")
        Me.HelpProvider.SetHelpKeyword(Me.Ventil_Einzeit_edit, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Ventil_Einzeit_edit, CType(resources.GetObject("Ventil_Einzeit_edit.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Ventil_Einzeit_edit, Nothing)
        Me.Ventil_Einzeit_edit.Name = "Ventil_Einzeit_edit"
        Me.Ventil_Einzeit_edit.OcxState = CType(resources.GetObject("Ventil_Einzeit_edit.OcxState"), System.Windows.Forms.AxHost.State)
        Me.HelpProvider.SetShowHelp(Me.Ventil_Einzeit_edit, CType(resources.GetObject("Ventil_Einzeit_edit.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Ventil_Einzeit_edit, resources.GetString("Ventil_Einzeit_edit.ToolTip"))
        '
        'Last_combo
        '
        Me.Last_combo.AccessibleDescription = Nothing
        Me.Last_combo.AccessibleName = Nothing
        resources.ApplyResources(Me.Last_combo, "Last_combo")
        Me.Last_combo.BackgroundImage = Nothing
        Me.Last_combo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Last_combo.Font = Nothing
        Me.Last_combo.FormattingEnabled = True
        Me.HelpProvider.SetHelpKeyword(Me.Last_combo, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Last_combo, CType(resources.GetObject("Last_combo.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Last_combo, Nothing)
        Me.Last_combo.Name = "Last_combo"
        Me.HelpProvider.SetShowHelp(Me.Last_combo, CType(resources.GetObject("Last_combo.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Last_combo, resources.GetString("Last_combo.ToolTip"))
        '
        'Last4_chk
        '
        Me.Last4_chk.AccessibleDescription = Nothing
        Me.Last4_chk.AccessibleName = Nothing
        resources.ApplyResources(Me.Last4_chk, "Last4_chk")
        Me.Last4_chk.BackgroundImage = Nothing
        Me.Last4_chk.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.Last4_chk, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Last4_chk, CType(resources.GetObject("Last4_chk.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Last4_chk, Nothing)
        Me.Last4_chk.Name = "Last4_chk"
        Me.HelpProvider.SetShowHelp(Me.Last4_chk, CType(resources.GetObject("Last4_chk.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Last4_chk, resources.GetString("Last4_chk.ToolTip"))
        Me.Last4_chk.UseVisualStyleBackColor = True
        '
        'Last3_chk
        '
        Me.Last3_chk.AccessibleDescription = Nothing
        Me.Last3_chk.AccessibleName = Nothing
        resources.ApplyResources(Me.Last3_chk, "Last3_chk")
        Me.Last3_chk.BackgroundImage = Nothing
        Me.Last3_chk.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.Last3_chk, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Last3_chk, CType(resources.GetObject("Last3_chk.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Last3_chk, Nothing)
        Me.Last3_chk.Name = "Last3_chk"
        Me.HelpProvider.SetShowHelp(Me.Last3_chk, CType(resources.GetObject("Last3_chk.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Last3_chk, resources.GetString("Last3_chk.ToolTip"))
        Me.Last3_chk.UseVisualStyleBackColor = True
        '
        'Last2_chk
        '
        Me.Last2_chk.AccessibleDescription = Nothing
        Me.Last2_chk.AccessibleName = Nothing
        resources.ApplyResources(Me.Last2_chk, "Last2_chk")
        Me.Last2_chk.BackgroundImage = Nothing
        Me.Last2_chk.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.Last2_chk, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Last2_chk, CType(resources.GetObject("Last2_chk.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Last2_chk, Nothing)
        Me.Last2_chk.Name = "Last2_chk"
        Me.HelpProvider.SetShowHelp(Me.Last2_chk, CType(resources.GetObject("Last2_chk.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Last2_chk, resources.GetString("Last2_chk.ToolTip"))
        Me.Last2_chk.UseVisualStyleBackColor = True
        '
        'Last1_chk
        '
        Me.Last1_chk.AccessibleDescription = Nothing
        Me.Last1_chk.AccessibleName = Nothing
        resources.ApplyResources(Me.Last1_chk, "Last1_chk")
        Me.Last1_chk.BackgroundImage = Nothing
        Me.Last1_chk.Checked = True
        Me.Last1_chk.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.Last1_chk, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Last1_chk, CType(resources.GetObject("Last1_chk.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Last1_chk, Nothing)
        Me.Last1_chk.Name = "Last1_chk"
        Me.HelpProvider.SetShowHelp(Me.Last1_chk, CType(resources.GetObject("Last1_chk.ShowHelp"), Boolean))
        Me.Last1_chk.TabStop = True
        Me.ToolTip1.SetToolTip(Me.Last1_chk, resources.GetString("Last1_chk.ToolTip"))
        Me.Last1_chk.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Me.Label29.AccessibleDescription = Nothing
        Me.Label29.AccessibleName = Nothing
        resources.ApplyResources(Me.Label29, "Label29")
        Me.HelpProvider.SetHelpKeyword(Me.Label29, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Label29, CType(resources.GetObject("Label29.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Label29, Nothing)
        Me.Label29.Name = "Label29"
        Me.HelpProvider.SetShowHelp(Me.Label29, CType(resources.GetObject("Label29.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label29, resources.GetString("Label29.ToolTip"))
        '
        'Label26
        '
        Me.Label26.AccessibleDescription = Nothing
        Me.Label26.AccessibleName = Nothing
        resources.ApplyResources(Me.Label26, "Label26")
        Me.HelpProvider.SetHelpKeyword(Me.Label26, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Label26, CType(resources.GetObject("Label26.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Label26, Nothing)
        Me.Label26.Name = "Label26"
        Me.HelpProvider.SetShowHelp(Me.Label26, CType(resources.GetObject("Label26.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label26, resources.GetString("Label26.ToolTip"))
        '
        'Label25
        '
        Me.Label25.AccessibleDescription = Nothing
        Me.Label25.AccessibleName = Nothing
        resources.ApplyResources(Me.Label25, "Label25")
        Me.HelpProvider.SetHelpKeyword(Me.Label25, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Label25, CType(resources.GetObject("Label25.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Label25, Nothing)
        Me.Label25.Name = "Label25"
        Me.HelpProvider.SetShowHelp(Me.Label25, CType(resources.GetObject("Label25.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label25, resources.GetString("Label25.ToolTip"))
        '
        'Fehlerspeicher_btn
        '
        Me.Fehlerspeicher_btn.AccessibleDescription = Nothing
        Me.Fehlerspeicher_btn.AccessibleName = Nothing
        resources.ApplyResources(Me.Fehlerspeicher_btn, "Fehlerspeicher_btn")
        Me.Fehlerspeicher_btn.BackgroundImage = Nothing
        Me.Fehlerspeicher_btn.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.Fehlerspeicher_btn, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Fehlerspeicher_btn, CType(resources.GetObject("Fehlerspeicher_btn.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Fehlerspeicher_btn, Nothing)
        Me.Fehlerspeicher_btn.Name = "Fehlerspeicher_btn"
        Me.HelpProvider.SetShowHelp(Me.Fehlerspeicher_btn, CType(resources.GetObject("Fehlerspeicher_btn.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Fehlerspeicher_btn, resources.GetString("Fehlerspeicher_btn.ToolTip"))
        Me.Fehlerspeicher_btn.UseVisualStyleBackColor = True
        '
        'Seriennummer_edit
        '
        Me.Seriennummer_edit.AccessibleDescription = Nothing
        Me.Seriennummer_edit.AccessibleName = Nothing
        resources.ApplyResources(Me.Seriennummer_edit, "Seriennummer_edit")
        Me.HelpProvider.SetHelpKeyword(Me.Seriennummer_edit, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Seriennummer_edit, CType(resources.GetObject("Seriennummer_edit.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Seriennummer_edit, Nothing)
        Me.Seriennummer_edit.Name = "Seriennummer_edit"
        Me.Seriennummer_edit.OcxState = CType(resources.GetObject("Seriennummer_edit.OcxState"), System.Windows.Forms.AxHost.State)
        Me.HelpProvider.SetShowHelp(Me.Seriennummer_edit, CType(resources.GetObject("Seriennummer_edit.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Seriennummer_edit, resources.GetString("Seriennummer_edit.ToolTip"))
        '
        'Betriebsstd_null_chk
        '
        Me.Betriebsstd_null_chk.AccessibleDescription = Nothing
        Me.Betriebsstd_null_chk.AccessibleName = Nothing
        resources.ApplyResources(Me.Betriebsstd_null_chk, "Betriebsstd_null_chk")
        Me.Betriebsstd_null_chk.BackgroundImage = Nothing
        Me.Betriebsstd_null_chk.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.Betriebsstd_null_chk, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Betriebsstd_null_chk, CType(resources.GetObject("Betriebsstd_null_chk.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Betriebsstd_null_chk, Nothing)
        Me.Betriebsstd_null_chk.Name = "Betriebsstd_null_chk"
        Me.HelpProvider.SetShowHelp(Me.Betriebsstd_null_chk, CType(resources.GetObject("Betriebsstd_null_chk.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Betriebsstd_null_chk, resources.GetString("Betriebsstd_null_chk.ToolTip"))
        Me.Betriebsstd_null_chk.UseVisualStyleBackColor = True
        '
        'Datum_heute_chk
        '
        Me.Datum_heute_chk.AccessibleDescription = Nothing
        Me.Datum_heute_chk.AccessibleName = Nothing
        resources.ApplyResources(Me.Datum_heute_chk, "Datum_heute_chk")
        Me.Datum_heute_chk.BackgroundImage = Nothing
        Me.Datum_heute_chk.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.Datum_heute_chk, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Datum_heute_chk, CType(resources.GetObject("Datum_heute_chk.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Datum_heute_chk, Nothing)
        Me.Datum_heute_chk.Name = "Datum_heute_chk"
        Me.HelpProvider.SetShowHelp(Me.Datum_heute_chk, CType(resources.GetObject("Datum_heute_chk.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Datum_heute_chk, resources.GetString("Datum_heute_chk.ToolTip"))
        Me.Datum_heute_chk.UseVisualStyleBackColor = True
        '
        'Softwareversion_txt
        '
        Me.Softwareversion_txt.AccessibleDescription = Nothing
        Me.Softwareversion_txt.AccessibleName = Nothing
        resources.ApplyResources(Me.Softwareversion_txt, "Softwareversion_txt")
        Me.Softwareversion_txt.BackgroundImage = Nothing
        Me.Softwareversion_txt.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.Softwareversion_txt, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Softwareversion_txt, CType(resources.GetObject("Softwareversion_txt.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Softwareversion_txt, Nothing)
        Me.Softwareversion_txt.Name = "Softwareversion_txt"
        Me.HelpProvider.SetShowHelp(Me.Softwareversion_txt, CType(resources.GetObject("Softwareversion_txt.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Softwareversion_txt, resources.GetString("Softwareversion_txt.ToolTip"))
        '
        'Hardwareversion_edit
        '
        Me.Hardwareversion_edit.AccessibleDescription = Nothing
        Me.Hardwareversion_edit.AccessibleName = Nothing
        resources.ApplyResources(Me.Hardwareversion_edit, "Hardwareversion_edit")
        Me.HelpProvider.SetHelpKeyword(Me.Hardwareversion_edit, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Hardwareversion_edit, CType(resources.GetObject("Hardwareversion_edit.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Hardwareversion_edit, Nothing)
        Me.Hardwareversion_edit.Name = "Hardwareversion_edit"
        Me.Hardwareversion_edit.OcxState = CType(resources.GetObject("Hardwareversion_edit.OcxState"), System.Windows.Forms.AxHost.State)
        Me.HelpProvider.SetShowHelp(Me.Hardwareversion_edit, CType(resources.GetObject("Hardwareversion_edit.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Hardwareversion_edit, resources.GetString("Hardwareversion_edit.ToolTip"))
        '
        'Benutzereinstellungen_btn
        '
        Me.Benutzereinstellungen_btn.AccessibleDescription = Nothing
        Me.Benutzereinstellungen_btn.AccessibleName = Nothing
        resources.ApplyResources(Me.Benutzereinstellungen_btn, "Benutzereinstellungen_btn")
        Me.Benutzereinstellungen_btn.BackgroundImage = Nothing
        Me.Benutzereinstellungen_btn.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.Benutzereinstellungen_btn, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Benutzereinstellungen_btn, CType(resources.GetObject("Benutzereinstellungen_btn.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Benutzereinstellungen_btn, Nothing)
        Me.Benutzereinstellungen_btn.Name = "Benutzereinstellungen_btn"
        Me.HelpProvider.SetShowHelp(Me.Benutzereinstellungen_btn, CType(resources.GetObject("Benutzereinstellungen_btn.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Benutzereinstellungen_btn, resources.GetString("Benutzereinstellungen_btn.ToolTip"))
        Me.Benutzereinstellungen_btn.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AccessibleDescription = Nothing
        Me.Label21.AccessibleName = Nothing
        resources.ApplyResources(Me.Label21, "Label21")
        Me.HelpProvider.SetHelpKeyword(Me.Label21, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Label21, CType(resources.GetObject("Label21.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Label21, Nothing)
        Me.Label21.Name = "Label21"
        Me.HelpProvider.SetShowHelp(Me.Label21, CType(resources.GetObject("Label21.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label21, resources.GetString("Label21.ToolTip"))
        '
        'Label20
        '
        Me.Label20.AccessibleDescription = Nothing
        Me.Label20.AccessibleName = Nothing
        resources.ApplyResources(Me.Label20, "Label20")
        Me.HelpProvider.SetHelpKeyword(Me.Label20, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Label20, CType(resources.GetObject("Label20.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Label20, Nothing)
        Me.Label20.Name = "Label20"
        Me.HelpProvider.SetShowHelp(Me.Label20, CType(resources.GetObject("Label20.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label20, resources.GetString("Label20.ToolTip"))
        '
        'Betriebssek_txt
        '
        Me.Betriebssek_txt.AccessibleDescription = Nothing
        Me.Betriebssek_txt.AccessibleName = Nothing
        resources.ApplyResources(Me.Betriebssek_txt, "Betriebssek_txt")
        Me.Betriebssek_txt.BackgroundImage = Nothing
        Me.Betriebssek_txt.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.Betriebssek_txt, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Betriebssek_txt, CType(resources.GetObject("Betriebssek_txt.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Betriebssek_txt, Nothing)
        Me.Betriebssek_txt.Name = "Betriebssek_txt"
        Me.HelpProvider.SetShowHelp(Me.Betriebssek_txt, CType(resources.GetObject("Betriebssek_txt.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Betriebssek_txt, resources.GetString("Betriebssek_txt.ToolTip"))
        '
        'Betriebsmin_txt
        '
        Me.Betriebsmin_txt.AccessibleDescription = Nothing
        Me.Betriebsmin_txt.AccessibleName = Nothing
        resources.ApplyResources(Me.Betriebsmin_txt, "Betriebsmin_txt")
        Me.Betriebsmin_txt.BackgroundImage = Nothing
        Me.Betriebsmin_txt.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.Betriebsmin_txt, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Betriebsmin_txt, CType(resources.GetObject("Betriebsmin_txt.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Betriebsmin_txt, Nothing)
        Me.Betriebsmin_txt.Name = "Betriebsmin_txt"
        Me.HelpProvider.SetShowHelp(Me.Betriebsmin_txt, CType(resources.GetObject("Betriebsmin_txt.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Betriebsmin_txt, resources.GetString("Betriebsmin_txt.ToolTip"))
        '
        'Betriebsstd_txt
        '
        Me.Betriebsstd_txt.AccessibleDescription = Nothing
        Me.Betriebsstd_txt.AccessibleName = Nothing
        resources.ApplyResources(Me.Betriebsstd_txt, "Betriebsstd_txt")
        Me.Betriebsstd_txt.BackgroundImage = Nothing
        Me.Betriebsstd_txt.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.Betriebsstd_txt, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Betriebsstd_txt, CType(resources.GetObject("Betriebsstd_txt.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Betriebsstd_txt, Nothing)
        Me.Betriebsstd_txt.Name = "Betriebsstd_txt"
        Me.HelpProvider.SetShowHelp(Me.Betriebsstd_txt, CType(resources.GetObject("Betriebsstd_txt.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Betriebsstd_txt, resources.GetString("Betriebsstd_txt.ToolTip"))
        '
        'Label19
        '
        Me.Label19.AccessibleDescription = Nothing
        Me.Label19.AccessibleName = Nothing
        resources.ApplyResources(Me.Label19, "Label19")
        Me.HelpProvider.SetHelpKeyword(Me.Label19, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Label19, CType(resources.GetObject("Label19.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Label19, Nothing)
        Me.Label19.Name = "Label19"
        Me.HelpProvider.SetShowHelp(Me.Label19, CType(resources.GetObject("Label19.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label19, resources.GetString("Label19.ToolTip"))
        '
        'Winkelgeber_group
        '
        Me.Winkelgeber_group.AccessibleDescription = Nothing
        Me.Winkelgeber_group.AccessibleName = Nothing
        Me.Winkelgeber_group.AccessibleRole = System.Windows.Forms.AccessibleRole.TitleBar
        resources.ApplyResources(Me.Winkelgeber_group, "Winkelgeber_group")
        Me.Winkelgeber_group.BackgroundImage = Nothing
        Me.Winkelgeber_group.Controls.Add(Me.Kalibrier_btn)
        Me.Winkelgeber_group.Controls.Add(Me.offset_unten_edit)
        Me.Winkelgeber_group.Controls.Add(Me.offset_oben_edit)
        Me.Winkelgeber_group.Controls.Add(Me.AxCWNumEdit1)
        Me.Winkelgeber_group.Controls.Add(Me.Label18)
        Me.Winkelgeber_group.Controls.Add(Me.Label17)
        Me.Winkelgeber_group.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.Winkelgeber_group, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Winkelgeber_group, CType(resources.GetObject("Winkelgeber_group.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Winkelgeber_group, Nothing)
        Me.Winkelgeber_group.Name = "Winkelgeber_group"
        Me.HelpProvider.SetShowHelp(Me.Winkelgeber_group, CType(resources.GetObject("Winkelgeber_group.ShowHelp"), Boolean))
        Me.Winkelgeber_group.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Winkelgeber_group, resources.GetString("Winkelgeber_group.ToolTip"))
        '
        'Kalibrier_btn
        '
        Me.Kalibrier_btn.AccessibleDescription = Nothing
        Me.Kalibrier_btn.AccessibleName = Nothing
        resources.ApplyResources(Me.Kalibrier_btn, "Kalibrier_btn")
        Me.Kalibrier_btn.BackgroundImage = Nothing
        Me.Kalibrier_btn.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.Kalibrier_btn, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Kalibrier_btn, CType(resources.GetObject("Kalibrier_btn.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Kalibrier_btn, Nothing)
        Me.Kalibrier_btn.Name = "Kalibrier_btn"
        Me.HelpProvider.SetShowHelp(Me.Kalibrier_btn, CType(resources.GetObject("Kalibrier_btn.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Kalibrier_btn, resources.GetString("Kalibrier_btn.ToolTip"))
        Me.Kalibrier_btn.UseVisualStyleBackColor = True
        '
        'offset_unten_edit
        '
        Me.offset_unten_edit.AccessibleDescription = Nothing
        Me.offset_unten_edit.AccessibleName = Nothing
        resources.ApplyResources(Me.offset_unten_edit, "offset_unten_edit")
        Me.HelpProvider.SetHelpKeyword(Me.offset_unten_edit, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.offset_unten_edit, CType(resources.GetObject("offset_unten_edit.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.offset_unten_edit, Nothing)
        Me.offset_unten_edit.Name = "offset_unten_edit"
        Me.offset_unten_edit.OcxState = CType(resources.GetObject("offset_unten_edit.OcxState"), System.Windows.Forms.AxHost.State)
        Me.HelpProvider.SetShowHelp(Me.offset_unten_edit, CType(resources.GetObject("offset_unten_edit.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.offset_unten_edit, resources.GetString("offset_unten_edit.ToolTip"))
        '
        'offset_oben_edit
        '
        Me.offset_oben_edit.AccessibleDescription = Nothing
        Me.offset_oben_edit.AccessibleName = Nothing
        resources.ApplyResources(Me.offset_oben_edit, "offset_oben_edit")
        Me.HelpProvider.SetHelpKeyword(Me.offset_oben_edit, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.offset_oben_edit, CType(resources.GetObject("offset_oben_edit.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.offset_oben_edit, Nothing)
        Me.offset_oben_edit.Name = "offset_oben_edit"
        Me.offset_oben_edit.OcxState = CType(resources.GetObject("offset_oben_edit.OcxState"), System.Windows.Forms.AxHost.State)
        Me.HelpProvider.SetShowHelp(Me.offset_oben_edit, CType(resources.GetObject("offset_oben_edit.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.offset_oben_edit, resources.GetString("offset_oben_edit.ToolTip"))
        '
        'AxCWNumEdit1
        '
        Me.AxCWNumEdit1.AccessibleDescription = Nothing
        Me.AxCWNumEdit1.AccessibleName = Nothing
        resources.ApplyResources(Me.AxCWNumEdit1, "AxCWNumEdit1")
        Me.HelpProvider.SetHelpKeyword(Me.AxCWNumEdit1, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.AxCWNumEdit1, CType(resources.GetObject("AxCWNumEdit1.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.AxCWNumEdit1, Nothing)
        Me.AxCWNumEdit1.Name = "AxCWNumEdit1"
        Me.AxCWNumEdit1.OcxState = CType(resources.GetObject("AxCWNumEdit1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.HelpProvider.SetShowHelp(Me.AxCWNumEdit1, CType(resources.GetObject("AxCWNumEdit1.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.AxCWNumEdit1, resources.GetString("AxCWNumEdit1.ToolTip"))
        '
        'Label18
        '
        Me.Label18.AccessibleDescription = Nothing
        Me.Label18.AccessibleName = Nothing
        resources.ApplyResources(Me.Label18, "Label18")
        Me.HelpProvider.SetHelpKeyword(Me.Label18, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Label18, CType(resources.GetObject("Label18.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Label18, Nothing)
        Me.Label18.Name = "Label18"
        Me.HelpProvider.SetShowHelp(Me.Label18, CType(resources.GetObject("Label18.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label18, resources.GetString("Label18.ToolTip"))
        '
        'Label17
        '
        Me.Label17.AccessibleDescription = Nothing
        Me.Label17.AccessibleName = Nothing
        resources.ApplyResources(Me.Label17, "Label17")
        Me.HelpProvider.SetHelpKeyword(Me.Label17, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Label17, CType(resources.GetObject("Label17.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Label17, Nothing)
        Me.Label17.Name = "Label17"
        Me.HelpProvider.SetShowHelp(Me.Label17, CType(resources.GetObject("Label17.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label17, resources.GetString("Label17.ToolTip"))
        '
        'Label16
        '
        Me.Label16.AccessibleDescription = Nothing
        Me.Label16.AccessibleName = Nothing
        resources.ApplyResources(Me.Label16, "Label16")
        Me.HelpProvider.SetHelpKeyword(Me.Label16, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Label16, CType(resources.GetObject("Label16.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Label16, Nothing)
        Me.Label16.Name = "Label16"
        Me.HelpProvider.SetShowHelp(Me.Label16, CType(resources.GetObject("Label16.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label16, resources.GetString("Label16.ToolTip"))
        '
        'Label15
        '
        Me.Label15.AccessibleDescription = Nothing
        Me.Label15.AccessibleName = Nothing
        resources.ApplyResources(Me.Label15, "Label15")
        Me.HelpProvider.SetHelpKeyword(Me.Label15, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Label15, CType(resources.GetObject("Label15.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Label15, Nothing)
        Me.Label15.Name = "Label15"
        Me.HelpProvider.SetShowHelp(Me.Label15, CType(resources.GetObject("Label15.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label15, resources.GetString("Label15.ToolTip"))
        '
        'Jahr_txt
        '
        Me.Jahr_txt.AccessibleDescription = Nothing
        Me.Jahr_txt.AccessibleName = Nothing
        resources.ApplyResources(Me.Jahr_txt, "Jahr_txt")
        Me.Jahr_txt.BackgroundImage = Nothing
        Me.Jahr_txt.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.Jahr_txt, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Jahr_txt, CType(resources.GetObject("Jahr_txt.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Jahr_txt, Nothing)
        Me.Jahr_txt.Name = "Jahr_txt"
        Me.HelpProvider.SetShowHelp(Me.Jahr_txt, CType(resources.GetObject("Jahr_txt.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Jahr_txt, resources.GetString("Jahr_txt.ToolTip"))
        '
        'Monat_txt
        '
        Me.Monat_txt.AccessibleDescription = Nothing
        Me.Monat_txt.AccessibleName = Nothing
        resources.ApplyResources(Me.Monat_txt, "Monat_txt")
        Me.Monat_txt.BackgroundImage = Nothing
        Me.Monat_txt.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.Monat_txt, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Monat_txt, CType(resources.GetObject("Monat_txt.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Monat_txt, Nothing)
        Me.Monat_txt.Name = "Monat_txt"
        Me.HelpProvider.SetShowHelp(Me.Monat_txt, CType(resources.GetObject("Monat_txt.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Monat_txt, resources.GetString("Monat_txt.ToolTip"))
        '
        'Tag_txt
        '
        Me.Tag_txt.AccessibleDescription = Nothing
        Me.Tag_txt.AccessibleName = Nothing
        resources.ApplyResources(Me.Tag_txt, "Tag_txt")
        Me.Tag_txt.BackgroundImage = Nothing
        Me.Tag_txt.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.Tag_txt, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Tag_txt, CType(resources.GetObject("Tag_txt.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Tag_txt, Nothing)
        Me.Tag_txt.Name = "Tag_txt"
        Me.HelpProvider.SetShowHelp(Me.Tag_txt, CType(resources.GetObject("Tag_txt.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Tag_txt, resources.GetString("Tag_txt.ToolTip"))
        '
        'Grundeinstellung_btn
        '
        Me.Grundeinstellung_btn.AccessibleDescription = Nothing
        Me.Grundeinstellung_btn.AccessibleName = Nothing
        resources.ApplyResources(Me.Grundeinstellung_btn, "Grundeinstellung_btn")
        Me.Grundeinstellung_btn.BackgroundImage = Nothing
        Me.Grundeinstellung_btn.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.Grundeinstellung_btn, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Grundeinstellung_btn, CType(resources.GetObject("Grundeinstellung_btn.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Grundeinstellung_btn, Nothing)
        Me.Grundeinstellung_btn.Name = "Grundeinstellung_btn"
        Me.HelpProvider.SetShowHelp(Me.Grundeinstellung_btn, CType(resources.GetObject("Grundeinstellung_btn.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Grundeinstellung_btn, resources.GetString("Grundeinstellung_btn.ToolTip"))
        Me.Grundeinstellung_btn.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.AccessibleDescription = Nothing
        Me.GroupBox11.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox11, "GroupBox11")
        Me.GroupBox11.BackgroundImage = Nothing
        Me.GroupBox11.Controls.Add(Me.Taster_rechts_chk)
        Me.GroupBox11.Controls.Add(Me.Taster_links_chk)
        Me.GroupBox11.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.GroupBox11, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.GroupBox11, CType(resources.GetObject("GroupBox11.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.GroupBox11, Nothing)
        Me.GroupBox11.Name = "GroupBox11"
        Me.HelpProvider.SetShowHelp(Me.GroupBox11, CType(resources.GetObject("GroupBox11.ShowHelp"), Boolean))
        Me.GroupBox11.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox11, resources.GetString("GroupBox11.ToolTip"))
        '
        'Taster_rechts_chk
        '
        Me.Taster_rechts_chk.AccessibleDescription = Nothing
        Me.Taster_rechts_chk.AccessibleName = Nothing
        resources.ApplyResources(Me.Taster_rechts_chk, "Taster_rechts_chk")
        Me.Taster_rechts_chk.BackgroundImage = Nothing
        Me.Taster_rechts_chk.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.Taster_rechts_chk, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Taster_rechts_chk, CType(resources.GetObject("Taster_rechts_chk.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Taster_rechts_chk, Nothing)
        Me.Taster_rechts_chk.Name = "Taster_rechts_chk"
        Me.HelpProvider.SetShowHelp(Me.Taster_rechts_chk, CType(resources.GetObject("Taster_rechts_chk.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Taster_rechts_chk, resources.GetString("Taster_rechts_chk.ToolTip"))
        Me.Taster_rechts_chk.UseVisualStyleBackColor = True
        '
        'Taster_links_chk
        '
        Me.Taster_links_chk.AccessibleDescription = Nothing
        Me.Taster_links_chk.AccessibleName = Nothing
        resources.ApplyResources(Me.Taster_links_chk, "Taster_links_chk")
        Me.Taster_links_chk.BackgroundImage = Nothing
        Me.Taster_links_chk.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.Taster_links_chk, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Taster_links_chk, CType(resources.GetObject("Taster_links_chk.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Taster_links_chk, Nothing)
        Me.Taster_links_chk.Name = "Taster_links_chk"
        Me.HelpProvider.SetShowHelp(Me.Taster_links_chk, CType(resources.GetObject("Taster_links_chk.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Taster_links_chk, resources.GetString("Taster_links_chk.ToolTip"))
        Me.Taster_links_chk.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.AccessibleDescription = Nothing
        Me.GroupBox10.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox10, "GroupBox10")
        Me.GroupBox10.BackgroundImage = Nothing
        Me.GroupBox10.Controls.Add(Me.Winkel2)
        Me.GroupBox10.Controls.Add(Me.Winkel1)
        Me.GroupBox10.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.GroupBox10, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.GroupBox10, CType(resources.GetObject("GroupBox10.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.GroupBox10, Nothing)
        Me.GroupBox10.Name = "GroupBox10"
        Me.HelpProvider.SetShowHelp(Me.GroupBox10, CType(resources.GetObject("GroupBox10.ShowHelp"), Boolean))
        Me.GroupBox10.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox10, resources.GetString("GroupBox10.ToolTip"))
        '
        'Winkel2
        '
        Me.Winkel2.AccessibleDescription = Nothing
        Me.Winkel2.AccessibleName = Nothing
        resources.ApplyResources(Me.Winkel2, "Winkel2")
        Me.Winkel2.BackgroundImage = Nothing
        Me.Winkel2.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.Winkel2, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Winkel2, CType(resources.GetObject("Winkel2.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Winkel2, Nothing)
        Me.Winkel2.Name = "Winkel2"
        Me.HelpProvider.SetShowHelp(Me.Winkel2, CType(resources.GetObject("Winkel2.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Winkel2, resources.GetString("Winkel2.ToolTip"))
        Me.Winkel2.UseVisualStyleBackColor = True
        '
        'Winkel1
        '
        Me.Winkel1.AccessibleDescription = Nothing
        Me.Winkel1.AccessibleName = Nothing
        resources.ApplyResources(Me.Winkel1, "Winkel1")
        Me.Winkel1.BackgroundImage = Nothing
        Me.Winkel1.Checked = True
        Me.Winkel1.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.Winkel1, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Winkel1, CType(resources.GetObject("Winkel1.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Winkel1, Nothing)
        Me.Winkel1.Name = "Winkel1"
        Me.HelpProvider.SetShowHelp(Me.Winkel1, CType(resources.GetObject("Winkel1.ShowHelp"), Boolean))
        Me.Winkel1.TabStop = True
        Me.ToolTip1.SetToolTip(Me.Winkel1, resources.GetString("Winkel1.ToolTip"))
        Me.Winkel1.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.AccessibleDescription = Nothing
        Me.GroupBox5.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.GroupBox5.BackgroundImage = Nothing
        Me.GroupBox5.Controls.Add(Me.Geschwindigkeit_Faktor_edit)
        Me.GroupBox5.Controls.Add(Me.Label3)
        Me.GroupBox5.Controls.Add(Me.Label1)
        Me.GroupBox5.Controls.Add(Me.Fahrtrichtung_akt_lbl)
        Me.GroupBox5.Controls.Add(Me.Label7)
        Me.GroupBox5.Controls.Add(Me.Geschwindigkeit_gauge)
        Me.GroupBox5.Controls.Add(Me.ZW_Drehzahl_gauge)
        Me.GroupBox5.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.GroupBox5, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.GroupBox5, CType(resources.GetObject("GroupBox5.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.GroupBox5, Nothing)
        Me.GroupBox5.Name = "GroupBox5"
        Me.HelpProvider.SetShowHelp(Me.GroupBox5, CType(resources.GetObject("GroupBox5.ShowHelp"), Boolean))
        Me.GroupBox5.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox5, resources.GetString("GroupBox5.ToolTip"))
        '
        'Geschwindigkeit_Faktor_edit
        '
        Me.Geschwindigkeit_Faktor_edit.AccessibleDescription = Nothing
        Me.Geschwindigkeit_Faktor_edit.AccessibleName = Nothing
        resources.ApplyResources(Me.Geschwindigkeit_Faktor_edit, "Geschwindigkeit_Faktor_edit")
        Me.HelpProvider.SetHelpKeyword(Me.Geschwindigkeit_Faktor_edit, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Geschwindigkeit_Faktor_edit, CType(resources.GetObject("Geschwindigkeit_Faktor_edit.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Geschwindigkeit_Faktor_edit, Nothing)
        Me.Geschwindigkeit_Faktor_edit.Name = "Geschwindigkeit_Faktor_edit"
        Me.Geschwindigkeit_Faktor_edit.OcxState = CType(resources.GetObject("Geschwindigkeit_Faktor_edit.OcxState"), System.Windows.Forms.AxHost.State)
        Me.HelpProvider.SetShowHelp(Me.Geschwindigkeit_Faktor_edit, CType(resources.GetObject("Geschwindigkeit_Faktor_edit.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Geschwindigkeit_Faktor_edit, resources.GetString("Geschwindigkeit_Faktor_edit.ToolTip"))
        '
        'Label3
        '
        Me.Label3.AccessibleDescription = Nothing
        Me.Label3.AccessibleName = Nothing
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.Label3, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Label3, CType(resources.GetObject("Label3.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Label3, Nothing)
        Me.Label3.Name = "Label3"
        Me.HelpProvider.SetShowHelp(Me.Label3, CType(resources.GetObject("Label3.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label3, resources.GetString("Label3.ToolTip"))
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = Nothing
        Me.Label1.AccessibleName = Nothing
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.Label1, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Label1, CType(resources.GetObject("Label1.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Label1, Nothing)
        Me.Label1.Name = "Label1"
        Me.HelpProvider.SetShowHelp(Me.Label1, CType(resources.GetObject("Label1.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label1, resources.GetString("Label1.ToolTip"))
        '
        'Fahrtrichtung_akt_lbl
        '
        Me.Fahrtrichtung_akt_lbl.AccessibleDescription = Nothing
        Me.Fahrtrichtung_akt_lbl.AccessibleName = Nothing
        resources.ApplyResources(Me.Fahrtrichtung_akt_lbl, "Fahrtrichtung_akt_lbl")
        Me.HelpProvider.SetHelpKeyword(Me.Fahrtrichtung_akt_lbl, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Fahrtrichtung_akt_lbl, CType(resources.GetObject("Fahrtrichtung_akt_lbl.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Fahrtrichtung_akt_lbl, Nothing)
        Me.Fahrtrichtung_akt_lbl.Name = "Fahrtrichtung_akt_lbl"
        Me.HelpProvider.SetShowHelp(Me.Fahrtrichtung_akt_lbl, CType(resources.GetObject("Fahrtrichtung_akt_lbl.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Fahrtrichtung_akt_lbl, resources.GetString("Fahrtrichtung_akt_lbl.ToolTip"))
        '
        'Label7
        '
        Me.Label7.AccessibleDescription = Nothing
        Me.Label7.AccessibleName = Nothing
        resources.ApplyResources(Me.Label7, "Label7")
        Me.HelpProvider.SetHelpKeyword(Me.Label7, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Label7, CType(resources.GetObject("Label7.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Label7, Nothing)
        Me.Label7.Name = "Label7"
        Me.HelpProvider.SetShowHelp(Me.Label7, CType(resources.GetObject("Label7.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label7, resources.GetString("Label7.ToolTip"))
        '
        'Geschwindigkeit_gauge
        '
        Me.Geschwindigkeit_gauge.AccessibleDescription = Nothing
        Me.Geschwindigkeit_gauge.AccessibleName = Nothing
        resources.ApplyResources(Me.Geschwindigkeit_gauge, "Geschwindigkeit_gauge")
        Me.Geschwindigkeit_gauge.BackgroundImage = Nothing
        Me.Geschwindigkeit_gauge.Caption = "Geschwindigkeit"
        Me.Geschwindigkeit_gauge.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.Geschwindigkeit_gauge, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Geschwindigkeit_gauge, CType(resources.GetObject("Geschwindigkeit_gauge.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Geschwindigkeit_gauge, Nothing)
        Me.Geschwindigkeit_gauge.Name = "Geschwindigkeit_gauge"
        Me.Geschwindigkeit_gauge.Range = New NationalInstruments.UI.Range(0.0R, 60.0R)
        Me.Geschwindigkeit_gauge.ScaleArc = New NationalInstruments.UI.Arc(270.0!, -270.0!)
        Me.HelpProvider.SetShowHelp(Me.Geschwindigkeit_gauge, CType(resources.GetObject("Geschwindigkeit_gauge.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Geschwindigkeit_gauge, resources.GetString("Geschwindigkeit_gauge.ToolTip"))
        Me.Geschwindigkeit_gauge.ToolTipFormat = New NationalInstruments.UI.FormatString(NationalInstruments.UI.FormatStringMode.Numeric, "0.00 km/h")
        '
        'ZW_Drehzahl_gauge
        '
        Me.ZW_Drehzahl_gauge.AccessibleDescription = Nothing
        Me.ZW_Drehzahl_gauge.AccessibleName = Nothing
        resources.ApplyResources(Me.ZW_Drehzahl_gauge, "ZW_Drehzahl_gauge")
        Me.ZW_Drehzahl_gauge.BackgroundImage = Nothing
        Me.ZW_Drehzahl_gauge.Caption = "Zapfwellendrehzahl"
        Me.ZW_Drehzahl_gauge.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.ZW_Drehzahl_gauge, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.ZW_Drehzahl_gauge, CType(resources.GetObject("ZW_Drehzahl_gauge.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.ZW_Drehzahl_gauge, Nothing)
        Me.ZW_Drehzahl_gauge.Name = "ZW_Drehzahl_gauge"
        Me.ZW_Drehzahl_gauge.Range = New NationalInstruments.UI.Range(0.0R, 1200.0R)
        Me.ZW_Drehzahl_gauge.ScaleArc = New NationalInstruments.UI.Arc(270.0!, -270.0!)
        Me.HelpProvider.SetShowHelp(Me.ZW_Drehzahl_gauge, CType(resources.GetObject("ZW_Drehzahl_gauge.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.ZW_Drehzahl_gauge, resources.GetString("ZW_Drehzahl_gauge.ToolTip"))
        '
        'GroupBox4
        '
        Me.GroupBox4.AccessibleDescription = Nothing
        Me.GroupBox4.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.BackgroundImage = Nothing
        Me.GroupBox4.Controls.Add(Me.Label22)
        Me.GroupBox4.Controls.Add(Me.Label23)
        Me.GroupBox4.Controls.Add(Me.Label24)
        Me.GroupBox4.Controls.Add(Me.Taster_aussen_2_lbl)
        Me.GroupBox4.Controls.Add(Me.Taster_aussen_1_lbl)
        Me.GroupBox4.Controls.Add(Me.Label27)
        Me.GroupBox4.Controls.Add(Me.Label28)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.Schalter_ZW_lbl)
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Controls.Add(Me.HMS_Taster_lbl)
        Me.GroupBox4.Controls.Add(Me.Betriebsmeld_1_LEDarray)
        Me.GroupBox4.Controls.Add(Me.Betriebsmeld_2_LEDarray)
        Me.GroupBox4.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.GroupBox4, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.GroupBox4, CType(resources.GetObject("GroupBox4.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.GroupBox4, Nothing)
        Me.GroupBox4.Name = "GroupBox4"
        Me.HelpProvider.SetShowHelp(Me.GroupBox4, CType(resources.GetObject("GroupBox4.ShowHelp"), Boolean))
        Me.GroupBox4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox4, resources.GetString("GroupBox4.ToolTip"))
        '
        'Label22
        '
        Me.Label22.AccessibleDescription = Nothing
        Me.Label22.AccessibleName = Nothing
        resources.ApplyResources(Me.Label22, "Label22")
        Me.HelpProvider.SetHelpKeyword(Me.Label22, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Label22, CType(resources.GetObject("Label22.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Label22, Nothing)
        Me.Label22.Name = "Label22"
        Me.HelpProvider.SetShowHelp(Me.Label22, CType(resources.GetObject("Label22.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label22, resources.GetString("Label22.ToolTip"))
        '
        'Label23
        '
        Me.Label23.AccessibleDescription = Nothing
        Me.Label23.AccessibleName = Nothing
        resources.ApplyResources(Me.Label23, "Label23")
        Me.HelpProvider.SetHelpKeyword(Me.Label23, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Label23, CType(resources.GetObject("Label23.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Label23, Nothing)
        Me.Label23.Name = "Label23"
        Me.HelpProvider.SetShowHelp(Me.Label23, CType(resources.GetObject("Label23.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label23, resources.GetString("Label23.ToolTip"))
        '
        'Label24
        '
        Me.Label24.AccessibleDescription = Nothing
        Me.Label24.AccessibleName = Nothing
        resources.ApplyResources(Me.Label24, "Label24")
        Me.HelpProvider.SetHelpKeyword(Me.Label24, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Label24, CType(resources.GetObject("Label24.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Label24, Nothing)
        Me.Label24.Name = "Label24"
        Me.HelpProvider.SetShowHelp(Me.Label24, CType(resources.GetObject("Label24.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label24, resources.GetString("Label24.ToolTip"))
        '
        'Taster_aussen_2_lbl
        '
        Me.Taster_aussen_2_lbl.AccessibleDescription = Nothing
        Me.Taster_aussen_2_lbl.AccessibleName = Nothing
        resources.ApplyResources(Me.Taster_aussen_2_lbl, "Taster_aussen_2_lbl")
        Me.HelpProvider.SetHelpKeyword(Me.Taster_aussen_2_lbl, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Taster_aussen_2_lbl, CType(resources.GetObject("Taster_aussen_2_lbl.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Taster_aussen_2_lbl, Nothing)
        Me.Taster_aussen_2_lbl.Name = "Taster_aussen_2_lbl"
        Me.HelpProvider.SetShowHelp(Me.Taster_aussen_2_lbl, CType(resources.GetObject("Taster_aussen_2_lbl.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Taster_aussen_2_lbl, resources.GetString("Taster_aussen_2_lbl.ToolTip"))
        '
        'Taster_aussen_1_lbl
        '
        Me.Taster_aussen_1_lbl.AccessibleDescription = Nothing
        Me.Taster_aussen_1_lbl.AccessibleName = Nothing
        resources.ApplyResources(Me.Taster_aussen_1_lbl, "Taster_aussen_1_lbl")
        Me.HelpProvider.SetHelpKeyword(Me.Taster_aussen_1_lbl, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Taster_aussen_1_lbl, CType(resources.GetObject("Taster_aussen_1_lbl.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Taster_aussen_1_lbl, Nothing)
        Me.Taster_aussen_1_lbl.Name = "Taster_aussen_1_lbl"
        Me.HelpProvider.SetShowHelp(Me.Taster_aussen_1_lbl, CType(resources.GetObject("Taster_aussen_1_lbl.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Taster_aussen_1_lbl, resources.GetString("Taster_aussen_1_lbl.ToolTip"))
        '
        'Label27
        '
        Me.Label27.AccessibleDescription = Nothing
        Me.Label27.AccessibleName = Nothing
        resources.ApplyResources(Me.Label27, "Label27")
        Me.HelpProvider.SetHelpKeyword(Me.Label27, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Label27, CType(resources.GetObject("Label27.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Label27, Nothing)
        Me.Label27.Name = "Label27"
        Me.HelpProvider.SetShowHelp(Me.Label27, CType(resources.GetObject("Label27.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label27, resources.GetString("Label27.ToolTip"))
        '
        'Label28
        '
        Me.Label28.AccessibleDescription = Nothing
        Me.Label28.AccessibleName = Nothing
        resources.ApplyResources(Me.Label28, "Label28")
        Me.HelpProvider.SetHelpKeyword(Me.Label28, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Label28, CType(resources.GetObject("Label28.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Label28, Nothing)
        Me.Label28.Name = "Label28"
        Me.HelpProvider.SetShowHelp(Me.Label28, CType(resources.GetObject("Label28.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label28, resources.GetString("Label28.ToolTip"))
        '
        'Label13
        '
        Me.Label13.AccessibleDescription = Nothing
        Me.Label13.AccessibleName = Nothing
        resources.ApplyResources(Me.Label13, "Label13")
        Me.HelpProvider.SetHelpKeyword(Me.Label13, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Label13, CType(resources.GetObject("Label13.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Label13, Nothing)
        Me.Label13.Name = "Label13"
        Me.HelpProvider.SetShowHelp(Me.Label13, CType(resources.GetObject("Label13.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label13, resources.GetString("Label13.ToolTip"))
        '
        'Label6
        '
        Me.Label6.AccessibleDescription = Nothing
        Me.Label6.AccessibleName = Nothing
        resources.ApplyResources(Me.Label6, "Label6")
        Me.HelpProvider.SetHelpKeyword(Me.Label6, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Label6, CType(resources.GetObject("Label6.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Label6, Nothing)
        Me.Label6.Name = "Label6"
        Me.HelpProvider.SetShowHelp(Me.Label6, CType(resources.GetObject("Label6.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label6, resources.GetString("Label6.ToolTip"))
        '
        'Label5
        '
        Me.Label5.AccessibleDescription = Nothing
        Me.Label5.AccessibleName = Nothing
        resources.ApplyResources(Me.Label5, "Label5")
        Me.HelpProvider.SetHelpKeyword(Me.Label5, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Label5, CType(resources.GetObject("Label5.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Label5, Nothing)
        Me.Label5.Name = "Label5"
        Me.HelpProvider.SetShowHelp(Me.Label5, CType(resources.GetObject("Label5.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label5, resources.GetString("Label5.ToolTip"))
        '
        'Label4
        '
        Me.Label4.AccessibleDescription = Nothing
        Me.Label4.AccessibleName = Nothing
        resources.ApplyResources(Me.Label4, "Label4")
        Me.HelpProvider.SetHelpKeyword(Me.Label4, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Label4, CType(resources.GetObject("Label4.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Label4, Nothing)
        Me.Label4.Name = "Label4"
        Me.HelpProvider.SetShowHelp(Me.Label4, CType(resources.GetObject("Label4.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label4, resources.GetString("Label4.ToolTip"))
        '
        'Schalter_ZW_lbl
        '
        resources.ApplyResources(Me.Schalter_ZW_lbl, "Schalter_ZW_lbl")
        Me.Schalter_ZW_lbl.AccessibleName = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.Schalter_ZW_lbl, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Schalter_ZW_lbl, CType(resources.GetObject("Schalter_ZW_lbl.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Schalter_ZW_lbl, Nothing)
        Me.Schalter_ZW_lbl.Name = "Schalter_ZW_lbl"
        Me.HelpProvider.SetShowHelp(Me.Schalter_ZW_lbl, CType(resources.GetObject("Schalter_ZW_lbl.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Schalter_ZW_lbl, resources.GetString("Schalter_ZW_lbl.ToolTip"))
        '
        'Label2
        '
        Me.Label2.AccessibleDescription = Nothing
        Me.Label2.AccessibleName = Nothing
        resources.ApplyResources(Me.Label2, "Label2")
        Me.HelpProvider.SetHelpKeyword(Me.Label2, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Label2, CType(resources.GetObject("Label2.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Label2, Nothing)
        Me.Label2.Name = "Label2"
        Me.HelpProvider.SetShowHelp(Me.Label2, CType(resources.GetObject("Label2.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label2, resources.GetString("Label2.ToolTip"))
        '
        'HMS_Taster_lbl
        '
        Me.HMS_Taster_lbl.AccessibleDescription = Nothing
        Me.HMS_Taster_lbl.AccessibleName = Nothing
        resources.ApplyResources(Me.HMS_Taster_lbl, "HMS_Taster_lbl")
        Me.HelpProvider.SetHelpKeyword(Me.HMS_Taster_lbl, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.HMS_Taster_lbl, CType(resources.GetObject("HMS_Taster_lbl.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.HMS_Taster_lbl, Nothing)
        Me.HMS_Taster_lbl.Name = "HMS_Taster_lbl"
        Me.HelpProvider.SetShowHelp(Me.HMS_Taster_lbl, CType(resources.GetObject("HMS_Taster_lbl.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.HMS_Taster_lbl, resources.GetString("HMS_Taster_lbl.ToolTip"))
        '
        'Betriebsmeld_1_LEDarray
        '
        Me.Betriebsmeld_1_LEDarray.AccessibleDescription = Nothing
        Me.Betriebsmeld_1_LEDarray.AccessibleName = Nothing
        resources.ApplyResources(Me.Betriebsmeld_1_LEDarray, "Betriebsmeld_1_LEDarray")
        Me.Betriebsmeld_1_LEDarray.BackgroundImage = Nothing
        Me.Betriebsmeld_1_LEDarray.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.Betriebsmeld_1_LEDarray, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Betriebsmeld_1_LEDarray, CType(resources.GetObject("Betriebsmeld_1_LEDarray.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Betriebsmeld_1_LEDarray, Nothing)
        '
        'Betriebsmeld_1_LEDarray.ItemTemplate
        '
        Me.Betriebsmeld_1_LEDarray.ItemTemplate.AccessibleDescription = Nothing
        Me.Betriebsmeld_1_LEDarray.ItemTemplate.AccessibleName = Nothing
        Me.Betriebsmeld_1_LEDarray.ItemTemplate.Anchor = CType(resources.GetObject("Betriebsmeld_1_LEDarray.ItemTemplate.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Betriebsmeld_1_LEDarray.ItemTemplate.BackgroundImage = Nothing
        Me.Betriebsmeld_1_LEDarray.ItemTemplate.BackgroundImageLayout = CType(resources.GetObject("Betriebsmeld_1_LEDarray.ItemTemplate.BackgroundImageLayout"), System.Windows.Forms.ImageLayout)
        Me.Betriebsmeld_1_LEDarray.ItemTemplate.Dock = CType(resources.GetObject("Betriebsmeld_1_LEDarray.ItemTemplate.Dock"), System.Windows.Forms.DockStyle)
        Me.Betriebsmeld_1_LEDarray.ItemTemplate.Font = Nothing
        Me.Betriebsmeld_1_LEDarray.ItemTemplate.ImeMode = CType(resources.GetObject("Betriebsmeld_1_LEDarray.ItemTemplate.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Betriebsmeld_1_LEDarray.ItemTemplate.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        Me.Betriebsmeld_1_LEDarray.ItemTemplate.Location = CType(resources.GetObject("Betriebsmeld_1_LEDarray.ItemTemplate.Location"), System.Drawing.Point)
        Me.Betriebsmeld_1_LEDarray.ItemTemplate.Name = ""
        Me.Betriebsmeld_1_LEDarray.ItemTemplate.RightToLeft = CType(resources.GetObject("Betriebsmeld_1_LEDarray.ItemTemplate.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Betriebsmeld_1_LEDarray.ItemTemplate.Size = CType(resources.GetObject("Betriebsmeld_1_LEDarray.ItemTemplate.Size"), System.Drawing.Size)
        Me.Betriebsmeld_1_LEDarray.ItemTemplate.TabIndex = CType(resources.GetObject("Betriebsmeld_1_LEDarray.ItemTemplate.TabIndex"), Integer)
        Me.Betriebsmeld_1_LEDarray.ItemTemplate.TabStop = False
        Me.Betriebsmeld_1_LEDarray.Name = "Betriebsmeld_1_LEDarray"
        Me.HelpProvider.SetShowHelp(Me.Betriebsmeld_1_LEDarray, CType(resources.GetObject("Betriebsmeld_1_LEDarray.ShowHelp"), Boolean))
        Me.Betriebsmeld_1_LEDarray.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Betriebsmeld_1_LEDarray, resources.GetString("Betriebsmeld_1_LEDarray.ToolTip"))
        '
        'Betriebsmeld_2_LEDarray
        '
        Me.Betriebsmeld_2_LEDarray.AccessibleDescription = Nothing
        Me.Betriebsmeld_2_LEDarray.AccessibleName = Nothing
        resources.ApplyResources(Me.Betriebsmeld_2_LEDarray, "Betriebsmeld_2_LEDarray")
        Me.Betriebsmeld_2_LEDarray.BackgroundImage = Nothing
        Me.Betriebsmeld_2_LEDarray.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.Betriebsmeld_2_LEDarray, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Betriebsmeld_2_LEDarray, CType(resources.GetObject("Betriebsmeld_2_LEDarray.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Betriebsmeld_2_LEDarray, Nothing)
        '
        'Betriebsmeld_2_LEDarray.ItemTemplate
        '
        Me.Betriebsmeld_2_LEDarray.ItemTemplate.AccessibleDescription = Nothing
        Me.Betriebsmeld_2_LEDarray.ItemTemplate.AccessibleName = Nothing
        Me.Betriebsmeld_2_LEDarray.ItemTemplate.Anchor = CType(resources.GetObject("Betriebsmeld_2_LEDarray.ItemTemplate.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Betriebsmeld_2_LEDarray.ItemTemplate.BackgroundImage = Nothing
        Me.Betriebsmeld_2_LEDarray.ItemTemplate.BackgroundImageLayout = CType(resources.GetObject("Betriebsmeld_2_LEDarray.ItemTemplate.BackgroundImageLayout"), System.Windows.Forms.ImageLayout)
        Me.Betriebsmeld_2_LEDarray.ItemTemplate.Dock = CType(resources.GetObject("Betriebsmeld_2_LEDarray.ItemTemplate.Dock"), System.Windows.Forms.DockStyle)
        Me.Betriebsmeld_2_LEDarray.ItemTemplate.Font = Nothing
        Me.Betriebsmeld_2_LEDarray.ItemTemplate.ImeMode = CType(resources.GetObject("Betriebsmeld_2_LEDarray.ItemTemplate.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Betriebsmeld_2_LEDarray.ItemTemplate.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        Me.Betriebsmeld_2_LEDarray.ItemTemplate.Location = CType(resources.GetObject("Betriebsmeld_2_LEDarray.ItemTemplate.Location"), System.Drawing.Point)
        Me.Betriebsmeld_2_LEDarray.ItemTemplate.Name = ""
        Me.Betriebsmeld_2_LEDarray.ItemTemplate.RightToLeft = CType(resources.GetObject("Betriebsmeld_2_LEDarray.ItemTemplate.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Betriebsmeld_2_LEDarray.ItemTemplate.Size = CType(resources.GetObject("Betriebsmeld_2_LEDarray.ItemTemplate.Size"), System.Drawing.Size)
        Me.Betriebsmeld_2_LEDarray.ItemTemplate.TabIndex = CType(resources.GetObject("Betriebsmeld_2_LEDarray.ItemTemplate.TabIndex"), Integer)
        Me.Betriebsmeld_2_LEDarray.ItemTemplate.TabStop = False
        Me.Betriebsmeld_2_LEDarray.Name = "Betriebsmeld_2_LEDarray"
        Me.HelpProvider.SetShowHelp(Me.Betriebsmeld_2_LEDarray, CType(resources.GetObject("Betriebsmeld_2_LEDarray.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Betriebsmeld_2_LEDarray, resources.GetString("Betriebsmeld_2_LEDarray.ToolTip"))
        '
        'GroupBox3
        '
        Me.GroupBox3.AccessibleDescription = Nothing
        Me.GroupBox3.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.BackgroundImage = Nothing
        Me.GroupBox3.Controls.Add(Me.ZW_Hubhoehe_btn)
        Me.GroupBox3.Controls.Add(Me.akt_hoehe_lbl)
        Me.GroupBox3.Controls.Add(Me.Einschalthoehe_slide)
        Me.GroupBox3.Controls.Add(Me.Ausschalthoehe_slide)
        Me.GroupBox3.Controls.Add(Me.Hoehe_akt_tnk)
        Me.GroupBox3.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.GroupBox3, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.GroupBox3, CType(resources.GetObject("GroupBox3.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.GroupBox3, Nothing)
        Me.GroupBox3.Name = "GroupBox3"
        Me.HelpProvider.SetShowHelp(Me.GroupBox3, CType(resources.GetObject("GroupBox3.ShowHelp"), Boolean))
        Me.GroupBox3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox3, resources.GetString("GroupBox3.ToolTip"))
        '
        'ZW_Hubhoehe_btn
        '
        Me.ZW_Hubhoehe_btn.AccessibleDescription = Nothing
        Me.ZW_Hubhoehe_btn.AccessibleName = Nothing
        resources.ApplyResources(Me.ZW_Hubhoehe_btn, "ZW_Hubhoehe_btn")
        Me.ZW_Hubhoehe_btn.BackgroundImage = Nothing
        Me.ZW_Hubhoehe_btn.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.ZW_Hubhoehe_btn, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.ZW_Hubhoehe_btn, CType(resources.GetObject("ZW_Hubhoehe_btn.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.ZW_Hubhoehe_btn, Nothing)
        Me.ZW_Hubhoehe_btn.Name = "ZW_Hubhoehe_btn"
        Me.HelpProvider.SetShowHelp(Me.ZW_Hubhoehe_btn, CType(resources.GetObject("ZW_Hubhoehe_btn.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.ZW_Hubhoehe_btn, resources.GetString("ZW_Hubhoehe_btn.ToolTip"))
        Me.ZW_Hubhoehe_btn.UseVisualStyleBackColor = True
        '
        'akt_hoehe_lbl
        '
        Me.akt_hoehe_lbl.AccessibleDescription = Nothing
        Me.akt_hoehe_lbl.AccessibleName = Nothing
        resources.ApplyResources(Me.akt_hoehe_lbl, "akt_hoehe_lbl")
        Me.akt_hoehe_lbl.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.akt_hoehe_lbl, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.akt_hoehe_lbl, CType(resources.GetObject("akt_hoehe_lbl.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.akt_hoehe_lbl, Nothing)
        Me.akt_hoehe_lbl.Name = "akt_hoehe_lbl"
        Me.HelpProvider.SetShowHelp(Me.akt_hoehe_lbl, CType(resources.GetObject("akt_hoehe_lbl.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.akt_hoehe_lbl, resources.GetString("akt_hoehe_lbl.ToolTip"))
        '
        'Einschalthoehe_slide
        '
        Me.Einschalthoehe_slide.AccessibleDescription = Nothing
        Me.Einschalthoehe_slide.AccessibleName = Nothing
        resources.ApplyResources(Me.Einschalthoehe_slide, "Einschalthoehe_slide")
        Me.Einschalthoehe_slide.BackgroundImage = Nothing
        Me.Einschalthoehe_slide.Caption = "Zapfwellen Einschalthöhe"
        Me.Einschalthoehe_slide.CaptionPosition = CType(2, NationalInstruments.UI.CaptionPosition)
        ScaleCustomDivision1.LineWidth = 3.0!
        ScaleCustomDivision2.LineWidth = 3.0!
        ScaleCustomDivision2.TickColor = System.Drawing.Color.OliveDrab
        ScaleCustomDivision2.Value = 5.0R
        Me.Einschalthoehe_slide.CustomDivisions.AddRange(New NationalInstruments.UI.ScaleCustomDivision() {ScaleCustomDivision1, ScaleCustomDivision2})
        Me.Einschalthoehe_slide.EditRangeNumericFormatMode = NationalInstruments.UI.NumericFormatMode.CreateGenericMode("F0")
        Me.Einschalthoehe_slide.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.Einschalthoehe_slide, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Einschalthoehe_slide, CType(resources.GetObject("Einschalthoehe_slide.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Einschalthoehe_slide, Nothing)
        Me.Einschalthoehe_slide.Name = "Einschalthoehe_slide"
        Me.Einschalthoehe_slide.Range = New NationalInstruments.UI.Range(0.0R, 100.0R)
        Me.HelpProvider.SetShowHelp(Me.Einschalthoehe_slide, CType(resources.GetObject("Einschalthoehe_slide.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Einschalthoehe_slide, resources.GetString("Einschalthoehe_slide.ToolTip"))
        Me.Einschalthoehe_slide.ToolTipFormat = New NationalInstruments.UI.FormatString(NationalInstruments.UI.FormatStringMode.Numeric, "0 '%'")
        '
        'Ausschalthoehe_slide
        '
        Me.Ausschalthoehe_slide.AccessibleDescription = Nothing
        Me.Ausschalthoehe_slide.AccessibleName = Nothing
        resources.ApplyResources(Me.Ausschalthoehe_slide, "Ausschalthoehe_slide")
        Me.Ausschalthoehe_slide.BackgroundImage = Nothing
        Me.Ausschalthoehe_slide.Caption = "Zapfwellen Aussschalthöhe"
        Me.Ausschalthoehe_slide.CaptionPosition = CType(2, NationalInstruments.UI.CaptionPosition)
        ScaleCustomDivision3.LineWidth = 3.0!
        ScaleCustomDivision4.LineWidth = 3.0!
        ScaleCustomDivision4.TickColor = System.Drawing.Color.OliveDrab
        ScaleCustomDivision4.Value = 5.0R
        Me.Ausschalthoehe_slide.CustomDivisions.AddRange(New NationalInstruments.UI.ScaleCustomDivision() {ScaleCustomDivision3, ScaleCustomDivision4})
        Me.Ausschalthoehe_slide.EditRangeNumericFormatMode = NationalInstruments.UI.NumericFormatMode.CreateGenericMode("F0")
        Me.Ausschalthoehe_slide.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.Ausschalthoehe_slide, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Ausschalthoehe_slide, CType(resources.GetObject("Ausschalthoehe_slide.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Ausschalthoehe_slide, Nothing)
        Me.Ausschalthoehe_slide.Name = "Ausschalthoehe_slide"
        Me.Ausschalthoehe_slide.Range = New NationalInstruments.UI.Range(0.0R, 100.0R)
        Me.HelpProvider.SetShowHelp(Me.Ausschalthoehe_slide, CType(resources.GetObject("Ausschalthoehe_slide.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Ausschalthoehe_slide, resources.GetString("Ausschalthoehe_slide.ToolTip"))
        Me.Ausschalthoehe_slide.ToolTipFormat = New NationalInstruments.UI.FormatString(NationalInstruments.UI.FormatStringMode.Numeric, "0 '%'")
        '
        'Hoehe_akt_tnk
        '
        Me.Hoehe_akt_tnk.AccessibleDescription = Nothing
        Me.Hoehe_akt_tnk.AccessibleName = Nothing
        resources.ApplyResources(Me.Hoehe_akt_tnk, "Hoehe_akt_tnk")
        Me.Hoehe_akt_tnk.BackgroundImage = Nothing
        Me.Hoehe_akt_tnk.Caption = "Aktuelle Aushubhöhe"
        Me.Hoehe_akt_tnk.CaptionPosition = CType(2, NationalInstruments.UI.CaptionPosition)
        Me.Hoehe_akt_tnk.EditRangeNumericFormatMode = NationalInstruments.UI.NumericFormatMode.CreateGenericMode("F0")
        Me.Hoehe_akt_tnk.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.Hoehe_akt_tnk, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Hoehe_akt_tnk, CType(resources.GetObject("Hoehe_akt_tnk.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Hoehe_akt_tnk, Nothing)
        Me.Hoehe_akt_tnk.Name = "Hoehe_akt_tnk"
        Me.Hoehe_akt_tnk.Range = New NationalInstruments.UI.Range(0.0R, 100.0R)
        Me.HelpProvider.SetShowHelp(Me.Hoehe_akt_tnk, CType(resources.GetObject("Hoehe_akt_tnk.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Hoehe_akt_tnk, resources.GetString("Hoehe_akt_tnk.ToolTip"))
        Me.Hoehe_akt_tnk.ToolTipFormat = New NationalInstruments.UI.FormatString(NationalInstruments.UI.FormatStringMode.Numeric, "0 '%'")
        '
        'Eingang_tab
        '
        Me.Eingang_tab.AccessibleDescription = Nothing
        Me.Eingang_tab.AccessibleName = Nothing
        resources.ApplyResources(Me.Eingang_tab, "Eingang_tab")
        Me.Eingang_tab.BackgroundImage = Nothing
        Me.Eingang_tab.Controls.Add(Me.GroupBox8)
        Me.Eingang_tab.Controls.Add(Me.GroupBox7)
        Me.Eingang_tab.Controls.Add(Me.GroupBox6)
        Me.Eingang_tab.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.Eingang_tab, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Eingang_tab, CType(resources.GetObject("Eingang_tab.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Eingang_tab, Nothing)
        Me.Eingang_tab.Name = "Eingang_tab"
        Me.HelpProvider.SetShowHelp(Me.Eingang_tab, CType(resources.GetObject("Eingang_tab.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Eingang_tab, resources.GetString("Eingang_tab.ToolTip"))
        Me.Eingang_tab.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.AccessibleDescription = Nothing
        Me.GroupBox8.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox8, "GroupBox8")
        Me.GroupBox8.BackgroundImage = Nothing
        Me.GroupBox8.Controls.Add(Me.Schnellaushub_gauge)
        Me.GroupBox8.Controls.Add(Me.Poti_gauge)
        Me.GroupBox8.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.GroupBox8, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.GroupBox8, CType(resources.GetObject("GroupBox8.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.GroupBox8, Nothing)
        Me.GroupBox8.Name = "GroupBox8"
        Me.HelpProvider.SetShowHelp(Me.GroupBox8, CType(resources.GetObject("GroupBox8.ShowHelp"), Boolean))
        Me.GroupBox8.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox8, resources.GetString("GroupBox8.ToolTip"))
        '
        'Schnellaushub_gauge
        '
        Me.Schnellaushub_gauge.AccessibleDescription = Nothing
        Me.Schnellaushub_gauge.AccessibleName = Nothing
        resources.ApplyResources(Me.Schnellaushub_gauge, "Schnellaushub_gauge")
        Me.Schnellaushub_gauge.BackgroundImage = Nothing
        Me.Schnellaushub_gauge.Caption = "Schnellaushub"
        Me.Schnellaushub_gauge.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.Schnellaushub_gauge, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Schnellaushub_gauge, CType(resources.GetObject("Schnellaushub_gauge.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Schnellaushub_gauge, Nothing)
        Me.Schnellaushub_gauge.Name = "Schnellaushub_gauge"
        Me.Schnellaushub_gauge.Range = New NationalInstruments.UI.Range(0.0R, 14.0R)
        Me.Schnellaushub_gauge.ScaleArc = New NationalInstruments.UI.Arc(270.0!, -270.0!)
        Me.HelpProvider.SetShowHelp(Me.Schnellaushub_gauge, CType(resources.GetObject("Schnellaushub_gauge.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Schnellaushub_gauge, resources.GetString("Schnellaushub_gauge.ToolTip"))
        '
        'Poti_gauge
        '
        Me.Poti_gauge.AccessibleDescription = Nothing
        Me.Poti_gauge.AccessibleName = Nothing
        resources.ApplyResources(Me.Poti_gauge, "Poti_gauge")
        Me.Poti_gauge.BackgroundImage = Nothing
        Me.Poti_gauge.Caption = "Poti"
        Me.Poti_gauge.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.Poti_gauge, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Poti_gauge, CType(resources.GetObject("Poti_gauge.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Poti_gauge, Nothing)
        Me.Poti_gauge.Name = "Poti_gauge"
        Me.Poti_gauge.Range = New NationalInstruments.UI.Range(0.0R, 6.0R)
        Me.Poti_gauge.ScaleArc = New NationalInstruments.UI.Arc(270.0!, -270.0!)
        Me.HelpProvider.SetShowHelp(Me.Poti_gauge, CType(resources.GetObject("Poti_gauge.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Poti_gauge, resources.GetString("Poti_gauge.ToolTip"))
        '
        'GroupBox7
        '
        Me.GroupBox7.AccessibleDescription = Nothing
        Me.GroupBox7.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox7, "GroupBox7")
        Me.GroupBox7.BackgroundImage = Nothing
        Me.GroupBox7.Controls.Add(Me.Status_Tast_CYNOTEC_lbl)
        Me.GroupBox7.Controls.Add(Me.Status_ZW_Schalt_lbl)
        Me.GroupBox7.Controls.Add(Me.Status_Tast_2_lbl)
        Me.GroupBox7.Controls.Add(Me.Status_Tast_1_lbl)
        Me.GroupBox7.Controls.Add(Me.Status_Tast_senk_lbl)
        Me.GroupBox7.Controls.Add(Me.Label14)
        Me.GroupBox7.Controls.Add(Me.Status_Tast_heb_lbl)
        Me.GroupBox7.Controls.Add(Me.Label12)
        Me.GroupBox7.Controls.Add(Me.Label11)
        Me.GroupBox7.Controls.Add(Me.Label10)
        Me.GroupBox7.Controls.Add(Me.Label9)
        Me.GroupBox7.Controls.Add(Me.Label8)
        Me.GroupBox7.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.GroupBox7, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.GroupBox7, CType(resources.GetObject("GroupBox7.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.GroupBox7, Nothing)
        Me.GroupBox7.Name = "GroupBox7"
        Me.HelpProvider.SetShowHelp(Me.GroupBox7, CType(resources.GetObject("GroupBox7.ShowHelp"), Boolean))
        Me.GroupBox7.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox7, resources.GetString("GroupBox7.ToolTip"))
        '
        'Status_Tast_CYNOTEC_lbl
        '
        Me.Status_Tast_CYNOTEC_lbl.AccessibleDescription = Nothing
        Me.Status_Tast_CYNOTEC_lbl.AccessibleName = Nothing
        resources.ApplyResources(Me.Status_Tast_CYNOTEC_lbl, "Status_Tast_CYNOTEC_lbl")
        Me.HelpProvider.SetHelpKeyword(Me.Status_Tast_CYNOTEC_lbl, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Status_Tast_CYNOTEC_lbl, CType(resources.GetObject("Status_Tast_CYNOTEC_lbl.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Status_Tast_CYNOTEC_lbl, Nothing)
        Me.Status_Tast_CYNOTEC_lbl.Name = "Status_Tast_CYNOTEC_lbl"
        Me.HelpProvider.SetShowHelp(Me.Status_Tast_CYNOTEC_lbl, CType(resources.GetObject("Status_Tast_CYNOTEC_lbl.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Status_Tast_CYNOTEC_lbl, resources.GetString("Status_Tast_CYNOTEC_lbl.ToolTip"))
        '
        'Status_ZW_Schalt_lbl
        '
        Me.Status_ZW_Schalt_lbl.AccessibleDescription = Nothing
        Me.Status_ZW_Schalt_lbl.AccessibleName = Nothing
        resources.ApplyResources(Me.Status_ZW_Schalt_lbl, "Status_ZW_Schalt_lbl")
        Me.HelpProvider.SetHelpKeyword(Me.Status_ZW_Schalt_lbl, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Status_ZW_Schalt_lbl, CType(resources.GetObject("Status_ZW_Schalt_lbl.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Status_ZW_Schalt_lbl, Nothing)
        Me.Status_ZW_Schalt_lbl.Name = "Status_ZW_Schalt_lbl"
        Me.HelpProvider.SetShowHelp(Me.Status_ZW_Schalt_lbl, CType(resources.GetObject("Status_ZW_Schalt_lbl.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Status_ZW_Schalt_lbl, resources.GetString("Status_ZW_Schalt_lbl.ToolTip"))
        '
        'Status_Tast_2_lbl
        '
        Me.Status_Tast_2_lbl.AccessibleDescription = Nothing
        Me.Status_Tast_2_lbl.AccessibleName = Nothing
        resources.ApplyResources(Me.Status_Tast_2_lbl, "Status_Tast_2_lbl")
        Me.HelpProvider.SetHelpKeyword(Me.Status_Tast_2_lbl, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Status_Tast_2_lbl, CType(resources.GetObject("Status_Tast_2_lbl.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Status_Tast_2_lbl, Nothing)
        Me.Status_Tast_2_lbl.Name = "Status_Tast_2_lbl"
        Me.HelpProvider.SetShowHelp(Me.Status_Tast_2_lbl, CType(resources.GetObject("Status_Tast_2_lbl.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Status_Tast_2_lbl, resources.GetString("Status_Tast_2_lbl.ToolTip"))
        '
        'Status_Tast_1_lbl
        '
        Me.Status_Tast_1_lbl.AccessibleDescription = Nothing
        Me.Status_Tast_1_lbl.AccessibleName = Nothing
        resources.ApplyResources(Me.Status_Tast_1_lbl, "Status_Tast_1_lbl")
        Me.HelpProvider.SetHelpKeyword(Me.Status_Tast_1_lbl, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Status_Tast_1_lbl, CType(resources.GetObject("Status_Tast_1_lbl.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Status_Tast_1_lbl, Nothing)
        Me.Status_Tast_1_lbl.Name = "Status_Tast_1_lbl"
        Me.HelpProvider.SetShowHelp(Me.Status_Tast_1_lbl, CType(resources.GetObject("Status_Tast_1_lbl.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Status_Tast_1_lbl, resources.GetString("Status_Tast_1_lbl.ToolTip"))
        '
        'Status_Tast_senk_lbl
        '
        Me.Status_Tast_senk_lbl.AccessibleDescription = Nothing
        Me.Status_Tast_senk_lbl.AccessibleName = Nothing
        resources.ApplyResources(Me.Status_Tast_senk_lbl, "Status_Tast_senk_lbl")
        Me.HelpProvider.SetHelpKeyword(Me.Status_Tast_senk_lbl, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Status_Tast_senk_lbl, CType(resources.GetObject("Status_Tast_senk_lbl.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Status_Tast_senk_lbl, Nothing)
        Me.Status_Tast_senk_lbl.Name = "Status_Tast_senk_lbl"
        Me.HelpProvider.SetShowHelp(Me.Status_Tast_senk_lbl, CType(resources.GetObject("Status_Tast_senk_lbl.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Status_Tast_senk_lbl, resources.GetString("Status_Tast_senk_lbl.ToolTip"))
        '
        'Label14
        '
        Me.Label14.AccessibleDescription = Nothing
        Me.Label14.AccessibleName = Nothing
        resources.ApplyResources(Me.Label14, "Label14")
        Me.HelpProvider.SetHelpKeyword(Me.Label14, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Label14, CType(resources.GetObject("Label14.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Label14, Nothing)
        Me.Label14.Name = "Label14"
        Me.HelpProvider.SetShowHelp(Me.Label14, CType(resources.GetObject("Label14.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label14, resources.GetString("Label14.ToolTip"))
        '
        'Status_Tast_heb_lbl
        '
        Me.Status_Tast_heb_lbl.AccessibleDescription = Nothing
        Me.Status_Tast_heb_lbl.AccessibleName = Nothing
        resources.ApplyResources(Me.Status_Tast_heb_lbl, "Status_Tast_heb_lbl")
        Me.HelpProvider.SetHelpKeyword(Me.Status_Tast_heb_lbl, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Status_Tast_heb_lbl, CType(resources.GetObject("Status_Tast_heb_lbl.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Status_Tast_heb_lbl, Nothing)
        Me.Status_Tast_heb_lbl.Name = "Status_Tast_heb_lbl"
        Me.HelpProvider.SetShowHelp(Me.Status_Tast_heb_lbl, CType(resources.GetObject("Status_Tast_heb_lbl.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Status_Tast_heb_lbl, resources.GetString("Status_Tast_heb_lbl.ToolTip"))
        '
        'Label12
        '
        Me.Label12.AccessibleDescription = Nothing
        Me.Label12.AccessibleName = Nothing
        resources.ApplyResources(Me.Label12, "Label12")
        Me.HelpProvider.SetHelpKeyword(Me.Label12, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Label12, CType(resources.GetObject("Label12.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Label12, Nothing)
        Me.Label12.Name = "Label12"
        Me.HelpProvider.SetShowHelp(Me.Label12, CType(resources.GetObject("Label12.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label12, resources.GetString("Label12.ToolTip"))
        '
        'Label11
        '
        Me.Label11.AccessibleDescription = Nothing
        Me.Label11.AccessibleName = Nothing
        resources.ApplyResources(Me.Label11, "Label11")
        Me.HelpProvider.SetHelpKeyword(Me.Label11, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Label11, CType(resources.GetObject("Label11.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Label11, Nothing)
        Me.Label11.Name = "Label11"
        Me.HelpProvider.SetShowHelp(Me.Label11, CType(resources.GetObject("Label11.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label11, resources.GetString("Label11.ToolTip"))
        '
        'Label10
        '
        Me.Label10.AccessibleDescription = Nothing
        Me.Label10.AccessibleName = Nothing
        resources.ApplyResources(Me.Label10, "Label10")
        Me.HelpProvider.SetHelpKeyword(Me.Label10, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Label10, CType(resources.GetObject("Label10.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Label10, Nothing)
        Me.Label10.Name = "Label10"
        Me.HelpProvider.SetShowHelp(Me.Label10, CType(resources.GetObject("Label10.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label10, resources.GetString("Label10.ToolTip"))
        '
        'Label9
        '
        Me.Label9.AccessibleDescription = Nothing
        Me.Label9.AccessibleName = Nothing
        resources.ApplyResources(Me.Label9, "Label9")
        Me.HelpProvider.SetHelpKeyword(Me.Label9, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Label9, CType(resources.GetObject("Label9.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Label9, Nothing)
        Me.Label9.Name = "Label9"
        Me.HelpProvider.SetShowHelp(Me.Label9, CType(resources.GetObject("Label9.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label9, resources.GetString("Label9.ToolTip"))
        '
        'Label8
        '
        Me.Label8.AccessibleDescription = Nothing
        Me.Label8.AccessibleName = Nothing
        resources.ApplyResources(Me.Label8, "Label8")
        Me.HelpProvider.SetHelpKeyword(Me.Label8, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Label8, CType(resources.GetObject("Label8.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Label8, Nothing)
        Me.Label8.Name = "Label8"
        Me.HelpProvider.SetShowHelp(Me.Label8, CType(resources.GetObject("Label8.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label8, resources.GetString("Label8.ToolTip"))
        '
        'GroupBox6
        '
        Me.GroupBox6.AccessibleDescription = Nothing
        Me.GroupBox6.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox6, "GroupBox6")
        Me.GroupBox6.BackgroundImage = Nothing
        Me.GroupBox6.Controls.Add(Me.Spg_12V_gauge)
        Me.GroupBox6.Controls.Add(Me.Spg_5V_gauge)
        Me.GroupBox6.Controls.Add(Me.Spg_3V3_gauge)
        Me.GroupBox6.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.GroupBox6, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.GroupBox6, CType(resources.GetObject("GroupBox6.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.GroupBox6, Nothing)
        Me.GroupBox6.Name = "GroupBox6"
        Me.HelpProvider.SetShowHelp(Me.GroupBox6, CType(resources.GetObject("GroupBox6.ShowHelp"), Boolean))
        Me.GroupBox6.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox6, resources.GetString("GroupBox6.ToolTip"))
        '
        'Spg_12V_gauge
        '
        Me.Spg_12V_gauge.AccessibleDescription = Nothing
        Me.Spg_12V_gauge.AccessibleName = Nothing
        resources.ApplyResources(Me.Spg_12V_gauge, "Spg_12V_gauge")
        Me.Spg_12V_gauge.BackgroundImage = Nothing
        Me.Spg_12V_gauge.Caption = "12 Volt"
        Me.Spg_12V_gauge.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.Spg_12V_gauge, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Spg_12V_gauge, CType(resources.GetObject("Spg_12V_gauge.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Spg_12V_gauge, Nothing)
        Me.Spg_12V_gauge.Name = "Spg_12V_gauge"
        Me.Spg_12V_gauge.Range = New NationalInstruments.UI.Range(0.0R, 24.0R)
        ScaleRangeFill1.Range = New NationalInstruments.UI.Range(11.0R, 14.5R)
        Me.Spg_12V_gauge.RangeFills.AddRange(New NationalInstruments.UI.ScaleRangeFill() {ScaleRangeFill1})
        Me.Spg_12V_gauge.ScaleArc = New NationalInstruments.UI.Arc(270.0!, -270.0!)
        Me.HelpProvider.SetShowHelp(Me.Spg_12V_gauge, CType(resources.GetObject("Spg_12V_gauge.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Spg_12V_gauge, resources.GetString("Spg_12V_gauge.ToolTip"))
        '
        'Spg_5V_gauge
        '
        Me.Spg_5V_gauge.AccessibleDescription = Nothing
        Me.Spg_5V_gauge.AccessibleName = Nothing
        resources.ApplyResources(Me.Spg_5V_gauge, "Spg_5V_gauge")
        Me.Spg_5V_gauge.BackgroundImage = Nothing
        Me.Spg_5V_gauge.Caption = "5 Volt"
        Me.Spg_5V_gauge.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.Spg_5V_gauge, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Spg_5V_gauge, CType(resources.GetObject("Spg_5V_gauge.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Spg_5V_gauge, Nothing)
        Me.Spg_5V_gauge.Name = "Spg_5V_gauge"
        Me.Spg_5V_gauge.Range = New NationalInstruments.UI.Range(0.0R, 6.0R)
        ScaleRangeFill3.Range = New NationalInstruments.UI.Range(4.8R, 5.2R)
        Me.Spg_5V_gauge.RangeFills.AddRange(New NationalInstruments.UI.ScaleRangeFill() {ScaleRangeFill3})
        Me.Spg_5V_gauge.ScaleArc = New NationalInstruments.UI.Arc(270.0!, -270.0!)
        Me.HelpProvider.SetShowHelp(Me.Spg_5V_gauge, CType(resources.GetObject("Spg_5V_gauge.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Spg_5V_gauge, resources.GetString("Spg_5V_gauge.ToolTip"))
        '
        'Spg_3V3_gauge
        '
        Me.Spg_3V3_gauge.AccessibleDescription = Nothing
        Me.Spg_3V3_gauge.AccessibleName = Nothing
        resources.ApplyResources(Me.Spg_3V3_gauge, "Spg_3V3_gauge")
        Me.Spg_3V3_gauge.BackgroundImage = Nothing
        Me.Spg_3V3_gauge.Caption = "3,3 Volt"
        Me.Spg_3V3_gauge.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.Spg_3V3_gauge, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Spg_3V3_gauge, CType(resources.GetObject("Spg_3V3_gauge.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Spg_3V3_gauge, Nothing)
        Me.Spg_3V3_gauge.Name = "Spg_3V3_gauge"
        Me.Spg_3V3_gauge.Range = New NationalInstruments.UI.Range(0.0R, 4.0R)
        ScaleRangeFill4.Range = New NationalInstruments.UI.Range(3.2R, 3.5R)
        Me.Spg_3V3_gauge.RangeFills.AddRange(New NationalInstruments.UI.ScaleRangeFill() {ScaleRangeFill4})
        Me.Spg_3V3_gauge.ScaleArc = New NationalInstruments.UI.Arc(270.0!, -270.0!)
        Me.HelpProvider.SetShowHelp(Me.Spg_3V3_gauge, CType(resources.GetObject("Spg_3V3_gauge.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Spg_3V3_gauge, resources.GetString("Spg_3V3_gauge.ToolTip"))
        '
        'Ausgang_tab
        '
        Me.Ausgang_tab.AccessibleDescription = Nothing
        Me.Ausgang_tab.AccessibleName = Nothing
        resources.ApplyResources(Me.Ausgang_tab, "Ausgang_tab")
        Me.Ausgang_tab.BackgroundImage = Nothing
        Me.Ausgang_tab.Controls.Add(Me.LED2_switch)
        Me.Ausgang_tab.Controls.Add(Me.LED1_switch)
        Me.Ausgang_tab.Controls.Add(Me.Hupe_switch)
        Me.Ausgang_tab.Controls.Add(Me.Groupbox2)
        Me.Ausgang_tab.Controls.Add(Me.GroupBox1)
        Me.Ausgang_tab.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.Ausgang_tab, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Ausgang_tab, CType(resources.GetObject("Ausgang_tab.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Ausgang_tab, Nothing)
        Me.Ausgang_tab.Name = "Ausgang_tab"
        Me.HelpProvider.SetShowHelp(Me.Ausgang_tab, CType(resources.GetObject("Ausgang_tab.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Ausgang_tab, resources.GetString("Ausgang_tab.ToolTip"))
        Me.Ausgang_tab.UseVisualStyleBackColor = True
        '
        'LED2_switch
        '
        Me.LED2_switch.AccessibleDescription = Nothing
        Me.LED2_switch.AccessibleName = Nothing
        resources.ApplyResources(Me.LED2_switch, "LED2_switch")
        Me.LED2_switch.BackgroundImage = Nothing
        Me.LED2_switch.Caption = "LED Taster 2"
        Me.LED2_switch.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.LED2_switch, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.LED2_switch, CType(resources.GetObject("LED2_switch.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.LED2_switch, Nothing)
        Me.LED2_switch.Name = "LED2_switch"
        Me.LED2_switch.OnColor = System.Drawing.Color.Red
        Me.HelpProvider.SetShowHelp(Me.LED2_switch, CType(resources.GetObject("LED2_switch.ShowHelp"), Boolean))
        Me.LED2_switch.SwitchStyle = NationalInstruments.UI.SwitchStyle.PushButton
        Me.ToolTip1.SetToolTip(Me.LED2_switch, resources.GetString("LED2_switch.ToolTip"))
        '
        'LED1_switch
        '
        Me.LED1_switch.AccessibleDescription = Nothing
        Me.LED1_switch.AccessibleName = Nothing
        resources.ApplyResources(Me.LED1_switch, "LED1_switch")
        Me.LED1_switch.BackgroundImage = Nothing
        Me.LED1_switch.Caption = "LED Taster 1"
        Me.LED1_switch.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.LED1_switch, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.LED1_switch, CType(resources.GetObject("LED1_switch.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.LED1_switch, Nothing)
        Me.LED1_switch.Name = "LED1_switch"
        Me.LED1_switch.OnColor = System.Drawing.Color.Red
        Me.HelpProvider.SetShowHelp(Me.LED1_switch, CType(resources.GetObject("LED1_switch.ShowHelp"), Boolean))
        Me.LED1_switch.SwitchStyle = NationalInstruments.UI.SwitchStyle.PushButton
        Me.ToolTip1.SetToolTip(Me.LED1_switch, resources.GetString("LED1_switch.ToolTip"))
        '
        'Hupe_switch
        '
        Me.Hupe_switch.AccessibleDescription = Nothing
        Me.Hupe_switch.AccessibleName = Nothing
        resources.ApplyResources(Me.Hupe_switch, "Hupe_switch")
        Me.Hupe_switch.BackgroundImage = Nothing
        Me.Hupe_switch.Caption = "Hupe"
        Me.Hupe_switch.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.Hupe_switch, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Hupe_switch, CType(resources.GetObject("Hupe_switch.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Hupe_switch, Nothing)
        Me.Hupe_switch.Name = "Hupe_switch"
        Me.HelpProvider.SetShowHelp(Me.Hupe_switch, CType(resources.GetObject("Hupe_switch.ShowHelp"), Boolean))
        Me.Hupe_switch.SwitchStyle = NationalInstruments.UI.SwitchStyle.PushButton
        Me.ToolTip1.SetToolTip(Me.Hupe_switch, resources.GetString("Hupe_switch.ToolTip"))
        '
        'Groupbox2
        '
        Me.Groupbox2.AccessibleDescription = Nothing
        Me.Groupbox2.AccessibleName = Nothing
        resources.ApplyResources(Me.Groupbox2, "Groupbox2")
        Me.Groupbox2.BackgroundImage = Nothing
        Me.Groupbox2.Controls.Add(Me.PTO_switch)
        Me.Groupbox2.Controls.Add(Me.Spulenspg_gauge)
        Me.Groupbox2.Controls.Add(Me.Spg_NC_gauge)
        Me.Groupbox2.Controls.Add(Me.Spg_NO_gauge)
        Me.Groupbox2.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.Groupbox2, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Groupbox2, CType(resources.GetObject("Groupbox2.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Groupbox2, Nothing)
        Me.Groupbox2.Name = "Groupbox2"
        Me.HelpProvider.SetShowHelp(Me.Groupbox2, CType(resources.GetObject("Groupbox2.ShowHelp"), Boolean))
        Me.Groupbox2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Groupbox2, resources.GetString("Groupbox2.ToolTip"))
        '
        'PTO_switch
        '
        Me.PTO_switch.AccessibleDescription = Nothing
        Me.PTO_switch.AccessibleName = Nothing
        resources.ApplyResources(Me.PTO_switch, "PTO_switch")
        Me.PTO_switch.BackgroundImage = Nothing
        Me.PTO_switch.Caption = "Zapfwelle"
        Me.PTO_switch.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.PTO_switch, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.PTO_switch, CType(resources.GetObject("PTO_switch.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.PTO_switch, Nothing)
        Me.PTO_switch.Name = "PTO_switch"
        Me.PTO_switch.OnColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpProvider.SetShowHelp(Me.PTO_switch, CType(resources.GetObject("PTO_switch.ShowHelp"), Boolean))
        Me.PTO_switch.SwitchStyle = NationalInstruments.UI.SwitchStyle.HorizontalRocker3D
        Me.ToolTip1.SetToolTip(Me.PTO_switch, resources.GetString("PTO_switch.ToolTip"))
        '
        'Spulenspg_gauge
        '
        Me.Spulenspg_gauge.AccessibleDescription = Nothing
        Me.Spulenspg_gauge.AccessibleName = Nothing
        resources.ApplyResources(Me.Spulenspg_gauge, "Spulenspg_gauge")
        Me.Spulenspg_gauge.BackgroundImage = Nothing
        Me.Spulenspg_gauge.Caption = "Spulenspannung"
        Me.Spulenspg_gauge.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.Spulenspg_gauge, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Spulenspg_gauge, CType(resources.GetObject("Spulenspg_gauge.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Spulenspg_gauge, Nothing)
        Me.Spulenspg_gauge.Name = "Spulenspg_gauge"
        Me.Spulenspg_gauge.Range = New NationalInstruments.UI.Range(0.0R, 24.0R)
        ScaleRangeFill5.Range = New NationalInstruments.UI.Range(11.0R, 14.5R)
        Me.Spulenspg_gauge.RangeFills.AddRange(New NationalInstruments.UI.ScaleRangeFill() {ScaleRangeFill5})
        Me.Spulenspg_gauge.ScaleArc = New NationalInstruments.UI.Arc(270.0!, -270.0!)
        Me.HelpProvider.SetShowHelp(Me.Spulenspg_gauge, CType(resources.GetObject("Spulenspg_gauge.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Spulenspg_gauge, resources.GetString("Spulenspg_gauge.ToolTip"))
        '
        'Spg_NC_gauge
        '
        Me.Spg_NC_gauge.AccessibleDescription = Nothing
        Me.Spg_NC_gauge.AccessibleName = Nothing
        resources.ApplyResources(Me.Spg_NC_gauge, "Spg_NC_gauge")
        Me.Spg_NC_gauge.BackgroundImage = Nothing
        Me.Spg_NC_gauge.Caption = "Spannung Relais NC"
        Me.Spg_NC_gauge.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.Spg_NC_gauge, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Spg_NC_gauge, CType(resources.GetObject("Spg_NC_gauge.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Spg_NC_gauge, Nothing)
        Me.Spg_NC_gauge.Name = "Spg_NC_gauge"
        Me.Spg_NC_gauge.Range = New NationalInstruments.UI.Range(0.0R, 24.0R)
        ScaleRangeFill6.Range = New NationalInstruments.UI.Range(11.0R, 14.5R)
        Me.Spg_NC_gauge.RangeFills.AddRange(New NationalInstruments.UI.ScaleRangeFill() {ScaleRangeFill6})
        Me.Spg_NC_gauge.ScaleArc = New NationalInstruments.UI.Arc(270.0!, -270.0!)
        Me.HelpProvider.SetShowHelp(Me.Spg_NC_gauge, CType(resources.GetObject("Spg_NC_gauge.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Spg_NC_gauge, resources.GetString("Spg_NC_gauge.ToolTip"))
        '
        'Spg_NO_gauge
        '
        Me.Spg_NO_gauge.AccessibleDescription = Nothing
        Me.Spg_NO_gauge.AccessibleName = Nothing
        resources.ApplyResources(Me.Spg_NO_gauge, "Spg_NO_gauge")
        Me.Spg_NO_gauge.BackgroundImage = Nothing
        Me.Spg_NO_gauge.Caption = "Spannung Relais NO"
        Me.Spg_NO_gauge.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.Spg_NO_gauge, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Spg_NO_gauge, CType(resources.GetObject("Spg_NO_gauge.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Spg_NO_gauge, Nothing)
        Me.Spg_NO_gauge.Name = "Spg_NO_gauge"
        Me.Spg_NO_gauge.Range = New NationalInstruments.UI.Range(0.0R, 24.0R)
        ScaleRangeFill7.Range = New NationalInstruments.UI.Range(11.0R, 14.5R)
        Me.Spg_NO_gauge.RangeFills.AddRange(New NationalInstruments.UI.ScaleRangeFill() {ScaleRangeFill7})
        Me.Spg_NO_gauge.ScaleArc = New NationalInstruments.UI.Arc(270.0!, -270.0!)
        Me.HelpProvider.SetShowHelp(Me.Spg_NO_gauge, CType(resources.GetObject("Spg_NO_gauge.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Spg_NO_gauge, resources.GetString("Spg_NO_gauge.ToolTip"))
        '
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = Nothing
        Me.GroupBox1.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.BackgroundImage = Nothing
        Me.GroupBox1.Controls.Add(Me.Label33)
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.I1_gauge)
        Me.GroupBox1.Controls.Add(Me.Last_4_switch)
        Me.GroupBox1.Controls.Add(Me.I2_gauge)
        Me.GroupBox1.Controls.Add(Me.Last_3_switch)
        Me.GroupBox1.Controls.Add(Me.I3_gauge)
        Me.GroupBox1.Controls.Add(Me.Last_2_switch)
        Me.GroupBox1.Controls.Add(Me.I4_gauge)
        Me.GroupBox1.Controls.Add(Me.Last_1_switch)
        Me.GroupBox1.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.GroupBox1, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.GroupBox1, CType(resources.GetObject("GroupBox1.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.GroupBox1, Nothing)
        Me.GroupBox1.Name = "GroupBox1"
        Me.HelpProvider.SetShowHelp(Me.GroupBox1, CType(resources.GetObject("GroupBox1.ShowHelp"), Boolean))
        Me.GroupBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox1, resources.GetString("GroupBox1.ToolTip"))
        '
        'Label33
        '
        Me.Label33.AccessibleDescription = Nothing
        Me.Label33.AccessibleName = Nothing
        resources.ApplyResources(Me.Label33, "Label33")
        Me.Label33.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.Label33, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Label33, CType(resources.GetObject("Label33.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Label33, Nothing)
        Me.Label33.Name = "Label33"
        Me.HelpProvider.SetShowHelp(Me.Label33, CType(resources.GetObject("Label33.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label33, resources.GetString("Label33.ToolTip"))
        '
        'Label32
        '
        Me.Label32.AccessibleDescription = Nothing
        Me.Label32.AccessibleName = Nothing
        resources.ApplyResources(Me.Label32, "Label32")
        Me.Label32.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.Label32, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Label32, CType(resources.GetObject("Label32.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Label32, Nothing)
        Me.Label32.Name = "Label32"
        Me.HelpProvider.SetShowHelp(Me.Label32, CType(resources.GetObject("Label32.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label32, resources.GetString("Label32.ToolTip"))
        '
        'Label31
        '
        Me.Label31.AccessibleDescription = Nothing
        Me.Label31.AccessibleName = Nothing
        resources.ApplyResources(Me.Label31, "Label31")
        Me.Label31.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.Label31, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Label31, CType(resources.GetObject("Label31.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Label31, Nothing)
        Me.Label31.Name = "Label31"
        Me.HelpProvider.SetShowHelp(Me.Label31, CType(resources.GetObject("Label31.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label31, resources.GetString("Label31.ToolTip"))
        '
        'Label30
        '
        Me.Label30.AccessibleDescription = Nothing
        Me.Label30.AccessibleName = Nothing
        resources.ApplyResources(Me.Label30, "Label30")
        Me.Label30.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.Label30, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Label30, CType(resources.GetObject("Label30.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Label30, Nothing)
        Me.Label30.Name = "Label30"
        Me.HelpProvider.SetShowHelp(Me.Label30, CType(resources.GetObject("Label30.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label30, resources.GetString("Label30.ToolTip"))
        '
        'I1_gauge
        '
        Me.I1_gauge.AccessibleDescription = Nothing
        Me.I1_gauge.AccessibleName = Nothing
        resources.ApplyResources(Me.I1_gauge, "I1_gauge")
        Me.I1_gauge.BackgroundImage = Nothing
        Me.I1_gauge.Caption = "Strom Last 1"
        Me.I1_gauge.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.I1_gauge, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.I1_gauge, CType(resources.GetObject("I1_gauge.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.I1_gauge, Nothing)
        Me.I1_gauge.Name = "I1_gauge"
        ScaleRangeFill8.Range = New NationalInstruments.UI.Range(7.0R, 10.0R)
        ScaleRangeFill8.Style = NationalInstruments.UI.ScaleRangeFillStyle.CreateGradientStyle(System.Drawing.Color.Yellow, System.Drawing.Color.Red, 0.5R)
        Me.I1_gauge.RangeFills.AddRange(New NationalInstruments.UI.ScaleRangeFill() {ScaleRangeFill8})
        Me.I1_gauge.ScaleArc = New NationalInstruments.UI.Arc(270.0!, -270.0!)
        Me.HelpProvider.SetShowHelp(Me.I1_gauge, CType(resources.GetObject("I1_gauge.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.I1_gauge, resources.GetString("I1_gauge.ToolTip"))
        '
        'Last_4_switch
        '
        Me.Last_4_switch.AccessibleDescription = Nothing
        Me.Last_4_switch.AccessibleName = Nothing
        resources.ApplyResources(Me.Last_4_switch, "Last_4_switch")
        Me.Last_4_switch.BackgroundImage = Nothing
        Me.Last_4_switch.Caption = "Last 4 switch"
        Me.Last_4_switch.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.Last_4_switch, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Last_4_switch, CType(resources.GetObject("Last_4_switch.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Last_4_switch, Nothing)
        Me.Last_4_switch.Name = "Last_4_switch"
        Me.Last_4_switch.OnColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpProvider.SetShowHelp(Me.Last_4_switch, CType(resources.GetObject("Last_4_switch.ShowHelp"), Boolean))
        Me.Last_4_switch.SwitchStyle = NationalInstruments.UI.SwitchStyle.HorizontalRocker3D
        Me.ToolTip1.SetToolTip(Me.Last_4_switch, resources.GetString("Last_4_switch.ToolTip"))
        '
        'I2_gauge
        '
        Me.I2_gauge.AccessibleDescription = Nothing
        Me.I2_gauge.AccessibleName = Nothing
        resources.ApplyResources(Me.I2_gauge, "I2_gauge")
        Me.I2_gauge.BackgroundImage = Nothing
        Me.I2_gauge.Caption = "Strom Last 2"
        Me.I2_gauge.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.I2_gauge, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.I2_gauge, CType(resources.GetObject("I2_gauge.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.I2_gauge, Nothing)
        Me.I2_gauge.Name = "I2_gauge"
        ScaleRangeFill9.Range = New NationalInstruments.UI.Range(7.0R, 10.0R)
        ScaleRangeFill9.Style = NationalInstruments.UI.ScaleRangeFillStyle.CreateGradientStyle(System.Drawing.Color.Yellow, System.Drawing.Color.Red, 0.5R)
        Me.I2_gauge.RangeFills.AddRange(New NationalInstruments.UI.ScaleRangeFill() {ScaleRangeFill9})
        Me.I2_gauge.ScaleArc = New NationalInstruments.UI.Arc(270.0!, -270.0!)
        Me.HelpProvider.SetShowHelp(Me.I2_gauge, CType(resources.GetObject("I2_gauge.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.I2_gauge, resources.GetString("I2_gauge.ToolTip"))
        '
        'Last_3_switch
        '
        Me.Last_3_switch.AccessibleDescription = Nothing
        Me.Last_3_switch.AccessibleName = Nothing
        resources.ApplyResources(Me.Last_3_switch, "Last_3_switch")
        Me.Last_3_switch.BackgroundImage = Nothing
        Me.Last_3_switch.Caption = "Last 3 switch"
        Me.Last_3_switch.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.Last_3_switch, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Last_3_switch, CType(resources.GetObject("Last_3_switch.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Last_3_switch, Nothing)
        Me.Last_3_switch.Name = "Last_3_switch"
        Me.Last_3_switch.OnColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpProvider.SetShowHelp(Me.Last_3_switch, CType(resources.GetObject("Last_3_switch.ShowHelp"), Boolean))
        Me.Last_3_switch.SwitchStyle = NationalInstruments.UI.SwitchStyle.HorizontalRocker3D
        Me.ToolTip1.SetToolTip(Me.Last_3_switch, resources.GetString("Last_3_switch.ToolTip"))
        '
        'I3_gauge
        '
        Me.I3_gauge.AccessibleDescription = Nothing
        Me.I3_gauge.AccessibleName = Nothing
        resources.ApplyResources(Me.I3_gauge, "I3_gauge")
        Me.I3_gauge.BackgroundImage = Nothing
        Me.I3_gauge.Caption = "Strom Last 3"
        Me.I3_gauge.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.I3_gauge, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.I3_gauge, CType(resources.GetObject("I3_gauge.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.I3_gauge, Nothing)
        Me.I3_gauge.Name = "I3_gauge"
        ScaleRangeFill10.Range = New NationalInstruments.UI.Range(7.0R, 10.0R)
        ScaleRangeFill10.Style = NationalInstruments.UI.ScaleRangeFillStyle.CreateGradientStyle(System.Drawing.Color.Yellow, System.Drawing.Color.Red, 0.5R)
        Me.I3_gauge.RangeFills.AddRange(New NationalInstruments.UI.ScaleRangeFill() {ScaleRangeFill10})
        Me.I3_gauge.ScaleArc = New NationalInstruments.UI.Arc(270.0!, -270.0!)
        Me.HelpProvider.SetShowHelp(Me.I3_gauge, CType(resources.GetObject("I3_gauge.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.I3_gauge, resources.GetString("I3_gauge.ToolTip"))
        '
        'Last_2_switch
        '
        Me.Last_2_switch.AccessibleDescription = Nothing
        Me.Last_2_switch.AccessibleName = Nothing
        resources.ApplyResources(Me.Last_2_switch, "Last_2_switch")
        Me.Last_2_switch.BackgroundImage = Nothing
        Me.Last_2_switch.Caption = "Last 2 switch"
        Me.Last_2_switch.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.Last_2_switch, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Last_2_switch, CType(resources.GetObject("Last_2_switch.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Last_2_switch, Nothing)
        Me.Last_2_switch.Name = "Last_2_switch"
        Me.Last_2_switch.OnColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpProvider.SetShowHelp(Me.Last_2_switch, CType(resources.GetObject("Last_2_switch.ShowHelp"), Boolean))
        Me.Last_2_switch.SwitchStyle = NationalInstruments.UI.SwitchStyle.HorizontalRocker3D
        Me.ToolTip1.SetToolTip(Me.Last_2_switch, resources.GetString("Last_2_switch.ToolTip"))
        '
        'I4_gauge
        '
        Me.I4_gauge.AccessibleDescription = Nothing
        Me.I4_gauge.AccessibleName = Nothing
        resources.ApplyResources(Me.I4_gauge, "I4_gauge")
        Me.I4_gauge.BackgroundImage = Nothing
        Me.I4_gauge.Caption = "Strom Last 4"
        Me.I4_gauge.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.I4_gauge, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.I4_gauge, CType(resources.GetObject("I4_gauge.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.I4_gauge, Nothing)
        Me.I4_gauge.Name = "I4_gauge"
        ScaleRangeFill2.Range = New NationalInstruments.UI.Range(7.0R, 10.0R)
        ScaleRangeFill2.Style = NationalInstruments.UI.ScaleRangeFillStyle.CreateGradientStyle(System.Drawing.Color.Yellow, System.Drawing.Color.Red, 0.30204081632653057R)
        Me.I4_gauge.RangeFills.AddRange(New NationalInstruments.UI.ScaleRangeFill() {ScaleRangeFill2})
        Me.I4_gauge.ScaleArc = New NationalInstruments.UI.Arc(270.0!, -270.0!)
        Me.HelpProvider.SetShowHelp(Me.I4_gauge, CType(resources.GetObject("I4_gauge.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.I4_gauge, resources.GetString("I4_gauge.ToolTip"))
        '
        'Last_1_switch
        '
        Me.Last_1_switch.AccessibleDescription = Nothing
        Me.Last_1_switch.AccessibleName = Nothing
        resources.ApplyResources(Me.Last_1_switch, "Last_1_switch")
        Me.Last_1_switch.BackgroundImage = Nothing
        Me.Last_1_switch.Caption = "Last 1 switch"
        Me.Last_1_switch.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.Last_1_switch, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Last_1_switch, CType(resources.GetObject("Last_1_switch.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Last_1_switch, Nothing)
        Me.Last_1_switch.Name = "Last_1_switch"
        Me.Last_1_switch.OnColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpProvider.SetShowHelp(Me.Last_1_switch, CType(resources.GetObject("Last_1_switch.ShowHelp"), Boolean))
        Me.Last_1_switch.SwitchStyle = NationalInstruments.UI.SwitchStyle.HorizontalRocker3D
        Me.ToolTip1.SetToolTip(Me.Last_1_switch, resources.GetString("Last_1_switch.ToolTip"))
        '
        'USB_Timer
        '
        Me.USB_Timer.Interval = 50
        '
        'USB_connect_btn
        '
        Me.USB_connect_btn.AccessibleDescription = Nothing
        Me.USB_connect_btn.AccessibleName = Nothing
        resources.ApplyResources(Me.USB_connect_btn, "USB_connect_btn")
        Me.USB_connect_btn.BackgroundImage = Nothing
        Me.USB_connect_btn.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.USB_connect_btn, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.USB_connect_btn, CType(resources.GetObject("USB_connect_btn.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.USB_connect_btn, Nothing)
        Me.USB_connect_btn.Name = "USB_connect_btn"
        Me.HelpProvider.SetShowHelp(Me.USB_connect_btn, CType(resources.GetObject("USB_connect_btn.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.USB_connect_btn, resources.GetString("USB_connect_btn.ToolTip"))
        Me.USB_connect_btn.UseVisualStyleBackColor = True
        '
        'Ende_btn
        '
        Me.Ende_btn.AccessibleDescription = Nothing
        Me.Ende_btn.AccessibleName = Nothing
        resources.ApplyResources(Me.Ende_btn, "Ende_btn")
        Me.Ende_btn.BackgroundImage = Nothing
        Me.Ende_btn.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.Ende_btn, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Ende_btn, CType(resources.GetObject("Ende_btn.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Ende_btn, Nothing)
        Me.Ende_btn.Name = "Ende_btn"
        Me.HelpProvider.SetShowHelp(Me.Ende_btn, CType(resources.GetObject("Ende_btn.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Ende_btn, resources.GetString("Ende_btn.ToolTip"))
        Me.Ende_btn.UseVisualStyleBackColor = True
        '
        'ToolStrip
        '
        Me.ToolStrip.AccessibleDescription = Nothing
        Me.ToolStrip.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStrip, "ToolStrip")
        Me.ToolStrip.BackgroundImage = Nothing
        Me.ToolStrip.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.ToolStrip, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.ToolStrip, CType(resources.GetObject("ToolStrip.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.ToolStrip, Nothing)
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStrip_lbl})
        Me.ToolStrip.Name = "ToolStrip"
        Me.HelpProvider.SetShowHelp(Me.ToolStrip, CType(resources.GetObject("ToolStrip.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.ToolStrip, resources.GetString("ToolStrip.ToolTip"))
        '
        'ToolStrip_lbl
        '
        Me.ToolStrip_lbl.AccessibleDescription = Nothing
        Me.ToolStrip_lbl.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStrip_lbl, "ToolStrip_lbl")
        Me.ToolStrip_lbl.BackgroundImage = Nothing
        Me.ToolStrip_lbl.Name = "ToolStrip_lbl"
        '
        'HIDComm1
        '
        Me.HIDComm1.AccessibleDescription = Nothing
        Me.HIDComm1.AccessibleName = Nothing
        resources.ApplyResources(Me.HIDComm1, "HIDComm1")
        Me.HIDComm1.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.HIDComm1, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.HIDComm1, CType(resources.GetObject("HIDComm1.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.HIDComm1, Nothing)
        Me.HIDComm1.Name = "HIDComm1"
        Me.HIDComm1.OcxState = CType(resources.GetObject("HIDComm1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.HelpProvider.SetShowHelp(Me.HIDComm1, CType(resources.GetObject("HIDComm1.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.HIDComm1, resources.GetString("HIDComm1.ToolTip"))
        '
        'Error_tracking_btn
        '
        Me.Error_tracking_btn.AccessibleDescription = Nothing
        Me.Error_tracking_btn.AccessibleName = Nothing
        resources.ApplyResources(Me.Error_tracking_btn, "Error_tracking_btn")
        Me.Error_tracking_btn.BackgroundImage = Nothing
        Me.Error_tracking_btn.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me.Error_tracking_btn, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me.Error_tracking_btn, CType(resources.GetObject("Error_tracking_btn.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me.Error_tracking_btn, Nothing)
        Me.Error_tracking_btn.Name = "Error_tracking_btn"
        Me.HelpProvider.SetShowHelp(Me.Error_tracking_btn, CType(resources.GetObject("Error_tracking_btn.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Error_tracking_btn, resources.GetString("Error_tracking_btn.ToolTip"))
        Me.Error_tracking_btn.UseVisualStyleBackColor = True
        '
        'Error_Timer
        '
        Me.Error_Timer.Interval = 200
        '
        'HelpProvider
        '
        Me.HelpProvider.HelpNamespace = Nothing
        '
        'Main_form
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.Error_tracking_btn)
        Me.Controls.Add(Me.ToolStrip)
        Me.Controls.Add(Me.Ende_btn)
        Me.Controls.Add(Me.USB_connect_btn)
        Me.Controls.Add(Me.HIDComm1)
        Me.Controls.Add(Me.Tabcontrol1)
        Me.Font = Nothing
        Me.HelpProvider.SetHelpKeyword(Me, Nothing)
        Me.HelpProvider.SetHelpNavigator(Me, CType(resources.GetObject("$this.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider.SetHelpString(Me, Nothing)
        Me.Name = "Main_form"
        Me.HelpProvider.SetShowHelp(Me, CType(resources.GetObject("$this.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.Tabcontrol1.ResumeLayout(False)
        Me.Status_tab.ResumeLayout(False)
        Me.Basic_settings.ResumeLayout(False)
        Me.Basic_settings.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.Load_group.ResumeLayout(False)
        Me.Load_group.PerformLayout()
        CType(Me.Ventil_Einzeit_edit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Seriennummer_edit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Hardwareversion_edit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Winkelgeber_group.ResumeLayout(False)
        Me.Winkelgeber_group.PerformLayout()
        CType(Me.offset_unten_edit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.offset_oben_edit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxCWNumEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.Geschwindigkeit_Faktor_edit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Geschwindigkeit_gauge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZW_Drehzahl_gauge, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.Betriebsmeld_1_LEDarray.ItemTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Betriebsmeld_2_LEDarray.ItemTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.Einschalthoehe_slide, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ausschalthoehe_slide, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Hoehe_akt_tnk, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Eingang_tab.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        CType(Me.Schnellaushub_gauge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Poti_gauge, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        CType(Me.Spg_12V_gauge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Spg_5V_gauge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Spg_3V3_gauge, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Ausgang_tab.ResumeLayout(False)
        CType(Me.LED2_switch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LED1_switch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Hupe_switch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Groupbox2.ResumeLayout(False)
        CType(Me.PTO_switch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Spulenspg_gauge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Spg_NC_gauge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Spg_NO_gauge, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.I1_gauge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Last_4_switch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.I2_gauge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Last_3_switch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.I3_gauge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Last_2_switch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.I4_gauge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Last_1_switch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        CType(Me.HIDComm1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Tabcontrol1 As System.Windows.Forms.TabControl
    Friend WithEvents Eingang_tab As System.Windows.Forms.TabPage
    Friend WithEvents Ausgang_tab As System.Windows.Forms.TabPage
    Friend WithEvents I4_gauge As NationalInstruments.UI.WindowsForms.Gauge
    Friend WithEvents I3_gauge As NationalInstruments.UI.WindowsForms.Gauge
    Friend WithEvents I2_gauge As NationalInstruments.UI.WindowsForms.Gauge
    Friend WithEvents I1_gauge As NationalInstruments.UI.WindowsForms.Gauge
    Friend WithEvents Spg_NC_gauge As NationalInstruments.UI.WindowsForms.Gauge
    Friend WithEvents Spg_NO_gauge As NationalInstruments.UI.WindowsForms.Gauge
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Groupbox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Spulenspg_gauge As NationalInstruments.UI.WindowsForms.Gauge
    Friend WithEvents Status_tab As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Hoehe_akt_tnk As NationalInstruments.UI.WindowsForms.Tank
    Friend WithEvents Betriebsmeld_1_LEDarray As NationalInstruments.UI.WindowsForms.LedArray
    Friend WithEvents ZW_Drehzahl_gauge As NationalInstruments.UI.WindowsForms.Gauge
    Friend WithEvents Geschwindigkeit_gauge As NationalInstruments.UI.WindowsForms.Gauge
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Schalter_ZW_lbl As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents HMS_Taster_lbl As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Fahrtrichtung_akt_lbl As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Spg_12V_gauge As NationalInstruments.UI.WindowsForms.Gauge
    Friend WithEvents Spg_5V_gauge As NationalInstruments.UI.WindowsForms.Gauge
    Friend WithEvents Spg_3V3_gauge As NationalInstruments.UI.WindowsForms.Gauge
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Status_Tast_CYNOTEC_lbl As System.Windows.Forms.Label
    Friend WithEvents Status_ZW_Schalt_lbl As System.Windows.Forms.Label
    Friend WithEvents Status_Tast_2_lbl As System.Windows.Forms.Label
    Friend WithEvents Status_Tast_1_lbl As System.Windows.Forms.Label
    Friend WithEvents Status_Tast_senk_lbl As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Status_Tast_heb_lbl As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Poti_gauge As NationalInstruments.UI.WindowsForms.Gauge
    Friend WithEvents USB_Timer As System.Windows.Forms.Timer
    Friend WithEvents HIDComm1 As AxVBHIDComm.AxHIDComm
    Friend WithEvents USB_connect_btn As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Einschalthoehe_slide As NationalInstruments.UI.WindowsForms.Slide
    Friend WithEvents Ausschalthoehe_slide As NationalInstruments.UI.WindowsForms.Slide
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents Taster_rechts_chk As System.Windows.Forms.CheckBox
    Friend WithEvents Taster_links_chk As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Winkel2 As System.Windows.Forms.RadioButton
    Friend WithEvents Winkel1 As System.Windows.Forms.RadioButton
    Friend WithEvents Benutzereinstellungen_btn As System.Windows.Forms.Button
    Friend WithEvents Grundeinstellung_btn As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Jahr_txt As System.Windows.Forms.TextBox
    Friend WithEvents Monat_txt As System.Windows.Forms.TextBox
    Friend WithEvents Tag_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Winkelgeber_group As System.Windows.Forms.GroupBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents AxCWNumEdit1 As AxCWUIControlsLib.AxCWNumEdit
    Friend WithEvents offset_unten_edit As AxCWUIControlsLib.AxCWNumEdit
    Friend WithEvents offset_oben_edit As AxCWUIControlsLib.AxCWNumEdit
    Friend WithEvents Betriebssek_txt As System.Windows.Forms.TextBox
    Friend WithEvents Betriebsmin_txt As System.Windows.Forms.TextBox
    Friend WithEvents Betriebsstd_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Softwareversion_txt As System.Windows.Forms.TextBox
    Friend WithEvents Hardwareversion_edit As AxCWUIControlsLib.AxCWNumEdit
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Betriebsstd_null_chk As System.Windows.Forms.CheckBox
    Friend WithEvents Datum_heute_chk As System.Windows.Forms.CheckBox
    Friend WithEvents Seriennummer_edit As AxCWUIControlsLib.AxCWNumEdit
    Friend WithEvents Betriebsmeld_2_LEDarray As NationalInstruments.UI.WindowsForms.LedArray
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Taster_aussen_2_lbl As System.Windows.Forms.Label
    Friend WithEvents Taster_aussen_1_lbl As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Kalibrier_btn As System.Windows.Forms.Button
    Friend WithEvents akt_hoehe_lbl As System.Windows.Forms.Label
    Friend WithEvents Error_Timer As System.Windows.Forms.Timer
    Friend WithEvents Fehlerspeicher_btn As System.Windows.Forms.Button
    Friend WithEvents Ende_btn As System.Windows.Forms.Button
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents ToolStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStrip_lbl As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents HelpProvider As System.Windows.Forms.HelpProvider
    Friend WithEvents Error_tracking_btn As System.Windows.Forms.Button
    Friend WithEvents Schnellaushub_gauge As NationalInstruments.UI.WindowsForms.Gauge
    Friend WithEvents Load_group As System.Windows.Forms.GroupBox
    Friend WithEvents Last1_chk As System.Windows.Forms.RadioButton
    Friend WithEvents Last4_chk As System.Windows.Forms.RadioButton
    Friend WithEvents Last3_chk As System.Windows.Forms.RadioButton
    Friend WithEvents Last2_chk As System.Windows.Forms.RadioButton
    Friend WithEvents Last_combo As System.Windows.Forms.ComboBox
    Friend WithEvents Hupe_switch As NationalInstruments.UI.WindowsForms.Switch
    Friend WithEvents PTO_switch As NationalInstruments.UI.WindowsForms.Switch
    Friend WithEvents Last_4_switch As NationalInstruments.UI.WindowsForms.Switch
    Friend WithEvents Last_3_switch As NationalInstruments.UI.WindowsForms.Switch
    Friend WithEvents Last_2_switch As NationalInstruments.UI.WindowsForms.Switch
    Friend WithEvents Last_1_switch As NationalInstruments.UI.WindowsForms.Switch
    Friend WithEvents LED2_switch As NationalInstruments.UI.WindowsForms.Switch
    Friend WithEvents LED1_switch As NationalInstruments.UI.WindowsForms.Switch
    Friend WithEvents ZW_Hubhoehe_btn As System.Windows.Forms.Button
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents Speed_digital As System.Windows.Forms.RadioButton
End Class
