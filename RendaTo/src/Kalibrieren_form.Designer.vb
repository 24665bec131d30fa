<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Kalibrieren_form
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Kalibrieren_form))
        Me.Kalibrieranweisung_txt = New System.Windows.Forms.RichTextBox
        Me.Bestaetigung_btn = New System.Windows.Forms.Button
        Me.Kal_OK_btn = New System.Windows.Forms.Button
        Me.Kal_Abbr_btn = New System.Windows.Forms.Button
        Me.Poti_spg_gauge = New NationalInstruments.UI.WindowsForms.Gauge
        CType(Me.Poti_spg_gauge, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Kalibrieranweisung_txt
        '
        Me.Kalibrieranweisung_txt.AccessibleDescription = Nothing
        Me.Kalibrieranweisung_txt.AccessibleName = Nothing
        resources.ApplyResources(Me.Kalibrieranweisung_txt, "Kalibrieranweisung_txt")
        Me.Kalibrieranweisung_txt.BackColor = System.Drawing.SystemColors.MenuBar
        Me.Kalibrieranweisung_txt.BackgroundImage = Nothing
        Me.Kalibrieranweisung_txt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Kalibrieranweisung_txt.Name = "Kalibrieranweisung_txt"
        Me.Kalibrieranweisung_txt.ReadOnly = True
        '
        'Bestaetigung_btn
        '
        Me.Bestaetigung_btn.AccessibleDescription = Nothing
        Me.Bestaetigung_btn.AccessibleName = Nothing
        resources.ApplyResources(Me.Bestaetigung_btn, "Bestaetigung_btn")
        Me.Bestaetigung_btn.BackgroundImage = Nothing
        Me.Bestaetigung_btn.Name = "Bestaetigung_btn"
        Me.Bestaetigung_btn.UseVisualStyleBackColor = True
        '
        'Kal_OK_btn
        '
        Me.Kal_OK_btn.AccessibleDescription = Nothing
        Me.Kal_OK_btn.AccessibleName = Nothing
        resources.ApplyResources(Me.Kal_OK_btn, "Kal_OK_btn")
        Me.Kal_OK_btn.BackgroundImage = Nothing
        Me.Kal_OK_btn.Font = Nothing
        Me.Kal_OK_btn.Name = "Kal_OK_btn"
        Me.Kal_OK_btn.UseVisualStyleBackColor = True
        '
        'Kal_Abbr_btn
        '
        Me.Kal_Abbr_btn.AccessibleDescription = Nothing
        Me.Kal_Abbr_btn.AccessibleName = Nothing
        resources.ApplyResources(Me.Kal_Abbr_btn, "Kal_Abbr_btn")
        Me.Kal_Abbr_btn.BackgroundImage = Nothing
        Me.Kal_Abbr_btn.Font = Nothing
        Me.Kal_Abbr_btn.Name = "Kal_Abbr_btn"
        Me.Kal_Abbr_btn.UseVisualStyleBackColor = True
        '
        'Poti_spg_gauge
        '
        Me.Poti_spg_gauge.AccessibleDescription = Nothing
        Me.Poti_spg_gauge.AccessibleName = Nothing
        resources.ApplyResources(Me.Poti_spg_gauge, "Poti_spg_gauge")
        Me.Poti_spg_gauge.BackgroundImage = Nothing
        Me.Poti_spg_gauge.Caption = "Winkelsensorspannung"
        Me.Poti_spg_gauge.Font = Nothing
        Me.Poti_spg_gauge.Name = "Poti_spg_gauge"
        Me.Poti_spg_gauge.Range = New NationalInstruments.UI.Range(0.0R, 6.0R)
        CType(Me.Poti_spg_gauge, NationalInstruments.UI.WindowsForms.RadialNumericPointer).ScaleArc = New NationalInstruments.UI.Arc(270.0!, -270.0!)
        '
        'Kalibrieren_form
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.Poti_spg_gauge)
        Me.Controls.Add(Me.Kal_Abbr_btn)
        Me.Controls.Add(Me.Kal_OK_btn)
        Me.Controls.Add(Me.Bestaetigung_btn)
        Me.Controls.Add(Me.Kalibrieranweisung_txt)
        Me.Font = Nothing
        Me.MaximizeBox = False
        Me.Name = "Kalibrieren_form"
        CType(Me.Poti_spg_gauge, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Kalibrieranweisung_txt As System.Windows.Forms.RichTextBox
    Friend WithEvents Bestaetigung_btn As System.Windows.Forms.Button
    Friend WithEvents Kal_OK_btn As System.Windows.Forms.Button
    Friend WithEvents Kal_Abbr_btn As System.Windows.Forms.Button
    Public WithEvents Poti_spg_gauge As NationalInstruments.UI.WindowsForms.Gauge
End Class
