' Fills one shared assessment screen with the German text for pages fifteen to twenty-four, and
' handles the activation check, the rating slider and the header input fields. Each page method
' marks the current page as seen, sets the heading from item_name(seite) and writes a description,
' three rating words and three columns of anchor and example texts into the same set of labels.
' The labels are reused from page to page, so slots a page does not need are set to empty strings.
' When freischaltung.demo is True, most page methods hand off to demo_item and leave before any
' content is written. seite_vierundzwanzig instead swaps the column layout for a grid of
' environmental factors, and the slider and text box handlers write their values into
' Tabelle.ListBox1: ratings at index seite and header fields at fixed indices 33 to 37.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Relies on seite already holding the current page index, because both seite_gesehen and
    ''' item_name are indexed by it.
    ''' </summary>
    Private Sub seite_fünfzehn()
        ' The page is marked as seen before the demo check, so it counts as visited even when its
        ' content is withheld.
        seite_gesehen(seite) = True
        überschrift.Text = item_name(seite)

        ' The first check hides the rating controls and writes the notice. The second check, just
        ' below, leaves before any content is written. Without that exit, the description line
        ' would overwrite the notice in beschreibung.
        If freischaltung.demo = True Then
            demo_item()
        End If

        If freischaltung.demo = True Then Exit Sub

        ' The description sits above the scale, and the three bew_ labels name the low, middle and
        ' high ends of the slider for this page.
        beschreibung.Text = "Möglichkeit die Reihenfolge der Arbeitsschritte und die Art und Weise der Ausführung einzelner Arbeitsschritte selbst zu bestimmen."
        bew_links.Text = "gering"
        bew_mitte.Text = "mittel"
        bew_rechts.Text = "hoch"

        ' The anchor texts on this page run longer, so each anchor label is made 120 high, and its
        ' example labels are moved down to y=430 and y=445 to sit below it. These sizes and
        ' positions stay on the shared controls, so a later page that does not set them shows its
        ' text at the same place.
        anker_links.Height = 120
        ' The run of spaces inside the text is part of the string and changes where the label
        ' wraps the hyphenated word.
        anker_links.Text = "Die Reihenfolge der Arbeits-   schritte und die Art und Weise der Ausführung einzelner Arbeitsschritte sind weitestgehend festgelegt."
        bsp_links.Location = New Point(53, 430)
        bsp_links.Text = "Beispiel"
        beisp_links.Location = New Point(53, 445)
        beisp_links.Text = "Einfache Montagetätigkeit am Fließband."
        ' Clears the optional second anchor ("oder" alternative) of this column so text left from
        ' an earlier page does not show through.
        oder_links.Text = ""
        anker_links_2.Text = ""
        bsp_links_2.Text = ""
        beisp_links_2.Text = ""

        anker_mitte.Height = 120
        anker_mitte.Text = "Die Reihenfolge der Arbeits-   schritte und die Art und Weise der Ausführung einzelner Arbeitsschritte können in einem begrenzten Rahmen selbst bestimmt werden."
        ' The columns sit at x=53, 300 and 550. The same x values recur on every page that moves
        ' its example labels.
        bsp_mitte.Location = New Point(300, 430)
        bsp_mitte.Text = "Beispiel"
        beisp_mitte.Location = New Point(300, 445)
        beisp_mitte.Text = "Koch in einem Restaurant."
        oder_mitte.Text = ""
        anker_mitte_2.Text = ""
        bsp_mitte_2.Text = ""
        beisp_mitte_2.Text = ""

        anker_rechts.Height = 120
        anker_rechts.Text = "Die Reihenfolge der Arbeits-   schritte ist weitestgehend frei wählbar und die Art und Weise der Ausführung einzelner Arbeitsschritte kann selbst bestimmt werden."
        bsp_rechts.Location = New Point(550, 430)
        ' The label becomes plural because this column lists several examples in one label.
        bsp_rechts.Text = "Beispiele"
        beisp_rechts.Location = New Point(550, 445)
        ' The padding spaces push each example onto its own line when the label wraps.
        beisp_rechts.Text = "Höhere Managementtätigkeit. Schriftstellerin.                    Künstler."
        oder_rechts.Text = ""
        anker_rechts_2.Text = ""
        bsp_rechts_2.Text = ""
        beisp_rechts_2.Text = ""
    End Sub


    ''' <summary>
    ''' Sets no heights or locations, so the anchor and example labels keep whatever size and
    ''' position the previously shown page left on them.
    ''' </summary>
    Private Sub seite_sechzehn()
        seite_gesehen(seite) = True
        überschrift.Text = item_name(seite)

        If freischaltung.demo = True Then
            demo_item()
        End If

        If freischaltung.demo = True Then Exit Sub

        beschreibung.Text = "z.B. Kunden, Patienten, Klienten, Schüler usw."
        bew_links.Text = "gering"
        bew_mitte.Text = "mittel"
        bew_rechts.Text = "hoch"

        ' Each anchor describes the level of the scale point above it. In every column the example
        ' label below it gives matching jobs.
        anker_links.Text = "In der Regel findet kein Umgang Kunden, Patienten, Klienten, Schüler usw. statt."
        bsp_links.Text = "Beispiel"
        ' The spaces between the two examples make the label wrap so that each job starts on a new
        ' line.
        beisp_links.Text = "Programmierer.                     Mitarbeiter am Fließband."
        oder_links.Text = ""
        anker_links_2.Text = ""
        bsp_links_2.Text = ""
        beisp_links_2.Text = ""

        anker_mitte.Text = "Gelegentlich findet ein Umgang Kunden, Patienten, Klienten, Schüler usw. statt."
        bsp_mitte.Text = "Beispiel"
        beisp_mitte.Text = "Steuerberaterin.                     Verkäufer im Autohaus."
        oder_mitte.Text = ""
        anker_mitte_2.Text = ""
        bsp_mitte_2.Text = ""
        beisp_mitte_2.Text = ""

        anker_rechts.Text = "Fast ununterbrochen findet ein Umgang Kunden, Patienten, Klienten, Schüler usw. statt."
        bsp_rechts.Text = "Beispiel"
        beisp_rechts.Text = "Lehrerin.                                    Pfleger."
        oder_rechts.Text = ""
        anker_rechts_2.Text = ""
        bsp_rechts_2.Text = ""
        beisp_rechts_2.Text = ""
    End Sub

    ''' <summary>
    ''' Has no demo check, so its content is written whatever freischaltung.demo holds.
    ''' </summary>
    Private Sub seite_siebzehn()
        seite_gesehen(seite) = True
        überschrift.Text = item_name(seite)

        ' The description, rating words and anchors are written in the same order as on the other
        ' pages, so only the strings differ.
        beschreibung.Text = "Menge der Informationen, die über die Sinne (z.B. Sehen, Hören, Tasten) von anderen Menschen oder Maschinen nahezu gleichzeitig aufgenommen werden muss."
        bew_links.Text = "wenig"
        bew_mitte.Text = "mittel"
        bew_rechts.Text = "viel"

        anker_links.Text = "In der Regel müssen nur wenige Informationen gleichzeitig aufgenommen werden."
        bsp_links.Text = "Beispiel"
        beisp_links.Text = "Einfache Verpackungstätigkeit."
        oder_links.Text = ""
        anker_links_2.Text = ""
        bsp_links_2.Text = ""
        beisp_links_2.Text = ""

        anker_mitte.Text = "Es müssen ständig mehrere Informationen gleichzeitig aufgenommen werden."
        bsp_mitte.Text = "Beispiel"
        beisp_mitte.Text = "Kontrolle von Produkten am laufenden Band."
        ' Fills the middle column's second slot: "oder" joins a second anchor with its own example
        ' under the first one. Within this file only this page and seite_dreiundzwanzig use these
        ' slots.
        oder_mitte.Text = "oder"
        anker_mitte_2.Text = "Es müssen ab und zu viele Informationen gleichzeitig aufgenommen werden."
        bsp_mitte_2.Text = "Beispiel"
        beisp_mitte_2.Text = "Tätigkeit in der Notaufnahme in einem Krankenhaus während der Nacht."

        anker_rechts.Text = "Fast ununterbrochen müssen viele Informationen gleichzeitig aufgenommen werden."
        bsp_rechts.Text = "Beispiel"
        ' The right-hand example holds two long examples, so the label is made 180 high. That
        ' height stays on the control for later pages.
        beisp_rechts.Height = 180
        beisp_rechts.Text = "Tätigkeit eines Linienbusfahrers, der ständig in einer Großstadt mit hohem Verkehrsaufkommen fährt. Börsenmaklerin, die häufig gleichzeitig mehrere Telefon-        gespräche führt und mehrere Bildschirme mit wechselnden Aktienkursen betrachtet."
        oder_rechts.Text = ""
        anker_rechts_2.Text = ""
        bsp_rechts_2.Text = ""
        beisp_rechts_2.Text = ""
    End Sub
    ''' <summary>
    ''' Like seite_siebzehn, this page has no demo check and always writes its content.
    ''' </summary>
    Private Sub seite_achtzehn()
        seite_gesehen(seite) = True
        überschrift.Text = item_name(seite)

        beschreibung.Text = "Erkennbarkeit der Informationen, die über die Sinne (z.B. Sehen, Hören, Tasten) von anderen Menschen oder Maschinen aufgenommen werden."
        bew_links.Text = "gut"
        bew_mitte.Text = "mittel"
        bew_rechts.Text = "schlecht"

        anker_links.Text = "In der Regel müssen nur gut erkennbare und deutliche Informationen aufgenommen werden."
        bsp_links.Text = "Beispiel"
        beisp_links.Text = "Ablesen von Gewichtsangaben bei der Qualitätskontrolle."
        oder_links.Text = ""
        anker_links_2.Text = ""
        bsp_links_2.Text = ""
        beisp_links_2.Text = ""

        ' The double space inside the text is part of the string and is shown as written.
        anker_mitte.Text = "Ab und zu  müssen schwer erkennbare oder undeutliche Informationen aufgenommen werden."
        bsp_mitte.Text = "Beispiel"
        beisp_mitte.Text = "Werkstücke sind auf Risse und Fehler zu prüfen."
        oder_mitte.Text = ""
        anker_mitte_2.Text = ""
        bsp_mitte_2.Text = ""
        beisp_mitte_2.Text = ""

        anker_rechts.Text = "Fast ununterbrochen müssen schwer erkennbare oder undeutliche Informationen aufgenommen werden."
        bsp_rechts.Text = "Beispiel"
        ' Set to 150 here, so the height of beisp_rechts depends on which of the pages 17 and 18
        ' was shown last, unless a page sets it itself.
        beisp_rechts.Height = 150
        beisp_rechts.Text = "Tätigkeit in der Qualitätskontrolle von Autolackierungen in einem Automobilwerk.            Betreuungstätigkeit von Menschen mit Behinderung, die ihre Bedürfnisse nicht eindeutig vermitteln können."
        oder_rechts.Text = ""
        anker_rechts_2.Text = ""
        bsp_rechts_2.Text = ""
        beisp_rechts_2.Text = ""
    End Sub
    ''' <summary>
    ''' Follows the same pattern as seite_fünfzehn: demo check, then content with enlarged anchors
    ''' and moved example labels.
    ''' </summary>
    Private Sub seite_neunzehn()
        seite_gesehen(seite) = True
        überschrift.Text = item_name(seite)
        If freischaltung.demo = True Then
            demo_item()
        End If

        If freischaltung.demo = True Then Exit Sub


        beschreibung.Text = "Sind bei der Aufgabenbearbeitung mehr Informationen vorhanden als zur Erledigung der Arbeitsaufgabe benötigt werden?"
        bew_links.Text = "wenig"
        bew_mitte.Text = "mittel"
        bew_rechts.Text = "viel"

        anker_links.Text = "In der Regel sind nur die Informationen vorhanden, die für die Aufgabe wichtig sind."
        ' The left column gets its example labels moved but its anchor height left unchanged,
        ' while the middle and right anchors are set to 120 below.
        bsp_links.Location = New Point(53, 430)
        bsp_links.Text = "Beispiel"
        beisp_links.Location = New Point(53, 445)
        beisp_links.Text = "Ablesen der Temperaturangabe in einem Kühlhaus."
        oder_links.Text = ""
        anker_links_2.Text = ""
        bsp_links_2.Text = ""
        beisp_links_2.Text = ""

        anker_mitte.Height = 120
        anker_mitte.Text = "Es werden nicht immer alle vorhandenen Informationen gebraucht. Es müssen die gerade wichtigen Informationen ausgewählt werden."
        bsp_mitte.Location = New Point(300, 430)
        bsp_mitte.Text = "Beispiel"
        beisp_mitte.Location = New Point(300, 445)
        beisp_mitte.Text = "Lokführerin auf freier Strecke."
        oder_mitte.Text = ""
        anker_mitte_2.Text = ""
        bsp_mitte_2.Text = ""
        beisp_mitte_2.Text = ""

        anker_rechts.Height = 120
        anker_rechts.Text = "Ständig sind viel mehr Informationen vorhanden als gebraucht werden. Daraus müssen die wichtigen Informationen ausgewählt werden."
        bsp_rechts.Location = New Point(550, 430)
        bsp_rechts.Text = "Beispiel"
        beisp_rechts.Location = New Point(550, 445)
        beisp_rechts.Text = "Tätigkeit eines Redakteurs, der ständig Recherchen im Internet durchführt.                           Tätigkeit im Kontrollraum eines Chemiewerkes."
        oder_rechts.Text = ""
        anker_rechts_2.Text = ""
        bsp_rechts_2.Text = ""
        beisp_rechts_2.Text = ""
    End Sub
    ''' <summary>
    ''' Sets no heights or positions, so the layout left by the previously shown page applies here
    ''' too.
    ''' </summary>
    Private Sub seite_zwanzig()
        seite_gesehen(seite) = True
        überschrift.Text = item_name(seite)
        If freischaltung.demo = True Then
            demo_item()
        End If

        If freischaltung.demo = True Then Exit Sub


        beschreibung.Text = "Anforderungen an das Gedächtnis bezogen auf Erinnern, Wiedererkennen oder Abrufen von Informationen."
        bew_links.Text = "wenig"
        bew_mitte.Text = "mittel"
        bew_rechts.Text = "viel"

        anker_links.Text = "In der Regel müssen wenige Informationen im Gedächtnis behalten und erinnert werden."
        bsp_links.Text = "Beispiel"
        ' The spaces after "Telefon-" control where the label breaks the hyphenated word.
        beisp_links.Text = "Durchstellen eines Telefon-         gesprächs zu einem Kollegen."
        oder_links.Text = ""
        anker_links_2.Text = ""
        bsp_links_2.Text = ""
        beisp_links_2.Text = ""

        anker_mitte.Text = "Es müssen ab und zu mehrere Informationen im Gedächtnis behalten und erinnert werden."
        bsp_mitte.Text = "Beispiel"
        beisp_mitte.Text = "Bedienung in einem Restaurant."
        oder_mitte.Text = ""
        anker_mitte_2.Text = ""
        bsp_mitte_2.Text = ""
        beisp_mitte_2.Text = ""

        anker_rechts.Text = "Es müssen ständig viele Informationen im Gedächtnis behalten und erinnert werden."
        bsp_rechts.Text = "Beispiel"
        beisp_rechts.Text = "Arbeit eines Lehrers.               Croupier im Spielcasino, der sich ständig die Einsätze sämtlicher Spieler am Roulettetisch merken muss."
        oder_rechts.Text = ""
        anker_rechts_2.Text = ""
        bsp_rechts_2.Text = ""
        beisp_rechts_2.Text = ""
    End Sub
    ''' <summary>
    ''' Enlarges all three anchors to 120 and moves every example label, the same as seite_fünfzehn,
    ''' because all three anchor texts are long.
    ''' </summary>
    Private Sub seite_einundzwanzig()
        seite_gesehen(seite) = True
        überschrift.Text = item_name(seite)
        If freischaltung.demo = True Then
            demo_item()
        End If

        If freischaltung.demo = True Then Exit Sub


        beschreibung.Text = "Notwendige Denkleistung zum Lösen von Problemen und Treffen von Entscheidungen."
        bew_links.Text = "gering"
        bew_mitte.Text = "mittel"
        bew_rechts.Text = "hoch"

        anker_links.Height = 120
        anker_links.Text = "Umfangreiches Denken ist nicht erforderlich. Es müssen einfache Entscheidungen getroffen werden. Probleme treten so gut wie nie auf."
        bsp_links.Location = New Point(53, 430)
        bsp_links.Text = "Beispiel"
        beisp_links.Location = New Point(53, 445)
        beisp_links.Text = "Verpacken von Teilen am Fließband."
        oder_links.Text = ""
        anker_links_2.Text = ""
        bsp_links_2.Text = ""
        beisp_links_2.Text = ""

        anker_mitte.Height = 120
        anker_mitte.Text = "Manchmal ist umfangreicheres Denken notwendig. Es müssen gelegentlich komplizierte Probleme gelöst oder Entscheidungen getroffen werden."
        bsp_mitte.Location = New Point(300, 430)
        bsp_mitte.Text = "Beispiel"
        beisp_mitte.Location = New Point(300, 445)
        beisp_mitte.Text = "Programmierung von Software nach bestimmten Vorgaben."
        oder_mitte.Text = ""
        anker_mitte_2.Text = ""
        bsp_mitte_2.Text = ""
        beisp_mitte_2.Text = ""

        anker_rechts.Height = 120
        anker_rechts.Text = "Es sind fast immer komplizierte Denkprozesse erforderlich. Es müssen ständig komplizierte Probleme gelöst und weit reichende Entscheidungen getroffen werden."
        bsp_rechts.Location = New Point(550, 430)
        bsp_rechts.Text = "Beispiel"
        beisp_rechts.Location = New Point(550, 445)
        beisp_rechts.Text = "Managementaufgaben in einem großen Betrieb.                  Fluglotse bei hohem Flugverkehr."
        oder_rechts.Text = ""
        anker_rechts_2.Text = ""
        bsp_rechts_2.Text = ""
        beisp_rechts_2.Text = ""
    End Sub
    ''' <summary>
    ''' The left example packs two examples into one label, separated by padding spaces so that each
    ''' wraps onto its own line.
    ''' </summary>
    Private Sub seite_zweiungzwanzig()
        seite_gesehen(seite) = True
        überschrift.Text = item_name(seite)
        If freischaltung.demo = True Then
            demo_item()
        End If

        If freischaltung.demo = True Then Exit Sub


        beschreibung.Text = "Menge an Informationen, die durch Sprechen oder Schreiben weitergegeben werden."
        bew_links.Text = "wenig"
        bew_mitte.Text = "mittel"
        bew_rechts.Text = "viel"

        anker_links.Text = "In der Regel werden wenige Informationen mündlich oder schriftlich weitergegeben."
        bsp_links.Text = "Beispiel"
        beisp_links.Text = "Überprüfen und Abhaken einer Bestellliste.                  Weiterleitung eines Telefon-       gespräches."
        oder_links.Text = ""
        anker_links_2.Text = ""
        bsp_links_2.Text = ""
        beisp_links_2.Text = ""

        anker_mitte.Text = "Es müssen häufiger mal Informationen mündlich oder schriftlich weitergegeben werden."
        bsp_mitte.Text = "Beispiel"
        beisp_mitte.Text = "Tätigkeit in einer Hotelrezeption."
        oder_mitte.Text = ""
        anker_mitte_2.Text = ""
        bsp_mitte_2.Text = ""
        beisp_mitte_2.Text = ""

        anker_rechts.Text = "Ständig müssen viele Informationen mündlich oder schriftlich weitergegeben werden."
        bsp_rechts.Text = "Beispiel"
        beisp_rechts.Text = "Arbeit einer Lehrerin. Kundenberatung im Call Center. Schreiben umfangreicher Protokolle."
        oder_rechts.Text = ""
        anker_rechts_2.Text = ""
        bsp_rechts_2.Text = ""
        beisp_rechts_2.Text = ""
    End Sub
    ''' <summary>
    ''' One of the pages that use the middle column's "oder" slot to give a second anchor for the
    ''' middle rating.
    ''' </summary>
    Private Sub seite_dreiundzwanzig()
        seite_gesehen(seite) = True
        überschrift.Text = item_name(seite)
        If freischaltung.demo = True Then
            demo_item()
        End If

        If freischaltung.demo = True Then Exit Sub


        beschreibung.Text = "Anforderungen an das Zusammenspiel von Auge, Hand, Finger."
        bew_links.Text = "gering"
        bew_mitte.Text = "mittel"
        bew_rechts.Text = "hoch"

        anker_links.Text = "In der Regel werden geringe Anforderungen an die Auge-Hand Koordination gestellt."
        bsp_links.Text = "Beispiel"
        beisp_links.Text = "Einlegen und Stanzen von groben Werkstücken.                       Einpacken von Waren im Einzelhandel."
        oder_links.Text = ""
        anker_links_2.Text = ""
        bsp_links_2.Text = ""
        beisp_links_2.Text = ""

        anker_mitte.Text = "Es werden ständig mittlere Anforderungen an die Auge-Hand Koordination gestellt"
        bsp_mitte.Text = "Beispiel"
        beisp_mitte.Text = "Zusammenbau eines PCs."
        ' The second anchor in the middle column describes the alternative way to reach the middle
        ' rating: high demands only now and then, not moderate demands all the time.
        oder_mitte.Text = "oder"
        anker_mitte_2.Text = "Ab und zu werden hohe Anforderungen an die Auge-Hand Koordination gestellt."
        bsp_mitte_2.Text = "Beispiel"
        beisp_mitte_2.Text = "Tätigkeit eines Hausarztes, der ab und zu kleinere Operationen selbst durchführt."

        anker_rechts.Text = "Es werden fast ununterbrochen hohe Anforderungen an die Auge-Hand Koordination gestellt."
        bsp_rechts.Text = "Beispiel"
        beisp_rechts.Text = "Tätigkeit einer Zahnärztin. Kranführer auf einer Großbaustelle."
        oder_rechts.Text = ""
        anker_rechts_2.Text = ""
        bsp_rechts_2.Text = ""
        beisp_rechts_2.Text = ""
    End Sub

    ''' <summary>
    ''' Public and without a demo check. It replaces the three-column rating layout with a yes/no
    ''' grid of environmental factors. Rating controls are hidden one by one and grid controls are
    ''' shown, so any page that follows must show the hidden controls again itself.
    ''' </summary>
    Public Sub seite_vierundzwanzig()
        seite_gesehen(seite) = True
        ' The slider is hidden because this page records its answers through the grid controls,
        ' not through MacTrackBar1.
        Button1.Show()
        MacTrackBar1.Hide()

        ' Moves and resizes kasten to 652 by 600 at (31, 93) so it frames the larger grid.
        kasten.Location = New Point(31, 93)
        kasten.Height = 600
        kasten.Width = 652
        kasten.Show()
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
        ' Shows eight groups, indices 0 to 7, the same count as the rows of umg_bel shown further
        ' down.
        For i As Integer = 0 To 7
            gruppe(i).Show()
        Next i

        überschrift.Text = item_name(seite)
        ' The description is the only text from the normal layout kept on this page. The controls
        ' hidden below it are the slider labels, boxes and anchor columns.
        beschreibung.Text = "Sind Sie bei Ihrer täglichen Arbeit folgenden Belastungsfaktoren ausgesetzt?"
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

        ' Shows all thirteen example labels, indices 0 to 12. Index 0 carries the
        ' protective-clothing example, 11 a hint and 12 a category label, so the indices do not
        ' follow the row order.
        For i As Integer = 0 To 12
            umg_bel_beisp_feld(i).Show()
        Next i

        ' Description labels run from 1 to 10, and index 0 is not touched here.
        For i As Integer = 1 To 10
            umg_bel_besch_feld(i).Show()
        Next i
        ' These three labels name the noise categories (office, other and mental work). They are
        ' raised in the z-order so controls they overlap do not cover them.
        umg_bel_besch_feld(6).BringToFront()
        umg_bel_besch_feld(7).BringToFront()
        umg_bel_beisp_feld(12).BringToFront()

        ' The two column headings are set to "nein" and "ja" at the end and are brought to the
        ' front, above the grid.
        For i As Integer = 0 To 1
            anteil_über(i).Show()
            anteil_über(i).BringToFront()
        Next i

        ' Shows an 8-by-2 block of answer controls, two per row, the same count as the two
        ' headings in anteil_über.
        For i As Integer = 0 To 7
            For j As Integer = 0 To 1
                umg_bel(i, j).Show()
            Next j
        Next i

        umg_bel_besch_feld(1).Text = "Hitze:"
        umg_bel_besch_feld(2).Text = "Kälte:"
        ' Slots 6 and 7 hold noise category names, not factors. Together with slot 12 they label
        ' the three noise thresholds in umg_bel_beisp_feld 5 to 7.
        umg_bel_besch_feld(3).Text = "Sehr hohe bzw. niedrige Luftfeuchtigkeit:"
        umg_bel_besch_feld(4).Text = "Zugluft:"
        umg_bel_besch_feld(5).Text = "Lärm:"
        umg_bel_besch_feld(6).Text = "einfache Bürotätigkeiten:"
        umg_bel_besch_feld(7).Text = "sonstige Tätigkeiten:"
        umg_bel_besch_feld(8).Text = "Schwingungen:"
        umg_bel_besch_feld(9).Text = "Gesundheitsschädliche Stoffe:"
        umg_bel_besch_feld(10).Text = "Besondere Schutzkleidung:"

        umg_bel_beisp_feld(1).Text = "extreme Temperaturen (z.B. am Hochofen)."
        umg_bel_beisp_feld(2).Text = "extreme Temperaturen (z.B. im Kühlhaus)."
        ' Humidity and draught get no example, so their example labels are cleared.
        umg_bel_beisp_feld(3).Text = ""
        umg_bel_beisp_feld(4).Text = ""
        ' Slots 5 to 7 give three rising noise thresholds. The hint in slot 11 tells the user to
        ' choose the one that fits the activity.
        umg_bel_beisp_feld(5).Text = "Lärmpegel höher als ein leisen Gesprächs?"
        umg_bel_beisp_feld(6).Text = "Lärmpegel höher als ein gut besuchtes Kaufhaus?"
        umg_bel_beisp_feld(7).Text = "Lärmpegel höher als eine stark befahrene Autobahn?"
        umg_bel_beisp_feld(8).Text = "z.B. Drucklufthammer betätigen / unzureichende Sitzfederung."
        umg_bel_beisp_feld(9).Text = "Auftreten von Stäuben / Dämpfen / Gasen im Arbeitsbereich."
        umg_bel_beisp_feld(10).Text = "(nicht gemeint sind: Helm, Ohrstöpsel, Gehörschutz usw.)"
        ' The example for protective clothing goes in slot 0, because slot 10 already holds the
        ' text saying which equipment is excluded.
        umg_bel_beisp_feld(0).Text = "z.B. Atemschutzgerät / Schutzanzug"
        ' Widened to 400 so the one-line hint fits without wrapping.
        umg_bel_beisp_feld(11).Width = 400
        umg_bel_beisp_feld(11).Text = "Entsprechenden Lärmpegel je nach Tätigkeit wählen!"
        umg_bel_beisp_feld(12).Text = "geistige Tätigkeiten:"

        anteil_über(0).Text = "nein"
        anteil_über(1).Text = "ja"
    End Sub

    ''' <summary>
    ''' When the program is already activated, an information box says so first. The box has only an
    ''' OK button, so the flow goes on to freischaltung_prüfen in either case.
    ''' </summary>
    Private Sub HilfeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HilfeToolStripMenuItem.Click
        If freischaltung.demo = False Then
            If MessageBox.Show("EBA 2 wurde bereits freigeschaltet.", "EBA 2 - Freischaltung", MessageBoxButtons.OK, MessageBoxIcon.Information) = DialogResult.Cancel Then Exit Sub
        End If

        freischaltung_prüfen()

    End Sub

    ''' <summary>
    ''' Reads the first line of the file "ebafreischaltung" in the user's Documents folder and
    ''' compares it with freischaltung.freischaltcode. A mismatch sets demo mode, adds a demo suffix
    ''' to the window titles and opens the activation dialog. A match clears demo mode. With no file
    ''' at all, the dialog opens and the demo flag is left as it was. was_tun_start runs at the end
    ''' in every case.
    ''' </summary>
    Private Sub freischaltung_prüfen()
        Me.Show()
        ' Two independent conditions each grey the screen, so when both hold, schirm_grau is
        ' called twice.
        If start = 0 Then
            schirm_grau()
        End If

        If was_tun.schliessen = 1 Then
            schirm_grau()
        End If

        Dim Dateiname As String = "ebafreischaltung"
        ' The existence check joins the path with "\" while the read uses Path.Combine, and both
        ' point to the same file in Documents.
        If System.IO.File.Exists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\" & "ebafreischaltung") Then

            Dim Datei As String = System.IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.MyDocuments, Dateiname)
            Dim lesen As New System.IO.StreamReader(Datei)
            ' Only the first line is used as the entered code. Anything after it in the file is
            ' ignored.
            Dim zeile_eins As String = lesen.ReadLine()
            freischaltung.eingabenr = zeile_eins
            lesen.Close()

            If freischaltung.eingabenr <> freischaltung.freischaltcode Then
                freischaltung.demo = True
                Me.Text = "EBA 2 - Beta-Version - Demo  - Einschätzung der Belastung am Arbeitsplatz"
                Auswertung.Text = "Auswertung - EBA 2 - beta - Demo"
                version.Text = "EBA 2 - beta - demo"
                ' ShowDialog blocks until the dialog closes, so BringToFront and clearing the
                ' entry field run only afterwards, and the next opening starts with an empty
                ' field.
                freischaltung.ShowDialog()
                freischaltung.BringToFront()
                freischaltung.eingabe.Text = ""
            Else : freischaltung.demo = False
            End If

        Else
            ' No file exists yet, so the dialog opens without any comparison and
            ' freischaltung.demo keeps its current value.
            freischaltung.ShowDialog()
            freischaltung.BringToFront()
        End If

        ' Runs after any modal dialog has closed, so it sees the demo flag as the dialog left it.
        was_tun_start()


    End Sub


    ''' <summary>
    ''' Stores the rating for the current page at index seite in Tabelle.ListBox1. Setting an item
    ''' by index throws ArgumentOutOfRangeException when seite is not smaller than the item count,
    ''' so the list must be filled beforehand. CInt rounds the Decimal to even: 2.5 gives 2 and 3.5
    ''' gives 4. bew_item_nr is set before the two color routines, which run in this order.
    ''' </summary>
    Private Sub MacTrackBar1_ValueChanged(ByVal sender As System.Object, ByVal value As Decimal) Handles MacTrackBar1.ValueChanged
        slider_value = MacTrackBar1.Value
        Tabelle.ListBox1.Items(seite) = slider_value
        bew_item_nr = CInt(slider_value)
        bew_farbe_festlegen()
        auswertung_farbe()

    End Sub


    ''' <summary>
    ''' Header fields live at fixed indices 33 to 37 of the same list as the per-page ratings, so
    ''' these indices must not equal any seite value, or a rating and a header field would overwrite
    ''' each other. Each keystroke replaces the whole entry.
    ''' </summary>
    Private Sub eingabe_firma_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eingabe_firma.TextChanged
        Tabelle.ListBox1.Items.Item(33) = eingabe_firma.Text
    End Sub
    Private Sub eingabe_abteilung_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eingabe_abteilung.TextChanged
        Tabelle.ListBox1.Items.Item(34) = eingabe_abteilung.Text
    End Sub
    Private Sub eingabe_arbeitsplatz_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eingabe_arbeitsplatz.TextChanged
        Tabelle.ListBox1.Items.Item(35) = eingabe_arbeitsplatz.Text
    End Sub
    Private Sub eingabe_beutreiler_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eingabe_beutreiler.TextChanged
        Tabelle.ListBox1.Items.Item(36) = eingabe_beutreiler.Text
    End Sub
    Private Sub eingabe_datum_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eingabe_datum.TextChanged
        Tabelle.ListBox1.Items.Item(37) = eingabe_datum.Text
    End Sub

    ''' <summary>
    ''' Public counterpart of demo_item. It hides the same slider, number and anchor controls and
    ''' clears the description, but it reports through a modal message box instead of a notice text.
    ''' </summary>
    Public Sub demo()
        MacTrackBar1.Hide()
        beschreibung.Text = ""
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
        ' The box has only an OK button and the method ends after it, so it returns once the user
        ' dismisses the box.
        If MessageBox.Show("EBA 2 wurde nicht freigeschaltet. Diese Funktion ist nur in der Vollversion anwendbar.", "EBA 2 - Demo", MessageBoxButtons.OK, MessageBoxIcon.Information) = DialogResult.OK Then Exit Sub
    End Sub
    ''' <summary>
    ''' Called by the page methods before they exit in demo mode. The controls it hides stay hidden,
    ''' because none of the page methods in this file shows them again.
    ''' </summary>
    Private Sub demo_item()
        MacTrackBar1.Hide()
        ' Cleared first and overwritten with the notice at the end, so the notice is the text that
        ' remains in beschreibung.
        beschreibung.Text = ""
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

        ' Written into the description label, not into a dialog, so the user sees the notice in
        ' place of the page's content without having to close anything.
        beschreibung.Text = "Dieses Merkmal steht in der Demoversion nicht zur Verfügung!"

    End Sub

End Class
