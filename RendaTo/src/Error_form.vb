' Shows the device's error memory in an embedded browser and turns the same data into reports: a
' saved .csv/.txt table, a printout, a sent mail with the table attached, and an FTP upload. Each
' report path opens Benutzerdaten_frm modally and reads its text boxes afterwards; the FTP path
' does so only when send_email_web is False. The reports then pull the serial number, versions,
' sensor settings and the Fehlerspeicher counters from Main_form. The send_email_web field lets
' the combined menu item show the user-data dialog only once across send_to_email and send_to_ftp.
' Uploadpfad holds the local report file's path while it is written, sent and deleted.
Imports System.IO
Imports Microsoft.Win32

Public Class Error_form
    ''' <summary>
    ''' Path of the temporary report file, set by send_to_ftp or send_to_email just before writing;
    ''' each of those methods deletes the file again on success.
    ''' </summary>
    Dim Uploadpfad As String
    ''' <summary>
    ''' True only while the combined mail-and-web action runs, so send_to_ftp skips its own
    ''' user-data dialog after send_to_email has already shown it.
    ''' </summary>
    Dim send_email_web As Boolean

    Private Sub Error_form_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Main_form.Error_Timer.Enabled = False
    End Sub


    ''' <summary>
    ''' Non-superusers lose the master checkbox, and the browser, the delete button and the form all
    ''' shrink or shift by the same 68 pixels, so the layout closes the gap the hidden checkbox
    ''' leaves.
    ''' </summary>
    Private Sub Error_form_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        If Main_form.Superuser = True Then
            Master_loeschen_chk.Visible = True
        Else
            Master_loeschen_chk.Visible = False
            Fehler_bwr.Width = Fehler_bwr.Width - 68
            Fehler_loeschen_btn.Location = New Point(Fehler_loeschen_btn.Location.X - 68, Fehler_loeschen_btn.Location.Y)
            Me.Width = Me.Width - 68
        End If

        ' The browser loads Fehler.htm from the application folder, so that file must already
        ' exist there when the form opens.
        Dim homepage As String
        homepage = Application.StartupPath
        homepage = homepage & "\Fehler.htm"
        Fehler_bwr.Navigate(New System.Uri(homepage))
    End Sub

    Private Sub Fehler_loeschen_btn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Fehler_loeschen_btn.Click
        Main_form.Fehlerspeicher_loeschen()
    End Sub

    ''' <summary>
    ''' The user-data dialog's result is not checked, so the file uses whatever the text boxes hold
    ''' when it closes. Any error after On Error jumps to the message about the file being open
    ''' elsewhere.
    ''' </summary>
    Private Sub SpeichernToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SpeichernToolStripMenuItem.Click
        On Error GoTo fehler

        Benutzerdaten_frm.ShowDialog()

        SaveFile.Filter = "Data files (*.csv)|*.csv|Text files (*.txt)|*.txt"
        If SaveFile.ShowDialog() <> DialogResult.OK Then Exit Sub

        ' A cancelled dialog or an empty FileName skips writing.
        If SaveFile.FileName = "" Then
        Else
            Dim dateiname As String = SaveFile.FileName
            ' FileMode.Create replaces an existing file of the same name instead of appending to
            ' it.
            Dim fs1 As New FileStream(dateiname, FileMode.Create, FileAccess.ReadWrite, FileShare.ReadWrite)
            Dim s1 As New StreamWriter(fs1)


            Dim f As Integer
            s1.WriteLine("Fehlertabelle")
            s1.WriteLine("")
            s1.WriteLine("Gespeichert am " & DateString & " um " & TimeOfDay & " von " & Environ$("username"))
            s1.WriteLine("")
            s1.WriteLine(Benutzerdaten_frm.Werkstatt_txt.Text)
            s1.WriteLine(Benutzerdaten_frm.Kunde_txt.Text)
            s1.WriteLine("")
            s1.WriteLine(Benutzerdaten_frm.Strasse_txt.Text)
            s1.WriteLine(Benutzerdaten_frm.PLZ_txt.Text & " " & Benutzerdaten_frm.Ort_txt.Text)
            s1.WriteLine(Benutzerdaten_frm.Land_txt.Text)
            s1.WriteLine("")
            s1.WriteLine(Benutzerdaten_frm.Telefon_txt.Text)
            s1.WriteLine(Benutzerdaten_frm.Email_txt.Text)
            s1.WriteLine("")
            ' The "00000" format pads the serial to five digits, so serial 42 is written as 00042.
            s1.WriteLine("Seriennummer: " & Format(Main_form.Seriennummer, "00000"))
            s1.WriteLine("Softwareversion: " & Main_form.Softwareversion)
            s1.WriteLine("Hardwareversion: " & Main_form.Hardwareversion)
            ' Operating time is joined from three text boxes as hours:minutes:seconds, using their
            ' text exactly as shown.
            s1.WriteLine("Betriebsstunden: " & Main_form.Betriebsstd_txt.Text & ":" & Main_form.Betriebsmin_txt.Text & ":" & Main_form.Betriebssek_txt.Text)
            s1.WriteLine("")
            s1.WriteLine("Winkelgeber aktiv: " & Main_form.Winkelgeber_aktiv)
            s1.WriteLine("Taster 1 vorhanden: " & Main_form.Taster1_vorhanden)
            s1.WriteLine("Taster 2 vorhanden: " & Main_form.Taster2_vorhanden)
            ' The offsets are stored in hundredths of a volt, so a stored 250 is written as 2.5 V;
            ' they appear only when the angle sensor flag equals 1.
            If Main_form.Winkelgeber_aktiv = 1 Then
                s1.WriteLine("Offset oben: " & Main_form.offset_oben / 100 & " V")
                s1.WriteLine("Offset unten: " & Main_form.offset_unten / 100 & " V")
            End If
            s1.WriteLine("Aktuelle Hubhöhe: " & Main_form.akt_Hubhoehe & " %")
            s1.WriteLine("Ausschalthöhe: " & Main_form.Ausschalthoehe & " %")
            s1.WriteLine("Einschalthöhe: " & Main_form.Einschalthoehe & " %")
            s1.WriteLine("")
            s1.WriteLine("Nummer: ; Fehlertext: ; aktiv: ; Anzahl: ;")

            ' Superusers get a second header with an extra column, and each entry below then also
            ' gets a second row that adds Fehlerspeicher(f, 3).
            If Main_form.Superuser = True Then
                s1.WriteLine("Nummer: ; Fehlertext: ; aktiv: ; Anzahl: ; Anzahl2: ;")
            End If

            ' The table starts at index 1 and stops at the first empty Fehlertext, so entries
            ' after a gap are not written. Each row is "001 ; text ; active ; count".
            f = 1
            While Fehlertext(f) <> ""
                s1.WriteLine(Format(f, "000") & " ; " & Fehlertext(f) & " ; " & Main_form.Fehlerspeicher(f, 1) & " ; " & Main_form.Fehlerspeicher(f, 2))
                If Main_form.Superuser Then
                    s1.WriteLine(Format(f, "000") & " ; " & Fehlertext(f) & " ; " & Main_form.Fehlerspeicher(f, 1) & " ; " & Main_form.Fehlerspeicher(f, 2) & " ; " & Main_form.Fehlerspeicher(f, 3))
                End If
                f = f + 1
            End While

            s1.Close()
        End If
        Exit Sub
