Imports RendaTo

Public Class FaultListTests

    ''' <summary>
    ''' Writes the fault page right after start, without connecting, so no fault is active or
    ''' counted. The page must number the texts of Fehlertext with three digits from 001 to 023,
    ''' show the first, a middle and the last text, have nothing at 024, and have no count column.
    ''' </summary>
    <Fact>
    Public Sub Fault_page_lists_the_23_fault_texts_by_number()
        StartProgram()
        Html.Fehler_html_schreiben()
        Dim page = IO.File.ReadAllText(Path.Combine(Application.StartupPath, "Fehler.htm"))
        Assert.Contains(">001</font>", page)
        Assert.Contains(">Schalter ZW abgezogen</font>", page)
        Assert.Contains(">3,3V unterspannung</font>", page)
        Assert.Contains(">023</font>", page)
        Assert.Contains(">Spannung Winkelgeber oben</font>", page)
        Assert.DoesNotContain(">024</font>", page)
        Assert.DoesNotContain("023-", page)
        Assert.DoesNotContain("Anzahl 2", page)
    End Sub

    <Fact>
    Public Sub Button_status_bytes_give_text_and_colour()
        ' StartConnected fills this through ByRef with the folder of the plugged-in device copy.
        Dim device As String = Nothing
        Dim form = StartConnected(device)
        For Each expected In {Tuple.Create(1, "nicht betätigt", Color.Black), Tuple.Create(2, "betätigt", Color.Green),
                              Tuple.Create(3, "abgezogen", Color.Red), Tuple.Create(4, "kurzschluss", Color.Red),
                              Tuple.Create(0, "Fehler", Color.Red), Tuple.Create(7, "ERROR", Color.Gray)}
            ' Byte 25 of the device's report file 41 drives the first button's label. For example,
            ' 7 falls to Case Else in both Taster_Status and Taster_Stat_Farbe, giving "ERROR" in
            ' gray. The pause gives the program time to read the changed byte.
            SetDeviceByte(device, "41", 25, CByte(expected.Item1))
            Pump(300)
            Assert.Equal(expected.Item2, form.Status_Tast_1_lbl.Text)
            Assert.Equal(expected.Item3, form.Taster_aussen_1_lbl.ForeColor)
        Next
    End Sub

End Class
