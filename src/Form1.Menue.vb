' Menu, toolbar and mouse-wheel handlers on the main form move between numbered pages and save,
' load, reset, evaluate and print a rating. They share the page counter seite, the seite_gesehen
' flags, the was_tun.schliessen flag and the 39 items of Tabelle.ListBox1. Those items are the
' stored record, written to and read from an .eba file as one line per item in list order. A page
' change sets seite first and then calls which_site, which_button, bew_farbe_festlegen and
' auswertung_farbe, so those methods see the new value. Evaluation, printing, loading and
' resetting walk seite across the pages and then restore the page that was shown before.
Option Explicit On
Imports System.IO
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Menüstruktur"

    ''' <summary>
    ''' Each menu entry only picks a page number. Setting seite must come before the four calls
    ''' because they run against the page now held in seite. Menu page numbers are not in menu
    ''' order: this entry is page 5, the next ones are 6 and 24, and the rest run from 7 to 23.
    ''' </summary>
    Private Sub KörperlicheAbwechslungToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KörperlicheAbwechslungToolStripMenuItem.Click
        seite = 5
        which_site()
        which_button()
        bew_farbe_festlegen()
        auswertung_farbe()
    End Sub

    Private Sub ComputerBildschirmarbeitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComputerBildschirmarbeitToolStripMenuItem.Click
        seite = 6
        which_site()
        which_button()
        bew_farbe_festlegen()
        auswertung_farbe()
    End Sub

    ''' <summary>
    ''' Page 24 is the page whose radio buttons umg_bel the evaluation and print handlers copy into
    ''' items 24 to 31. The mouse wheel skips which_button on this page, but this handler still
    ''' calls all four methods.
    ''' </summary>
    Private Sub WeitereBelastungsfaktorenToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WeitereBelastungsfaktorenToolStripMenuItem1.Click
        seite = 24
        which_site()
        which_button()
        bew_farbe_festlegen()
        auswertung_farbe()
    End Sub

    Private Sub AuswirkungVonFehlernToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AuswirkungVonFehlernToolStripMenuItem.Click
        seite = 7
        which_site()
        which_button()
        bew_farbe_festlegen()
        auswertung_farbe()
    End Sub

    Private Sub AnforderungenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnforderungenToolStripMenuItem.Click
        seite = 8
        which_site()
        which_button()
        bew_farbe_festlegen()
        auswertung_farbe()
    End Sub

    Private Sub MangelAnInformationenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MangelAnInformationenToolStripMenuItem.Click
        seite = 9
        which_site()
        which_button()
        bew_farbe_festlegen()
        auswertung_farbe()
    End Sub

    Private Sub WiderspruchArbeitsmengequalitätUndZeitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WiderspruchArbeitsmengequalitätUndZeitToolStripMenuItem.Click
        seite = 10
        which_site()
        which_button()
        bew_farbe_festlegen()
        auswertung_farbe()
    End Sub

    Private Sub ArbeitstempoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ArbeitstempoToolStripMenuItem.Click
        seite = 11
        which_site()
        which_button()
        bew_farbe_festlegen()
        auswertung_farbe()
    End Sub

    Private Sub UnterbrechungenStörungenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnterbrechungenStörungenToolStripMenuItem.Click
        seite = 12
        which_site()
        which_button()
        bew_farbe_festlegen()
        auswertung_farbe()
    End Sub

    Private Sub UnterstützungDurchKollegenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnterstützungDurchKollegenToolStripMenuItem.Click
        seite = 13
        which_site()
        which_button()
        bew_farbe_festlegen()
        auswertung_farbe()
    End Sub

    Private Sub UnterstützungDurchVorgesetzteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnterstützungDurchVorgesetzteToolStripMenuItem.Click
        seite = 14
        which_site()
        which_button()
        bew_farbe_festlegen()
        auswertung_farbe()
    End Sub

    Private Sub EntscheidungsspielraumToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EntscheidungsspielraumToolStripMenuItem.Click
        seite = 15
        which_site()
        which_button()
        bew_farbe_festlegen()
        auswertung_farbe()
    End Sub

    Private Sub UmgangMitBestimmtenPersonengruppenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UmgangMitBestimmtenPersonengruppenToolStripMenuItem.Click
        seite = 16
        which_site()
        which_button()
        bew_farbe_festlegen()
        auswertung_farbe()
    End Sub

    Private Sub InformationsaufnahmeMengeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InformationsaufnahmeMengeToolStripMenuItem.Click
        seite = 17
        which_site()
        which_button()
        bew_farbe_festlegen()
        auswertung_farbe()
    End Sub

    Private Sub InformationsaufnahmeErkennbarkeitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InformationsaufnahmeErkennbarkeitToolStripMenuItem.Click
        seite = 18
        which_site()
        which_button()
        bew_farbe_festlegen()
        auswertung_farbe()
    End Sub

    Private Sub InformationsaufnahmeÜberangebotAnInformationenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InformationsaufnahmeÜberangebotAnInformationenToolStripMenuItem.Click
        seite = 19
        which_site()
        which_button()
        bew_farbe_festlegen()
        auswertung_farbe()
    End Sub

    Private Sub InformationsverarbeitungErinnernToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InformationsverarbeitungErinnernToolStripMenuItem.Click
        seite = 20
        which_site()
        which_button()
        bew_farbe_festlegen()
        auswertung_farbe()
    End Sub

    Private Sub InformationsverarbeitungKomplexitätToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InformationsverarbeitungKomplexitätToolStripMenuItem.Click
        seite = 21
        which_site()
        which_button()
        bew_farbe_festlegen()
        auswertung_farbe()
    End Sub

    Private Sub InformationsumsetzungSprechenUndSchreibenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InformationsumsetzungSprechenUndSchreibenToolStripMenuItem.Click
        seite = 22
        which_site()
        which_button()
        bew_farbe_festlegen()
        auswertung_farbe()
    End Sub

    Private Sub InformationsumsetzungAugeHandKoordinationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InformationsumsetzungAugeHandKoordinationToolStripMenuItem.Click
        seite = 23
        which_site()
        which_button()
        bew_farbe_festlegen()
        auswertung_farbe()
    End Sub


