' Declares the main window's designer-managed controls and the state fields shared by the rest of
' the partial Form1 class. Dispose first releases the designer's component container and then
' hands off to the base Form. The Public fields (page numbers, the selected rating item's name, ID
' and colour, the slider and display values) can be read and set from outside the form. The Dim
' fields are Private and stay internal to Form1.
Imports XComponent.SliderBar
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes MyBase.Dispose run even if disposing the container throws.
        Try
            ' The container is released only on an explicit Dispose (disposing = True), not during
            ' finalization. The Nothing check covers a form that never created a container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers declared with Handles in other parts of this partial class attach
    ''' to these controls. Each field stays Nothing until a control is assigned to it.
    ''' </summary>
    Friend WithEvents HilfeToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' MACTrackBar comes from the XComponent.SliderBar namespace imported at the top, not from
    ''' System.Windows.Forms.
    ''' </summary>
    Friend WithEvents MacTrackBar1 As XComponent.SliderBar.MACTrackBar
    Friend WithEvents kasten As System.Windows.Forms.Label
    ''' <summary>
    ''' RadioButton10 through RadioButton29 give twenty radio buttons.
    ''' </summary>
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton15 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton16 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton17 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton18 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton19 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton20 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton21 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton22 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton23 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton24 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton25 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton26 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton27 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton28 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton29 As System.Windows.Forms.RadioButton
    Friend WithEvents copyright As System.Windows.Forms.Label
    Friend WithEvents version As System.Windows.Forms.Label
    Friend WithEvents eingabe_firma As System.Windows.Forms.TextBox
    Friend WithEvents Label_firma As System.Windows.Forms.Label
    Friend WithEvents Label_abteilung As System.Windows.Forms.Label
    Friend WithEvents eingabe_abteilung As System.Windows.Forms.TextBox
    Friend WithEvents Label_arbeitsplatz As System.Windows.Forms.Label
    Friend WithEvents eingabe_arbeitsplatz As System.Windows.Forms.TextBox
    Friend WithEvents Label_beurteiler As System.Windows.Forms.Label
    ''' <summary>
    ''' Code elsewhere must refer to this field by its spelling as declared, eingabe_beutreiler.
    ''' </summary>
    Friend WithEvents eingabe_beutreiler As System.Windows.Forms.TextBox
    Friend WithEvents Label_datum As System.Windows.Forms.Label
    Friend WithEvents eingabe_datum As System.Windows.Forms.TextBox
    ''' <summary>
    ''' r_kreuz is a toolbar button, unlike the menu items declared around it.
    ''' </summary>
    Friend WithEvents r_kreuz As System.Windows.Forms.ToolStripButton
    Friend WithEvents HandanweisungToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    '###############################################################################################################################################################
    '################################################################################ deklarieren ##################################################################
    '###############################################################################################################################################################
    'Formuläre
    Public seite As Integer 'Seiten
    'Programmsteuerung
    Dim datname As String 'Dateiname 
    ''' <summary>
    ''' Class-level Integers start at 0 until assigned.
    ''' </summary>
    Dim w As Integer 'für die Seitenlage
    Dim h As Integer 'für die Seitengröße
    ''' <summary>
    ''' Stays Nothing until a bitmap is assigned.
    ''' </summary>
    Dim screenshot As Bitmap 'um die Zwischenablage zu löschen
    Public seite_merken As Integer 'merken der Schritte zurück zum Text lesen 
    'Beurteilung------------------------------------------------------------
    Public bew_item_name As String 'Merker für Item Name
    ''' <summary>
    ''' Starts at 0, which cannot be told apart from a real item ID of 0.
    ''' </summary>
    Public bew_item_nr As Integer 'Merker für Item ID
    Public bew_item_farbe As System.Drawing.Color  'Merker für Item Farbe
    'Umgebungsbedingungen------------------------------------------------------------
    Public item_nr As Integer 'Umgerechnete Item_nr als Array 0,1,2....
    ''' <summary>
    ''' Color is a Structure, so an unset colour field holds Color.Empty, not Nothing.
    ''' </summary>
    Public umg_bel_item_farbe As System.Drawing.Color 'Merker für Item Farbe
    ''' <summary>
    ''' Decimal holds fractional slider steps exactly, without binary floating-point rounding, and
    ''' starts at 0D.
    ''' </summary>
    Public slider_value As Decimal 'Wert, der sich ändert, wenn Slider bewegt wird
    Public anzeige_value As Decimal
    ''' <summary>
    ''' Declared as Decimal like the slider values, although its name suggests a tab item.
    ''' </summary>
    Public tab_item As Decimal
    ''' <summary>
    ''' Dim at class level makes this field Private, unlike the Public colour fields above.
    ''' </summary>
    Dim hintergrund As System.Drawing.Color  'Merker für Item Farbe

End Class
