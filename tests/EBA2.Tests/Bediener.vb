Imports System.Reflection
Imports Microsoft.VisualBasic.ApplicationServices

<Assembly: Apartment(System.Threading.ApartmentState.STA)>

''' <summary>
''' Test helper: starts the program the way My.Application does and answers its modal dialogs as a
''' user would, by pressing the named button in each dialog that opens, in order. It keeps the
''' caption and text of every dialog it answered.
''' </summary>
Friend Module Bediener
    Public Const DemoHinweis As String = "EBA 2 - Demo: EBA 2 wurde nicht freigeschaltet. Diese Funktion ist nur in der Vollversion anwendbar."
    Public Const DemoStart As String = "EBA 2 - Freischaltung: EBA 2 wurde nicht freigeschaltet. Se nutzen jetzt die Demoversion."
    Private ReadOnly antworten As New Queue(Of Object)
    Private wartet As Integer
    Private ReadOnly Gesehen As New List(Of String)
    ''' <summary>The dialogs that the last start answered.</summary>
    Public StartDialoge As List(Of String)
    Private WithEvents uhr As Timer

    Public ReadOnly Property Formulare As Global.EBA_2.My.MyProject.MyForms
        Get
            Return Global.EBA_2.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Queues the buttons to press, one for each dialog that opens next; a step that is an
    ''' Action(Of Form) fills in the open dialog instead (a file name, a code).
    ''' </summary>
    Public Sub Antworte(ByVal ParamArray knöpfe() As Object)
        For Each k In knöpfe
            antworten.Enqueue(k)
        Next
        If uhr Is Nothing Then
            uhr = New Timer With {.Interval = 20}
            uhr.Start()
        End If
    End Sub

    Private Sub uhr_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles uhr.Tick
        Dim offen = Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal AndAlso f.Visible).ToList()
        If offen.Count = 0 Then
            wartet = 0
            Return
        End If
        wartet += 1
        If antworten.Count > 0 AndAlso TypeOf antworten.Peek() Is Action(Of Form) Then
            wartet = 0
            CType(antworten.Dequeue(), Action(Of Form)).Invoke(offen.Last())
            Return
        End If
        For Each f In offen
            Dim knopf As Button = If(antworten.Count = 0, Nothing, Suche(f, antworten.Peek()))
            If knopf Is Nothing Then Continue For
            antworten.Dequeue()
            wartet = 0
            Dim feld = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            Gesehen.Add(f.Text & ": " & If(feld Is Nothing, "", CStr(feld.GetValue(f))))
            ' Pressed after this tick returns, so a dialog that the press opens is answered too.
            f.BeginInvoke(New MethodInvoker(AddressOf knopf.PerformClick))
            Return
        Next
        ' A dialog that no step answers is closed after two seconds, so no test hangs.
        If wartet > 100 Then
            wartet = 0
            Gesehen.Add("unerwartet: " & offen.Last().Text)
            offen.Last().Close()
        End If
    End Sub

    Private Function Suche(ByVal c As Control, ByVal text As String) As Button
        For Each k As Control In c.Controls
            If TypeOf k Is Button AndAlso k.Visible AndAlso k.Text.Replace("&", "") = text Then Return k
            Dim b = Suche(k, text)
            If b IsNot Nothing Then Return b
        Next
        Return Nothing
    End Function

    ''' <summary>The dialogs answered since the last call, as "caption: text".</summary>
    Public Function Dialoge() As List(Of String)
        Dim liste As New List(Of String)(Gesehen)
        Gesehen.Clear()
        Return liste
    End Function

    ''' <summary>
    ''' Drops every form of the last run, then lets My.Application create its main form, answering
    ''' its dialogs with the given steps; without steps: "Demo-Version", its notice, and a new file.
    ''' </summary>
    Public Function Starte(ByVal ParamArray schritte() As Object) As Form1
        Formulare.Form1 = Nothing
        Formulare.freischaltung = Nothing
        Formulare.was_tun = Nothing
        Formulare.Tabelle = Nothing
        Formulare.Auswertung = Nothing
        Formulare.Info = Nothing
        Formulare.Handanweisung = Nothing
        antworten.Clear()
        Gesehen.Clear()
        If schritte.Length = 0 Then schritte = {"Demo-Version", "OK", "Eine neue EBA 2 Datei anlegen"}
        Antworte(schritte)
        Dim app = Global.EBA_2.My.MyProject.Application
        Dim t = GetType(WindowsFormsApplicationBase)
        t.GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
        StartDialoge = Dialoge()
        Return t.GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(app)
    End Function

    ''' <summary>Turns the mouse wheel over the form; a negative delta turns it towards the user.</summary>
    Public Sub Rad(ByVal f As Form, ByVal delta As Integer)
        GetType(Control).GetMethod("OnMouseWheel", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {New MouseEventArgs(MouseButtons.None, 0, 0, 0, delta)})
    End Sub

    Public Function Eintrag(ByVal i As Integer) As Object
        Return Formulare.Tabelle.ListBox1.Items(i)
    End Function

    Public Function Balken(ByVal i As Integer) As Label
        Return Formulare.Auswertung.bew_felder(i)
    End Function
End Module
