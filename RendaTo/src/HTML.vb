' Builds HTML reports of the error table held in Main_form. One is a self-refreshing file for
' on-screen viewing, one is a printable file, and the third is the same printable content kept in
' memory in HTML_string. All three walk Fehlertext from index 1 upward until they reach an empty
' entry, and for each index they read columns 1 and 2 of Main_form.Fehlerspeicher, plus column 3
' when Main_form.Superuser is True. The print and string variants first emit a header block built
' from the Benutzerdaten_frm text boxes and the device values on Main_form. Files go to the
' application's startup folder and are overwritten on every call.
Imports System.IO
Imports System.Math

Module Html

    ''' <summary>
    ''' Holds the report text built by Fehler_Html_String. It keeps its value until that method runs
    ''' again, so callers must run it first to get current data.
    ''' </summary>
    Public HTML_string As String

    ''' <summary>
    ''' Writes Fehler.htm, a table-only view with bold cells, row colouring by error state and a
    ''' one-second auto-refresh header. It has no customer or device block.
    ''' </summary>
    Public Sub Fehler_html_schreiben()
        Dim htmlpath As String = Application.StartupPath & "\Fehler.htm"
        ' FileMode.Create creates the file or truncates an existing one, so each call fully
        ' replaces the previous report rather than appending to it.
        Dim htmlFile As New FileStream(htmlpath, FileMode.Create, FileAccess.Write)
        Dim sw As New StreamWriter(htmlFile)
        Dim farbe_tab As String

        ' Error_Timer is disabled before any HTML is written and enabled again only after the
        ' writer has been closed at the end of this method.
        Main_form.Error_Timer.Enabled = False

        sw.WriteLine("<html>")
        sw.WriteLine("<head>")
        ' The refresh meta tag carries a content value of 1, asking a browser that displays the
        ' file to reload it every second so rewrites of Fehler.htm become visible.
        sw.WriteLine("<meta http-equiv=""refresh"" content=""1""; charset=UTF-8; URL=" & htmlpath & "> </head>")
        sw.WriteLine("</head>")

        sw.WriteLine("<table>")
        sw.WriteLine("<tr>")
        sw.WriteLine("<td><b><u><font size=""4"" face=""Arial, Helvetica""> Nr. </font></u></b></td>")
        sw.WriteLine("<td><b><u><font size=""4"" face=""Arial, Helvetica""> Fehlertext </font></u></b></td>")
        sw.WriteLine("<td><b><u><font size=""4"" face=""Arial, Helvetica""> aktiv </font></u></b></td>")
        sw.WriteLine("<td><b><u><font size=""4"" face=""Arial, Helvetica""> Anzahl </font></u></b></td>")
        ' The extra "Anzahl 2" header is tied to the same Superuser flag as the data cell for
        ' column 3 inside the loop. This keeps the header and data column counts equal.
        If Main_form.Superuser = True Then
            sw.WriteLine("<td><b><u><font size=""4"" face=""Arial, Helvetica""> Anzahl 2 </font></u></b></td>")
        End If
        sw.WriteLine("</tr>")

        sw.WriteLine("<tr>")
        sw.WriteLine("</tr>")
        sw.WriteLine("<td></td>")

        ' Numbering starts at 1, so Fehlertext(0) and Fehlerspeicher row 0 are never shown. The
        ' loop ends at the first empty Fehlertext entry, and any entries after that gap are not
        ' listed.
        Dim i As Integer = 1
        Do While Fehlertext(i) <> ""

            ' Background colour per row: red when column 1 equals 1, otherwise grey when column 2
            ' is above zero, otherwise none. For example, values (1, 5) give red because the first
            ' test wins, (0, 3) give grey and (0, 0) give no colour.
            If Main_form.Fehlerspeicher(i, 1) = 1 Then
                farbe_tab = " BGCOLOR=""#FF0000"""
            ElseIf Main_form.Fehlerspeicher(i, 2) > 0 Then
                farbe_tab = " BGCOLOR=""#dbdbdb"""
            Else
                farbe_tab = ""
            End If

            sw.WriteLine("<tr>")
            ' Format with "000" pads the error number to three digits, so index 7 is written as
            ' "007".
            sw.WriteLine("<td" & farbe_tab & "><b><font face=""Arial, Helvetica"">" & Format(i, "000") & "</font></b></td>")
            sw.WriteLine("<td" & farbe_tab & "><b><font face=""Arial, Helvetica"">" & Fehlertext(i) & "</font></b></td>")
            sw.WriteLine("<td" & farbe_tab & "><b><font face=""Arial, Helvetica"">" & Main_form.Fehlerspeicher(i, 1) & "</font></b></td>")
            sw.WriteLine("<td" & farbe_tab & "><b><font face=""Arial, Helvetica"">" & Main_form.Fehlerspeicher(i, 2) & "</font></b></td>")
            If Main_form.Superuser = True Then
                sw.WriteLine("<td" & farbe_tab & "><b><font face=""Arial, Helvetica"">" & Main_form.Fehlerspeicher(i, 3) & "</font></b></td>")
            End If



            sw.WriteLine("</tr>")

            i = i + 1
        Loop

        sw.WriteLine("</table>")
        sw.WriteLine("</body>")
        sw.WriteLine("</html>")


        ' Closing the StreamWriter flushes its buffered text and closes the underlying FileStream.
        ' The file content is complete only after this call.
        sw.Close()

        Main_form.Error_Timer.Enabled = True
    End Sub

    ''' <summary>
    ''' Writes Fehler_Bericht_druckversion.htm, which holds customer and device details followed by
    ''' the error table. Unlike the screen version it has no refresh tag, no bold text and no row
    ''' colouring.
    ''' </summary>
    Public Sub Fehler_Html_Printversion()
        Dim i As Integer

        Dim htmlpath As String = Application.StartupPath & "\Fehler_Bericht_druckversion.htm"
        Dim htmlFile As New FileStream(htmlpath, FileMode.Create, FileAccess.Write)
        Dim sw As New StreamWriter(htmlFile)


        sw.WriteLine("<html>")
        sw.WriteLine("<head>")
        sw.WriteLine("<meta charset=UTF-8; URL=" & htmlpath & "> </head>")
        sw.WriteLine("</head>")


        sw.WriteLine("<font face=""Arial, Helvetica"">" & Benutzerdaten_frm.Werkstatt_txt.Text & "</font><br>")
        sw.WriteLine("<font face=""Arial, Helvetica"">" & Benutzerdaten_frm.Kunde_txt.Text & "</font><br>")
        sw.WriteLine("<br>")
        sw.WriteLine("<font face=""Arial, Helvetica"">" & Benutzerdaten_frm.Strasse_txt.Text & "</font><br>")
        sw.WriteLine("<font face=""Arial, Helvetica"">" & Benutzerdaten_frm.PLZ_txt.Text & " " & Benutzerdaten_frm.Ort_txt.Text & "</font><br>")
        sw.WriteLine("<font face=""Arial, Helvetica"">" & Benutzerdaten_frm.Land_txt.Text & "</font><br>")
        sw.WriteLine("<br>")
        sw.WriteLine("<font face=""Arial, Helvetica"">" & Benutzerdaten_frm.Telefon_txt.Text & "</font><br>")
        sw.WriteLine("<font face=""Arial, Helvetica"">" & Benutzerdaten_frm.Email_txt.Text & "</font><br>")
        sw.WriteLine("<br>")
        ' The serial number is zero-padded to five digits, so a value of 42 prints as "00042".
        sw.WriteLine("<font face=""Arial, Helvetica""> Seriennummer: " & Format(Main_form.Seriennummer, "00000") & "</font><br>")
        sw.WriteLine("<font face=""Arial, Helvetica""> Softwareversion: " & Main_form.Softwareversion & "</font><br>")
        sw.WriteLine("<font face=""Arial, Helvetica""> Hardwareversion: " & Main_form.Hardwareversion & "</font><br>")
        ' The running time is joined from three text boxes with colons exactly as they are
        ' currently displayed. No formatting or range checking is applied here.
        sw.WriteLine("<font face=""Arial, Helvetica""> Betriebsstunden: " & Main_form.Betriebsstd_txt.Text & ":" & Main_form.Betriebsmin_txt.Text & ":" & Main_form.Betriebssek_txt.Text & "</font><br>")
        sw.WriteLine("<br>")
        sw.WriteLine("<font face=""Arial, Helvetica""> Winkelgeber aktiv: " & Main_form.Winkelgeber_aktiv & "</font><br>")
        sw.WriteLine("<font face=""Arial, Helvetica""> Taster 1 vorhanden: " & Main_form.Taster1_vorhanden & "</font><br>")
        sw.WriteLine("<font face=""Arial, Helvetica""> Taster 2 vorhanden: " & Main_form.Taster2_vorhanden & "</font><br>")
        ' The offset lines appear only when Winkelgeber_aktiv equals 1. Each stored value is
        ' divided by 100 and labelled in volts, so 250 prints as 2.5 V. The decimal separator
        ' follows the current culture because & converts the Double with culture formatting.
        If Main_form.Winkelgeber_aktiv = 1 Then
            sw.WriteLine("<font face=""Arial, Helvetica""> Offset oben: " & Main_form.offset_oben / 100 & " V </font><br>")
            sw.WriteLine("<font face=""Arial, Helvetica""> Offset unten: " & Main_form.offset_unten / 100 & " V</font><br>")
        End If
        ' The three height values are printed raw with a percent sign, without scaling.
        sw.WriteLine("<font face=""Arial, Helvetica""> Aktuelle Hubhöhe: " & Main_form.akt_Hubhoehe & " % </font><br>")
        sw.WriteLine("<font face=""Arial, Helvetica""> Ausschalthöhe: " & Main_form.Ausschalthoehe & " % </font><br>")
        sw.WriteLine("<font face=""Arial, Helvetica""> Einschalthöhe: " & Main_form.Einschalthoehe & " % </font><br>")

        sw.WriteLine("<br>")
        sw.WriteLine("<table>")
        sw.WriteLine("<tr>")
        sw.WriteLine("<td><u><font size=""4"" face=""Arial, Helvetica""> Nr. </font></u></td>")
        sw.WriteLine("<td><u><font size=""4"" face=""Arial, Helvetica""> Fehlertext </font></u></td>")
        sw.WriteLine("<td><u><font size=""4"" face=""Arial, Helvetica""> aktiv </font></u></td>")
        sw.WriteLine("<td><u><font size=""4"" face=""Arial, Helvetica""> Anzahl </font></u></td>")
        If Main_form.Superuser = True Then
            sw.WriteLine("<td><u><font size=""4"" face=""Arial, Helvetica""> Anzahl 2 </font></u></td>")
        End If
        sw.WriteLine("</tr>")

        sw.WriteLine("<tr>")
        sw.WriteLine("</tr>")
        sw.WriteLine("<td></td>")

        i = 1
        ' This loop uses the same stop rule as the screen version, halting at the first empty
        ' Fehlertext, but writes plain cells with no colour attribute.
        Do While Fehlertext(i) <> ""

            sw.WriteLine("<tr>")
            sw.WriteLine("<td><font face=""Arial, Helvetica"">" & Format(i, "000") & "</font></td>")
            sw.WriteLine("<td><font face=""Arial, Helvetica"">" & Fehlertext(i) & "</font></td>")
            sw.WriteLine("<td><font face=""Arial, Helvetica"">" & Main_form.Fehlerspeicher(i, 1) & "</font></td>")
            sw.WriteLine("<td><font face=""Arial, Helvetica"">" & Main_form.Fehlerspeicher(i, 2) & "</font></td>")
            If Main_form.Superuser = True Then
                sw.WriteLine("<td><font face=""Arial, Helvetica"">" & Main_form.Fehlerspeicher(i, 3) & "</font></td>")
            End If

            sw.WriteLine("</tr>")

            i = i + 1
        Loop

        sw.WriteLine("</table>")
        sw.WriteLine("</body>")
        sw.WriteLine("</html>")


        sw.Close()
    End Sub

    ''' <summary>
    ''' Builds the same content as Fehler_Html_Printversion, but stores it in HTML_string instead of
    ''' on disk. Lines are separated by vbCr (carriage return only), and the meta tag carries no
    ''' URL.
    ''' </summary>
    Public Sub Fehler_Html_String()
        Dim i As Integer

        ' The reset is needed because every following line appends to HTML_string. Without it, a
        ' second call would add a full second report after the first.
        HTML_string = ""
        HTML_string = HTML_string & "<html>" & vbCr
        HTML_string = HTML_string & "<head>"
        HTML_string = HTML_string & "<meta charset=UTF-8; > </head>" & vbCr
        HTML_string = HTML_string & "</head>" & vbCr

        HTML_string = HTML_string & "<font face=""Arial, Helvetica"">" & Benutzerdaten_frm.Werkstatt_txt.Text & "</font><br>" & vbCr
        HTML_string = HTML_string & "<font face=""Arial, Helvetica"">" & Benutzerdaten_frm.Kunde_txt.Text & "</font><br>" & vbCr
        HTML_string = HTML_string & "<br>" & vbCr
        HTML_string = HTML_string & "<font face=""Arial, Helvetica"">" & Benutzerdaten_frm.Strasse_txt.Text & "</font><br>" & vbCr
        HTML_string = HTML_string & "<font face=""Arial, Helvetica"">" & Benutzerdaten_frm.PLZ_txt.Text & " " & Benutzerdaten_frm.Ort_txt.Text & "</font><br>" & vbCr
        HTML_string = HTML_string & "<font face=""Arial, Helvetica"">" & Benutzerdaten_frm.Land_txt.Text & "</font><br>" & vbCr
        HTML_string = HTML_string & "<br>" & vbCr
        HTML_string = HTML_string & "<font face=""Arial, Helvetica"">" & Benutzerdaten_frm.Telefon_txt.Text & "</font><br>" & vbCr
        HTML_string = HTML_string & "<font face=""Arial, Helvetica"">" & Benutzerdaten_frm.Email_txt.Text & "</font><br>" & vbCr
        HTML_string = HTML_string & "<br>" & vbCr
        HTML_string = HTML_string & "<font face=""Arial, Helvetica""> Seriennummer: " & Format(Main_form.Seriennummer, "00000") & "</font><br>" & vbCr
        HTML_string = HTML_string & "<font face=""Arial, Helvetica""> Softwareversion: " & Main_form.Softwareversion & "</font><br>" & vbCr
        HTML_string = HTML_string & "<font face=""Arial, Helvetica""> Hardwareversion: " & Main_form.Hardwareversion & "</font><br>" & vbCr
        HTML_string = HTML_string & "<font face=""Arial, Helvetica""> Betriebsstunden: " & Main_form.Betriebsstd_txt.Text & ":" & Main_form.Betriebsmin_txt.Text & ":" & Main_form.Betriebssek_txt.Text & "</font><br>" & vbCr
        HTML_string = HTML_string & "<br>" & vbCr
        HTML_string = HTML_string & "<font face=""Arial, Helvetica""> Winkelgeber aktiv: " & Main_form.Winkelgeber_aktiv & "</font><br>" & vbCr
        HTML_string = HTML_string & "<font face=""Arial, Helvetica""> Taster 1 vorhanden: " & Main_form.Taster1_vorhanden & "</font><br>" & vbCr
        HTML_string = HTML_string & "<font face=""Arial, Helvetica""> Taster 2 vorhanden: " & Main_form.Taster2_vorhanden & "</font><br>" & vbCr
        ' The offset rule is the same as in the print file: the lines are shown only when
        ' Winkelgeber_aktiv equals 1, with the stored value divided by 100.
        If Main_form.Winkelgeber_aktiv = 1 Then
            HTML_string = HTML_string & "<font face=""Arial, Helvetica""> Offset oben: " & Main_form.offset_oben / 100 & " V </font><br>" & vbCr
            HTML_string = HTML_string & "<font face=""Arial, Helvetica""> Offset unten: " & Main_form.offset_unten / 100 & " V</font><br>" & vbCr
        End If
        HTML_string = HTML_string & "<font face=""Arial, Helvetica""> Aktuelle Hubhöhe: " & Main_form.akt_Hubhoehe & " % </font><br>" & vbCr
        HTML_string = HTML_string & "<font face=""Arial, Helvetica""> Ausschalthöhe: " & Main_form.Ausschalthoehe & " % </font><br>" & vbCr
        HTML_string = HTML_string & "<font face=""Arial, Helvetica""> Einschalthöhe: " & Main_form.Einschalthoehe & " % </font><br>" & vbCr

        HTML_string = HTML_string & "<br>" & vbCr
        HTML_string = HTML_string & "<table>" & vbCr
        HTML_string = HTML_string & "<tr>" & vbCr
        HTML_string = HTML_string & "<td><u><font size=""4"" face=""Arial, Helvetica""> Nr. </font></u></td>" & vbCr
        HTML_string = HTML_string & "<td><u><font size=""4"" face=""Arial, Helvetica""> Fehlertext </font></u></td>" & vbCr
        HTML_string = HTML_string & "<td><u><font size=""4"" face=""Arial, Helvetica""> aktiv </font></u></td>" & vbCr
        HTML_string = HTML_string & "<td><u><font size=""4"" face=""Arial, Helvetica""> Anzahl </font></u></td>" & vbCr
        ' The Superuser flag is checked here and again per row, so the header and data column
        ' counts stay in step, as they do in the file versions.
        If Main_form.Superuser = True Then
            HTML_string = HTML_string & "<td><u><font size=""4"" face=""Arial, Helvetica""> Anzahl 2 </font></u></td>" & vbCr
        End If
        HTML_string = HTML_string & "</tr>" & vbCr

        HTML_string = HTML_string & "<tr>" & vbCr
        HTML_string = HTML_string & "</tr>" & vbCr
        HTML_string = HTML_string & "<td></td>" & vbCr

        i = 1
        ' Rows are appended one string concatenation at a time, so the string is rebuilt on every
        ' append and the work grows with the number of non-empty Fehlertext entries.
        Do While Fehlertext(i) <> ""

            HTML_string = HTML_string & "<tr>" & vbCr
            HTML_string = HTML_string & "<td><font face=""Arial, Helvetica"">" & Format(i, "000") & "</font></td>" & vbCr
            HTML_string = HTML_string & "<td><font face=""Arial, Helvetica"">" & Fehlertext(i) & "</font></td>" & vbCr
            HTML_string = HTML_string & "<td><font face=""Arial, Helvetica"">" & Main_form.Fehlerspeicher(i, 1) & "</font></td>" & vbCr
            HTML_string = HTML_string & "<td><font face=""Arial, Helvetica"">" & Main_form.Fehlerspeicher(i, 2) & "</font></td>" & vbCr
            If Main_form.Superuser = True Then
                HTML_string = HTML_string & "<td><font face=""Arial, Helvetica"">" & Main_form.Fehlerspeicher(i, 3) & "</font></td>" & vbCr
            End If

            HTML_string = HTML_string & "</tr>" & vbCr

            i = i + 1
        Loop

        HTML_string = HTML_string & "</table>" & vbCr
        HTML_string = HTML_string & "</body>" & vbCr
        ' The closing tag gets no trailing vbCr, so HTML_string ends directly after "</html>".
        HTML_string = HTML_string & "</html>"


    End Sub


End Module
