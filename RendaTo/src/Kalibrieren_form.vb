''' <summary>
''' Guides the user through calibrating the angle sensor on the lift by copying the main form's
''' current gauge reading into its lower and then upper offset fields. Load saves the existing
''' offsets and sets Kalibrier_State to 1, and each confirmation click advances that state. Closing
''' the form without OK writes the saved offsets back; OK keeps the new values and reports the
''' change to the main form.
''' </summary>
Public Class Kalibrieren_form

    ''' <summary>
    ''' 1 waits for the lower position, 2 for the upper, 3 means both values are captured.
    ''' </summary>
    Dim Kalibrier_State As Byte
    Dim Offset_oben As Double
    Dim Offset_unten As Double
    Dim Uebernehmen As Boolean

    Private Sub Kalibrieren_form_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Runs on every close, including the window's close box, so only an explicit OK keeps the
        ' captured offsets.
        If Uebernehmen = False Then ' Diese Parameter nur bei Abrechnung
            Main_form.offset_oben_edit.Value = Offset_oben
            Main_form.offset_unten_edit.Value = Offset_unten
        End If
    End Sub

    Private Sub Kalibrieren_form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Kalibrieranweisung_txt.Text = "Bitte fahren Sie den Kraftheber mit angeschraubtem Winkelsensor komplett nach unten und bestätigen Sie dies!"
        Bestaetigung_btn.Text = "Kraftheber ist unten..."
        Uebernehmen = False
        ' Sicherheitsweise die alten Offsets merken
        Offset_oben = CDbl(Main_form.offset_oben_edit.Value)
        Offset_unten = CDbl(Main_form.offset_unten_edit.Value)
        Kalibrier_State = 1
    End Sub

    Private Sub Bestaetigung_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bestaetigung_btn.Click
        Select Case Kalibrier_State
            Case 1
                Kalibrieranweisung_txt.Text = "Bitte fahren Sie den Kraftheber mit angeschraubtem Winkelsensor komplett nach oben und bestätigen Sie dies!"
                Bestaetigung_btn.Text = "Kraftheber ist oben..."
                Kalibrier_State = 2
                ' The value is written live into the main form, which is why the old offsets are
                ' kept for restoring.
                Main_form.offset_unten_edit.Value = Main_form.Poti_gauge.Value
            Case 2
                Kalibrieranweisung_txt.Text = "Der Kraftheber mit dem Winkelsensor ist Kalibriert. Möchten Sie die ermittelten Werte in die Elektronik übernehmen?"
                Bestaetigung_btn.Visible = False
                Kal_OK_btn.Visible = True
                Kal_Abbr_btn.Visible = True
                Main_form.offset_oben_edit.Value = Main_form.Poti_gauge.Value
                ' State 3 has no case, and the confirm button is hidden here, so further clicks
                ' cannot overwrite the values.
                Kalibrier_State = 3
        End Select
    End Sub


    Private Sub Kal_Abbr_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kal_Abbr_btn.Click
        Main_form.offset_oben_edit.Value = Offset_oben
        Main_form.offset_unten_edit.Value = Offset_unten
        Kalibrier_State = 1
        Me.Close()
    End Sub

    Private Sub Kal_OK_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kal_OK_btn.Click
        ' This must be set before Close so that FormClosing skips the restore.
        Uebernehmen = True
        Main_form.Benutzereinstellungen_veraendert(1)
        Me.Close()
    End Sub

End Class
