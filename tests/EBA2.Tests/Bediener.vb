Imports System.Reflection
Imports Microsoft.VisualBasic.ApplicationServices

<Assembly: Apartment(System.Threading.ApartmentState.STA)>

''' <summary>
''' Test helper: starts the program the way My.Application does and answers its modal dialogs as a
''' user would, by pressing the named button in each dialog that opens, in order. It keeps the
''' caption and text of every dialog it answered.
''' </summary>
Friend Module Bediener
    Private ReadOnly antworten As New Queue(Of String)
    Public ReadOnly Gesehen As New List(Of String)
    Private WithEvents uhr As Timer

    Public ReadOnly Property Formulare As Global.EBA_2.My.MyProject.MyForms
        Get
            Return Global.EBA_2.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Queues the buttons to press, one for each dialog that opens next.</summary>
    Public Sub Antworte(ByVal ParamArray knöpfe() As String)
        For Each k In knöpfe
            antworten.Enqueue(k)
        Next
        If uhr Is Nothing Then
            uhr = New Timer With {.Interval = 20}
            uhr.Start()
        End If
    End Sub

    Private Sub uhr_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles uhr.Tick
        If antworten.Count = 0 Then Return
        For Each f As Form In Application.OpenForms
            If f.Modal AndAlso f.Visible Then
                Dim knopf As Button = Suche(f, antworten.Peek())
                If knopf Is Nothing Then Continue For
                antworten.Dequeue()
                Dim feld = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                Gesehen.Add(f.Text & ": " & If(feld Is Nothing, "", CStr(feld.GetValue(f))))
                ' Pressed after this tick returns, so a dialog that the press opens is answered too.
                f.BeginInvoke(New MethodInvoker(AddressOf knopf.PerformClick))
                Return
            End If
        Next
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
    ''' Drops every form of the last run, then lets My.Application create its main form, passing
    ''' the activation dialog with "Demo-Version" and the start choice with the given button.
    ''' </summary>
    Public Function Starte(Optional ByVal wahl As String = "Eine neue EBA 2 Datei anlegen") As Form
        Formulare.Form1 = Nothing
        Formulare.freischaltung = Nothing
        Formulare.was_tun = Nothing
        Formulare.Tabelle = Nothing
        Formulare.Auswertung = Nothing
        Formulare.Info = Nothing
        Formulare.Handanweisung = Nothing
        antworten.Clear()
        Antworte("Demo-Version", "OK", wahl)
        Dim app = Global.EBA_2.My.MyProject.Application
        Dim t = GetType(WindowsFormsApplicationBase)
        t.GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
        Gesehen.Clear()
        Return t.GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(app)
    End Function
End Module