fehler:
        MsgBox("Die Datei kann nicht geöffnet werden, da sie möglicherweise von einem anderen Benutzer geöffnet ist.", , "Error")
    End Sub

    ''' <summary>
    ''' Raised by the Print document; it hands printing to the hidden print browser rather than
    ''' drawing the page itself.
    ''' </summary>
    Private Sub Print_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles Print.PrintPage
        Drucken_bwr.Print()
    End Sub

    ''' <summary>
    ''' Html.Fehler_Html_Printversion must write the print page before the browser navigates to it.
    ''' Printing itself starts only when Drucken_bwr_DocumentCompleted fires.
    ''' </summary>
    Private Sub DruckenToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DruckenToolStripMenuItem.Click
        Benutzerdaten_frm.ShowDialog()
        Html.Fehler_Html_Printversion()

        Dim homepage As String

        homepage = Application.StartupPath
        homepage = homepage & "\Fehler_Bericht_druckversion.htm"
        Drucken_bwr.Navigate(New System.Uri(homepage))

    End Sub

    ''' <summary>
    ''' The print dialog opens once the print page has loaded.
    ''' </summary>
    Private Sub Drucken_bwr_DocumentCompleted(ByVal sender As Object, ByVal e As WebBrowserDocumentCompletedEventArgs) Handles Drucken_bwr.DocumentCompleted
        Drucken_bwr.ShowPrintDialog()
    End Sub

    Private Sub EmailToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles EmailToolStripMenuItem.Click
        send_email_web = False
        send_to_email()
    End Sub

    ''' <summary>
    ''' Resetting the flag makes send_to_ftp show the user-data dialog itself.
    ''' </summary>
    Private Sub WebToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles WebToolStripMenuItem.Click
        send_email_web = False
        send_to_ftp()
    End Sub
