Imports System.Diagnostics
Imports System.Reflection
Imports RendaTo

''' <summary>Starts the program as its start does and drives it as a user would.</summary>
Friend Module TestSupport

    Public ReadOnly Property Forms As Global.RendaTo.My.MyProject.MyForms
        Get
            Return Global.RendaTo.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Runs the start's OnCreateMainForm and shows the main form.</summary>
    Public Function StartProgram() As Main_form
        Dim app = Global.RendaTo.My.MyProject.Application
        app.GetType().GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, Nothing)
        Forms.Main_form.Show()
        Pump(100)
        Return Forms.Main_form
    End Function

    Public Sub Pump(ByVal milliseconds As Integer)
        Dim until = DateTime.Now.AddMilliseconds(milliseconds)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop While DateTime.Now < until
    End Sub

    ''' <summary>A fresh copy of the sample device, plugged in.</summary>
    Public Function PlugInDevice() As String
        Dim folder = Path.Combine(Path.GetTempPath(), "device-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        For Each file In Directory.GetFiles(Path.Combine(Application.StartupPath, "device"))
            IO.File.Copy(file, Path.Combine(folder, Path.GetFileName(file)))
        Next
        Environment.SetEnvironmentVariable("RENDATO_DEVICE", folder)
        Return folder
    End Function

    ''' <summary>Starts the program with the device plugged in and connects.</summary>
    Public Function StartConnected(ByRef device As String) As Main_form
        device = PlugInDevice()
        Dim form = StartProgram()
        form.USB_connect_btn.PerformClick()
        Pump(400)
        Return form
    End Function

    ''' <summary>The reports the device got, as hex lines, that begin with the given bytes.</summary>
    Public Function Sent(ByVal device As String, ByVal prefix As String) As List(Of String)
        Dim log = Path.Combine(device, "received.log")
        If Not IO.File.Exists(log) Then Return New List(Of String)
        Return IO.File.ReadAllLines(log).Where(Function(l) l.StartsWith(prefix)).ToList()
    End Function

    Public Function ReportByte(ByVal report As String, ByVal index As Integer) As Integer
        Return Convert.ToInt32(report.Substring(index * 2, 2), 16)
    End Function

    ''' <summary>Overwrites one byte of a report file of the device.</summary>
    Public Sub SetDeviceByte(ByVal device As String, ByVal file As String, ByVal index As Integer, ByVal value As Byte)
        Dim parts = IO.File.ReadAllText(Path.Combine(device, file)).Split({" "c, vbLf(0)}, StringSplitOptions.RemoveEmptyEntries)
        parts(index) = value.ToString("X2")
        IO.File.WriteAllText(Path.Combine(device, file), String.Join(" ", parts))
    End Sub

    ''' <summary>
    ''' Answers the modal windows that open next (message boxes, dialogs), one answer each, in
    ''' order. The list gets each answered window's title.
    ''' </summary>
    Public Function AnswerDialogs(ByVal ParamArray answers As Action(Of Form)()) As List(Of String)
        Dim answered As New List(Of String)
        Dim handled As New HashSet(Of Form)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each open In Application.OpenForms.Cast(Of Form)().ToList()
                                       If open.Modal AndAlso open.Visible AndAlso handled.Add(open) Then
                                           answered.Add(open.Text)
                                           answers(answered.Count - 1)(open)
                                           If answered.Count = answers.Length Then timer.Stop()
                                           Exit Sub
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Return answered
    End Function

    ''' <summary>Closes the next modal window with the given result.</summary>
    Public Function AnswerNextDialog(ByVal result As DialogResult) As List(Of String)
        Return AnswerDialogs(Sub(dialog) dialog.DialogResult = result)
    End Function

    ''' <summary>Clicks the button with the given text in a window, as the user does.</summary>
    Public Sub ClickButton(ByVal window As Control, ByVal text As String)
        For Each child As Control In window.Controls
            If TypeOf child Is Button AndAlso child.Text = text Then
                CType(child, Button).PerformClick()
                Exit Sub
            End If
            ClickButton(child, text)
        Next
    End Sub

    ''' <summary>A click of the user on a check box or radio button.</summary>
    Public Sub ClickOn(ByVal control As Control)
        control.GetType().GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, {EventArgs.Empty})
        Pump(50)
    End Sub

    ''' <summary>Runs the test body as superuser: User.dat beside the program says so.</summary>
    Public Sub AsSuperuser(ByVal body As Action)
        Dim userFile = Path.Combine(Application.StartupPath, "User.dat")
        IO.File.WriteAllText(userFile, "Superuser")
        Try
            body()
        Finally
            IO.File.Delete(userFile)
        End Try
    End Sub

    ''' <summary>A private field of the form, such as the LED arrays.</summary>
    Public Function FieldOf(ByVal form As Object, ByVal name As String) As Object
        Return form.GetType().GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(form)
    End Function

    ''' <summary>Debian's pyftpdlib as the upload server that the program's FTP address names.</summary>
    Public Function StartFtpServer(ByVal root As String) As Process
        Directory.CreateDirectory(Path.Combine(root, "CYNOTEC_Upload"))
        Dim server = Process.Start(New ProcessStartInfo("/usr/bin/python3", "-m pyftpdlib -i 127.0.0.1 -p 21 -w -u FTP_USER -P FTP_PASSWORD -d """ & root & """") With {.UseShellExecute = False})
        For attempt = 1 To 100
            Try
                Using client As New Net.Sockets.TcpClient("127.0.0.1", 21)
                    Return server
                End Using
            Catch ex As Net.Sockets.SocketException
                Threading.Thread.Sleep(100)
            End Try
        Next
        Return server
    End Function

End Module