#End Region

#Region "beenden"
    ''' <summary>
    ''' The menu entry and the toolbar button both go through Close, so the FormClosing prompt below
    ''' applies to both.
    ''' </summary>
    Private Sub BeendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeendenToolStripMenuItem.Click, ToolStripButtonclose.Click
        Me.Close()
    End Sub


    Private Sub Form1_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' The user is only asked when schliessen is 0. Any other value lets the form close with no
        ' prompt and no save.
        If was_tun.schliessen = 0 Then
            Auswertung.Hide()
            ' MessageBox.Show returns a DialogResult, and vbYes and vbCancel have the same numeric
            ' values as DialogResult.Yes and Cancel. Answering No falls through both branches, so
            ' the form closes without saving.
            Dim res As Integer = MessageBox.Show("Achtung! Nicht gespeicherte Daten gehen verloren. Wollen Sie Ihre Daten vor dem Beenden speichern??", "Beenden", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Information)
            If res = vbYes Then
                Dim st As New SaveFileDialog
                With st

                    .DefaultExt = "eba"
                    .FileName = ""
                    .Filter = "eba (*.eba)|*.eba|All files (*.*)|*.*"
                    .FilterIndex = 1
                    .OverwritePrompt = True
                    .Title = "Datei speichern unter"
                End With
                If st.ShowDialog = Windows.Forms.DialogResult.OK Then
                    ' In demo mode demo() runs and the handler returns without setting e.Cancel.
                    ' The form still closes, and nothing is written.
                    If freischaltung.demo = True Then
                        demo()
                    End If
                    If freischaltung.demo = True Then Exit Sub

                    Try

                        ' SaveFileDialog.FileName is a full path, and Path.Combine returns its
                        ' second argument unchanged when that argument is rooted, so the file
                        ' lands where the user chose. MyDocuments only comes into play for a
                        ' relative name.
                        Dim path As String = System.IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.MyDocuments, st.FileName)


                        ' Each list item becomes one line, in list order. open() reads the items
                        ' back by position, so this order is the file format.
                        Using schreiber As New StreamWriter(path)
                            Dim zeile As Int16
                            For zeile = 0 To Tabelle.ListBox1.Items.Count - 1
                                schreiber.WriteLine(Tabelle.ListBox1.Items(zeile))
                            Next
                        End Using
                    Catch ex As Exception
                        Throw ex
                    End Try
                Else
                    ' Cancelling the save dialog keeps the form open instead of closing unsaved.
                    e.Cancel = True
                End If
                st.Dispose()
                st = Nothing
            ElseIf res = vbCancel Then

                ' Cancel in the question box keeps the form open. Nothing is saved or reset.
                e.Cancel = True

            End If
        End If
    End Sub