#Region "System Info"
    ''' <summary>
    ''' Setting the flag first matters: send_to_email shows the dialog, and send_to_ftp then skips
    ''' it and reuses the same text box values. Both methods upload, so this path sends two files to
    ''' the FTP folder.
    ''' </summary>
    Private Sub EmailWebToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EmailWebToolStripMenuItem.Click
        send_email_web = True
        send_to_email()
        send_to_ftp()
    End Sub

    ''' <summary>
    ''' Maps the platform and version numbers to a short name. For example, NT 5.0 gives Win2000,
    ''' and any other NT 5.x such as 5.1 gives WinXP. Versions not listed, including NT 6 and later,
    ''' return an empty string.
    ''' </summary>
    Private Function get_Betriebssystem() As String
        Dim os As OperatingSystem = Environment.OSVersion
        Dim ver As Version = os.Version
        Dim osName As String = ""

        Select Case os.Platform
            Case PlatformID.Win32Windows
                Select Case ver.Minor
                    Case 0
                        osName = "Win95"
                    Case 10
                        osName = "Win98"
                    Case 90
                        osName = "WinME"
                End Select
            Case PlatformID.Win32NT
                Select Case ver.Major
                    Case 3
                        osName = IIf(ver.Minor = 51, "WinNT3.51", "WinNT3")
                    Case 4
                        osName = "WinNT4"
                    Case 5
                        osName = IIf(ver.Minor = 0, "Win2000", "WinXP")
                End Select
        End Select
        Return osName
    End Function

    ''' <summary>
    ''' Reads the first processor's ~MHz registry value, which defaults to 0 when the value is
    ''' missing. The result is 2400 → "2.4 GHz", 800 → "800 MHz", and a missing value → "0 MHz".
    ''' </summary>
    Private Function getCPUSpeed() As String
        Dim regKey As RegistryKey
        Dim mhz As Integer

        regKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("HARDWARE\DESCRIPTION\System\CentralProcessor\0")
        mhz = regKey.GetValue("~MHz", 0)

        If (mhz < 1000) Then
            Return Format(mhz, "##0.##") & " MHz"
        Else
            Return Format((mhz / 1000), "##0.##") & " GHz"
        End If
    End Function

    ''' <summary>
    ''' Only the primary screen is measured, e.g. "1920 x 1080"; other monitors are ignored.
    ''' </summary>
    Private Function get_Bildschirmaufloesung() As String
        Dim Bildschirmaufloesung As String = ""
        Dim screenWidth As Integer
        Dim screenHeight As Integer
        With Screen.PrimaryScreen.Bounds
            screenWidth = .Width
            screenHeight = .Height
        End With

        Bildschirmaufloesung = screenWidth.ToString & " x " & screenHeight.ToString
        Return Bildschirmaufloesung

    End Function
#End Region

    ''' <summary>
    ''' Refreshes the error page once and then disables itself, so each refresh needs the timer to
    ''' be enabled again.
    ''' </summary>
    Private Sub Aktualliseren_tmr_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Aktualliseren_tmr.Tick
        Fehler_bwr.Refresh()
        Aktualliseren_tmr.Enabled = False
    End Sub


    ''' <summary>
    ''' Writes the report, with the PC details added, to CYNOTEC&lt;serial&gt;.txt in the startup
    ''' folder, uploads it by FTP and then deletes it.
    ''' </summary>
    Private Sub send_to_ftp()
        ' Any failure from here on, including writing the file, shows the no-internet message and
        ' resets the cursor.
        On Error GoTo fehler

        If send_email_web = False Then
            Benutzerdaten_frm.ShowDialog()
        End If

        Me.Cursor = Cursors.WaitCursor
        Uploadpfad = Application.StartupPath & "\CYNOTEC" & Format(Main_form.Seriennummer, "00000") & ".txt"

        ' FileMode.Create overwrites a file left behind by an earlier failed run.
        Dim fs1 As New FileStream(Uploadpfad, FileMode.Create, FileAccess.ReadWrite, FileShare.ReadWrite)
        Dim s1 As New StreamWriter(fs1)


        s1.WriteLine("Fehlertabelle")
        s1.WriteLine("")
        s1.WriteLine(Benutzerdaten_frm.Werkstatt_txt.Text)
        s1.WriteLine(Benutzerdaten_frm.Kunde_txt.Text)
        s1.WriteLine()
        s1.WriteLine(Benutzerdaten_frm.Strasse_txt.Text)
        s1.WriteLine(Benutzerdaten_frm.PLZ_txt.Text & " " & Benutzerdaten_frm.Ort_txt.Text)
        s1.WriteLine(Benutzerdaten_frm.Land_txt.Text)
        s1.WriteLine()
        s1.WriteLine(Benutzerdaten_frm.Telefon_txt.Text)
        s1.WriteLine(Benutzerdaten_frm.Email_txt.Text)
        s1.WriteLine()
        s1.WriteLine("Gespeichert am " & DateString & " um " & TimeOfDay & " von " & Environ$("username"))
        ' Only the FTP report adds these PC details; the saved and mailed tables omit them.
        s1.WriteLine("Betriebssystem: " & get_Betriebssystem())
        s1.WriteLine("Computername: " & Environ$("computername"))
        s1.WriteLine("Prozessor: " & getCPUSpeed())
        s1.WriteLine("Bildschirmauflösung: " & get_Bildschirmaufloesung())

        s1.WriteLine("")
        s1.WriteLine("Seriennummer: " & Format(Main_form.Seriennummer, "00000"))
        s1.WriteLine("Softwareversion: " & Main_form.Softwareversion)
        s1.WriteLine("Hardwareversion: " & Main_form.Hardwareversion)
        s1.WriteLine("Betriebsstunden: " & Main_form.Betriebsstd_txt.Text & ":" & Main_form.Betriebsmin_txt.Text & ":" & Main_form.Betriebssek_txt.Text)
        s1.WriteLine("")
        s1.WriteLine("Winkelgeber aktiv: " & Main_form.Winkelgeber_aktiv)
        s1.WriteLine("Taster 1 vorhanden: " & Main_form.Taster1_vorhanden)
        s1.WriteLine("Taster 2 vorhanden: " & Main_form.Taster2_vorhanden)
        If Main_form.Winkelgeber_aktiv = 1 Then
            s1.WriteLine("Offset oben: " & Main_form.offset_oben / 100 & " V")
            s1.WriteLine("Offset unten: " & Main_form.offset_unten / 100 & " V")
        End If
        s1.WriteLine("Aktuelle Hubhöhe: " & Main_form.akt_Hubhoehe & " %")
        s1.WriteLine("Ausschalthöhe: " & Main_form.Ausschalthoehe & " %")
        s1.WriteLine("Einschalthöhe: " & Main_form.Einschalthoehe & " %")
        s1.WriteLine("")
        s1.WriteLine("Nummer: ; Fehlertext: ; aktiv: ; Anzahl: ;")
        If Main_form.Superuser = True Then
            s1.WriteLine("Nummer: ; Fehlertext: ; aktiv: ; Anzahl: ; Anzahl2: ;")
        End If
        Dim f As Integer
        f = 1
        ' Same table logic as the save path: it starts at 1, stops at the first empty text, and
        ' adds an extra row for superusers.
        While Fehlertext(f) <> ""
            s1.WriteLine(Format(f, "000") & " ; " & Fehlertext(f) & " ; " & Main_form.Fehlerspeicher(f, 1) & " ; " & Main_form.Fehlerspeicher(f, 2))
            If Main_form.Superuser Then
                s1.WriteLine(Format(f, "000") & " ; " & Fehlertext(f) & " ; " & Main_form.Fehlerspeicher(f, 1) & " ; " & Main_form.Fehlerspeicher(f, 2) & " ; " & Main_form.Fehlerspeicher(f, 3))
            End If
            f = f + 1
        End While
        s1.Close()

        ' The local time's default string depends on the current culture, which is why separators
        ' are replaced before the string becomes part of a remote name.
        Dim now_time As DateTime
        now_time = Date.Now
        Dim timestring As String
        timestring = now_time.ToString
        ' Replacing ':', '/' and ' ' lets the culture-dependent timestamp sit in a remote file
        ' name. For example, 13:05:09 becomes 13.05.09, 12/15/2026 becomes 12.15.2026, and the
        ' space between them becomes '_'.
        timestring = Replace(timestring, ":", ".")
        timestring = Replace(timestring, "/", ".")
        timestring = Replace(timestring, " ", "_")

        If My.Computer.Network.IsAvailable Then
            ' The format "00000_" keeps the underscore as a literal, so serial 42 gives
            ' "CYNOTEC00042_" followed by the timestamp. If no network is available, the upload is
            ' skipped without a message and the local file is still deleted.
            My.Computer.Network.UploadFile(Uploadpfad, "ftp://upload.example/CYNOTEC_Upload/CYNOTEC" & Format(Main_form.Seriennummer, "00000_") & timestring & ".txt", My.Settings.Upload_Benutzer, My.Settings.Upload_Passwort)
        End If

        'file löschen
        File.Delete(Uploadpfad)
        Me.Cursor = Cursors.Default

        Exit Sub
fehler:
        MsgBox("Keine Internet verbindung vorhanden!" & Chr(13) & "Bitte stellen Sie eine Internetverbindung her " & Chr(13) & "versuchen Sie es erneut", , "Fehlende Internetverbindung...")
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Builds the same table without PC details, mails it as an HTML body with the file attached,
    ''' and also uploads the file by FTP. Any failure, including a mail COM object that can't be
    ''' created, shows the no-internet message.
    ''' </summary>
    Private Sub send_to_email()
        On Error GoTo fehler


        ' The mail object is created before the user-data dialog, so a missing mail application
        ' fails before the user is asked for anything.
        Dim AppOutlook = CreateObject("Outlook.Application")
        Dim objEmail = AppOutlook.CreateItem(0)

        Benutzerdaten_frm.ShowDialog()
        Me.Cursor = Cursors.WaitCursor
        ' The email file name is CYNOTEC_Error_<serial>.txt, which is distinct from the FTP-only file
        ' CYNOTEC<serial>.txt.
        Uploadpfad = Application.StartupPath & "\CYNOTEC_Error_" & Format(Main_form.Seriennummer, "00000") & ".txt"

        ' FileMode.Create overwrites any earlier copy of this file.
        Dim fs1 As New FileStream(Uploadpfad, FileMode.Create, FileAccess.ReadWrite, FileShare.ReadWrite)
        Dim s1 As New StreamWriter(fs1)


        s1.WriteLine("Fehlertabelle")
        s1.WriteLine("")
        s1.WriteLine(Benutzerdaten_frm.Werkstatt_txt.Text)
        s1.WriteLine(Benutzerdaten_frm.Kunde_txt.Text)
        s1.WriteLine()
        s1.WriteLine(Benutzerdaten_frm.Strasse_txt.Text)
        s1.WriteLine(Benutzerdaten_frm.PLZ_txt.Text & " " & Benutzerdaten_frm.Ort_txt.Text)
        s1.WriteLine(Benutzerdaten_frm.Land_txt.Text)
        s1.WriteLine()
        s1.WriteLine(Benutzerdaten_frm.Telefon_txt.Text)
        s1.WriteLine(Benutzerdaten_frm.Email_txt.Text)
        s1.WriteLine()
        s1.WriteLine("Gespeichert am " & DateString & " um " & TimeOfDay & " von " & Environ$("username"))


        s1.WriteLine("")
        s1.WriteLine("Seriennummer: " & Format(Main_form.Seriennummer, "00000"))
        s1.WriteLine("Softwareversion: " & Main_form.Softwareversion)
        s1.WriteLine("Hardwareversion: " & Main_form.Hardwareversion)
        s1.WriteLine("Betriebsstunden: " & Main_form.Betriebsstd_txt.Text & ":" & Main_form.Betriebsmin_txt.Text & ":" & Main_form.Betriebssek_txt.Text)
        s1.WriteLine("")
        s1.WriteLine("Winkelgeber aktiv: " & Main_form.Winkelgeber_aktiv)
        s1.WriteLine("Taster 1 vorhanden: " & Main_form.Taster1_vorhanden)
        s1.WriteLine("Taster 2 vorhanden: " & Main_form.Taster2_vorhanden)
        If Main_form.Winkelgeber_aktiv = 1 Then
            s1.WriteLine("Offset oben: " & Main_form.offset_oben / 100 & " V")
            s1.WriteLine("Offset unten: " & Main_form.offset_unten / 100 & " V")
        End If
        s1.WriteLine("Aktuelle Hubhöhe: " & Main_form.akt_Hubhoehe & " %")
        s1.WriteLine("Ausschalthöhe: " & Main_form.Ausschalthoehe & " %")
        s1.WriteLine("Einschalthöhe: " & Main_form.Einschalthoehe & " %")
        s1.WriteLine("")
        s1.WriteLine("Nummer: ; Fehlertext: ; aktiv: ; Anzahl: ;")
        If Main_form.Superuser = True Then
            s1.WriteLine("Nummer: ; Fehlertext: ; aktiv: ; Anzahl: ; Anzahl2: ;")
        End If
        Dim f As Integer
        f = 1
        ' Same loop as the other reports; the attachment therefore ends at the first empty error
        ' text.
        While Fehlertext(f) <> ""
            s1.WriteLine(Format(f, "000") & " ; " & Fehlertext(f) & " ; " & Main_form.Fehlerspeicher(f, 1) & " ; " & Main_form.Fehlerspeicher(f, 2))
            If Main_form.Superuser Then
                s1.WriteLine(Format(f, "000") & " ; " & Fehlertext(f) & " ; " & Main_form.Fehlerspeicher(f, 1) & " ; " & Main_form.Fehlerspeicher(f, 2) & " ; " & Main_form.Fehlerspeicher(f, 3))
            End If
            f = f + 1
        End While
        s1.Close()

        Dim now_time As DateTime
        now_time = Date.Now
        Dim timestring As String
        timestring = now_time.ToString
        timestring = Replace(timestring, ":", ".")
        timestring = Replace(timestring, "/", ".")
        timestring = Replace(timestring, " ", "_")

        ' This call fills HTML_string, so it must run before the body is assigned below.
        Html.Fehler_Html_String()
        'Html-Mail erzeugen
        With objEmail
            .Subject = "CYNOTEC_Error_" & Format(Main_form.Seriennummer, "00000") & "_table"
            .To = "service@vendor.example"
            .cc = "info@dealer.example"
            .HTMLBody = HTML_string
            ' The file is attached by path, so it must still exist here and is deleted only after
            ' the send and upload.
            .Attachments.Add(Uploadpfad)
            .send
        End With


        ' The remote name uses the FTP naming, so a mailed report lands in the same upload folder
        ' as one sent by the web action.
        If My.Computer.Network.IsAvailable Then
            My.Computer.Network.UploadFile(Uploadpfad, "ftp://upload.example/CYNOTEC_Upload/CYNOTEC" & Format(Main_form.Seriennummer, "00000_") & timestring & ".txt", My.Settings.Upload_Benutzer, My.Settings.Upload_Passwort)
        End If

        'file löschen
        File.Delete(Uploadpfad)
        Me.Cursor = Cursors.Default

        Exit Sub
fehler:
        MsgBox("Keine Internet verbindung vorhanden!" & Chr(13) & "Bitte stellen Sie eine Internetverbindung her " & Chr(13) & "versuchen Sie es erneut", , "Fehlende Internetverbindung...")
        Me.Cursor = Cursors.Default
    End Sub


    ''' <summary>
    ''' Both help menu items open the same instructions form without blocking this one.
    ''' </summary>
    Private Sub FehlerbehebungToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FehlerbehebungToolStripMenuItem.Click
        Instructions_frm.Show()
    End Sub

    Private Sub ZurBedienungToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ZurBedienungToolStripMenuItem.Click
        Instructions_frm.Show()
    End Sub
End Class
