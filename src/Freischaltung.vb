''' <summary>
''' Unlock form that compares the typed code with freischaltcode and keeps the result in the public
''' demo flag, which Form1's close handler reads to decide whether saving is allowed. Both buttons
''' set freischaltversuch and pass the entry to freischaltung_save. That method writes it to the
''' file ebafreischaltung in My Documents before the form closes.
''' </summary>
Public Class freischaltung

    Public eingabenr As String
    Public freischaltcode As String
    Public zufallszahl As Integer
    Public freischaltnr As Integer
    ''' <summary>
    ''' Either button sets this to 1; while it stays 0, freischaltung_save writes 0 instead of the
    ''' entry.
    ''' </summary>
    Public freischaltversuch As Integer = 0
    Public demo As Boolean

    Public Sub New()

        InitializeComponent()
        zufallszahl = 25
        freischaltcode = "2008EBA83652A04KI56DD87"
        überschrift.Text = "Freischaltung von EBA 2"
        freischalttext.Text = "Um EBA 2 freizuschalten tragen Sie bitte den Freischaltcode in das Eingabefeld ein und drücken dann auf Freischaltung"
        freischalttext_02.Text = "Wenn Sie einen Eindruck von EBA 2 erhalten möchten, dann drücken Sie auf Demo-Version."
        nummer.Text = "Um einen Freischaltcode zu erhalten wenden Sie sich bitte an die BRASARIA e.V.  (Im Internet unter: www.brasaria.example)"
        ' demo starts True, so closing the form any way other than entering a matching code leaves
        ' the program in demo mode.
        demo = True
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        freischaltversuch = 1
        ' An empty box becomes "0", so the value that is saved and compared is never empty.
        If eingabe.Text = "" Then
            eingabe.Text = 0
        End If
        eingabenr = eingabe.Text
        eingabenr.ToString()
        ' The entry is saved before the comparison, so wrong codes are written to the file as
        ' well.
        freischaltung_save()

        ' The comparison is an exact, case-sensitive string match; a miss clears the box for
        ' another try and leaves demo True.
        If eingabenr <> freischaltcode Then
            Dim falsch As Integer = MessageBox.Show("Der Freischaltcode ist nicht korrekt, bitte versuchen Sie es erneut", "EBA 2 - Freischaltung", MessageBoxButtons.OK, MessageBoxIcon.Information)
            If falsch = DialogResult.Cancel Then
                Exit Sub
            End If

            eingabe.Text = ""
        Else
            Dim richtig As Integer = MessageBox.Show("Vielen Danke, dass Sie EBA 2 freigeschaltet haben. Bitte schließen Sie das Programm und starten es erneut, damit die Freischaltung wirksam wird.", "EBA 2 - Freischaltung", MessageBoxButtons.OK, MessageBoxIcon.Information)
            If richtig = DialogResult.Cancel Then
                Exit Sub
            End If
            ' Only a match sets demo to False before the form closes.
            demo = False
            Me.Close()
        End If

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        freischaltversuch = 1
        If eingabe.Text = "" Then
            ' eingabenr changes here only when the box is empty; otherwise it keeps whatever the
            ' last Button1 click stored.
            eingabenr = 0

        End If
        eingabe.Text = ""
        freischaltung_save()
        ' The notice is shown after Close, so the form is already gone when the message appears.
        Me.Close()
        Dim nichtfrei As Integer = MessageBox.Show("EBA 2 wurde nicht freigeschaltet. Se nutzen jetzt die Demoversion.", "EBA 2 - Freischaltung", MessageBoxButtons.OK, MessageBoxIcon.Information)
        If nichtfrei = DialogResult.Cancel Then
            Exit Sub
        End If

    End Sub

#Region "Freischaltung Speichern"
    '##############################################################
    'Datei wird gespeichert
    '##############################################################
    Public Sub freischaltung_save()
        Dim dateiname As String = "ebafreischaltung"

        ' The existence check builds the same path as Path.Combine below. Both branches write to
        ' that file, and StreamWriter replaces its previous content.
        If IO.File.Exists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\" & "ebafreischaltung") = False Then
            freischaltversuch = 1
            Try

                Dim strumpf As String = IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.MyDocuments, dateiname)
                Dim sw_5 As New IO.StreamWriter(strumpf)
                sw_5.WriteLine(eingabenr)
                sw_5.Close()

            Catch ex As Exception
                Throw ex
            End Try
            ' Only on first creation is the box overwritten with the attempt counter, so it then
            ' shows 1.
            eingabe.Text = freischaltversuch
        Else
            ' Without an attempt, eingabenr is replaced by 0 before writing, so the stored entry
            ' is reset.
            If freischaltversuch = 0 Then
                eingabenr = 0
            End If
            eingabenr.ToString()
            Try

                Dim strumpf As String = IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.MyDocuments, dateiname)
                Dim sw_5 As New IO.StreamWriter(strumpf)
                sw_5.WriteLine(eingabenr)
                sw_5.Close()

            Catch ex As Exception
                Throw ex
            End Try
        End If

    End Sub
#End Region
End Class
