' Part of Form1 that keeps the rating radio buttons in step with the result displays, and holds
' fourteen page routines that fill one shared set of labels with a page's text.
' umg_bel_CheckedChanged scans the umg_bel grid of radio buttons for the eight items 24 to 31. For
' each checked option it writes a 1-based choice into Tabelle.ListBox1 and sets the color of an
' Auswertung bar and the width of an Auswertung field. Each seite_ routine marks the current page
' index seite as seen in seite_gesehen and sets the heading from item_name. It then writes the
' description, the three scale words, and up to two anchor and example blocks for each of the
' left, middle and right columns, clearing every slot it does not use. Eight of the page routines
' call demo_item and return early when freischaltung.demo is True.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The Handles list has twenty buttons, which is exactly the 8 + 6 + 6 cells of umg_bel scanned
    ''' below. The event fires for the button being cleared as well as for the one being set.
    ''' Because every call rescans all eight rows, the result after both events is the same. A row
    ''' with no checked button leaves its list entry, color and width as they were.
    ''' </summary>
    Private Sub umg_bel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton10.CheckedChanged, RadioButton11.CheckedChanged, RadioButton12.CheckedChanged, RadioButton13.CheckedChanged, RadioButton14.CheckedChanged, RadioButton15.CheckedChanged, RadioButton16.CheckedChanged, RadioButton17.CheckedChanged, RadioButton18.CheckedChanged, RadioButton19.CheckedChanged, RadioButton20.CheckedChanged, RadioButton21.CheckedChanged, RadioButton22.CheckedChanged, RadioButton23.CheckedChanged, RadioButton24.CheckedChanged, RadioButton25.CheckedChanged, RadioButton26.CheckedChanged, RadioButton27.CheckedChanged, RadioButton28.CheckedChanged, RadioButton29.CheckedChanged

        Dim u As Integer
        Dim o As Integer

        ' Nothing is written until page 24 has been shown. Before that the list entries and
        ' Auswertung controls keep whatever they already hold. After that, every change re-syncs
        ' all eight rows at once.
        If seite_gesehen(24) = True Then
            'Für die jeweiligen Items aus dem Array die Listbox füllen
            'Listbox bei Änderung ändern
            For u = 0 To 3
                ' Rows 0 to 3 are two-choice items. Column o = 0 is the first option and o = 1 is
                ' the second. Only these two columns of the row are read.
                For o = 0 To 1
                    ' Only the checked cell of a row writes. The list gets o + 1, so the stored
                    ' value is 1 or 2. Example: u = 2 with o = 1 checked sets ListBox1.Items(26)
                    ' to 2.
                    If umg_bel(u, o).Checked = True Then
                        Tabelle.ListBox1.Items(24 + u) = o + 1
                        ' The second option counts as the flagged case: red color and a 140-wide
                        ' field. The first option gives green and a 12-wide field. Items 24 to 27
                        ' therefore show either a long red bar or a short green one.
                        If o > 0 Then
                            umg_bel_item_farbe = Color.Red
                            Auswertung.feld(24 + u).Width = 140
                        Else
                            umg_bel_item_farbe = Color.Green
                            Auswertung.feld(24 + u).Width = 12
                        End If

                        ' The same offset of 24 links the list entry, the feld width and the
                        ' bew_felder color. A row change updates all three together, and
                        ' umg_bel_item_farbe only carries the color from the If to this line.
                        Auswertung.bew_felder(u + 24).BackColor = umg_bel_item_farbe
                    End If
                Next o
            Next u

            ' Row 4 has six options, so it is handled outside the loops with its own column range
            ' of 0 to 5. The result goes to list index 28.
            u = 4
            For o = 0 To 5
                If umg_bel(u, o).Checked = True Then
                    Tabelle.ListBox1.Items(24 + u) = o + 1
                    ' In this row the odd columns 1, 3 and 5 are red and wide, and the even
                    ' columns 0, 2 and 4 are green and narrow. Example: o = 3 checked sets
                    ' Items(28) to 4, colors bew_felder(28) red, and widens feld(28) to 140.
                    If (o = 1) Or (o = 3) Or (o = 5) Then
                        umg_bel_item_farbe = Color.Red
                        Auswertung.feld(24 + u).Width = 140
                    Else
                        umg_bel_item_farbe = Color.Green
                        Auswertung.feld(24 + u).Width = 12
                    End If
                    Auswertung.bew_felder(u + 24).BackColor = umg_bel_item_farbe
                End If
            Next o

            ' Rows 5 to 7 follow the same two-choice mapping as rows 0 to 3 and fill list indexes
            ' 29 to 31. Together the three blocks cover indexes 24 to 31 with no gap.
            For u = 5 To 7
                For o = 0 To 1
                    If umg_bel(u, o).Checked = True Then
                        Tabelle.ListBox1.Items(24 + u) = o + 1
                        If o > 0 Then
                            umg_bel_item_farbe = Color.Red
                            Auswertung.feld(24 + u).Width = 140
                        Else
                            umg_bel_item_farbe = Color.Green
                            Auswertung.feld(24 + u).Width = 12
                        End If
                        Auswertung.bew_felder(u + 24).BackColor = umg_bel_item_farbe
                    End If
                Next o
            Next u
        End If


    End Sub

    ''' <summary>
    ''' Page for whole-body movement. It has no demo check, so it is filled completely in demo mode
    ''' too. The left and right columns use one anchor block each. The middle column adds a second
    ''' block after "oder".
    ''' </summary>
    Private Sub seite_eins()
        ' Records the page index held in seite as visited. umg_bel_CheckedChanged reads the same
        ' array, at index 24, as its guard.
        seite_gesehen(seite) = True
        überschrift.Text = item_name(seite)
        beschreibung.Text = "Bewegen des ganzen Körpers bzw. Bewegungen großer Muskelgruppen. " & _
                            "(Oberkörper, Arme und Beine)."

        ' The three scale words head the left, middle and right columns. Later pages swap them for
        ' other pairs, such as gering and hoch, or selten and oft.
        bew_links.Text = "wenig"
        bew_mitte.Text = "mittel"
        bew_rechts.Text = "viel"

        anker_links.Text = "Man muss selten eine geringe Kraft einsetzen."
        bsp_links.Text = "Beispiel"
        beisp_links.Text = "Ab und zu leichtes Paket (2-3 kg) aus dem Lagerraum holen."
        ' The labels are shared by every page, so each slot this page does not use is set to "".
        ' Otherwise text written by the page shown before would stay visible.
        oder_links.Text = ""
        anker_links_2.Text = ""
        bsp_links_2.Text = ""
        beisp_links_2.Text = ""

        anker_mitte.Text = "Man muss fast ununterbrochen eine geringe Kraft einsetzen."
        bsp_mitte.Text = "Beispiel"
        beisp_mitte.Text = "Fast ununterbrochen leichte Pakete (2-3 kg) stapeln."
        ' The middle column is the only one here with a second anchor and example block.
        ' oder_mitte carries the joining word between the two blocks.
        oder_mitte.Text = "oder"
        anker_mitte_2.Text = "Man muss ab und zu eine große Kraft einsetzen."
        bsp_mitte_2.Text = "Beispiel"
        beisp_mitte_2.Text = "2-3 mal in einer Stunde einen schweren Fernseher ausliefern."

        anker_rechts.Text = "Man muss fast ununterbrochen größere Kräfte einsetzen."
        bsp_rechts.Text = "Beispiel"
        beisp_rechts.Text = "Fast ununterbrochenes Holzhacken."
        oder_rechts.Text = ""
        anker_rechts_2.Text = ""
        bsp_rechts_2.Text = ""
        beisp_rechts_2.Text = ""

    End Sub

    ''' <summary>
    ''' Repetitive movement page. Besides text, it moves the example labels of all three columns and
    ''' makes the right column's labels taller and lower so the long texts fit.
    ''' </summary>
    Private Sub seite_zwei()

        seite_gesehen(seite) = True
        überschrift.Text = item_name(seite)
        beschreibung.Text = "Ständiges Bewegen immer gleicher Muskelgruppen " & _
                            "(z.B. ein Arm, Hände, Finger, ein Fuß)."

        bew_links.Text = "wenig"
        bew_mitte.Text = "mittel"
        bew_rechts.Text = "viel"

        anker_links.Text = "Man muss die gleichen Muskeln ab und zu mit geringer " & _
                            "Kraft bewegen (egal wie schnell)."
        ' The Top values set here stay on these controls. The other routines in this file set only
        ' Text on them, so later pages keep these positions.
        bsp_links.Top = 380
        bsp_links.Text = "Beispiel"
        beisp_links.Top = 395
        ' The line continuation only splits the source. The label receives one joined string.
        beisp_links.Text = "Öffnen einer Einfahrtschranke per Knopfdruck durch " & _
                            "den Pförtner."
        oder_links.Text = ""
        anker_links_2.Text = ""
        bsp_links_2.Text = ""
        beisp_links_2.Text = ""

        anker_mitte.Text = "Man muss die gleichen Muskeln öfter mal schnell bewegen."
        bsp_mitte.Top = 380
        bsp_mitte.Text = "Beispiel"
        beisp_mitte.Top = 395
        beisp_mitte.Text = "Öfter mal Texte und Daten über Computertastatur eingeben."
        ' The middle column again has two blocks. The second describes forceful movement and the
        ' first fast movement, joined by "oder".
        oder_mitte.Text = "oder"
        anker_mitte_2.Text = "Man muss die gleichen Muskeln ab und zu mit Kraft " & _
                            "bewegen."
        bsp_mitte_2.Text = "Beispiel"
        beisp_mitte_2.Text = "Gelegentliche kraftaufwändige Fingertätigkeit bei " & _
                            "Montagearbeit."

        anker_rechts.Text = "Man muss die gleichen Muskeln ständig schnell bewegen."
        bsp_rechts.Top = 380
        bsp_rechts.Text = "Beispiel"
        beisp_rechts.Top = 395
        ' With Top at 395 and Height at 110, the right example ends at 505. That is why
        ' oder_rechts is placed at 510 and anker_rechts_2 at 525, just below it, so the second
        ' block does not overlap the four-sentence example.
        beisp_rechts.Height = 110
        beisp_rechts.Text = "Fast ununterbrochen viele Kleinteile vom schnell " & _
                            "laufenden Band nehmen und verpacken. Fast " & _
                            "ununterbrochene Eingabe von Texten und Daten über " & _
                            "Computertastatur."
        oder_rechts.Top = 510
        oder_rechts.Text = "oder"
        anker_rechts_2.Top = 525
        ' The taller anchor label leaves room for its sentence. Its example labels keep their
        ' earlier positions because only their Text is set.
        anker_rechts_2.Height = 65
        anker_rechts_2.Text = "Man muss ständig die gleichen Muskeln mit Kraft bewegen."
        bsp_rechts_2.Text = "Beispiel"
        beisp_rechts_2.Text = "Fast ununterbrochene kraftaufwändige Fingertätigkeit " & _
                            "bei Montagearbeit."

    End Sub

    ''' <summary>
    ''' Static holding page. The left column lists two examples under the caption "Beispiele". The
    ''' middle column has a second block joined by "oder".
    ''' </summary>
    Private Sub seite_drei()

        seite_gesehen(seite) = True
        überschrift.Text = item_name(seite)
        beschreibung.Text = "Länger als vier Sekunden einen Gegenstand halten " & _
                            "oder drücken, ohne dass sich die Arme bzw. Beine sichtbar bewegen."

        bew_links.Text = "wenig"
        bew_mitte.Text = "mittel"
        bew_rechts.Text = "viel"

        anker_links.Text = "Man muss ab und zu eine geringe Kraft einsetzen."
        bsp_links.Text = "Beispiele"
        ' The run of spaces is part of the displayed text. It pushes the second example further
        ' along the wrapped label, so changing the label width changes where that example starts.
        beisp_links.Text = "Gelegentlich leichten Gegenstand (bis 2 kg) halten.                   Gelegentliches " & _
                            "gedrückt halten eines Pedals mit dem Fuß."
        oder_links.Text = ""
        anker_links_2.Text = ""
        bsp_links_2.Text = ""
        beisp_links_2.Text = ""

        anker_mitte.Text = "Man muss oft eine geringe Kraft einsetzen."
        bsp_mitte.Text = "Beispiel"
        beisp_mitte.Text = "Häufig leichten Gegenstand (bis 2 kg) halten."
        oder_mitte.Text = "oder"
        ' This second middle block describes rare use of great force, in contrast to the first
        ' block's frequent light force. Both rate as middle.
        anker_mitte_2.Text = "Man muss ab und zu eine große Kraft einsetzen."
        bsp_mitte_2.Text = "Beispiel"
        beisp_mitte_2.Text = "Ab und zu Löcher in eine Betondecke bohren."

        anker_rechts.Text = "Man muss oft eine große Kraft einsetzen."
        bsp_rechts.Text = "Beispiel"
        beisp_rechts.Text = "Häufiges Halten von schweren Paketen (ab 5 kg)."
        oder_rechts.Text = ""
        anker_rechts_2.Text = ""
        bsp_rechts_2.Text = ""
        beisp_rechts_2.Text = ""

    End Sub

    ''' <summary>
    ''' Posture page, and the first page with the demo gate. In demo mode only the seen flag and the
    ''' heading are set before demo_item runs.
    ''' </summary>
    Private Sub seite_vier()

        seite_gesehen(seite) = True
        überschrift.Text = item_name(seite)

        ' demo_item runs first. The next line then leaves before the description and the columns
        ' are written, so the labels keep their earlier content unless demo_item changes them.
        If freischaltung.demo = True Then
            demo_item()
        End If
        ' Tests the same flag again, so the early exit happens directly after demo_item. Outside
        ' demo mode both tests are false and the page fills normally.
        If freischaltung.demo = True Then Exit Sub
        beschreibung.Text = "Abweichung von einer entspannten Körperhaltung."

        bew_links.Text = "wenig"
        bew_mitte.Text = "mittel"
        bew_rechts.Text = "viel"

        ' Left anchor: no deviation from a relaxed posture. The middle column offers two ways to
        ' reach a middle rating: occasional strong deviation, or constant slight deviation.
        anker_links.Text = "In der Regel ist keine Abweichung von einer entspannten " & _
                            "Körperhaltung erforderlich."
        bsp_links.Text = "Beispiel"
        beisp_links.Text = "Entspanntes Sitzen auf komfortablem Bürostuhl. " & _
                            "Verschiedene Sitzhaltungen (Vor- und Zurücklehnen) " & _
                            "können wie und wann man will eingenommen werden."
        oder_links.Text = ""
        anker_links_2.Text = ""
        bsp_links_2.Text = ""
        beisp_links_2.Text = ""

        anker_mitte.Text = "Es sind gelegentlich starke Abweichungen von einer " & _
                            "entspannten Körperhaltung erforderlich."
        bsp_mitte.Text = "Beispiel"
        beisp_mitte.Text = "Gelegentliches Einrichten von Maschinen in gebeugter " & _
                            "und verdrehter Haltung."
        oder_mitte.Text = "oder"
        anker_mitte_2.Text = "Es sind ständig eher geringe Abweichungen von einer " & _
                            "entspannten Körperhaltung erforderlich."
        bsp_mitte_2.Text = "Beispiel"
        beisp_mitte_2.Text = "Lang andauerndes Stehen im Verkauf. Lang andauerndes " & _
                            "nach vorne gebeugtes Sitzen bei einer Kontrolltätigkeit " & _
                            "am Band."

        ' The right anchor text ends with a space. The label shows it, but it has no other effect.
        anker_rechts.Text = "Es sind häufig starke Abweichungen von einer " & _
                            "entspannten Körperhaltung erforderlich. "
        bsp_rechts.Text = "Beispiel"
        beisp_rechts.Text = "Lang andauerndes gebeugtes Stehen, Knien, Hocken, " & _
                            "länger dauernde Montage über Kopf."
        oder_rechts.Text = ""
        anker_rechts_2.Text = ""
        bsp_rechts_2.Text = ""
        beisp_rechts_2.Text = ""

    End Sub

    ''' <summary>
    ''' Page on variety of posture and movement, with the same demo gate as seite_vier. It sits
    ''' between seite_vier and seite_sechs, which use the same gate.
    ''' </summary>
    Private Sub seite_fünf()

        seite_gesehen(seite) = True
        überschrift.Text = item_name(seite)

        If freischaltung.demo = True Then
            demo_item()
        End If
        If freischaltung.demo = True Then Exit Sub
        beschreibung.Text = "Abwechslung von Körperhaltungen und Bewegungen."


        bew_links.Text = "wenig"
        bew_mitte.Text = "mittel"
        bew_rechts.Text = "viel"

        anker_links.Text = "In der Regel gibt es so gut wie keine Abwechslung bei " & _
                            "den Bewegungen und Körperhaltungen."
        bsp_links.Text = "Beispiel"
        ' The spaces inside the string separate two examples in the displayed text, so the office
        ' example appears further along the wrapped label.
        beisp_links.Text = "Dauerhaft stehende Körperhaltung bei einfacher Arbeit " & _
                            "(immer gleiche Handgriffe) am Fließband.             Sitzende Bürotätigkeit."
        oder_links.Text = ""
        anker_links_2.Text = ""
        bsp_links_2.Text = ""
        beisp_links_2.Text = ""

        ' Both middle blocks describe a mixed case: variety in movements only, or variety in
        ' postures only. They are joined by "oder".
        anker_mitte.Text = "In der Regel gibt es viel Abwechslung bei den " & _
                            "Bewegungen, aber so gut wie keine Abwechslung bei den " & _
                            "Körperhaltungen."
        bsp_mitte.Text = "Beispiel"
        beisp_mitte.Text = "Stehende Verkaufstätigkeit in Bäckerei."
        oder_mitte.Text = "oder"
        anker_mitte_2.Text = "Es gibt so gut wie keine Abwechslung bei den " & _
                            "Bewegungen, aber viel Abwechslung bei den " & _
                            "Körperhaltungen."
        bsp_mitte_2.Text = "Beispiel"
        beisp_mitte_2.Text = "Kontrolltätigkeit in abwechselnd stehender und " & _
                            "sitzender Körperhaltung."

        anker_rechts.Text = "In der Regel gibt es viel Abwechslung bei den " & _
                            "Bewegungen und Körperhaltungen."
        bsp_rechts.Text = "Beispiel"
        beisp_rechts.Text = "Tätigkeiten eines Werkstattmeisters."
        oder_rechts.Text = ""
        anker_rechts_2.Text = ""
        bsp_rechts_2.Text = ""
        beisp_rechts_2.Text = ""

    End Sub

    ''' <summary>
    ''' Computer work page, gated for demo mode. Each column has a single block here, including the
    ''' middle one.
    ''' </summary>
    Private Sub seite_sechs()

        seite_gesehen(seite) = True
        überschrift.Text = item_name(seite)

        If freischaltung.demo = True Then
            demo_item()
        End If
        If freischaltung.demo = True Then Exit Sub
        beschreibung.Text = "Umfang der Arbeit mit dem Computer / Bildschirm."


        bew_links.Text = "wenig"
        bew_mitte.Text = "mittel"
        bew_rechts.Text = "viel"

        anker_links.Text = "In der Regel findet keine Arbeit am Computer / Bildschirm " & _
                            "statt."
        bsp_links.Text = "Beispiel"
        beisp_links.Text = "Arbeit am Fließband oder auf dem Bau."
        oder_links.Text = ""
        anker_links_2.Text = ""
        bsp_links_2.Text = ""
        beisp_links_2.Text = ""

        anker_mitte.Text = "In der Regel wird ungefähr die Hälfte der Arbeitszeit am " & _
                            "Computer / Bildschirm gearbeitet."
        bsp_mitte.Text = "Beispiel"
        beisp_mitte.Text = "Bürotätigkeit mit gelegentlicher Arbeit am Computer, " & _
                            "aber auch gelegentlichen Telefonaten bzw. " & _
                            "Kundengesprächen."
        ' Unlike the earlier pages, the middle column's "oder" and second block are cleared here
        ' too. That leaves only one middle anchor and example.
        oder_mitte.Text = ""
        anker_mitte_2.Text = ""
        bsp_mitte_2.Text = ""
        beisp_mitte_2.Text = ""

        anker_rechts.Text = "In der Regel wird fast ununterbrochen am Computer / " & _
                            "Bildschirm gearbeitet."
        bsp_rechts.Text = "Beispiel"
        ' The space run here plays the same role as in seite_drei: it places the second example
        ' further along the wrapped label.
        beisp_rechts.Text = "Überwachungstätigkeit am Bildschirm.                                 Arbeit als " & _
                            "Softwareentwickler/in."
        oder_rechts.Text = ""
        anker_rechts_2.Text = ""
        bsp_rechts_2.Text = ""
        beisp_rechts_2.Text = ""

    End Sub

    ''' <summary>
    ''' Page on the consequences of errors. No demo gate. The scale changes to gering, mittel and
    ''' hoch. The bsp labels hold the connector "und / oder" instead of an example caption.
    ''' </summary>
    Private Sub seite_sieben()

        seite_gesehen(seite) = True
        überschrift.Text = item_name(seite)
        beschreibung.Text = "Auswirkungen von Fehlern bzw. Nichterfüllung der " & _
                            "übertragenen Arbeitsaufgaben auf Arbeitsabläufe, " & _
                            "Sachwerte und Personen."

        ' The first page with this scale. Later pages set their own scale words, so the choice
        ' does not carry over.
        bew_links.Text = "gering"
        bew_mitte.Text = "mittel"
        bew_rechts.Text = "hoch"

        anker_links.Text = "Fehler bzw. Nichterfüllung der übertragenen Aufgabe führt " & _
                            "zu: 1. Verlängerung der eigenen Arbeitszeit"
        bsp_links.Text = "und / oder"
        ' A new 12-point regular font replaces the example label's font, so the second numbered
        ' consequence matches the anchor above it. Other routines here set only Text, so the font
        ' stays after leaving this page.
        beisp_links.Font = New Font("Microsoft Sans Serif", 12, _
                                    FontStyle.Regular, _
                                    GraphicsUnit.Point, 0)
        beisp_links.Text = "2. geringem wirtschaftlichen Schaden für das " & _
                            "Unternehmen ohne weitere Konsequenzen z.B. Produktion " & _
                            "von Ausschuss."
        oder_links.Text = ""
        anker_links_2.Text = ""
        bsp_links_2.Text = ""
        beisp_links_2.Text = ""

        anker_mitte.Text = "Fehler bzw. Nichterfüllung der übertragenen Aufgabe führt " & _
                            "zu: 1. Kundenunzufriedenheit"
        bsp_mitte.Text = "und / oder"
        ' The same font change on the middle example label, which here holds point 2 of a numbered
        ' list, not an example.
        beisp_mitte.Font = New Font("Microsoft Sans Serif", 12, _
                                    FontStyle.Regular, _
                                    GraphicsUnit.Point, 0)
        beisp_mitte.Text = "2. Lohnabzug / Abmahnung"
        ' In this column, oder_mitte holds "und /oder" and anker_mitte_2 holds point 3. The list
        ' runs through anker, beisp and anker_2, while bsp_mitte_2 and beisp_mitte_2 stay empty.
        oder_mitte.Text = "und /oder"
        anker_mitte_2.Text = "3. Störung der Arbeit anderer Mitarbeiter."
        bsp_mitte_2.Text = ""
        beisp_mitte_2.Text = ""

        anker_rechts.Text = "Fehler bzw. Nichterfüllung der übertragenen Aufgabe führt " & _
                            "zu: 1. schwerem wirtschaftlichen Schaden (mehr als 1000 " & _
                            "Euro) für das Unternehmen, z.B. an einer Maschine oder " & _
                            "einem hochwertigen Produkt"
        bsp_rechts.Text = "und / oder"
        ' The right column gets the same font change. Its two points use anker_rechts and
        ' beisp_rechts, with bsp_rechts as the connector.
        beisp_rechts.Font = New Font("Microsoft Sans Serif", 12, _
                                    FontStyle.Regular, _
                                    GraphicsUnit.Point, 0)
        beisp_rechts.Text = "2. Gefahr für die Sicherheit und Gesundheit anderer " & _
                            "Personen."
        oder_rechts.Text = ""
        anker_rechts_2.Text = ""
        bsp_rechts_2.Text = ""
        beisp_rechts_2.Text = ""

    End Sub

    ''' <summary>
    ''' Page on the breadth of requirements. No demo gate. Each column has one block. The example
    ''' labels are brought to the front.
    ''' </summary>
    Private Sub seite_acht()

        seite_gesehen(seite) = True
        überschrift.Text = item_name(seite)
        beschreibung.Text = "Als Anforderung wird das verstanden, was ein Mitarbeiter" & _
                            " können und wissen muss, um eine Aufgabe ausführen zu " & _
                            "können."

        bew_links.Text = "gering"
        bew_mitte.Text = "mittel"
        bew_rechts.Text = "hoch"

        anker_links.Text = "In der Regel liegen einseitige Anforderungen vor."
        bsp_links.Text = "Beispiele"
        ' The spaces place the second example further along the wrapped label. The long text
        ' likely overlaps nearby controls, which the BringToFront below deals with.
        beisp_links.Text = "Kontrolle einfacher Produkte am laufenden Band.                        Montage einfacher Bauteile. " & _
                            "Einfache Büroarbeit wie z.B. Post verteilen, kopieren, " & _
                            "Ablage."
        ' Raises the label in the z-order of its container. Where its longer text overlaps a
        ' neighbouring control, it is drawn on top.
        beisp_links.BringToFront()
        oder_links.Text = ""
        anker_links_2.Text = ""
        bsp_links_2.Text = ""
        beisp_links_2.Text = ""

        anker_mitte.Text = "In der Regel liegen mehrere verschiedenartige " & _
                            "Anforderungen vor."
        bsp_mitte.Text = "Beispiel"
        ' Space runs appear twice in this string. The second follows a hyphenated word, so the
        ' wrapped label places the rest of that word further along.
        beisp_mitte.Text = "Reparieren von Autos.                   Rechnungswesen und Buch-     führung " & _
                            "in einem kleineren Betrieb. Arbeit als Frisör " & _
                            "z.B. waschen, schneiden, färben."
        ' Same z-order step as for the left example, for the middle column's long text.
        beisp_mitte.BringToFront()
        oder_mitte.Text = ""
        anker_mitte_2.Text = ""
        bsp_mitte_2.Text = ""
        beisp_mitte_2.Text = ""

        anker_rechts.Text = "In der Regel liegen vielfältige Anforderungen vor."
        bsp_rechts.Text = "Beispiel"
        ' The space run after the hyphen places the rest of the split word further along the
        ' wrapped label. The text is one joined string.
        beisp_rechts.Text = "Tätigkeit eines Werkstattleiters, der die Arbeit seiner " & _
                            "Mitarbeiter einteilt und kontrolliert, die Urlaubs-         planung " & _
                            "macht, selbst an bestimmten Maschinen " & _
                            "mitarbeitet usw."
        oder_rechts.Text = ""
        anker_rechts_2.Text = ""
        bsp_rechts_2.Text = ""
        beisp_rechts_2.Text = ""

    End Sub

    ''' <summary>
    ''' Missing-information page, gated for demo mode. The bsp labels are cleared. The beisp labels
    ''' hold the consequence of each anchor instead of an example.
    ''' </summary>
    Private Sub seite_neun()

        seite_gesehen(seite) = True
        überschrift.Text = item_name(seite)

        If freischaltung.demo = True Then
            demo_item()
        End If
        If freischaltung.demo = True Then Exit Sub
        beschreibung.Text = "Mangel von benötigten Informationen und die sich " & _
            "daraus ergebenden Probleme für das Treffen von Entscheidungen und " & _
             "die Erfüllung der Arbeitsaufgabe"

        bew_links.Text = "gering"
        bew_mitte.Text = "mittel"
        bew_rechts.Text = "hoch"

        anker_links.Text = "Es sind immer alle notwendigen Informationen vorhanden " & _
                            "bzw. die Informationen, die fehlen, sind leicht zu " & _
                            "beschaffen."
        ' With bsp empty, the beisp text reads as a continuation of the anchor sentence above it.
        bsp_links.Text = ""
        beisp_links.Text = "Deswegen können alle notwendigen Entscheidungen getroffen " & _
                            "werden."
        oder_links.Text = ""
        anker_links_2.Text = ""
        bsp_links_2.Text = ""
        beisp_links_2.Text = ""

        anker_mitte.Text = "Manchmal fehlen notwendige Informationen und können nicht " & _
                            "rechtzeitig beschafft werden."
        bsp_mitte.Text = ""
        beisp_mitte.Text = "Notwendige Entscheidungen können deshalb nur mit " & _
                            "Unsicherheit getroffen werden. Die eigene Arbeit wird " & _
                            "dadurch gelegentlich beeinträchtigt."
        ' Only the middle consequence label is raised in the z-order. It is the longer text of the
        ' left and middle columns.
        beisp_mitte.BringToFront()
        oder_mitte.Text = ""
        anker_mitte_2.Text = ""
        bsp_mitte_2.Text = ""
        beisp_mitte_2.Text = ""

        anker_rechts.Text = "Häufig fehlen notwendige Informationen und können nicht " & _
                            "rechtzeitig beschafft werden."
        bsp_rechts.Text = ""
        beisp_rechts.Text = "Notwendige Entscheidungen können deshalb gar nicht oder " & _
                            "nur mit Unsicherheit getroffen werden. Die eigene " & _
                            "Arbeit wird dadurch häufig stark beeinträchtigt."
        oder_rechts.Text = ""
        anker_rechts_2.Text = ""
        bsp_rechts_2.Text = ""
        beisp_rechts_2.Text = ""

    End Sub

    ''' <summary>
    ''' Time-pressure page, gated for demo mode. Only the three anchors carry text. Every example,
    ''' connector and second block is cleared.
    ''' </summary>
    Private Sub seite_zehn()

        seite_gesehen(seite) = True
        überschrift.Text = item_name(seite)
        ' Same demo gate as the other gated pages. The blank lines inside the If do not change its
        ' behaviour.
        If freischaltung.demo = True Then

            demo_item()

        End If
        If freischaltung.demo = True Then Exit Sub
        beschreibung.Text = "Widerspruch zwischen der zur Verfügung stehenden " & _
            "Arbeitszeit und der geforderten Menge und/oder Qualität. Mit Qualität " & _
            "ist die ordentliche, korrekte Ausführung der Aufgabe gemeint."


        bew_links.Text = "gering"
        bew_mitte.Text = "mittel"
        bew_rechts.Text = "hoch"

        anker_links.Text = "Die Arbeitszeit reicht in der Regel aus, um die " & _
                            "geforderte Menge und/oder Qualität zu erreichen."
        ' Every slot except the anchor is cleared in all three columns. Any example text from an
        ' earlier page disappears.
        bsp_links.Text = ""
        beisp_links.Text = ""
        oder_links.Text = ""
        anker_links_2.Text = ""
        bsp_links_2.Text = ""
        beisp_links_2.Text = ""

        anker_mitte.Text = "Die Arbeitszeit reicht gelegentlich nicht aus, um die " & _
                            "geforderte Menge und/oder Qualität zu erreichen."
        bsp_mitte.Text = ""
        beisp_mitte.Text = ""
        oder_mitte.Text = ""
        anker_mitte_2.Text = ""
        bsp_mitte_2.Text = ""
        beisp_mitte_2.Text = ""

        anker_rechts.Text = "Die Arbeitszeit reicht häufig nicht aus, um die " & _
                            "geforderte Menge und/oder Qualität zu erreichen."
        bsp_rechts.Text = ""
        beisp_rechts.Text = ""
        oder_rechts.Text = ""
        anker_rechts_2.Text = ""
        bsp_rechts_2.Text = ""
        beisp_rechts_2.Text = ""

    End Sub

    ''' <summary>
    ''' Work-pace page. The order differs from the other gated pages: the demo check comes before
    ''' the heading is set. In demo mode the heading keeps its earlier text unless demo_item sets
    ''' it.
    ''' </summary>
    Private Sub seite_elf()

        seite_gesehen(seite) = True
        If freischaltung.demo = True Then
            demo_item()
        End If
        ' Because this exit comes before the heading line, the demo path skips the item_name
        ' lookup entirely. seite_gesehen is still set.
        If freischaltung.demo = True Then Exit Sub
        überschrift.Text = item_name(seite)
        beschreibung.Text = "Das normalerweise notwendige Arbeitstempo zur " & _
            "Erfüllung der Aufgabe."

        bew_links.Text = "gering"
        bew_mitte.Text = "mittel"
        bew_rechts.Text = "hoch"

        anker_links.Text = "Normalerweise ist ein eher geringes Arbeitstempo zur " & _
                            "Erfüllung der Aufgabe ausreichend."
        bsp_links.Text = "Beispiel"
        beisp_links.Text = "Nachtwächter im Museum."
        oder_links.Text = ""
        anker_links_2.Text = ""
        bsp_links_2.Text = ""
        beisp_links_2.Text = ""

        ' The middle column has two blocks, steady medium pace or occasional high pace, joined by
        ' "oder".
        anker_mitte.Text = "In der Regel ist ein mittleres Arbeitstempo zur Erfüllung " & _
                           "der Aufgabe notwendig."
        bsp_mitte.Text = "Beispiel"
        beisp_mitte.Text = "Reparieren von Autos."
        oder_mitte.Text = "oder"
        anker_mitte_2.Text = "Manchmal (aber nicht ständig) ist ein hohes " & _
                            "Arbeitstempo zur Erfüllung der Aufgabe notwendig."
        bsp_mitte_2.Text = "Beispiel"
        beisp_mitte_2.Text = "Kassierer in einem Supermarkt."

        anker_rechts.Text = "Es ist fast immer ein hohes Arbeitstempo zur Erfüllung " & _
                            "der Aufgabe notwendig."
        bsp_rechts.Text = "Beispiel"
        ' The space run after the hyphen places the rest of the split word further along the
        ' wrapped label.
        beisp_rechts.Text = "Tätigkeit eines Kochs in einem voll besetzten Restaurant " & _
                            "am Abend. Viele unterschiedliche Teller-         gerichte " & _
                            "müssen gleichzeitig fertig sein."
        oder_rechts.Text = ""
        anker_rechts_2.Text = ""
        bsp_rechts_2.Text = ""
        beisp_rechts_2.Text = ""

    End Sub

    ''' <summary>
    ''' Interruptions page, gated for demo mode. The scale words become selten, mittel and oft. Only
    ''' the anchors carry text.
    ''' </summary>
    Private Sub seite_zwölf()

        seite_gesehen(seite) = True
        überschrift.Text = item_name(seite)

        If freischaltung.demo = True Then
            demo_item()
        End If
        If freischaltung.demo = True Then Exit Sub
        beschreibung.Text = "Unterbrechungen oder Störungen der Arbeit durch " & _
           "Personen, technische Anlagen oder den Materialfluss und die sich daraus " & _
           "ergebenden Probleme."

        bew_links.Text = "selten"
        bew_mitte.Text = "mittel"
        bew_rechts.Text = "oft"

        anker_links.Text = "Bei der Arbeit kommt es selten zu Unterbrechungen / " & _
                            "Störungen. Probleme treten deshalb nicht auf."
        bsp_links.Text = ""
        beisp_links.Text = ""
        oder_links.Text = ""
        anker_links_2.Text = ""
        bsp_links_2.Text = ""
        beisp_links_2.Text = ""

        ' The middle and right anchors get a Height of 120 so their longer two-sentence texts fit.
        ' As with the other size changes, this stays on the controls after this page.
        anker_mitte.Height = 120
        anker_mitte.Text = "Bei der Arbeit kommt es gelegentlich zu Unterbrechungen / " & _
                            "Störungen. Es kommt dadurch manchmal zu Verzögerungen " & _
                            "und Fehlern."
        bsp_mitte.Text = ""
        beisp_mitte.Text = ""
        oder_mitte.Text = ""
        anker_mitte_2.Text = ""
        bsp_mitte_2.Text = ""
        beisp_mitte_2.Text = ""

        ' Matches the middle anchor's height, so both columns can show their full text.
        anker_rechts.Height = 120
        anker_rechts.Text = "Bei der Arbeit kommt es häufig zu Unterbrechungen / " & _
                            "Störungen. Es kommt dadurch immer wieder zu " & _
                            "Verzögerungen, Fehlern und Konflikten."
        bsp_rechts.Text = ""
        beisp_rechts.Text = ""
        oder_rechts.Text = ""
        anker_rechts_2.Text = ""
        bsp_rechts_2.Text = ""
        beisp_rechts_2.Text = ""

    End Sub

    ''' <summary>
    ''' Colleague-support page, gated for demo mode. Each column shows only an anchor, from no
    ''' support through occasional to full support.
    ''' </summary>
    Private Sub seite_dreizehn()

        seite_gesehen(seite) = True
        überschrift.Text = item_name(seite)

        If freischaltung.demo = True Then
            demo_item()
        End If
        If freischaltung.demo = True Then Exit Sub
        beschreibung.Text = "Unterstützung durch Kollegen bei arbeitsbedingten " & _
           "Problemen."

        bew_links.Text = "gering"
        bew_mitte.Text = "mittel"
        bew_rechts.Text = "hoch"

        anker_links.Text = "Bei arbeitsbedingten Problemen gibt es keine " & _
                            "Unterstützung von Kollegen."
        ' All non-anchor slots are cleared, as on seite_zehn and seite_zwölf.
        bsp_links.Text = ""
        beisp_links.Text = ""
        oder_links.Text = ""
        anker_links_2.Text = ""
        bsp_links_2.Text = ""
        beisp_links_2.Text = ""

        anker_mitte.Text = "Bei arbeitsbedingten Problemen gibt es manchmal die " & _
                            "Unterstützung von Kollegen."
        bsp_mitte.Text = ""
        beisp_mitte.Text = ""
        oder_mitte.Text = ""
        anker_mitte_2.Text = ""
        bsp_mitte_2.Text = ""
        beisp_mitte_2.Text = ""

        anker_rechts.Text = "Bei arbeitsbedingten Problemen gibt es immer die volle " & _
                            "Unterstützung von Kollegen."
        bsp_rechts.Text = ""
        beisp_rechts.Text = ""
        oder_rechts.Text = ""
        anker_rechts_2.Text = ""
        bsp_rechts_2.Text = ""
        beisp_rechts_2.Text = ""

    End Sub

    ''' <summary>
    ''' Supervisor-support page, gated for demo mode. It is laid out like seite_dreizehn, with an
    ''' anchor per column, the same scale and the same cleared slots.
    ''' </summary>
    Private Sub seite_vierzehn()

        seite_gesehen(seite) = True
        überschrift.Text = item_name(seite)

        If freischaltung.demo = True Then
            demo_item()
        End If
        If freischaltung.demo = True Then Exit Sub
        beschreibung.Text = "Unterstützung durch Vorgesetzte bei arbeitsbedingten " & _
           "Problemen."

        bew_links.Text = "gering"
        bew_mitte.Text = "mittel"
        bew_rechts.Text = "hoch"

        ' The anchor texts mirror seite_dreizehn, with supervisors in place of colleagues.
        anker_links.Text = "Bei arbeitsbedingten Problemen gibt es keine " & _
                            "Unterstützung von Vorgesetzten."
        bsp_links.Text = ""
        beisp_links.Text = ""
        oder_links.Text = ""
        anker_links_2.Text = ""
        bsp_links_2.Text = ""
        beisp_links_2.Text = ""

        anker_mitte.Text = "Bei arbeitsbedingten Problemen gibt es manchmal die " & _
                            "Unterstützung von Vorgesetzten."
        bsp_mitte.Text = ""
        beisp_mitte.Text = "."
        oder_mitte.Text = ""
        anker_mitte_2.Text = ""
        bsp_mitte_2.Text = ""
        beisp_mitte_2.Text = ""

        anker_rechts.Text = "Bei arbeitsbedingten Problemen gibt es immer die volle " & _
                            "Unterstützung von Vorgesetzten."
        bsp_rechts.Text = ""
        beisp_rechts.Text = ""
        oder_rechts.Text = ""
        anker_rechts_2.Text = ""
        bsp_rechts_2.Text = ""
        beisp_rechts_2.Text = ""

    End Sub

End Class
