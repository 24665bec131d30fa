''' <summary>
''' Edits user contact data kept in application settings: loading fills each text box from its
''' setting, OK writes every box back, saves and hides the form, and Leeren empties the boxes only.
''' </summary>
Public Class Benutzerdaten_frm

    Private Sub Benutzerdaten_frm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Werkstatt_txt.Text = My.Settings.Werkstatt
        Kunde_txt.Text = My.Settings.Kunde
        Strasse_txt.Text = My.Settings.Strasse
        PLZ_txt.Text = My.Settings.PLZ
        Ort_txt.Text = My.Settings.Ort
        Land_txt.Text = My.Settings.Land
        Telefon_txt.Text = My.Settings.Telefon
        Email_txt.Text = My.Settings.Email
    End Sub
    Private Sub OK_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_btn.Click
        My.Settings.Werkstatt = Werkstatt_txt.Text
        My.Settings.Kunde = Kunde_txt.Text
        My.Settings.Strasse = Strasse_txt.Text
        My.Settings.PLZ = PLZ_txt.Text
        My.Settings.Ort = Ort_txt.Text
        My.Settings.Land = Land_txt.Text
        My.Settings.Telefon = Telefon_txt.Text
        My.Settings.Email = Email_txt.Text
        ' Save persists the values; without it, changes would last only for the running session.
        My.Settings.Save()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Nothing reaches the settings until OK is pressed, so closing without OK keeps the stored
    ''' values.
    ''' </summary>
    Private Sub Leeren_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Leeren_btn.Click
        Werkstatt_txt.Text = ""
        Kunde_txt.Text = ""
        Strasse_txt.Text = ""
        PLZ_txt.Text = ""
        Ort_txt.Text = ""
        Land_txt.Text = ""
        Telefon_txt.Text = ""
        Email_txt.Text = ""
    End Sub

End Class
