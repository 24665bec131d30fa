''' <summary>
''' Shows a help window that loads a start page and lets the user pick schematics, manuals or
''' error-code pages from a tree. Load looks for main.htm under HTML beside the executable, or else
''' three folders up, and records which base was used in installed_version. Tree_AfterSelect
''' rebuilds that same base from the flag and picks a file from the parent node's caption and the
''' node's index. So Load must run before any selection, and the captions and node order it adds
''' must stay in step with AfterSelect. The Back and Forward buttons are enabled and disabled by the
''' click handlers and by the Navigated event.
''' </summary>
Public Class Instructions_frm
    Private Sub BackToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackToolStripButton.Click
        If WebBrowser1.CanGoBack Then WebBrowser1.GoBack()
        ' Forward is enabled even when there was no history entry to go back to.
        ForwardToolStripButton.Enabled = True
    End Sub

    Private Sub ForwardToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ForwardToolStripButton.Click
        If WebBrowser1.CanGoForward Then WebBrowser1.GoForward()
        ' After moving forward, the button is greyed out once no newer history entry remains, so
        ' it stays enabled only while another step forward is possible.
        If WebBrowser1.CanGoForward = False Then ForwardToolStripButton.Enabled = False
    End Sub
    Private Sub DruckenToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DruckenToolStripButton.Click

        WebBrowser1.Print()
    End Sub

    ''' <summary>
    ''' True means the help folders sit beside the executable. Load sets it to False when it falls
    ''' back to the folder three levels up, and AfterSelect repeats that climb only when this is
    ''' False.
    ''' </summary>
    Public installed_version As Boolean = True
    Private Sub Instructions_frm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Dim path As String = Application.StartupPath
        ' Only the file beside the executable is tested. In the fallback the path is climbed
        ' blindly, for example C:\A\B\C\D becomes C:\A\B\C, then C:\A\B, then C:\A, and the
        ' browser is sent there without any existence check.
        If System.IO.File.Exists(path & "\HTML\main.htm") = True Then
            WebBrowser1.Navigate(path & "\HTML\main.htm")
        Else
            path = Application.StartupPath
            path = My.Computer.FileSystem.GetParentPath(path)
            path = My.Computer.FileSystem.GetParentPath(path)
            path = My.Computer.FileSystem.GetParentPath(path)
            WebBrowser1.Navigate(path & "\HTML\main.htm")
            installed_version = False
        End If

        'Die Knoten der Tree werden geladen

        Tree.Nodes.Clear()
        ' The tree is rebuilt from scratch, so each child's position sets the Index that
        ' AfterSelect maps to a file. Inserting or reordering nodes changes which file opens.
        Tree.Nodes.Add(New TreeNode("Elektronik"))
        Tree.Nodes(0).Nodes.Add("Stromlaufpläne")
        Tree.Nodes(0).Nodes.Add("Anleitungen")
        Tree.Nodes(0).Nodes.Add("Fehler")

        Tree.Nodes(0).Nodes(0).Nodes.Add("CYNOTEC Box")
        Tree.Nodes(0).Nodes(0).Nodes.Add("Allrad & Differentialsperre")
        Tree.Nodes(0).Nodes(0).Nodes.Add("Kontrollleuchte & Sperrventil")

        Tree.Nodes(0).Nodes(1).Nodes.Add("Einbau- Bedienungsanleitung 6030 Standard")
        Tree.Nodes(0).Nodes(1).Nodes.Add("Einbau- Bedienungsanleitung 6000, 6010 & 7010")

        'Die Fehlercodes werden übernommen
        Tree.Nodes(0).Nodes(2).Nodes.Add("001-Schalter ZW abgezogen")
        Tree.Nodes(0).Nodes(2).Nodes.Add("002-Schalter ZW kurzschluss")
        Tree.Nodes(0).Nodes(2).Nodes.Add("003-Taster 1 abgezogen")
        Tree.Nodes(0).Nodes(2).Nodes.Add("004-Taster 1 kurzschluss")
        Tree.Nodes(0).Nodes(2).Nodes.Add("005-Taster 2 abgezogen")
        Tree.Nodes(0).Nodes(2).Nodes.Add("006-Taster 2 kurzschluss")
        Tree.Nodes(0).Nodes(2).Nodes.Add("007-12V überspannung")
        Tree.Nodes(0).Nodes(2).Nodes.Add("008-12V unterspannung")
        Tree.Nodes(0).Nodes(2).Nodes.Add("009-5V überspannung")
        Tree.Nodes(0).Nodes(2).Nodes.Add("010-5V unterspannung")
        Tree.Nodes(0).Nodes(2).Nodes.Add("011-3,3V überspannung")
        Tree.Nodes(0).Nodes(2).Nodes.Add("012-3,3V unterspannung")
        Tree.Nodes(0).Nodes(2).Nodes.Add("013-Last 1 überstrom")
        Tree.Nodes(0).Nodes(2).Nodes.Add("014-Last 2 überstrom")
        Tree.Nodes(0).Nodes(2).Nodes.Add("015-Last 3 überstrom")
        Tree.Nodes(0).Nodes(2).Nodes.Add("016-Last 4 überstrom")
        Tree.Nodes(0).Nodes(2).Nodes.Add("017-Relais NO")
        Tree.Nodes(0).Nodes(2).Nodes.Add("018-Relais NC")
        Tree.Nodes(0).Nodes(2).Nodes.Add("019-Relais Spule")
        Tree.Nodes(0).Nodes(2).Nodes.Add("020-CAN BUS Fahrzeug")
        Tree.Nodes(0).Nodes(2).Nodes.Add("021-CAN BUS Ventile")
        Tree.Nodes(0).Nodes(2).Nodes.Add("022-Spannung Winkelgeber unten")
        ' This is the 23rd error node, index 22, the last index AfterSelect accepts. Any node
        ' added after it would open nothing.
        Tree.Nodes(0).Nodes(2).Nodes.Add("023-Spannung Winkelgeber oben")

        ' All three levels are shown at once, so every leaf is visible without manual expanding.
        Tree.ExpandAll()

    End Sub

    Private Sub Tree_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles Tree.AfterSelect

        ' Only selections made by the user open a page.
        If (e.Action = TreeViewAction.ByMouse) Or (e.Action = TreeViewAction.ByKeyboard) Then
            Dim path As String = Application.StartupPath
            ' The base path is rebuilt from the flag set in Load rather than by checking for the
            ' files again.
            If installed_version = False Then
                path = My.Computer.FileSystem.GetParentPath(path)
                path = My.Computer.FileSystem.GetParentPath(path)
                path = My.Computer.FileSystem.GetParentPath(path)
            End If

            'Hier werden die Anleitungen geladen

            If e.Node.Parent Is Nothing Then Exit Sub
            ' A category node such as "Fehler" has "Elektronik" as its parent. That caption
            ' matches no branch below, so selecting a category node navigates nowhere.
            Dim Kategorie As String = e.Node.Parent.Text
            ' Branches are chosen by the parent's text, so the captions in Load must match these
            ' strings exactly. The file is chosen by the node's index.
            If Kategorie = "Stromlaufpläne" Then
                Select Case e.Node.Index
                    Case 0
                        WebBrowser1.Navigate(path & "\html\S001.htm")
                    Case 1
                        WebBrowser1.Navigate(path & "\html\S002.htm")
                    Case 2
                        WebBrowser1.Navigate(path & "\html\S003.htm")
                End Select
            ElseIf Kategorie = "Anleitungen" Then
                Select Case e.Node.Index
                    Case 0
                        ' Only indexes 0 and 1 exist under this category. Any other index falls
                        ' through the Select Case and nothing loads.
                        WebBrowser1.Navigate(path & "\docx\A001.pdf")
                    Case 1
                        WebBrowser1.Navigate(path & "\docx\A002.pdf")
                End Select
            ElseIf Kategorie = "Fehler" Then
                Dim Fehler_index As Integer = e.Node.Index
                ' Format pads to three digits, so index 0 becomes "E001" and index 22 becomes
                ' "E023".
                If Fehler_index >= 0 AndAlso Fehler_index <= 22 Then WebBrowser1.Navigate(path & "\html\E" & Format(e.Node.Index + 1, "000") & ".htm") Else Exit Sub
            End If

        End If

    End Sub

    Private Sub WebBrowser1_Navigated(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserNavigatedEventArgs) Handles WebBrowser1.Navigated

        ' Any navigation, including the first page, enables Back. The click handler checks
        ' CanGoBack before going back.
        BackToolStripButton.Enabled = True
    End Sub

End Class
