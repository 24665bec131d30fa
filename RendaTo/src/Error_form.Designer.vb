<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Error_form
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Error_form))
        Me.Fehler_loeschen_btn = New System.Windows.Forms.Button()
        Me.Fehler_bwr = New System.Windows.Forms.WebBrowser()
        Me.Master_loeschen_chk = New System.Windows.Forms.CheckBox()
        Me.Error_menu = New System.Windows.Forms.MenuStrip()
        Me.DateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpeichernToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VersendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EmailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EmailWebToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DruckenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HilfeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZurBedienungToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FehlerbehebungToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Print = New System.Drawing.Printing.PrintDocument()
        Me.PrintDialog = New System.Windows.Forms.PrintDialog()
        Me.SaveFile = New System.Windows.Forms.SaveFileDialog()
        Me.Drucken_bwr = New System.Windows.Forms.WebBrowser()
        Me.Aktualliseren_tmr = New System.Windows.Forms.Timer(Me.components)
        Me.Error_menu.SuspendLayout()
        Me.SuspendLayout()
        '
        'Fehler_loeschen_btn
        '
        resources.ApplyResources(Me.Fehler_loeschen_btn, "Fehler_loeschen_btn")
        Me.Fehler_loeschen_btn.Name = "Fehler_loeschen_btn"
        Me.Fehler_loeschen_btn.UseVisualStyleBackColor = True
        '
        'Fehler_bwr
        '
        resources.ApplyResources(Me.Fehler_bwr, "Fehler_bwr")
        Me.Fehler_bwr.MinimumSize = New System.Drawing.Size(20, 20)
        Me.Fehler_bwr.Name = "Fehler_bwr"
        Me.Fehler_bwr.Url = New System.Uri("", System.UriKind.Relative)
        '
        'Master_loeschen_chk
        '
        resources.ApplyResources(Me.Master_loeschen_chk, "Master_loeschen_chk")
        Me.Master_loeschen_chk.Name = "Master_loeschen_chk"
        Me.Master_loeschen_chk.UseVisualStyleBackColor = True
        '
        'Error_menu
        '
        Me.Error_menu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiToolStripMenuItem, Me.HilfeToolStripMenuItem})
        resources.ApplyResources(Me.Error_menu, "Error_menu")
        Me.Error_menu.Name = "Error_menu"
        '
        'DateiToolStripMenuItem
        '
        Me.DateiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SpeichernToolStripMenuItem, Me.VersendenToolStripMenuItem, Me.DruckenToolStripMenuItem})
        Me.DateiToolStripMenuItem.Name = "DateiToolStripMenuItem"
        resources.ApplyResources(Me.DateiToolStripMenuItem, "DateiToolStripMenuItem")
        '
        'SpeichernToolStripMenuItem
        '
        Me.SpeichernToolStripMenuItem.Name = "SpeichernToolStripMenuItem"
        resources.ApplyResources(Me.SpeichernToolStripMenuItem, "SpeichernToolStripMenuItem")
        '
        'VersendenToolStripMenuItem
        '
        Me.VersendenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EmailToolStripMenuItem, Me.WebToolStripMenuItem, Me.EmailWebToolStripMenuItem})
        Me.VersendenToolStripMenuItem.Name = "VersendenToolStripMenuItem"
        resources.ApplyResources(Me.VersendenToolStripMenuItem, "VersendenToolStripMenuItem")
        '
        'EmailToolStripMenuItem
        '
        Me.EmailToolStripMenuItem.Name = "EmailToolStripMenuItem"
        resources.ApplyResources(Me.EmailToolStripMenuItem, "EmailToolStripMenuItem")
        '
        'WebToolStripMenuItem
        '
        Me.WebToolStripMenuItem.Name = "WebToolStripMenuItem"
        resources.ApplyResources(Me.WebToolStripMenuItem, "WebToolStripMenuItem")
        '
        'EmailWebToolStripMenuItem
        '
        Me.EmailWebToolStripMenuItem.Name = "EmailWebToolStripMenuItem"
        resources.ApplyResources(Me.EmailWebToolStripMenuItem, "EmailWebToolStripMenuItem")
        '
        'DruckenToolStripMenuItem
        '
        Me.DruckenToolStripMenuItem.Name = "DruckenToolStripMenuItem"
        resources.ApplyResources(Me.DruckenToolStripMenuItem, "DruckenToolStripMenuItem")
        '
        'HilfeToolStripMenuItem
        '
        Me.HilfeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ZurBedienungToolStripMenuItem, Me.FehlerbehebungToolStripMenuItem})
        Me.HilfeToolStripMenuItem.Name = "HilfeToolStripMenuItem"
        resources.ApplyResources(Me.HilfeToolStripMenuItem, "HilfeToolStripMenuItem")
        '
        'ZurBedienungToolStripMenuItem
        '
        Me.ZurBedienungToolStripMenuItem.Name = "ZurBedienungToolStripMenuItem"
        resources.ApplyResources(Me.ZurBedienungToolStripMenuItem, "ZurBedienungToolStripMenuItem")
        '
        'FehlerbehebungToolStripMenuItem
        '
        Me.FehlerbehebungToolStripMenuItem.Name = "FehlerbehebungToolStripMenuItem"
        resources.ApplyResources(Me.FehlerbehebungToolStripMenuItem, "FehlerbehebungToolStripMenuItem")
        '
        'PrintDialog
        '
        Me.PrintDialog.UseEXDialog = True
        '
        'Drucken_bwr
        '
        resources.ApplyResources(Me.Drucken_bwr, "Drucken_bwr")
        Me.Drucken_bwr.MaximumSize = New System.Drawing.Size(20, 20)
        Me.Drucken_bwr.MinimumSize = New System.Drawing.Size(20, 20)
        Me.Drucken_bwr.Name = "Drucken_bwr"
        Me.Drucken_bwr.ScrollBarsEnabled = False
        '
        'Aktualliseren_tmr
        '
        Me.Aktualliseren_tmr.Enabled = True
        Me.Aktualliseren_tmr.Interval = 3000
        '
        'Error_form
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.Controls.Add(Me.Drucken_bwr)
        Me.Controls.Add(Me.Master_loeschen_chk)
        Me.Controls.Add(Me.Fehler_bwr)
        Me.Controls.Add(Me.Fehler_loeschen_btn)
        Me.Controls.Add(Me.Error_menu)
        Me.MainMenuStrip = Me.Error_menu
        Me.MaximizeBox = False
        Me.Name = "Error_form"
        Me.Error_menu.ResumeLayout(False)
        Me.Error_menu.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Fehler_loeschen_btn As System.Windows.Forms.Button
    Friend WithEvents Fehler_bwr As System.Windows.Forms.WebBrowser
    Friend WithEvents Master_loeschen_chk As System.Windows.Forms.CheckBox
    Friend WithEvents Error_menu As System.Windows.Forms.MenuStrip
    Friend WithEvents DateiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpeichernToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VersendenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DruckenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HilfeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZurBedienungToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FehlerbehebungToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Print As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog As System.Windows.Forms.PrintDialog
    Friend WithEvents SaveFile As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Drucken_bwr As System.Windows.Forms.WebBrowser
    Friend WithEvents Aktualliseren_tmr As System.Windows.Forms.Timer
    Friend WithEvents EmailToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EmailWebToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
