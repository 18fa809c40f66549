<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class was_tun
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(was_tun))
        Me.neu_anlegen = New System.Windows.Forms.Button
        Me.datei_oeffnen = New System.Windows.Forms.Button
        Me.eba_verlassen = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'neu_anlegen
        '
        Me.neu_anlegen.Image = CType(resources.GetObject("neu_anlegen.Image"), System.Drawing.Image)
        Me.neu_anlegen.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.neu_anlegen.Location = New System.Drawing.Point(217, 63)
        Me.neu_anlegen.Name = "neu_anlegen"
        Me.neu_anlegen.Size = New System.Drawing.Size(216, 30)
        Me.neu_anlegen.TabIndex = 0
        Me.neu_anlegen.Text = "Eine neue EBA 2 Datei anlegen"
        Me.neu_anlegen.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.neu_anlegen.UseVisualStyleBackColor = True
        '
        'datei_oeffnen
        '
        Me.datei_oeffnen.Image = CType(resources.GetObject("datei_oeffnen.Image"), System.Drawing.Image)
        Me.datei_oeffnen.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.datei_oeffnen.Location = New System.Drawing.Point(217, 99)
        Me.datei_oeffnen.Name = "datei_oeffnen"
        Me.datei_oeffnen.Size = New System.Drawing.Size(216, 30)
        Me.datei_oeffnen.TabIndex = 1
        Me.datei_oeffnen.Text = "Eine bestehende EBA 2 Datei öffnen"
        Me.datei_oeffnen.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.datei_oeffnen.UseVisualStyleBackColor = True
        '
        'eba_verlassen
        '
        Me.eba_verlassen.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.eba_verlassen.Image = CType(resources.GetObject("eba_verlassen.Image"), System.Drawing.Image)
        Me.eba_verlassen.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.eba_verlassen.Location = New System.Drawing.Point(219, 155)
        Me.eba_verlassen.Name = "eba_verlassen"
        Me.eba_verlassen.Size = New System.Drawing.Size(216, 30)
        Me.eba_verlassen.TabIndex = 2
        Me.eba_verlassen.Text = "Dieses Fenster schließen"
        Me.eba_verlassen.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.eba_verlassen.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(213, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(226, 27)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Was möchten Sie tun?"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(221, 211)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'was_tun
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(447, 208)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.eba_verlassen)
        Me.Controls.Add(Me.datei_oeffnen)
        Me.Controls.Add(Me.neu_anlegen)
        Me.Controls.Add(Me.PictureBox1)
        Me.Location = New System.Drawing.Point(100, 100)
        Me.MaximumSize = New System.Drawing.Size(455, 242)
        Me.MinimumSize = New System.Drawing.Size(455, 242)
        Me.Name = "was_tun"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Willkommen bei EBA 2 - Beta-Version"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents neu_anlegen As System.Windows.Forms.Button
    Friend WithEvents datei_oeffnen As System.Windows.Forms.Button
    Friend WithEvents eba_verlassen As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
