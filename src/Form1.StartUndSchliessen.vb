' Drives the start and shutdown flow of the main form. was_tun_start always shows the form, but
' only on the first call (start = 0) does it gray the screen through schirm_grau, show the was_tun
' dialog modally, optionally call open() and set start = 1. The shared flag was_tun.schliessen
' ties the handlers together. While it is 0, the close button offers to save or discard; a discard
' hides all content, resets the table in Tabelle.ListBox1 and sets the flag to 1. Opening the
' Kategorien menu while it is 1 rebuilds the start view and sets it back to 0.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Startseite

    'Boxen

    'Inhalt der Boxen unten

    'Logo und allgemeine

    'Daten für Kopfzeile

    Public Sub was_tun_start()
        ' Showing the form comes before the start check, so a repeated call still makes it
        ' visible; collapsing r_kreuz to zero width hides the close button without removing it.
        Me.Show()
        r_kreuz.Width = 0
        ' start acts as a once-only latch: 1 returns at once, and 0 runs the first-start sequence
        ' and then sets 1. Any other value skips both and falls through to the schliessen check.
        If start = 1 Then
            Exit Sub
        ElseIf start = 0 Then
            ' Everything is hidden before the modal dialog, so only the gray background is behind
            ' it; ShowDialog blocks until was_tun closes, and only then are its oeffnen and
            ' schliessen fields read.
            schirm_grau()
            was_tun.ShowDialog()
            If was_tun.oeffnen = 1 Then
                open()
            End If
            start = 1
        End If
        ' The start view is built only when the dialog left schliessen at 0; otherwise the form
        ' stays gray until the Kategorien menu resets it.
        If was_tun.schliessen = 0 Then
            start_ansicht()
        End If
    End Sub


    Private Sub r_kreuz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r_kreuz.Click
        '######################################
        'Reaktion page5 - speichern oder beenden
        '######################################



        If was_tun.schliessen = 0 Then
            ' The handler acts only while schliessen is 0, so a click in the closed state does
            ' nothing; the Auswertung window is hidden before the prompt appears.
            Auswertung.Hide()
            ' The DialogResult is held as an Integer and compared with vbYes, vbNo and vbCancel,
            ' whose values equal DialogResult.Yes, No and Cancel.
            Dim speichern As Integer = MessageBox.Show("Achtung! Nicht gespeicherte Daten gehen verloren. " & "Wollen Sie Ihre Daten vor dem Beenden speichern??", "Beenden", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Information)
            If speichern = vbYes Then 'Ja-Button wurde gedrückt

                Dim sf_beenden As New SaveFileDialog
                With sf_beenden

                    .DefaultExt = "eba"
                    .FileName = ""
                    .Filter = "eba (*.eba)|*.eba|All files (*.*)|*.*"
                    .FilterIndex = 1
                    .OverwritePrompt = True
                    .Title = "Datei speichern unter"

                End With
                ' Cancelling the file dialog writes nothing, and after a save the handler returns
                ' without hiding or resetting anything, so the current rating stays open.
                If sf_beenden.ShowDialog = Windows.Forms.DialogResult.OK Then
                    ' In demo mode demo() is called and the write branch below is skipped, so no
                    ' file is created.
                    If freischaltung.demo = True Then
                        demo()
                    End If
                    If freischaltung.demo = True Then
                    Else
                        Try
                            ' The dialog's FileName is a full path, and Path.Combine returns a
                            ' rooted second argument unchanged, so the file goes where the user
                            ' chose rather than into My Documents.
                            Dim path As String = IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.MyDocuments, sf_beenden.FileName)

                            'gesamtdatei wird erzeugt
                            Using schreiber As New IO.StreamWriter(path)
                                ' Each ListBox item is written as one line in list order, giving
                                ' one line per table slot; the Int16 counter limits the loop to
                                ' 32,767 items before it overflows.
                                Dim i As Int16
                                For i = 0 To Tabelle.ListBox1.Items.Count - 1
                                    schreiber.WriteLine(Tabelle.ListBox1.Items.Item(i))
                                Next
                            End Using
                        Catch ex As Exception
                            Throw ex
                        End Try

                        sf_beenden.Dispose()
                        sf_beenden = Nothing

                    End If
                End If

            ElseIf speichern = vbNo Then 'Nein 

                ' The discard branch sets seite to 0 and schliessen to 1 before which_site runs.
                ' It then repeats the hiding done in schirm_grau, without Me.Show, and finally
                ' resets the table data.
                seite = 0

                was_tun.schliessen = 1
                which_site()
                r_kreuz.Width = 0
                ToolStripButtonStartseite.Width = 0
                ToolStripButtonAuswertung.Width = 0
                Me.BackColor = System.Drawing.Color.Gray
                copyright.Hide()
                version.Hide()
                eingabe_abteilung.Hide()
                eingabe_arbeitsplatz.Hide()
                eingabe_beutreiler.Hide()
                eingabe_datum.Hide()
                eingabe_firma.Hide()
                Label_abteilung.Hide()
                Label_arbeitsplatz.Hide()
                Label_beurteiler.Hide()
                Label_datum.Hide()
                Label_firma.Hide()
                Button1.Hide()
                Button2.Hide()
                MacTrackBar1.Hide()
                kasten.Hide()
                logo.Hide()
                Verfahren.Hide()
                Ee.Hide()
                B.Hide()
                A.Hide()
                inschätzung.Hide()
                elastung.Hide()
                rbeitsplatz.Hide()
                beschreibung2.Hide()
                beschreibung3.Hide()
                beschreibung4.Hide()
                beschreibung5.Hide()
                box_oben.Hide()
                box_links.Hide()
                box_mitte.Hide()
                box_rechts.Hide()
                nr1.Hide()
                nr2.Hide()
                nr3.Hide()
                nr4.Hide()
                nr5.Hide()
                nr6.Hide()
                nr7.Hide()
                nr8.Hide()
                nr9.Hide()
                bew_links.Hide()
                bew_mitte.Hide()
                bew_rechts.Hide()
                anker_links.Hide()
                bsp_links.Hide()
                beisp_links.Hide()
                oder_links.Hide()

                anker_links_2.Hide()
                bsp_links_2.Hide()
                beisp_links_2.Hide()
                anker_mitte.Hide()
                bsp_mitte.Hide()
                beisp_mitte.Hide()
                oder_mitte.Hide()
                ' BringToFront changes the z-order even of a hidden control, so oder_mitte lies
                ' above any overlapping controls once it is shown again.
                oder_mitte.BringToFront()
                anker_mitte_2.Hide()
                bsp_mitte_2.Hide()
                beisp_mitte_2.Hide()
                anker_rechts.Hide()
                bsp_rechts.Hide()
                beisp_rechts.Hide()
                oder_rechts.Hide()
                anker_rechts_2.Hide()
                bsp_rechts_2.Hide()
                beisp_rechts_2.Hide()

                ' The loop bounds must match the control arrays: umg_bel_besch_feld is used from
                ' index 1 to 10, umg_bel_beisp_feld from 0 to 12, anteil_über from 0 to 4, and
                ' umg_bel as 8 by 2. A smaller array throws IndexOutOfRangeException.
                Dim z As Integer
                For z = 1 To 10
                    umg_bel_besch_feld(z).Hide()
                Next
                Dim y As Integer
                For y = 0 To 12
                    umg_bel_beisp_feld(y).Hide()

                Next
                Dim x As Integer
                For x = 0 To 4
                    anteil_über(x).Hide()
                Next
                Dim zaehler7 As Integer
                Dim zaehler8 As Integer
                For zaehler7 = 0 To 7
                    For zaehler8 = 0 To 1
                        umg_bel(zaehler7, zaehler8).Hide()
                    Next
                Next

                Dim zaehler9 As Integer
                ' Slots 0 to 38 are set to 0, so Tabelle.ListBox1 must already hold at least 39
                ' items; assigning past the end throws.
                For zaehler9 = 0 To 38
                    Tabelle.ListBox1.Items(zaehler9) = 0
                Next

                eingabe_firma.Text = ""
                eingabe_abteilung.Text = ""
                eingabe_arbeitsplatz.Text = ""
                eingabe_beutreiler.Text = ""
                ' DateTime.Now is turned into text with the current culture, and that same string
                ' is stored in slot 37, overwriting the 0 written above.
                eingabe_datum.Text = System.DateTime.Now
                Tabelle.ListBox1.Items(37) = eingabe_datum.Text


                ' These fixed start values are written after the zero pass so they take precedence
                ' over it; slots not listed here stay 0.
                Tabelle.ListBox1.Items(5) = 90
                Tabelle.ListBox1.Items(8) = 90
                Tabelle.ListBox1.Items(13) = 90
                Tabelle.ListBox1.Items(14) = 90
                Tabelle.ListBox1.Items(15) = 90
                Tabelle.ListBox1.Items(17) = 50
                Tabelle.ListBox1.Items(21) = 50
                Tabelle.ListBox1.Items(22) = 50
            ElseIf speichern = vbCancel Then
                ' Cancel leaves the form and the table data untouched.
                Exit Sub

            End If

        End If
    End Sub

    ''' <summary>
    ''' Puts the form into its gray, empty state: the toolbar buttons and the close button collapse
    ''' to zero width, and every content control, including the control arrays, is hidden. Tabelle
    ''' data is not touched, and Me.Show makes the call work even before the form was first shown.
    ''' </summary>
    Private Sub schirm_grau()
        Me.Show()
        r_kreuz.Width = 0
        ToolStripButtonStartseite.Width = 0
        ToolStripButtonAuswertung.Width = 0
        Me.BackColor = System.Drawing.Color.Gray
        copyright.Hide()
        version.Hide()
        eingabe_abteilung.Hide()
        eingabe_arbeitsplatz.Hide()
        eingabe_beutreiler.Hide()
        eingabe_datum.Hide()
        eingabe_firma.Hide()
        Label_abteilung.Hide()
        Label_arbeitsplatz.Hide()
        Label_beurteiler.Hide()
        Label_datum.Hide()
        Label_firma.Hide()
        Button1.Hide()
        Button2.Hide()
        MacTrackBar1.Hide()
        kasten.Hide()
        logo.Hide()
        Verfahren.Hide()
        Ee.Hide()
        B.Hide()
        A.Hide()
        inschätzung.Hide()
        elastung.Hide()
        rbeitsplatz.Hide()
        beschreibung2.Hide()
        beschreibung3.Hide()
        beschreibung4.Hide()
        beschreibung5.Hide()
        box_oben.Hide()
        box_links.Hide()
        box_mitte.Hide()
        box_rechts.Hide()
        nr1.Hide()
        nr2.Hide()
        nr3.Hide()
        nr4.Hide()
        nr5.Hide()
        nr6.Hide()
        nr7.Hide()
        nr8.Hide()
        nr9.Hide()
        bew_links.Hide()
        bew_mitte.Hide()
        bew_rechts.Hide()
        anker_links.Hide()
        bsp_links.Hide()
        beisp_links.Hide()
        oder_links.Hide()

        anker_links_2.Hide()
        bsp_links_2.Hide()
        beisp_links_2.Hide()
        anker_mitte.Hide()
        bsp_mitte.Hide()
        beisp_mitte.Hide()
        oder_mitte.Hide()
        oder_mitte.BringToFront()
        anker_mitte_2.Hide()
        bsp_mitte_2.Hide()
        beisp_mitte_2.Hide()
        anker_rechts.Hide()
        bsp_rechts.Hide()
        beisp_rechts.Hide()
        oder_rechts.Hide()
        anker_rechts_2.Hide()
        bsp_rechts_2.Hide()
        beisp_rechts_2.Hide()

        Dim z As Integer
        For z = 1 To 10
            umg_bel_besch_feld(z).Hide()
        Next
        Dim y As Integer
        For y = 0 To 12
            umg_bel_beisp_feld(y).Hide()

        Next
        Dim x As Integer
        For x = 0 To 4
            anteil_über(x).Hide()
        Next
        Dim zaehler7 As Integer
        Dim zaehler8 As Integer
        For zaehler7 = 0 To 7
            For zaehler8 = 0 To 1
                umg_bel(zaehler7, zaehler8).Hide()
            Next
        Next
    End Sub

#Region "Hinweis auf Hadnanweisung"
    Private Sub HandanweisungToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HandanweisungToolStripMenuItem.Click
        ' BringToFront after Show raises the manual window when it was already open behind other
        ' windows.
        Handanweisung.Show()
        Handanweisung.BringToFront()
    End Sub
#End Region


    ''' <summary>
    ''' Runs as soon as the menu opens. It acts only in the closed state and sets schliessen back
    ''' to 0, so a new rating starts once per discard.
    ''' </summary>
    Private Sub KategorienToolStripMenuItem_DropDownOpened(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KategorienToolStripMenuItem.DropDownOpened
        If was_tun.schliessen = 1 Then

            MessageBox.Show("Sie starten eine neue Bewertung.", "Neue Bewertung starten." _
            , MessageBoxButtons.OK, MessageBoxIcon.Question)

            ' seite is reset to 0 before which_button, which_site and start_ansicht run, matching
            ' the value the discard branch set.
            seite = 0
            which_button()
            which_site()
            start_ansicht()
            was_tun.schliessen = 0

        End If
    End Sub


    Private Sub InfoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoToolStripMenuItem.Click
        Info.Show()
    End Sub

End Class
