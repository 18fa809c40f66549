<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Handanweisung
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
        Me.überschrift = New System.Windows.Forms.Label
        Me.hinweis = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'überschrift
        '
        Me.überschrift.AutoSize = True
        Me.überschrift.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.überschrift.Location = New System.Drawing.Point(24, 13)
        Me.überschrift.Name = "überschrift"
        Me.überschrift.TabIndex = 0
        Me.überschrift.Text = "Handanweisung zu EBA 2"
        '
        'hinweis
        '
        Me.hinweis.Location = New System.Drawing.Point(25, 41)
        Me.hinweis.Name = "hinweis"
        Me.hinweis.Size = New System.Drawing.Size(320, 80)
        Me.hinweis.TabIndex = 1
        Me.hinweis.Text = "Bitte lesen Sie vor der ersten Beurteilung die Handanweisung zu EBA 2. Sie beschreibt das Vorgehen bei der Einschätzung und die Bedeutung der einzelnen Merkmale."
        '
        'Handanweisung
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(372, 140)
        Me.Controls.Add(Me.hinweis)
        Me.Controls.Add(Me.überschrift)
        Me.Location = New System.Drawing.Point(100, 100)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Handanweisung"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "EBA 2 - Handanweisung"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents überschrift As System.Windows.Forms.Label
    Friend WithEvents hinweis As System.Windows.Forms.Label
End Class
