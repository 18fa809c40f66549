Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds one flag for each page, 0 to 24.
    ''' </summary>
    Dim seite_gesehen(24) As Boolean

    Dim umg_bel_besch_feld(10) As Label
    Dim umg_bel_beisp_feld(12) As Label
    Dim item_name(35) As String

    Dim anteil_über(4) As Label
    Dim umg_bel(9, 5) As RadioButton
    Dim gruppe(7) As Panel

    Private start As Integer = 0


    Public Sub New()


        'Dieser Aufruf ist erforderlich.
        InitializeComponent()

        'Initialiserung
        start = 0

        item_name(1) = "Schwere Muskelarbeit"
        item_name(2) = "Einseitige Muskelarbeit"
        item_name(3) = "Haltearbeit"
        item_name(4) = "Haltungsarbeit"
        item_name(5) = "Körperliche Abwechslung"
        item_name(6) = "Computer-/Bildschirmarbeit"
        item_name(7) = "Auswirkung von Fehlern"
        item_name(8) = "Anforderungen"
        item_name(9) = "Mangel an Informationen"
        item_name(10) = "Widerspruch: Arbeitsmenge/-qualität und Zeit"
        item_name(11) = "Arbeitstempo"
        item_name(12) = "Unterbrechungen/Störungen"
        item_name(13) = "Unterstützung durch Kollegen"
        item_name(14) = "Unterstützung durch Vorgesetzte"
        item_name(15) = "Entscheidungsspielraum"
        item_name(16) = "Umgang mit bestimmten Personengruppen"
        item_name(17) = "Informationsaufnahme – Menge"
        item_name(18) = "Informationsaufnahme – Erkennbarkeit"
        item_name(19) = "Informationsaufnahme – Überangebot an Informationen"
        item_name(20) = "Informationsverarbeitung – Erinnern"
        item_name(21) = "Informationsverarbeitung – Komplexität"
        item_name(22) = "Informationsumsetzung – Sprechen und Schreiben"
        item_name(23) = "Informationsumsetzung – Auge-Hand Koordination"
        item_name(24) = "Belastende Umgebungsbedingungen"
        item_name(25) = ""
        item_name(26) = "Kälte"
        item_name(27) = "Luftfeuchtigkeit"
        item_name(28) = "Zugluft"
        item_name(29) = "Lärm:Lärm II"
        item_name(30) = "Lärm III"
        item_name(31) = "Schwingungen"
        item_name(32) = "Gesundheitsschädliche Stoffe"
        item_name(33) = "Besondere Schutzkleidung"

        Kategorie.Text = ""


        'Felder: umg_bel(Arbeitsplatzgruppe,Arbeitsplatzumgebung) bestückt mit radiobutton
        'Arbeitsplatzgruppe 0:
        umg_bel(0, 0) = RadioButton10
        ' Only group 4 fills columns 2 to 5. Every other group has entries in columns 0 and 1
        ' only, and the rest stay Nothing. Loops over the other groups must stop at column 1.
        umg_bel(0, 1) = RadioButton11
        'Arbeitsplatzgruppe 1:
        umg_bel(1, 0) = RadioButton12
        umg_bel(1, 1) = RadioButton13
        'Arbeitsplatzgruppe 2:
        umg_bel(2, 0) = RadioButton14
        umg_bel(2, 1) = RadioButton15
        'Arbeitsplatzgruppe 3:
        umg_bel(3, 0) = RadioButton16
        umg_bel(3, 1) = RadioButton17
        'Arbeitsplatzgruppe 4:
        umg_bel(4, 0) = RadioButton18
        umg_bel(4, 1) = RadioButton19
        umg_bel(4, 2) = RadioButton20
        umg_bel(4, 3) = RadioButton21
        umg_bel(4, 4) = RadioButton22
        umg_bel(4, 5) = RadioButton23
        'Arbeitsplatzgruppe 5:
        umg_bel(5, 0) = RadioButton24
        umg_bel(5, 1) = RadioButton25
        'Arbeitsplatzgruppe 6:
        umg_bel(6, 0) = RadioButton26
        umg_bel(6, 1) = RadioButton27
        'Arbeitsplatzgruppe 7:
        umg_bel(7, 0) = RadioButton28
        umg_bel(7, 1) = RadioButton29

        Dim x As Integer
        Dim y As Integer
        Dim z As Integer

        'Panel-Objects erzeugen
        For g As Integer = 0 To 7
            'Panel-Object erzeugen
            gruppe(g) = New Panel()
            'Hintergrundfarbe einstellen
            gruppe(g).BackColor = Color.White
        Next

        'Umweltbelastungen zuweisen
        'Durchlauf bis zu 1.Gruppe Auge-Hand-Koordination
        For x = 0 To 3
            'Durchlauf bis einzelner Umweltbelastung
            For y = 0 To 1
                'Radiobuttons platzieren
                umg_bel(x, y).Size = New Size(13, 14)
                umg_bel(x, y).Location = New Point(50 * y, 5)
                'Radiobutons zum Panel machen
                gruppe(x).Controls.Add(umg_bel(x, y))
            Next y

        Next x

        'Durchlauf bis zur 2.Gruppe Lärm
        x = 4
        z = 0
        For y = 0 To 5
            'Radiobuttons platzieren
            umg_bel(x, y).Size = New Size(13, 14)
            ' The six noise buttons wrap into three rows of two, at y 30, 68 and 103. z equals y +
            ' 1. For y 4 and 5 the second If overrides the first, which gives x = 0 and 50 again.
            umg_bel(x, y).Location = New Point(50 * y, 30)
            'Radiobutons zum Panel machen
            z = z + 1
            'Zeilenumsprung einbauen
            If z > 2 Then
                ' Subtracting 2 moves buttons 2 and 3 back to the x positions 0 and 50.
                umg_bel(x, y).Location = New Point(50 * (y - 2), 68)
            End If
            If z > 4 Then
                umg_bel(x, y).Location = New Point(50 * (y - 4), 103)
            End If
            gruppe(x).Controls.Add(umg_bel(x, y))
        Next y

        'Durchlauf bis zur 3.Gruppe Persönliche Umgangsform
        For x = 5 To 7
            'Durchlauf bis zur Kategorie
            For y = 0 To 1
                'Große der Radiobuttons definieren
                umg_bel(x, y).Size = New Size(13, 14)
                'Lage der Radiobuttons im Container definieren
                umg_bel(x, y).Location = New Point(50 * y, 5)
                'Radiobutons zum Panel machen
                gruppe(x).Controls.Add(umg_bel(x, y))
            Next y
        Next x

        'Panels am Formular angeordnen
        Dim unten = 0
        'Panels durchlaufen
        For x = 0 To 7
            'Panels anzeigen
            Me.Controls.Add(gruppe(x))
            'Größe der Panels einstellen
            gruppe(x).Size = New Size(80, 30)
            'Lage und Position der Panels im Formular definieren
            gruppe(x).Location = New Point(561, ((unten + 195) + (51 * x)))
            ' Panel 4 is enlarged only after its own position has been set. Setting unten to 100
            ' then shifts only panels 5 to 7. For example, panel 5 lands at 195 + 100 + 255 = 550
            ' instead of 450.
            If x = 4 Then
                gruppe(x).Size = New Size(80, 130)
                unten = 100
            End If
        Next

        'Farbe der beispiel/anker-Felder abrufen
        Dim kasten_color As Color
        kasten_color = kasten.BackColor

        'Umweltbelastung-Beispiel- felder erzeugen
        umg_bel_beisp_feld(0) = New Label
        'Feldname festlegen
        umg_bel_beisp_feld(0).Name = "umg_bel_besch_" & CStr(0)
        'Breite: Feld
        umg_bel_beisp_feld(0).Width = 300
        'Höhe: Feld
        umg_bel_beisp_feld(0).Height = 20
        'Erweiterung für die Text-Innenbreite
        umg_bel_beisp_feld(0).Padding = New Padding(0, 1, 0, 0)
        'Schriftart festlegen
        umg_bel_beisp_feld(0).Font = New Font("Microsoft Sans Serif", 10, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        'Position
        umg_bel_beisp_feld(0).Location = New Point(256, (643))
        'Rahemcontur festlegen
        umg_bel_beisp_feld(0).BorderStyle = BorderStyle.None
        'FeldFarbe festlegen
        umg_bel_beisp_feld(0).BackColor = Color.White
        'Feld anzeigen
        Me.Controls.Add(umg_bel_beisp_feld(0))

        'Umweltbelastung-Beispiel- felder erzeugen
        umg_bel_beisp_feld(11) = New Label
        'Feldname festlegen
        umg_bel_beisp_feld(11).Name = "umg_bel_besch_" & CStr(0)
        'Breite: Feld
        umg_bel_beisp_feld(11).Width = 300
        'Höhe: Feld
        umg_bel_beisp_feld(11).Height = 20
        'Erweiterung für die Text-Innenbreite
        umg_bel_beisp_feld(11).Padding = New Padding(0, 1, 0, 0)
        'Schriftart festlegen
        umg_bel_beisp_feld(11).Font = New Font("Microsoft Sans Serif", 10, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        'Position
        umg_bel_beisp_feld(11).Location = New Point(100, (387))
        'Rahemcontur festlegen
        umg_bel_beisp_feld(11).BorderStyle = BorderStyle.None
        'FeldFarbe festlegen
        umg_bel_beisp_feld(11).BackColor = Color.White
        'Feld anzeigen
        Me.Controls.Add(umg_bel_beisp_feld(11))

        'Umweltbelastung-Beispiel- felder erzeugen
        umg_bel_beisp_feld(12) = New Label
        'Feldname festlegen
        umg_bel_beisp_feld(12).Name = "umg_bel_besch_" & CStr(0)
        'Breite: Feld
        umg_bel_beisp_feld(12).Width = 300
        'Höhe: Feld
        umg_bel_beisp_feld(12).Height = 20
        'Erweiterung für die Text-Innenbreite
        umg_bel_beisp_feld(12).Padding = New Padding(7, 2, 0, 0)
        'Schriftart festlegen
        umg_bel_beisp_feld(12).Font = New Font("Microsoft Sans Serif", 10, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        'Position
        umg_bel_beisp_feld(12).Location = New Point(45, (410))
        'Rahemcontur festlegen
        umg_bel_beisp_feld(12).BorderStyle = BorderStyle.None
        'FeldFarbe festlegen
        umg_bel_beisp_feld(12).BackColor = Color.White
        'Feld anzeigen
        Me.Controls.Add(umg_bel_beisp_feld(12))

        For x = 0 To 4
            'Namen der über das Kästchen zu schreibenden Prozentzahlen definieren
            anteil_über(x) = New Label
            'Feldname festlegen
            anteil_über(x).Name = "anteil_über_" & CStr(x)
            'Breite: Feld
            anteil_über(x).Width = 55
            'Höhe: Feld
            anteil_über(x).Height = 25
            'Ausrichtung: Text unten zentriert
            anteil_über(x).TextAlign = ContentAlignment.BottomCenter
            'Schriftart festlegen
            anteil_über(x).Font = New Font("Microsoft Sans Serif", 10, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            'Position
            anteil_über(x).Location = New Point((540 + (x * 50)), 155)
            'Rahemcontur festlegen
            anteil_über(x).BorderStyle = BorderStyle.None
            'FeldFarbe festlegen
            anteil_über(x).BackColor = kasten_color
            'Feld anzeigen
            Me.Controls.Add(anteil_über(x))
        Next x


        'Umweltbelastung-Beispiel- felder erzeugen
        For i = 1 To 10
            'Feldname festlegen
            umg_bel_beisp_feld(i) = New Label
            umg_bel_beisp_feld(i).Name = "umg_bel_beisp_" & CStr(i)
            'Breite: Feld
            umg_bel_beisp_feld(i).Width = 480
            'Höhe: Feld
            umg_bel_beisp_feld(i).Height = 20
            'Erweiterung für die Text-Innenbreite
            umg_bel_beisp_feld(i).Padding = New Padding(8, 1, 0, 0)
            'Schriftart festlegen
            umg_bel_beisp_feld(i).Font = New Font("Microsoft Sans Serif", 10, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            'Position
            umg_bel_beisp_feld(i).Location = New Point(45, (150 + (i * 51)))
            'Rahemcontur festlegen
            umg_bel_beisp_feld(i).BorderStyle = BorderStyle.None
            'FeldFarbe festlegen
            umg_bel_beisp_feld(i).BackColor = Color.White
            If i > 4 And i < 8 Then
                umg_bel_beisp_feld(i).BorderStyle = BorderStyle.None
                umg_bel_beisp_feld(i).Width = 480
                umg_bel_beisp_feld(i).Height = 20
                ' Examples 5 to 7 use a 39 px row spacing inside field 5, giving y 427, 466 and
                ' 505.
                umg_bel_beisp_feld(i).Location = New Point(45, (232 + (i * 39)))
                umg_bel_beisp_feld(i).Padding = New Padding(7, 2, 0, 0)
            End If
            'Feld anzeigen
            Me.Controls.Add(umg_bel_beisp_feld(i))
        Next

        'Umweltbelastung-Beschreibungs-Felder erzeugen
        For i = 1 To 10
            'Feldname festlegen
            umg_bel_besch_feld(i) = New Label
            umg_bel_besch_feld(i).Name = "umg_bel_besch_" & CStr(i)
            'Breite: Feld
            umg_bel_besch_feld(i).Width = 626
            'Höhe: Feld
            umg_bel_besch_feld(i).Height = 45
            'Erweiterung für die Text-Innenbreite
            umg_bel_besch_feld(i).Padding = New Padding(8, 2, 0, 0)
            'Schriftart festlegen
            umg_bel_besch_feld(i).Font = New Font("Microsoft Sans Serif", 10, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            'Position
            umg_bel_besch_feld(i).Location = New Point(44, (130 + (i * 51)))
            'Rahemcontur festlegen
            umg_bel_besch_feld(i).BorderStyle = BorderStyle.FixedSingle
            'FeldFarbe festlegen
            umg_bel_besch_feld(i).BackColor = Color.White
            'Größe des Felds "umg_bel_besch_5" anpassen
            If i = 5 Then
                umg_bel_besch_feld(i).Width = 626
                ' Field 5 spans y 385 to 530. Fields 6 and 7 (y 450 and 489) and example fields 5
                ' to 7 (y 427 to 505) lie inside it, so it is sent to the back after the loop has
                ' added them all, to keep them visible.
                umg_bel_besch_feld(i).Height = 145
            End If

            'Sonderfall Felder 6 und 7
            If i = 6 Or i = 7 Then
                umg_bel_besch_feld(i).BorderStyle = BorderStyle.None
                umg_bel_besch_feld(i).Width = 346
                umg_bel_besch_feld(i).Height = 20
                ' 216 + 6 * 39 = 450 and 216 + 7 * 39 = 489. These place fields 6 and 7 inside the
                ' enlarged field 5.
                umg_bel_besch_feld(i).Location = New Point(45, (216 + (i * 39)))
                umg_bel_besch_feld(i).Padding = New Padding(7, 2, 0, 0)
            End If

            'Feld anzeigen
            Me.Controls.Add(umg_bel_besch_feld(i))
        Next
        umg_bel_besch_feld(5).SendToBack()

        'Bewertungsdaten initialisieren
        seite = 0

        ' There is one stored slider value per index, and the index equals the page number. Pages
        ' run 0 to 24, so 39 entries leave room above the last page.
        For i = 0 To 38
            Tabelle.ListBox1.Items.Add(0)
        Next i
        For i = 0 To 24
            seite_gesehen(i) = False
        Next
        ' Reversed items start at 90 and U-shaped items at 50. Both give a displayed value of 10
        ' (bar width 13 px), the same low-strain start as the plain items.
        Tabelle.ListBox1.Items(5) = 90
        Tabelle.ListBox1.Items(8) = 90
        Tabelle.ListBox1.Items(13) = 90
        Tabelle.ListBox1.Items(14) = 90
        Tabelle.ListBox1.Items(15) = 90
        Tabelle.ListBox1.Items(17) = 50
        Tabelle.ListBox1.Items(21) = 50
        Tabelle.ListBox1.Items(22) = 50
        'Hintergrundfarbe des Formulars festlegen

        hintergrund = Me.BackColor

        ' This must come after hintergrund has been captured and after all labels have been
        ' created. start_ansicht restores that colour and hides umg_bel_beisp_feld 0 to 12, so any
        ' entry still Nothing would fail.
        start_ansicht()
        ' kasten is a large background box. It must stay behind the controls placed on top of it.
        kasten.SendToBack()
        freischaltung_prüfen()

        ' The date is preset to the current local date and time, formatted by CStr in the current
        ' culture.
        eingabe_datum.Text = CStr(DateTime.Now)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' At page 0 nothing is decremented. The start page shows no bar, so the colour update is
        ' skipped there.
        If seite > 0 Then
            seite = seite - 1
            ' Going back from page 24 brings back the next button that was hidden there.
            Button2.Show()
        End If
        which_site()
        which_button()
        If seite > 0 Then
            bew_farbe_festlegen()
            auswertung_farbe()
        End If

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        seite = seite + 1

        ' Pages stop at 24. Moving forward from there stays on 24 and keeps the next button
        ' hidden.
        If seite > 23 Then
            seite = 24
            Button2.Hide()
        End If

        which_site()
        which_button()

        bew_farbe_festlegen()
        auswertung_farbe()

    End Sub

    Sub which_site()

        ' eba_ansicht switches from the start layout to the questionnaire layout. It runs before
        ' the page routine so that the routine's settings apply on top.
        If seite > 0 Then
            eba_ansicht()
        End If
        Button2.Show()

        ' These reset the shared example and anchor fields to their default fonts, sizes and
        ' positions before the page routine below runs, so each page starts from the same layout.
        beisp_links.Font = New Font("Microsoft Sans Serif", 10, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        beisp_mitte.Font = New Font("Microsoft Sans Serif", 10, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        beisp_rechts.Font = New Font("Microsoft Sans Serif", 10, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        anker_links.Height = 90
        anker_mitte.Height = 90
        anker_rechts.Height = 90
        beisp_rechts.Height = 90
        bsp_links.Location = New Point(53, 391)
        bsp_mitte.Location = New Point(300, 391)
        bsp_rechts.Location = New Point(550, 391)
        beisp_links.Location = New Point(53, 408)
        beisp_mitte.Location = New Point(300, 408)
        beisp_rechts.Location = New Point(550, 408)
        kasten.SendToBack()

        ' All environment panels are hidden before every page change. Only a page routine that
        ' needs them can show them again.
        For x = 0 To 7
            gruppe(x).Hide()
        Next

        ' Later checks overwrite earlier ones. Pages 1 to 6 are physical, 7 to 16 emotional, 17 to
        ' 23 mental, and 24 environmental, which matches the item_name groups.
        If seite = 0 Then Kategorie.Text = ""
        If seite > 0 Then Kategorie.Text = "Körperliche Belastung"
        If seite > 6 Then Kategorie.Text = "Emotionale Belastung"
        If seite > 16 Then Kategorie.Text = "Mentale Belastung"
        If seite = 24 Then Kategorie.Text = "Belastende Umgebungsbedingungen"


        Select Case seite
            Case 0
                start_ansicht()
            Case 1
                seite_eins()
            Case 2
                seite_zwei()
            Case 3
                seite_drei()
            Case 4
                seite_vier()
            Case 5
                seite_fünf()
            Case 6
                seite_sechs()
            Case 7
                seite_sieben()
            Case 8
                seite_acht()
            Case 9
                seite_neun()
            Case 10
                seite_zehn()
            Case 11
                seite_elf()
            Case 12
                seite_zwölf()
            Case 13
                seite_dreizehn()
            Case 14
                seite_vierzehn()
            Case 15
                seite_fünfzehn()
            Case 16
                seite_sechzehn()
            Case 17
                seite_siebzehn()
            Case 18
                seite_achtzehn()
            Case 19
                seite_neunzehn()
            Case 20
                seite_zwanzig()
            Case 21
                seite_einundzwanzig()
            Case 22
                seite_zweiungzwanzig()
            Case 23
                seite_dreiundzwanzig()
            Case 24
                Button2.Hide()
                seite_vierundzwanzig()
            Case Else
                start_ansicht()
        End Select
        stapel_ordnen()


    End Sub

    Sub which_button()
        ' The slider is reloaded from the stored list on every page change. bew_farbe_festlegen
        ' reads slider_value, so it must run after this.
        slider_value = Tabelle.ListBox1.Items(seite)
        MacTrackBar1.Value = slider_value
        bew_item_nr = CInt(slider_value)
    End Sub

    Sub bew_farbe_festlegen()
        ' Pages 0 and 24 match no case, so anzeige_value keeps the value from the previous call.
        Select Case seite
            Case 1, 2, 3, 4, 6, 7, 9, 10, 11, 12, 16, 18, 19, 20, 23
                anzeige_value = slider_value
                ' The bar scale is 1.6 pixels per point, minus 3. A value of 50 gives CInt(-3 +
                ' 80) = 77 px, and 100 gives 157 px.
                Auswertung.bew_felder(seite).Width = CInt(-3 + CDbl(anzeige_value) * 1.6)
            Case 5, 8, 13, 14, 15
                ' Items 5, 8, 13, 14 and 15 are reversed, so a high slider means low strain.
                ' Slider 90 gives 100 - 90 = 10.
                anzeige_value = 100 - slider_value
                Auswertung.bew_felder(seite).Width = CInt(-3 + CDbl(anzeige_value) * 1.6)
            Case 17, 21, 22
                ' Items 17, 21 and 22 are scored in a U shape, worst at both ends and best just
                ' past the middle. Slider 20 gives 110 - 40 = 70, slider 50 gives (50 - 45) * 2 =
                ' 10, and slider 100 gives 110.
                If slider_value < 50 Then anzeige_value = 110 - slider_value * 2 Else anzeige_value = (slider_value - 45) * 2
                Auswertung.bew_felder(seite).Width = CInt(-3 + CDbl(anzeige_value) * 1.6)
        End Select
    End Sub

    Sub auswertung_farbe()
        ' The thresholds are checked in rising order so that the highest one that matches is
        ' applied last. 40 ends as Gold and 70 ends as Red. A value of 10 or less clears the
        ' colour, and is green once the page has been seen.
        If seite <> 24 Then
            If anzeige_value <= 10 Then Auswertung.bew_felder(seite).BackColor = Color.Transparent
            ' Grün
            If anzeige_value > 10 Or seite_gesehen(seite) Then Auswertung.bew_felder(seite).BackColor = Color.Green
            ' gelb
            If anzeige_value > 35 Then Auswertung.bew_felder(seite).BackColor = Color.Gold
            ' rot
            If anzeige_value > 65 Then Auswertung.bew_felder(seite).BackColor = Color.Red
        End If
    End Sub

    'Einstellung im Modus "Auswertung"
    Private Sub eba_ansicht()
        'Häkchen im Menü "möchten sie wirklich schließen"
        was_tun.schliessen = 0

        'Kreuz rechts oben macht er frei
        r_kreuz.Width = 23
        ToolStripButtonStartseite.Width = 23
        ToolStripButtonAuswertung.Width = 23
        'Hintergrundfarbe des Formulars festlegen
        Me.BackColor = hintergrund
        'Eingabefelder Anfangsseite ausblinden
        eingabe_abteilung.Hide()
        eingabe_arbeitsplatz.Hide()
        eingabe_beutreiler.Hide()
        eingabe_datum.Hide()
        eingabe_firma.Hide()
        'Eingabefelder Anfangsseite ausblinden
        Label_abteilung.Hide()
        Label_arbeitsplatz.Hide()
        Label_beurteiler.Hide()
        Label_datum.Hide()
        Label_firma.Hide()

        'Copyright & Version Einstellparameter links unten
        copyright.Location = New Point(55, 693)
        version.Location = New Point(400, 693)
        'Nun? Abfrage, ob wir uns im Entscheidungsmenü befinden
        If seite = 24 Then
            Exit Sub
        End If
        'Bedienelemente einstellen
        Button2.Location = New Point(114, 55)
        Button1.Show()
        Button2.Text = "weiter"
        MacTrackBar1.Show()
        kasten.Show()
        kasten.Location = New Point(31, 93)
        kasten.Height = 600
        kasten.Width = 772
        logo.Hide()
        Verfahren.Hide()
        Ee.Hide()
        B.Hide()
        A.Hide()
        'Felder Anfangsseite label ausblenden
        inschätzung.Hide()
        elastung.Hide()
        rbeitsplatz.Hide()
        beschreibung2.Hide()
        beschreibung3.Hide()
        beschreibung4.Hide()
        beschreibung5.Hide()

        'Utensilien für abfragebögen anzeigen
        box_oben.Show()
        box_links.Show()
        box_mitte.Show()
        box_rechts.Show()
        nr1.Show()
        nr2.Show()
        nr3.Show()
        nr4.Show()
        nr5.Show()
        nr6.Show()
        nr7.Show()
        nr8.Show()
        nr9.Show()
        bew_links.Show()
        bew_mitte.Show()
        bew_rechts.Show()
        anker_links.Show()
        bsp_links.Show()
        beisp_links.Show()
        oder_links.Show()
        anker_links_2.Show()
        bsp_links_2.Show()
        beisp_links_2.Show()
        anker_mitte.Show()
        bsp_mitte.Show()
        beisp_mitte.Show()
        oder_mitte.Show()
        oder_mitte.BringToFront()
        anker_mitte_2.Show()
        bsp_mitte_2.Show()
        beisp_mitte_2.Show()
        anker_rechts.Show()
        bsp_rechts.Show()
        beisp_rechts.Show()
        oder_rechts.Show()
        anker_rechts_2.Show()
        bsp_rechts_2.Show()
        beisp_rechts_2.Show()

        'Feld "umwelt_bel_besch" ausblenden
        For i = 1 To 10
            umg_bel_besch_feld(i).Hide()
        Next

        'Feld "umwelt_bel_beisp" ausblenden
        For i = 0 To 12
            ' Indices 0, 11 and 12 are created individually in New, and 1 to 10 in the loop. All
            ' 13 must exist before this loop runs.
            umg_bel_beisp_feld(i).Hide()
        Next

        'Felder "anteil_über" ausblenden
        For i = 0 To 4
            anteil_über(i).Hide()
        Next

        'Umweltbelastung-Radiobuttons ausblenden
        'Durchlauf aller gruppen
        For x = 0 To 7
            'Durchlauf bis einzelner Umweltbelastung
            For y = 0 To 1
                ' Only columns 0 and 1 are hidden here. Group 4's buttons in columns 2 to 5 are
                ' hidden together with their panel in which_site.
                umg_bel(x, y).Hide()
            Next y
        Next x

        Copyright.Show()
        Version.Show()

    End Sub

    'Startbildschirm
    Sub start_ansicht()
        'Hintergrundfarbe des Formulars festlegen
        Me.BackColor = hintergrund

        r_kreuz.Width = 23
        ToolStripButtonStartseite.Width = 23
        ToolStripButtonAuswertung.Width = 23

        'Bedienelemente einstellen
        Button2.Location = New Point(550, 330)
        Button2.Text = "Start"

        'Panels ausblenden
        For x = 0 To 7
            gruppe(x).Hide()
        Next x
        'Copyright & Version Einstellparameter links unten
        Copyright.Location = New Point(85, 465)
        Version.Location = New Point(430, 465)

        'Eingabefelder Anfangsseite einblenden
        eingabe_abteilung.Show()
        eingabe_arbeitsplatz.Show()
        eingabe_beutreiler.Show()
        eingabe_datum.Show()
        eingabe_firma.Show()

        'Eingabefelder Anfangsseite label einblenden
        Label_abteilung.Show()
        Label_arbeitsplatz.Show()
        Label_beurteiler.Show()
        Label_datum.Show()
        Label_firma.Show()

        'Bedienelemente einstellen
        MacTrackBar1.Hide()
        kasten.Show()
        kasten.Location = New Point(67, 208)
        kasten.Height = 257
        kasten.Width = 733
        logo.Show()
        Verfahren.Show()
        Ee.Show()
        B.Show()
        A.Show()
        'Felder Anfangsseite label einblenden
        inschätzung.Show()
        elastung.Show()
        rbeitsplatz.Show()
        beschreibung2.Show()
        beschreibung3.Show()
        beschreibung4.Show()
        beschreibung5.Show()

        'Testbereich:  Schriftart von überschrift festlegen
        beschreibung2.Font = New Font("Microsoft Sans Serif", 14, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))

        überschrift.Text = ""
        beschreibung.Text = ""
        beschreibung2.Text = "EBA 2 - Beta-Version"
        If freischaltung.demo = True Then beschreibung2.Text = "EBA 2 - Beta-Version - Demo"
        beschreibung3.Text = "Angaben zum Beurteilungs-Projekt"
        beschreibung4.Text = ""
        beschreibung5.Text = ""


        Button1.Hide()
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

        'Feld "umwelt_bel_besch" ausblenden
        For i = 1 To 10
            umg_bel_besch_feld(i).Hide()
        Next

        'Feld "umwelt_bel_beisp" ausblenden
        For i = 0 To 12
            umg_bel_beisp_feld(i).Hide()
        Next

        'Felder "anteil_über" ausblenden
        For i = 0 To 4
            anteil_über(i).Hide()
        Next

        'Umweltbelastung-Radiobuttons ausblenden
        'Durchlauf aller gruppen
        For x = 0 To 7
            'Durchlauf bis einzelner Umweltbelastung
            For y = 0 To 1
                umg_bel(x, y).Hide()
            Next y
        Next x

        'Nächste schaltfläche im Vordergrund

        Copyright.Show()
        Version.Show()
        Button2.Show()
        ' Button2 at (550, 330) lies inside kasten's area on this page (x 67 to 800, y 208 to
        ' 465), so it is brought to the front.
        Button2.BringToFront()
        stapel_ordnen()

    End Sub

    ''' <summary>
    ''' Under Mono's X11 driver the drawing order of the controls drifts from their order in
    ''' Controls once hidden controls are shown again, so kasten and the white boxes cover the page
    ''' texts. Bringing each control to the front, from the back-most on, draws them in their order
    ''' again and leaves that order as it was.
    ''' </summary>
    Private Sub stapel_ordnen()
        For i = 1 To Controls.Count
            Controls(Controls.Count - 1).BringToFront()
        Next
    End Sub


    Private Sub SartseiteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SartseiteToolStripMenuItem.Click, ToolStripButtonStartseite.Click
        ' The order matches the navigation buttons. First the page is laid out, then its stored
        ' slider value is loaded, and only then is the bar recomputed from that value.
        seite = 0
        which_site()
        which_button()
        bew_farbe_festlegen()
        auswertung_farbe()
    End Sub

    Private Sub SchwereMuskelarbeitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SchwereMuskelarbeitToolStripMenuItem.Click
        seite = 1
        which_site()
        which_button()
        bew_farbe_festlegen()
        auswertung_farbe()
    End Sub

    Private Sub EinsitigDynamischeMuskelarbeitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EinsitigDynamischeMuskelarbeitToolStripMenuItem.Click
        seite = 2
        which_site()
        which_button()
        bew_farbe_festlegen()
        auswertung_farbe()
    End Sub

    Private Sub HaltearbeitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HaltearbeitToolStripMenuItem.Click
        seite = 3
        which_site()
        which_button()
        bew_farbe_festlegen()
        auswertung_farbe()
    End Sub

    Private Sub HaltungsarbeitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HaltungsarbeitToolStripMenuItem.Click
        seite = 4
        which_site()
        which_button()
        bew_farbe_festlegen()
        auswertung_farbe()
    End Sub

End Class
