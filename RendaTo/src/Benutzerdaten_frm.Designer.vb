<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Benutzerdaten_frm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Benutzerdaten_frm))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PLZ_txt = New System.Windows.Forms.MaskedTextBox()
        Me.OK_btn = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Email_txt = New System.Windows.Forms.TextBox()
        Me.Telefon_txt = New System.Windows.Forms.TextBox()
        Me.Land_txt = New System.Windows.Forms.TextBox()
        Me.Ort_txt = New System.Windows.Forms.TextBox()
        Me.Strasse_txt = New System.Windows.Forms.TextBox()
        Me.Werkstatt_txt = New System.Windows.Forms.TextBox()
        Me.Kunde_txt = New System.Windows.Forms.TextBox()
        Me.Leeren_btn = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = Nothing
        Me.Label1.AccessibleName = Nothing
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'Label2
        '
        Me.Label2.AccessibleDescription = Nothing
        Me.Label2.AccessibleName = Nothing
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'Label3
        '
        Me.Label3.AccessibleDescription = Nothing
        Me.Label3.AccessibleName = Nothing
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'Label4
        '
        Me.Label4.AccessibleDescription = Nothing
        Me.Label4.AccessibleName = Nothing
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'Label5
        '
        Me.Label5.AccessibleDescription = Nothing
        Me.Label5.AccessibleName = Nothing
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'Label6
        '
        Me.Label6.AccessibleDescription = Nothing
        Me.Label6.AccessibleName = Nothing
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'Label7
        '
        Me.Label7.AccessibleDescription = Nothing
        Me.Label7.AccessibleName = Nothing
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'PLZ_txt
        '
        Me.PLZ_txt.AccessibleDescription = Nothing
        Me.PLZ_txt.AccessibleName = Nothing
        resources.ApplyResources(Me.PLZ_txt, "PLZ_txt")
        Me.PLZ_txt.BackgroundImage = Nothing
        Me.PLZ_txt.Font = Nothing
        Me.PLZ_txt.Name = "PLZ_txt"
        '
        'OK_btn
        '
        Me.OK_btn.AccessibleDescription = Nothing
        Me.OK_btn.AccessibleName = Nothing
        resources.ApplyResources(Me.OK_btn, "OK_btn")
        Me.OK_btn.BackgroundImage = Nothing
        Me.OK_btn.Name = "OK_btn"
        Me.OK_btn.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AccessibleDescription = Nothing
        Me.Label8.AccessibleName = Nothing
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'Label9
        '
        Me.Label9.AccessibleDescription = Nothing
        Me.Label9.AccessibleName = Nothing
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'Email_txt
        '
        Me.Email_txt.AccessibleDescription = Nothing
        Me.Email_txt.AccessibleName = Nothing
        resources.ApplyResources(Me.Email_txt, "Email_txt")
        Me.Email_txt.BackgroundImage = Nothing
        Me.Email_txt.Font = Nothing
        Me.Email_txt.Name = "Email_txt"
        '
        'Telefon_txt
        '
        Me.Telefon_txt.AccessibleDescription = Nothing
        Me.Telefon_txt.AccessibleName = Nothing
        resources.ApplyResources(Me.Telefon_txt, "Telefon_txt")
        Me.Telefon_txt.BackgroundImage = Nothing
        Me.Telefon_txt.Font = Nothing
        Me.Telefon_txt.Name = "Telefon_txt"
        '
        'Land_txt
        '
        Me.Land_txt.AccessibleDescription = Nothing
        Me.Land_txt.AccessibleName = Nothing
        resources.ApplyResources(Me.Land_txt, "Land_txt")
        Me.Land_txt.BackgroundImage = Nothing
        Me.Land_txt.Font = Nothing
        Me.Land_txt.Name = "Land_txt"
        '
        'Ort_txt
        '
        Me.Ort_txt.AccessibleDescription = Nothing
        Me.Ort_txt.AccessibleName = Nothing
        resources.ApplyResources(Me.Ort_txt, "Ort_txt")
        Me.Ort_txt.BackgroundImage = Nothing
        Me.Ort_txt.Font = Nothing
        Me.Ort_txt.Name = "Ort_txt"
        '
        'Strasse_txt
        '
        Me.Strasse_txt.AccessibleDescription = Nothing
        Me.Strasse_txt.AccessibleName = Nothing
        resources.ApplyResources(Me.Strasse_txt, "Strasse_txt")
        Me.Strasse_txt.BackgroundImage = Nothing
        Me.Strasse_txt.Font = Nothing
        Me.Strasse_txt.Name = "Strasse_txt"
        '
        'Werkstatt_txt
        '
        Me.Werkstatt_txt.AccessibleDescription = Nothing
        Me.Werkstatt_txt.AccessibleName = Nothing
        resources.ApplyResources(Me.Werkstatt_txt, "Werkstatt_txt")
        Me.Werkstatt_txt.BackgroundImage = Nothing
        Me.Werkstatt_txt.Font = Nothing
        Me.Werkstatt_txt.Name = "Werkstatt_txt"
        '
        'Kunde_txt
        '
        Me.Kunde_txt.AccessibleDescription = Nothing
        Me.Kunde_txt.AccessibleName = Nothing
        resources.ApplyResources(Me.Kunde_txt, "Kunde_txt")
        Me.Kunde_txt.BackgroundImage = Nothing
        Me.Kunde_txt.Font = Nothing
        Me.Kunde_txt.Name = "Kunde_txt"
        '
        'Leeren_btn
        '
        Me.Leeren_btn.AccessibleDescription = Nothing
        Me.Leeren_btn.AccessibleName = Nothing
        resources.ApplyResources(Me.Leeren_btn, "Leeren_btn")
        Me.Leeren_btn.BackgroundImage = Nothing
        Me.Leeren_btn.Name = "Leeren_btn"
        Me.Leeren_btn.UseVisualStyleBackColor = True
        '
        'Benutzerdaten_frm
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.Leeren_btn)
        Me.Controls.Add(Me.Kunde_txt)
        Me.Controls.Add(Me.Werkstatt_txt)
        Me.Controls.Add(Me.Strasse_txt)
        Me.Controls.Add(Me.Ort_txt)
        Me.Controls.Add(Me.Land_txt)
        Me.Controls.Add(Me.Telefon_txt)
        Me.Controls.Add(Me.Email_txt)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.OK_btn)
        Me.Controls.Add(Me.PLZ_txt)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Font = Nothing
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Benutzerdaten_frm"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PLZ_txt As System.Windows.Forms.MaskedTextBox
    Friend WithEvents OK_btn As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Email_txt As System.Windows.Forms.TextBox
    Friend WithEvents Telefon_txt As System.Windows.Forms.TextBox
    Friend WithEvents Land_txt As System.Windows.Forms.TextBox
    Friend WithEvents Ort_txt As System.Windows.Forms.TextBox
    Friend WithEvents Strasse_txt As System.Windows.Forms.TextBox
    Friend WithEvents Werkstatt_txt As System.Windows.Forms.TextBox
    Friend WithEvents Kunde_txt As System.Windows.Forms.TextBox
    Friend WithEvents Leeren_btn As System.Windows.Forms.Button
End Class
