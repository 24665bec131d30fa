Imports RendaTo

Public Class OutputTests

    Private device As String

    <Fact>
    Public Sub Each_output_switch_sends_the_manual_control_report()
        Dim form = StartConnected(device)
        ' The switches are in the order of their flag bytes in the report.
        Dim switches = {form.Last_1_switch, form.Last_2_switch, form.Last_3_switch, form.Last_4_switch, form.PTO_switch, form.Hupe_switch, form.LED1_switch, form.LED2_switch}
        For i = 0 To switches.Length - 1
            ' Each click sends a report beginning 4D53 whose bytes 4 to 11 hold one flag per
            ' switch. The first loop switches on one more each time: after the third click, bytes
            ' 4 to 6 are 1 and 7 to 11 are 0. The second loop switches them off in the same order.
            ClickOn(switches(i))
            Dim report = Sent(device, "4D53").Last()
            Assert.Equal(Enumerable.Range(0, 8).Select(Function(k) If(k <= i, 1, 0)), Enumerable.Range(4, 8).Select(Function(b) ReportByte(report, b)))
        Next
        For i = 0 To switches.Length - 1
            ClickOn(switches(i))
            Dim report = Sent(device, "4D53").Last()
            Assert.Equal(Enumerable.Range(0, 8).Select(Function(k) If(k <= i, 0, 1)), Enumerable.Range(4, 8).Select(Function(b) ReportByte(report, b)))
        Next
        ' Sixteen clicks must give exactly sixteen reports, one per click.
        Assert.Equal(16, Sent(device, "4D53").Count)
    End Sub

    <Fact>
    Public Sub Height_button_switches_the_slides_between_PTO_heights_and_hitch_limits()
        Dim form = StartConnected(device)
        Assert.Equal("Kraftheber", form.ZW_Hubhoehe_btn.Text)
        form.ZW_Hubhoehe_btn.PerformClick()
        Assert.Equal("Zapfwelle", form.ZW_Hubhoehe_btn.Text)
        Assert.Equal({20.0, 80.0}, {form.Einschalthoehe_slide.Value, form.Ausschalthoehe_slide.Value})
        Assert.StartsWith("Kraftheber", form.Einschalthoehe_slide.Caption)
        ' In hitch mode the slides edit the hitch limits. The report beginning B1B3B5 must keep
        ' the heights 30 and 70 in bytes 5 and 6 and carry the limits 85 and 20 in bytes 24 and
        ' 25. The form's own height fields stay 30 and 70.
        form.Ausschalthoehe_slide.Value = 85
        Dim report = Sent(device, "B1B3B5").Last()
        Assert.Equal({30, 70, 85, 20}, {ReportByte(report, 5), ReportByte(report, 6), ReportByte(report, 24), ReportByte(report, 25)})
        Assert.Equal({CByte(30), CByte(70)}, {form.Einschalthoehe, form.Ausschalthoehe})

        form.ZW_Hubhoehe_btn.PerformClick()
        Assert.Equal("Kraftheber", form.ZW_Hubhoehe_btn.Text)
        Assert.Equal("Zapfwellen Einschalthöhe", form.Einschalthoehe_slide.Caption)
        ' Switching back puts 30 and 70 on the slides, while the upper hitch limit keeps 85.
        Assert.Equal({30.0, 70.0}, {form.Einschalthoehe_slide.Value, form.Ausschalthoehe_slide.Value})
        Assert.Equal(CByte(85), form.hoehe_Kraftheber_oben)
    End Sub

End Class
