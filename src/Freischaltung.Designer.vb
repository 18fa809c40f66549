<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class freischaltung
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
        Me.freischalttext = New System.Windows.Forms.Label
        Me.nummer = New System.Windows.Forms.Label
        Me.eingabe = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.überschrift = New System.Windows.Forms.Label
        Me.freischalttext_02 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'freischalttext
        '
        Me.freischalttext.Location = New System.Drawing.Point(25, 41)
        Me.freischalttext.Name = "freischalttext"
        Me.freischalttext.Size = New System.Drawing.Size(320, 38)
        Me.freischalttext.TabIndex = 0
        Me.freischalttext.Text = "freischalttext"
        '
        'nummer
        '
        Me.nummer.Location = New System.Drawing.Point(25, 118)
        Me.nummer.Name = "nummer"
        Me.nummer.Size = New System.Drawing.Size(320, 33)
        Me.nummer.TabIndex = 1
        Me.nummer.Text = "nummer"
        '
        'eingabe
        '
        Me.eingabe.Location = New System.Drawing.Point(27, 162)
        Me.eingabe.Name = "eingabe"
        Me.eingabe.Size = New System.Drawing.Size(202, 20)
        Me.eingabe.TabIndex = 2
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(28, 201)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(91, 30)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Freischaltung"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(138, 201)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(91, 30)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "Demo-Version"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'überschrift
        '
        Me.überschrift.AutoSize = True
        Me.überschrift.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.überschrift.Location = New System.Drawing.Point(24, 13)
        Me.überschrift.Name = "überschrift"
        Me.überschrift.Size = New System.Drawing.Size(80, 16)
        Me.überschrift.TabIndex = 5
        Me.überschrift.Text = "überschrift"
        '
        'freischalttext_02
        '
        Me.freischalttext_02.Location = New System.Drawing.Point(25, 79)
        Me.freischalttext_02.Name = "freischalttext_02"
        Me.freischalttext_02.Size = New System.Drawing.Size(320, 39)
        Me.freischalttext_02.TabIndex = 6
        Me.freischalttext_02.Text = "freischalttext_02"
        '
        'freischaltung
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(372, 246)
        Me.ControlBox = False
        Me.Controls.Add(Me.freischalttext_02)
        Me.Controls.Add(Me.überschrift)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.eingabe)
        Me.Controls.Add(Me.nummer)
        Me.Controls.Add(Me.freischalttext)
        Me.Location = New System.Drawing.Point(100, 100)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(380, 280)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(380, 280)
        Me.Name = "freischaltung"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Freischaltung von EBA 2"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents freischalttext As System.Windows.Forms.Label
    Friend WithEvents nummer As System.Windows.Forms.Label
    Friend WithEvents eingabe As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents überschrift As System.Windows.Forms.Label
    Friend WithEvents freischalttext_02 As System.Windows.Forms.Label
End Class
