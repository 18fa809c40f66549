<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Auswertung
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Auswertung))
        Me.körperliche_panel = New System.Windows.Forms.Panel
        Me.emotionale_panel = New System.Windows.Forms.Panel
        Me.mentale_panel = New System.Windows.Forms.Panel
        Me.umgebung_panel = New System.Windows.Forms.Panel
        Me.beschreibung = New System.Windows.Forms.Panel
        Me.ausw_datum = New System.Windows.Forms.Label
        Me.ausw_beurteiler = New System.Windows.Forms.Label
        Me.ausw_arbeitsplatz = New System.Windows.Forms.Label
        Me.ausw_abteilung = New System.Windows.Forms.Label
        Me.ausw_firma = New System.Windows.Forms.Label
        Me.beschreibung.SuspendLayout()
        Me.SuspendLayout()
        '
        'körperliche_panel
        '
        Me.körperliche_panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.körperliche_panel.Location = New System.Drawing.Point(12, 52)
        Me.körperliche_panel.Name = "körperliche_panel"
        Me.körperliche_panel.Size = New System.Drawing.Size(565, 142)
        Me.körperliche_panel.TabIndex = 0
        '
        'emotionale_panel
        '
        Me.emotionale_panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.emotionale_panel.Location = New System.Drawing.Point(12, 193)
        Me.emotionale_panel.Name = "emotionale_panel"
        Me.emotionale_panel.Size = New System.Drawing.Size(565, 225)
        Me.emotionale_panel.TabIndex = 1
        '
        'mentale_panel
        '
        Me.mentale_panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mentale_panel.Location = New System.Drawing.Point(12, 417)
        Me.mentale_panel.Name = "mentale_panel"
        Me.mentale_panel.Size = New System.Drawing.Size(565, 165)
        Me.mentale_panel.TabIndex = 2
        '
        'umgebung_panel
        '
        Me.umgebung_panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.umgebung_panel.Location = New System.Drawing.Point(12, 580)
        Me.umgebung_panel.Name = "umgebung_panel"
        Me.umgebung_panel.Size = New System.Drawing.Size(565, 185)
        Me.umgebung_panel.TabIndex = 3
        '
        'beschreibung
        '
        Me.beschreibung.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.beschreibung.Controls.Add(Me.ausw_datum)
        Me.beschreibung.Controls.Add(Me.ausw_beurteiler)
        Me.beschreibung.Controls.Add(Me.ausw_arbeitsplatz)
        Me.beschreibung.Controls.Add(Me.ausw_abteilung)
        Me.beschreibung.Controls.Add(Me.ausw_firma)
        Me.beschreibung.Location = New System.Drawing.Point(12, 5)
        Me.beschreibung.Name = "beschreibung"
        Me.beschreibung.Size = New System.Drawing.Size(565, 41)
        Me.beschreibung.TabIndex = 1
        '
        'ausw_datum
        '
        Me.ausw_datum.AutoSize = True
        Me.ausw_datum.Location = New System.Drawing.Point(443, 3)
        Me.ausw_datum.Name = "ausw_datum"
        Me.ausw_datum.Size = New System.Drawing.Size(38, 13)
        Me.ausw_datum.TabIndex = 4
        Me.ausw_datum.Text = "Datum"
        '
        'ausw_beurteiler
        '
        Me.ausw_beurteiler.AutoSize = True
        Me.ausw_beurteiler.Location = New System.Drawing.Point(226, 20)
        Me.ausw_beurteiler.Name = "ausw_beurteiler"
        Me.ausw_beurteiler.Size = New System.Drawing.Size(51, 13)
        Me.ausw_beurteiler.TabIndex = 3
        Me.ausw_beurteiler.Text = "Beurteiler"
        '
        'ausw_arbeitsplatz
        '
        Me.ausw_arbeitsplatz.AutoSize = True
        Me.ausw_arbeitsplatz.Location = New System.Drawing.Point(226, 3)
        Me.ausw_arbeitsplatz.Name = "ausw_arbeitsplatz"
        Me.ausw_arbeitsplatz.Size = New System.Drawing.Size(61, 13)
        Me.ausw_arbeitsplatz.TabIndex = 2
        Me.ausw_arbeitsplatz.Text = "Arbeitsplatz"
        '
        'ausw_abteilung
        '
        Me.ausw_abteilung.AutoSize = True
        Me.ausw_abteilung.Location = New System.Drawing.Point(15, 20)
        Me.ausw_abteilung.Name = "ausw_abteilung"
        Me.ausw_abteilung.Size = New System.Drawing.Size(51, 13)
        Me.ausw_abteilung.TabIndex = 1
        Me.ausw_abteilung.Text = "Abteilung"
        '
        'ausw_firma
        '
        Me.ausw_firma.AutoSize = True
        Me.ausw_firma.Location = New System.Drawing.Point(15, 3)
        Me.ausw_firma.Name = "ausw_firma"
        Me.ausw_firma.Size = New System.Drawing.Size(32, 13)
        Me.ausw_firma.TabIndex = 0
        Me.ausw_firma.Text = "Firma"
        '
        'Auswertung
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(590, 773)
        Me.Controls.Add(Me.beschreibung)
        Me.Controls.Add(Me.umgebung_panel)
        Me.Controls.Add(Me.mentale_panel)
        Me.Controls.Add(Me.emotionale_panel)
        Me.Controls.Add(Me.körperliche_panel)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(205, 50)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Auswertung"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Auswertung - EBA 2 - beta"
        Me.beschreibung.ResumeLayout(False)
        Me.beschreibung.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents körperliche_panel As System.Windows.Forms.Panel
    Friend WithEvents emotionale_panel As System.Windows.Forms.Panel
    Friend WithEvents mentale_panel As System.Windows.Forms.Panel
    Friend WithEvents umgebung_panel As System.Windows.Forms.Panel
    Friend WithEvents beschreibung As System.Windows.Forms.Panel
    Friend WithEvents ausw_abteilung As System.Windows.Forms.Label
    Friend WithEvents ausw_firma As System.Windows.Forms.Label
    Friend WithEvents ausw_arbeitsplatz As System.Windows.Forms.Label
    Friend WithEvents ausw_datum As System.Windows.Forms.Label
    Friend WithEvents ausw_beurteiler As System.Windows.Forms.Label
End Class