#End Region

#Region "Datei"

    ''' <summary>
    ''' This handler writes the same line-per-item format as the closing path. The demo check runs
    ''' before any dialog appears, and schliessen is left unchanged.
    ''' </summary>
    Private Sub SpeichernToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpeichernToolStripMenuItem.Click, ToolStripButtonsave.Click
        If freischaltung.demo = True Then
            demo()
        End If
        If freischaltung.demo = True Then Exit Sub
        Auswertung.Hide()
        Dim st As New SaveFileDialog
        With st
            .DefaultExt = "eba"
            .FileName = ""
            .Filter = "eba (*.eba)|*.eba|All files (*.*)|*.*"
            .FilterIndex = 1
            .OverwritePrompt = True
            .Title = "Datei speichern unter"
        End With
        ' When the dialog is cancelled, nothing is written and only the dialog is disposed.
        If st.ShowDialog = Windows.Forms.DialogResult.OK Then
            Try

                Dim path As String = System.IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.MyDocuments, st.FileName)

                Using schreiber As New StreamWriter(path)
                    Dim zeile As Int16
                    For zeile = 0 To Tabelle.ListBox1.Items.Count - 1
                        schreiber.WriteLine(Tabelle.ListBox1.Items(zeile))
                    Next
                End Using
            Catch ex As Exception
                Throw ex
            End Try
        End If
        st.Dispose()
        st = Nothing
    End Sub

    Private Sub ÖffnenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÖffnenToolStripMenuItem.Click, ToolStripButtonopen.Click
        open()
    End Sub

    ''' <summary>
    ''' open() is Public and also runs from the menu and toolbar. It checks demo mode, confirms,
    ''' reads the file into the table, then rebuilds pages, radio buttons and header fields from the
    ''' table items.
    ''' </summary>
    Public Sub open()
        If freischaltung.demo = True Then
            demo()
        End If
        If freischaltung.demo = True Then Exit Sub
        ' The confirmation only appears when schliessen is 0. Choosing Cancel leaves everything as
        ' it was.
        If was_tun.schliessen = 0 Then
            Dim res01 As Int32 = MessageBox.Show("Achtung! Ihre vorherigen Einträge werden glöscht. Wollen Sie trotzdem fortfahren?", "Öffnen", MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
            If res01 = Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            End If
        End If
        Auswertung.Hide()

        Dim op As New OpenFileDialog
        With op
            .Filter = "eba (*.eba)|*.eba|All files (*.*)|*.*"
            .FilterIndex = 1
            .Title = "Datei öffnen"
            ' A name that does not exist passes the dialog; the table is then kept and nothing
            ' is read in.
            .CheckFileExists = False
        End With
        Dim zeile As Integer
        If op.ShowDialog = Windows.Forms.DialogResult.OK Then
            'setzt alle seiten auf gesehen, damit nach Laden der Sliderbar so bewegt wird, dass im Hintergrund die Bewertungsvariablen-array gefüllt werden
            ' Covers indexes 0 to 24, so seite_gesehen must hold at least 25 entries.
            For zeile = 0 To 24
                seite_gesehen(zeile) = True
            Next

            ' The table is replaced only when the chosen file exists. If it does not, the steps
            ' below still run against the items already in the table.
            Dim checker As New FileInfo(op.FileName)

            If checker.Exists Then
                Tabelle.ListBox1.Items.Clear()
                ' ReadLine returns Nothing at end of file, which ends the loop. Loaded items are
                ' strings, while items set in code are numbers or text.
                Dim leser As New StreamReader(op.FileName)
                Dim inhalt As String

                While 1 = 1
                    inhalt = leser.ReadLine()
                    If IsNothing(inhalt) Then
                        Exit While
                    End If
                    Tabelle.ListBox1.Items.Add(inhalt)

                End While
                leser.Close()
                ' A shorter file is filled up with 0 to the 39 items that the table always holds.
                While Tabelle.ListBox1.Items.Count < 39
                    Tabelle.ListBox1.Items.Add(0)
                End While
            End If


            op = Nothing

            ' Setting schliessen back to 0 means the close, open and new actions will ask for
            ' confirmation again.
            was_tun.schliessen = 0

            'Bei laden einen Seite löschen
            seite_merken = seite
            ' seite steps from 1 to 23 so each page runs through the three calls. The page shown
            ' before loading is saved in seite_merken and restored after. Page 24 is not part of
            ' this walk.
            seite = 1
            For zeile = 1 To 23

                which_button()
                bew_farbe_festlegen()
                auswertung_farbe()

                seite = seite + 1

            Next
            seite = seite_merken
            Dim y, x As Integer
            ' Items 24 to 31 hold the chosen radio column, counted from 1. For example, item 28
            ' holding "3" checks umg_bel(4, 2). A 0 matches no column, so that row stays as it
            ' was, because this code only ever checks buttons and never unchecks them.
            For y = 0 To 3
                For x = 0 To 1

                    ' The item is an Object compared with an Integer, so the comparison is
                    ' resolved at run time. Lines read from a file therefore match by their
                    ' numeric value.
                    If Tabelle.ListBox1.Items.Item(24 + y) = x + 1 Then
                        umg_bel(y, x).Checked = True
                    End If
                Next x
            Next y
            ' Row 4 is the only row with six choices, so it gets its own loop. Rows 0 to 3 and 5
            ' to 7 have two choices each.
            y = 4
            For x = 0 To 5
                If Tabelle.ListBox1.Items.Item(24 + y) = x + 1 Then
                    umg_bel(y, x).Checked = True
                End If
            Next x
            For y = 5 To 7
                For x = 0 To 1

                    If Tabelle.ListBox1.Items.Item(24 + y) = x + 1 Then
                        umg_bel(y, x).Checked = True
                    End If
                Next x
            Next y

            ' After the pages and radio buttons are rebuilt, the four calls run once more for the
            ' page restored into seite.
            which_button()
            which_site()
            bew_farbe_festlegen()
            auswertung_farbe()
            ' Items 33 to 37 hold the header texts and fill the input fields by position. A file
            ' with lines in a different order would put the wrong text in each field.
            eingabe_firma.Text = Tabelle.ListBox1.Items.Item(33)
            eingabe_abteilung.Text = Tabelle.ListBox1.Items.Item(34)
            eingabe_arbeitsplatz.Text = Tabelle.ListBox1.Items.Item(35)
            eingabe_beutreiler.Text = Tabelle.ListBox1.Items.Item(36)
            eingabe_datum.Text = Tabelle.ListBox1.Items.Item(37)
            Exit Sub
        End If
    End Sub


    ''' <summary>
    ''' This handler resets the rating to defaults. Unlike open(), it never checks demo mode.
    ''' </summary>
    Private Sub NeuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NeuToolStripMenuItem.Click, ToolStripButtonneu.Click
        Auswertung.Hide()

        If was_tun.schliessen = 0 Then
            Dim res01 As Int32 = MessageBox.Show("Achtung! Ihre vorherigen Einträge werden glöscht. Wollen Sie trotzdem fortfahren?", "Neu", MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
            If res01 = Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            End If
        End If
        Dim x As Int16

        'Löschen der Tabelle

        For x = 0 To 38

            ' Assigning through Item(x) needs all 39 items to exist already. open() pads the table
            ' to that length.
            Tabelle.ListBox1.Items.Item(x) = 0

        Next
        eingabe_firma.Text = ""
        eingabe_abteilung.Text = ""
        eingabe_arbeitsplatz.Text = ""
        eingabe_beutreiler.Text = ""
        ' Item 37 takes the same date text as the field, so saving right after a reset keeps the
        ' date.
        eingabe_datum.Text = Date.Now()
        Tabelle.ListBox1.Items.Item(37) = eingabe_datum.Text
        ' Items 5, 8, 13, 14 and 15 start at 90, and items 17, 21 and 22 start at 50. Every other
        ' item from 0 to 38 stays 0.
        Tabelle.ListBox1.Items.Item(5) = 90
        Tabelle.ListBox1.Items.Item(8) = 90
        Tabelle.ListBox1.Items.Item(13) = 90
        Tabelle.ListBox1.Items.Item(14) = 90
        Tabelle.ListBox1.Items.Item(15) = 90
        Tabelle.ListBox1.Items.Item(17) = 50
        Tabelle.ListBox1.Items.Item(21) = 50
        Tabelle.ListBox1.Items.Item(22) = 50


        which_button()
        which_site()
        'Bei laden einen Seite löschen
        seite_merken = seite
        seite = 1
        ' This walk covers pages 1 to 24, while the walk in open() stops at 23.
        For x = 1 To 24

            which_button()
            bew_farbe_festlegen()
            auswertung_farbe()

            seite = seite + 1

        Next
        seite = seite_merken
        Dim y As Integer
        ' Every radio button in rows 0 to 7 is unchecked, and bew_felder 24 to 31 on Auswertung go
        ' back to transparent.
        For y = 0 To 4
            For x = 0 To 1


                umg_bel(y, x).Checked = False
                Auswertung.bew_felder(y + 24).BackColor = Color.Transparent

            Next x
        Next y
        y = 4

        For x = 0 To 5

            umg_bel(y, x).Checked = False
            Auswertung.bew_felder(y + 24).BackColor = Color.Transparent

        Next x
        For y = 5 To 7
            For x = 0 To 1

                umg_bel(y, x).Checked = False
                Auswertung.bew_felder(y + 24).BackColor = Color.Transparent

            Next x
        Next y

        'für die neue Bewertung wird nun festgelegt, dass alle seiten noch nicht gesehen sind.
        For zeile = 1 To 24 Step 1
            seite_gesehen(zeile) = False
        Next
        ' schliessen goes back to 0. Index 0 of seite_gesehen is not reset here, while open() sets
        ' indexes 0 to 24.
        was_tun.schliessen = 0

    End Sub

#End Region

#Region "Auswertung"

    ''' <summary>
    ''' This handler builds the evaluation view. It walks the pages to refresh values, copies the
    ''' page 24 radio choices into the table with colours, fills the header texts, and shows
    ''' Auswertung.
    ''' </summary>
    Private Sub ToolStripButtonAuswertung_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AuswertungToolStripMenuItem.Click, ToolStripButtonAuswertung.Click

        seite_merken = seite
        seite = 1
        For zeile = 1 To 23

            which_button()
            bew_farbe_festlegen()
            auswertung_farbe()
            ' For pages already seen, MacTrackBar1 is nudged one step and back, so its value ends
            ' unchanged but changes twice. The guards keep the temporary value within 10 to 90.
            ' For example, at 90 it goes 89 then 90, and the second branch is skipped. At 10 only
            ' the second branch runs, giving 11 then 10.
            If seite_gesehen(zeile) = True Then
                If MacTrackBar1.Value > 10 Then
                    MacTrackBar1.Value = MacTrackBar1.Value - 1
                    MacTrackBar1.Value = MacTrackBar1.Value + 1
                End If
                If MacTrackBar1.Value < 90 Then
                    MacTrackBar1.Value = MacTrackBar1.Value + 1
                    MacTrackBar1.Value = MacTrackBar1.Value - 1
                End If
            End If
            seite = seite + 1

        Next
        seite = seite_merken

        ' which_button runs again for the restored page, because the walk left the button state of
        ' the last page visited.
        which_button()
        Dim y, x As Integer
        y = 0
        ' The radio choices are copied only once page 24 has been seen. Otherwise items 24 to 31
        ' and their colours keep whatever they held before.
        If seite_gesehen(24) = True Then
            For y = 0 To 3
                For x = 0 To 1
                    'Übernahme der Werte aus den Radiobuttons in die Tabelle
                    If umg_bel(y, x).Checked = True Then
                        ' Only the checked button writes its column plus 1. A row with nothing
                        ' checked leaves its item unchanged.
                        Tabelle.ListBox1.Items.Item(24 + y) = x + 1

                        ' In the two-choice rows the second column (x = 1) turns red and the first
                        ' turns green. A red entry also widens Auswertung.feld to 140, while a
                        ' green entry leaves the width as it was.
                        If x > 0 Then
                            umg_bel_item_farbe = Color.Red
                            Auswertung.feld(24 + y).Width = 140
                        Else
                            umg_bel_item_farbe = Color.Green
                        End If

                        Auswertung.bew_felder(y + 24).BackColor = umg_bel_item_farbe


                    End If
                Next x
            Next y
            y = 4

            For x = 0 To 5
                'Übernahme der Werte aus den Radiobuttons in die Tabelle
                If umg_bel(y, x).Checked = True Then
                    Tabelle.ListBox1.Items.Item(24 + y) = x + 1

                    ' In row 4 the odd columns are red: column 3, stored as item value 4, is red,
                    ' and column 2, stored as 3, is green.
                    If x = 1 Or x = 3 Or x = 5 Then
                        umg_bel_item_farbe = Color.Red
                        Auswertung.feld(24 + y).Width = 140
                    Else
                        umg_bel_item_farbe = Color.Green
                    End If

                    Auswertung.bew_felder(y + 24).BackColor = umg_bel_item_farbe


                End If
            Next x
            For y = 5 To 7
                For x = 0 To 1
                    'Übernahme der Werte aus den Radiobuttons in die Tabelle
                    If umg_bel(y, x).Checked = True Then
                        Tabelle.ListBox1.Items.Item(24 + y) = x + 1

                        If x > 0 Then
                            umg_bel_item_farbe = Color.Red
                            Auswertung.feld(24 + y).Width = 140
                        Else
                            umg_bel_item_farbe = Color.Green
                        End If

                        Auswertung.bew_felder(y + 24).BackColor = umg_bel_item_farbe


                    End If
                Next x
            Next y
        End If

        ' The header texts are copied into Auswertung each time the evaluation opens, so edits
        ' made since the last time show up.
        Auswertung.ausw_firma.Text = eingabe_firma.Text
        Auswertung.ausw_abteilung.Text = eingabe_abteilung.Text
        Auswertung.ausw_arbeitsplatz.Text = eingabe_arbeitsplatz.Text
        Auswertung.ausw_beurteiler.Text = eingabe_beutreiler.Text
        Auswertung.ausw_datum.Text = eingabe_datum.Text

        Auswertung.Show()
        Auswertung.BringToFront()
    End Sub

#End Region


#Region "Drucken"
    ''' <summary>
    ''' This handler prints the evaluation. It renders Auswertung at a fixed size into the shared
    ''' bitmap screenshot, restores the size, and prints that bitmap through PrintDocument1.
    ''' </summary>
    Private Sub Drucken_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Drucken.Click, ToolStripButtondrucken.Click
        If freischaltung.demo = True Then
            demo()
        End If
        If freischaltung.demo = True Then Exit Sub
        Auswertung.Show()

        ' The current size is saved so it can be restored after capture. Capture uses 598 by 808,
        ' or 668 high when Auswertung.screen_height is below 850.
        Dim height_mer, width_mer As Integer
        height_mer = Auswertung.Height
        width_mer = Auswertung.Width
        Auswertung.Height = 808
        Auswertung.Width = 598

        If Auswertung.screen_height < 850 Then
            Auswertung.Height = 668
        End If

        seite_merken = seite
        seite = 1
        ' Here the walk includes page 24, with the same slider nudge as in the evaluation handler.
        For zeile = 1 To 24

            which_button()
            bew_farbe_festlegen()
            auswertung_farbe()
            If seite_gesehen(zeile) = True Then
                If MacTrackBar1.Value > 10 Then
                    MacTrackBar1.Value = MacTrackBar1.Value - 1
                    MacTrackBar1.Value = MacTrackBar1.Value + 1
                End If
                If MacTrackBar1.Value < 90 Then
                    MacTrackBar1.Value = MacTrackBar1.Value + 1
                    MacTrackBar1.Value = MacTrackBar1.Value - 1
                End If
            End If
            seite = seite + 1

        Next
        seite = seite_merken

        which_button()
        Dim y, x As Integer
        y = 0
        If seite_gesehen(24) = True Then
            For y = 0 To 3
                For x = 0 To 1
                    'Übernahme der Werte aus den Radiobuttons in die Tabelle
                    If umg_bel(y, x).Checked = True Then
                        Tabelle.ListBox1.Items.Item(24 + y) = x + 1

                        If x > 0 Then
                            umg_bel_item_farbe = Color.Red
                            Auswertung.feld(24 + y).Width = 140
                        Else
                            umg_bel_item_farbe = Color.Green
                        End If

                        Auswertung.bew_felder(y + 24).BackColor = umg_bel_item_farbe


                    End If
                Next x
            Next y
            y = 4

            For x = 0 To 5
                'Übernahme der Werte aus den Radiobuttons in die Tabelle
                If umg_bel(y, x).Checked = True Then
                    Tabelle.ListBox1.Items.Item(24 + y) = x + 1

                    If x = 1 Or x = 3 Or x = 5 Then
                        umg_bel_item_farbe = Color.Red
                        Auswertung.feld(24 + y).Width = 140
                    Else
                        umg_bel_item_farbe = Color.Green
                    End If

                    Auswertung.bew_felder(y + 24).BackColor = umg_bel_item_farbe


                End If
            Next x
            For y = 5 To 7
                For x = 0 To 1
                    'Übernahme der Werte aus den Radiobuttons in die Tabelle
                    If umg_bel(y, x).Checked = True Then
                        Tabelle.ListBox1.Items.Item(24 + y) = x + 1

                        If x > 0 Then
                            umg_bel_item_farbe = Color.Red
                            Auswertung.feld(24 + y).Width = 140
                        Else
                            umg_bel_item_farbe = Color.Green
                        End If

                        Auswertung.bew_felder(y + 24).BackColor = umg_bel_item_farbe


                    End If
                Next x
            Next y
        End If

        ' w and h are class fields, so PrintPage draws the bitmap at the size captured here.
        w = Auswertung.Width
        h = Auswertung.Height

        ' The previous bitmap is disposed before it is replaced, so repeated prints do not keep
        ' old images alive.
        If Not screenshot Is Nothing Then screenshot.Dispose()
        screenshot = New Bitmap(w, h)

        ' The capture must happen before the size is restored below, so the bitmap shows the print
        ' layout.
        Auswertung.DrawToBitmap(screenshot, Rectangle.FromLTRB(0, 0, w, h))

        Auswertung.Height = height_mer
        Auswertung.Width = width_mer

        PrintDocument1.PrinterSettings.PrintFileName = "Auswertung"

        Dim druckdialog As New PrintDialog()

        ' vbOK has the same value as DialogResult.OK. Cancelling skips printing, but Auswertung is
        ' hidden either way.
        If druckdialog.ShowDialog() = vbOK Then
            PrintDocument1.PrinterSettings = druckdialog.PrinterSettings
            ' Print raises PrintPage. HasMorePages is never set, so one page is printed.
            PrintDocument1.Print()
        End If
        Auswertung.Hide()
    End Sub

    ''' <summary>
    ''' The captured bitmap is drawn with its top-left corner at 120, 100 in page units, at size w
    ''' by h.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        Dim graph As Graphics = e.Graphics

        graph.DrawImage(screenshot, 120, 100, w, h)

        graph.Dispose()

    End Sub

#End Region

#Region "Mausrad"
    Private Sub Form1_Mouseroll(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel

        ' When schliessen is 1, the wheel does not turn pages. It offers to start a new rating
        ' instead, and answering No does nothing.
        If was_tun.schliessen = 1 Then
            Dim res_neu As Int32 = MessageBox.Show("Wollen Sie eine neue Bewertung starten?", "Neue Bewertung starten?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

            If res_neu = vbYes Then

                ' The new rating starts at page 0. The table, fields and radio buttons then get
                ' the same defaults as the New handler, without the page walk.
                seite = 0

                Dim x As Int16


                'Löschen der Tabelle

                For x = 0 To 38

                    Tabelle.ListBox1.Items.Item(x) = 0

                Next
                eingabe_firma.Text = ""
                eingabe_abteilung.Text = ""
                eingabe_arbeitsplatz.Text = ""
                eingabe_beutreiler.Text = ""
                eingabe_datum.Text = Date.Now()
                Tabelle.ListBox1.Items.Item(37) = eingabe_datum.Text
                Tabelle.ListBox1.Items.Item(5) = 90
                Tabelle.ListBox1.Items.Item(8) = 90
                Tabelle.ListBox1.Items.Item(13) = 90
                Tabelle.ListBox1.Items.Item(14) = 90
                Tabelle.ListBox1.Items.Item(15) = 90
                Tabelle.ListBox1.Items.Item(17) = 50
                Tabelle.ListBox1.Items.Item(21) = 50
                Tabelle.ListBox1.Items.Item(22) = 50


                which_button()
                which_site()
                'Bei laden einen Seite löschen
                Dim y As Integer
                For y = 0 To 4

                    For x = 0 To 1


                        umg_bel(y, x).Checked = False
                        Auswertung.bew_felder(y + 24).BackColor = Color.Transparent


                    Next x
                Next y
                y = 4

                For x = 0 To 5

                    umg_bel(y, x).Checked = False
                    Auswertung.bew_felder(y + 24).BackColor = Color.Transparent

                Next x
                For y = 5 To 7
                    For x = 0 To 1

                        umg_bel(y, x).Checked = False
                        Auswertung.bew_felder(y + 24).BackColor = Color.Transparent


                    Next x
                Next y
                'für die neue Bewertung wird nun festgelegt, dass alle seiten noch nicht gesehen sind.
                For x = 1 To 24 Step 1
                    seite_gesehen(x) = False
                Next
                which_button()
                which_site()
                ' start_ansicht runs after the page and button state are set for page 0, and
                ' schliessen returns to 0 so the wheel turns pages again.
                start_ansicht()
                was_tun.schliessen = 0
            End If
        Else
            'Mauradfunktion

            If e.Delta > -1 Then
                ' A Delta of 0 or more goes back one page, stopping at 0, and shows Button2 again.
                ' The colour calls are skipped on page 0, and which_button is skipped when seite
                ' is 24.
                If seite > 0 Then
                    seite = seite - 1
                    Button2.Show()

                End If
                which_site()
                If seite <> 24 Then
                    which_button()
                    If seite > 0 Then

                        bew_farbe_festlegen()
                        auswertung_farbe()


                    End If
                End If

            End If

            ' A Delta below -1 goes forward one page, and a Delta of exactly -1 changes nothing.
            ' For example, from 23 the page becomes 24 and Button2 stays visible. One more step
            ' gives 25, which is capped at 24 and hides Button2.
            If e.Delta < -1 Then
                seite = seite + 1
                If seite > 24 Then
                    seite = 24
                    Button2.Hide()
                End If
                which_site()
                ' On page 24 only which_site runs. The colour and button calls are left out for
                ' that page.
                If seite <> 24 Then
                    which_button()
                    bew_farbe_festlegen()
                    auswertung_farbe()

                End If

            End If
        End If

    End Sub

#End Region

End Class
