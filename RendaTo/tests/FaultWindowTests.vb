Imports RendaTo

Public Class FaultWindowTests

    Private device As String
    ''' <summary>
    ''' The Guid in format N adds 32 hex digits without hyphens, so each test instance gets its own
    ''' folder for data, outbox and server files.
    ''' </summary>
    Private ReadOnly temp As String = Path.Combine(Path.GetTempPath(), "faults-" & Guid.NewGuid().ToString("N"))

    Private Function OpenFaultWindow() As Error_form
        Directory.CreateDirectory(temp)
        ' Set before StartConnected, so the program already sees these values when it starts. The
        ' email tests look for mails under the outbox folder that the second variable names.
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", temp)
        Environment.SetEnvironmentVariable("RENDATO_OUTBOX", Path.Combine(temp, "outbox"))
        Dim form = StartConnected(device)
        ' The button opens the fault window. The long pause lets the fault data arrive before the
        ' tests read the page or use the menu. The window is the default instance of Error_form.
        form.Fehlerspeicher_btn.PerformClick()
        Pump(1200)
        Return Forms.Error_form
    End Function

    Private Sub ContactOk(ByVal dialog As Form)
        ' Answers the contact dialog: the workshop name is the text that the saved, printed,
        ' mailed and uploaded reports must contain.
        CType(dialog, Benutzerdaten_frm).Werkstatt_txt.Text = "Werkstatt Süd"
        CType(dialog, Benutzerdaten_frm).OK_btn.PerformClick()
    End Sub

    Private Sub WithUploadServer(ByVal body As Action)
        Dim server = StartFtpServer(Path.Combine(temp, "ftp"))
        Try
            body()
        Finally
            ' Kill sits in Finally, so a failing assertion still stops the server process.
            ' Otherwise it would keep port 21 busy for the tests that run after it.
            server.Kill()
        End Try
    End Sub

    Private Function Uploads() As String()
        ' Files land in the upload folder under the server root. The pattern matches only reports
        ' named with the sample device's serial 04711.
        Return Directory.GetFiles(Path.Combine(temp, "ftp", "CYNOTEC_Upload"), "CYNOTEC04711_*.txt")
    End Function

    <Fact>
    Public Sub Fault_page_colours_active_and_counted_faults_with_the_superuser_column()
        ' User.dat makes the page show the superuser's count column. Active faults (002, 022) must
        ' get a red cell and a fault that is only counted (007) a gray one. A fault with neither
        ' (001) gets no colour.
        AsSuperuser(Sub()
                        OpenFaultWindow()
                        Dim page = IO.File.ReadAllText(Application.StartupPath & "\Fehler.htm")
                        Assert.Contains("Anzahl 2", page)
                        Assert.Contains("<td BGCOLOR=""#FF0000""><b><font face=""Arial, Helvetica"">002</font>", page)
                        Assert.Contains("<td BGCOLOR=""#dbdbdb""><b><font face=""Arial, Helvetica"">007</font>", page)
                        Assert.Contains("<td BGCOLOR=""#FF0000""><b><font face=""Arial, Helvetica"">022</font>", page)
                        Assert.Contains("<td><b><font face=""Arial, Helvetica"">001</font>", page)
                        Assert.True(Forms.Main_form.Error_Timer.Enabled)
                    End Sub)
    End Sub

    <Fact>
    Public Sub Save_writes_the_fault_table_with_contact_and_device_data()
        Dim window = OpenFaultWindow()
        For Each name In {"fehler.csv", "fehler.txt"}
            Dim file = Path.Combine(temp, name)
            window.SaveFile.FileName = file
            ' Each save opens two modal windows in order: the contact dialog, then the save
            ' dialog, whose Save button is clicked. Both runs must produce the same lines, whether
            ' the name ends in csv or txt.
            Dim answered = AnswerDialogs(AddressOf ContactOk, Sub(dialog) ClickButton(dialog, "Save"))
            window.SpeichernToolStripMenuItem.PerformClick()
            Assert.Equal(2, answered.Count)
            Dim lines = IO.File.ReadAllLines(file)
            Assert.Equal("Fehlertabelle", lines(0))
            Assert.Contains("Werkstatt Süd", lines)
            Assert.Contains("Seriennummer: 04711", lines)
            Assert.Contains("Betriebsstunden: 1234:34:12", lines)
            ' A fault line reads number ; text ; active ; count. Fault 002 is active with count 3,
            ' and the last fault 023 appears with zeros.
            Assert.Contains("002 ; Schalter ZW kurzschluss ; 1 ; 3", lines)
            Assert.Contains("023 ; Spannung Winkelgeber oben ; 0 ; 0", lines)
            Assert.DoesNotContain("Nummer: ; Fehlertext: ; aktiv: ; Anzahl: ; Anzahl2: ;", lines)
        Next
        ' Saving must leave the main form enabled again.
        Assert.True(Forms.Main_form.Enabled)
    End Sub

    <Fact>
    Public Sub Save_with_the_dialog_cancelled_writes_nothing()
        Dim window = OpenFaultWindow()
        Dim before = Directory.GetFiles(Application.StartupPath).Length
        ' The third answer covers a further modal window that must not open. Only two are
        ' answered, the contact dialog and the save dialog whose Cancel is clicked.
        Dim answered = AnswerDialogs(AddressOf ContactOk, Sub(dialog) ClickButton(dialog, "Cancel"), Sub(dialog) dialog.DialogResult = DialogResult.OK)
        window.SpeichernToolStripMenuItem.PerformClick()
        Pump(300)
        Assert.Equal(2, answered.Count)
        ' After a cancel the file name stays empty and the program folder gets no new file.
        Assert.Equal("", window.SaveFile.FileName)
        Assert.Equal(before, Directory.GetFiles(Application.StartupPath).Length)
        Dim saved = Path.Combine(temp, "fehler.csv")
        ' With an existing file already chosen, cancelling the save dialog must leave its content
        ' unchanged.
        IO.File.WriteAllText(saved, "vorher")
        window.SaveFile.FileName = saved
        AnswerDialogs(AddressOf ContactOk, Sub(dialog) ClickButton(dialog, "Cancel"))
        window.SpeichernToolStripMenuItem.PerformClick()
        Assert.Equal("vorher", IO.File.ReadAllText(saved))
    End Sub

    <Fact>
    Public Sub Print_writes_the_print_page_for_the_print_browser()
        Dim window = OpenFaultWindow()
        AnswerDialogs(AddressOf ContactOk)
        ' The print dialog waits for the page, which Mono's WebBrowser, having no engine, never loads.
        Dim failure = Record.Exception(Sub() window.DruckenToolStripMenuItem.PerformClick())
        ' Printing must not throw, and the print page must still be written beside the program
        ' with the contact data, the serial and the fault texts.
        Assert.Null(failure)
        Dim page = IO.File.ReadAllText(Application.StartupPath & "\Fehler_Bericht_druckversion.htm")
        Assert.Contains("Werkstatt Süd", page)
        Assert.Contains("Seriennummer: 04711", page)
        Assert.Contains("Schalter ZW kurzschluss", page)
    End Sub

    <Fact>
    Public Sub Email_sends_the_report_through_Outlook_and_uploads_it()
        WithUploadServer(Sub()
                             Dim window = OpenFaultWindow()
                             Dim answered = AnswerDialogs(AddressOf ContactOk, Sub(dialog) dialog.DialogResult = DialogResult.OK)
                             window.EmailToolStripMenuItem.PerformClick()
                             Pump(200)
                             ' Only the contact dialog is modal here. The mail must go to exactly
                             ' one outbox folder with the report as its attachment, one upload
                             ' must reach the server, and no report file may stay beside the
                             ' program.
                             Assert.Single(answered)
                             Dim mail = Directory.GetDirectories(Path.Combine(temp, "outbox")).Single()
                             Dim message = IO.File.ReadAllText(Path.Combine(mail, "message.eml"))
                             Assert.Contains("To: service@vendor.example", message)
                             Assert.Contains("Subject: CYNOTEC_Error_04711_table", message)
                             Assert.Contains("Seriennummer: 04711", message)
                             Assert.Contains("<td><font face=""Arial, Helvetica"">Schalter ZW kurzschluss</font></td>", message)
                             Assert.Contains("Werkstatt Süd", IO.File.ReadAllText(Path.Combine(mail, "CYNOTEC_Error_04711.txt")))
                             Assert.Single(Uploads())
                             Assert.False(IO.File.Exists(Application.StartupPath & "\CYNOTEC_Error_04711.txt"))
                         End Sub)
    End Sub

    <Fact>
    Public Sub Web_uploads_the_report_with_the_system_data()
        WithUploadServer(Sub()
                             Dim window = OpenFaultWindow()
                             Dim answered = AnswerDialogs(AddressOf ContactOk, Sub(dialog) dialog.DialogResult = DialogResult.OK)
                             window.WebToolStripMenuItem.PerformClick()
                             Pump(200)
                             Assert.Single(answered)
                             ' The single upload carries the contact data, the system data and the
                             ' same fault lines as the saved table.
                             Dim lines = IO.File.ReadAllLines(Uploads().Single())
                             Assert.Contains("Werkstatt Süd", lines)
                             Assert.Contains("Prozessor: 2,4 GHz", lines)
                             Assert.Contains("002 ; Schalter ZW kurzschluss ; 1 ; 3", lines)
                             Assert.False(IO.File.Exists(Application.StartupPath & "\CYNOTEC04711.txt"))
                         End Sub)
    End Sub

    <Fact>
    Public Sub Email_and_web_ask_for_the_contact_data_once()
        WithUploadServer(Sub()
                             Dim window = OpenFaultWindow()
                             Dim answered = AnswerDialogs(AddressOf ContactOk, Sub(dialog) dialog.DialogResult = DialogResult.OK)
                             ' The combined item must ask for contact data only once, yet produce
                             ' one mail and an upload with the system data.
                             window.EmailWebToolStripMenuItem.PerformClick()
                             Pump(300)
                             Assert.Single(answered)
                             Assert.Single(Directory.GetDirectories(Path.Combine(temp, "outbox")))
                             Assert.Contains(Uploads(), Function(upload) IO.File.ReadAllText(upload).Contains("Prozessor: 2,4 GHz"))
                         End Sub)
    End Sub

    <Fact>
    Public Sub Upload_without_a_server_ends_in_the_no_internet_message()
        Dim window = OpenFaultWindow()
        Dim answered = AnswerDialogs(AddressOf ContactOk, Sub(dialog) dialog.DialogResult = DialogResult.OK)
        window.WebToolStripMenuItem.PerformClick()
        Pump(200)
        ' Without a server the upload fails. The second modal window is the message box titled for
        ' the missing connection, and the cursor must be back to default afterwards.
        Assert.Equal({"Benutzerdaten", "Fehlende Internetverbindung..."}, answered)
        Assert.Equal(Cursors.Default, window.Cursor)
    End Sub

    <Fact>
    Public Sub Help_window_opens_from_the_fault_window_and_its_documents_ship_with_the_program()
        Dim window = OpenFaultWindow()
        window.FehlerbehebungToolStripMenuItem.PerformClick()
        Pump(100)
        Dim help = Forms.Instructions_frm
        Assert.True(help.Visible)
        Assert.True(help.installed_version)
        Dim nodes = help.Tree.Nodes(0).Nodes
        ' The help tree's first node holds three groups with 3, 2 and 23 leaves. The last count
        ' matches the 23 fault texts.
        Assert.Equal({3, 2, 23}, {nodes(0).Nodes.Count, nodes(1).Nodes.Count, nodes(2).Nodes.Count})
        For Each leaf In nodes.Cast(Of TreeNode)().SelectMany(Function(n) n.Nodes.Cast(Of TreeNode)())
            ' OnAfterSelect is protected, so reflection raises it as a mouse selection for every
            ' leaf. Each leaf's document handling runs without a real click.
            GetType(TreeView).GetMethod("OnAfterSelect", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(help.Tree, {New TreeViewEventArgs(leaf, TreeViewAction.ByMouse)})
        Next
        For Each document In {"\html\S001.htm", "\html\S003.htm", "\docx\A001.pdf", "\docx\A002.pdf", "\html\E001.htm", "\html\E023.htm"}
            Assert.True(IO.File.Exists(Application.StartupPath & document), document)
        Next
        Assert.Contains("12V überspannung", IO.File.ReadAllText(Application.StartupPath & "\html\E007.htm"))
        help.Close()
        ' After Close, the second menu item must open the help window again.
        window.ZurBedienungToolStripMenuItem.PerformClick()
        Pump(100)
        Assert.True(Forms.Instructions_frm.Visible)
    End Sub

End Class
