''' <summary>
''' Builds a form of 35 rows spread over four panels (körperliche, emotionale, mentale, umgebung),
''' where each row pairs a right-aligned item name with a small square label to its right. The
''' constructor first fills item_name. It then picks a large or a compact layout from the height of
''' the primary screen's working area. Either branch runs two loops over indexes 1 to 35: one
''' creates the squares in feld and mirrors them into bew_felder, the other creates the text labels
''' in item_label. A row counter restarts at items 7, 17 and 24, so each panel's rows begin at its
''' own top, and each panel then gets a heading label placed behind its rows.
''' </summary>
Public Class Auswertung
    ''' <summary>
    ''' Indexed by item number: entry 0 holds the placeholder füller1 so that entries 1 to 35 line
    ''' up with the items, and those entries refer to the same Label objects as feld.
    ''' </summary>
    Public bew_felder(35) As Label
    Dim füller1 As New Label
    ''' <summary>
    ''' Texts for items 1 to 31 are set in the constructor, and entries 32 and 33 are set to empty
    ''' strings.
    ''' </summary>
    Public item_name(35) As String
    ''' <summary>
    ''' Has room for 331 labels; the constructor fills indexes 1 to 35.
    ''' </summary>
    Public feld(330) As Label
    ''' <summary>
    ''' Right-aligned text labels, one per item index, laid out in the second loop of each layout
    ''' branch.
    ''' </summary>
    Public item_label(35) As Label
    ''' <summary>
    ''' Heading labels, one per panel, configured at the end of either layout branch.
    ''' </summary>
    Public körperliche, emotionale, mentale, umgebung As New Label
    ''' <summary>
    ''' Read once, before the constructor body runs, from the primary screen's working area, which
    ''' excludes the taskbar. The constructor compares it with 800 to choose the layout.
    ''' </summary>
    Public screen_height As Integer = Screen.PrimaryScreen.WorkingArea.Height

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        item_name(1) = "Schwere Muskelarbeit"
        item_name(2) = "Einseitige Muskelarbeit"
        item_name(3) = "Haltearbeit"
        item_name(4) = "Haltungsarbeit"
        item_name(5) = "Körperliche Abwechslung"
        item_name(6) = "Computer-/Bildschirmarbeit"

        ' Items 7 to 16 belong to the emotionale section. The boundaries 7, 17 and 24 must match
        ' the counter resets and the panel ranges in both layout branches.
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

        ' Items 17 to 23 form the mentale section.
        item_name(17) = "Informationsaufnahme – Menge"
        item_name(18) = "Informationsaufnahme – Erkennbarkeit"
        item_name(19) = "Informationsaufnahme – Überangebot an Informationen"
        item_name(20) = "Informationsverarbeitung – Erinnern"
        item_name(21) = "Informationsverarbeitung – Komplexität"
        item_name(22) = "Informationsumsetzung – Sprechen und Schreiben"
        item_name(23) = "Informationsumsetzung – Auge-Hand Koordination"

        ' Items 24 onward go to the umgebung panel.
        item_name(24) = "Hitze"
        item_name(25) = "Kälte"
        item_name(26) = "Luftfeuchtigkeit"
        item_name(27) = "Zugluft"
        item_name(28) = "Lärm"
        item_name(29) = "Schwingungen"
        item_name(30) = "Gesundheitsschädliche Stoffe"
        item_name(31) = "Besondere Schutzkleidung"

        ' Rows 32 and 33 keep visible text labels with empty text, while their squares are hidden.
        item_name(32) = ""
        item_name(33) = ""

        ' Fills index 0 so that no entry of bew_felder below 36 is Nothing after construction.
        bew_felder(0) = füller1


        ' A working area taller than 800 pixels gets 20-pixel rows, 10-pixel squares and a
        ' 10-point font. Anything else gets the compact branch, with 15-pixel rows, 8-pixel
        ' squares, a 9-point font and fixed panel sizes.
        If screen_height > 800 Then
            Dim labeli As Integer = 1
            Dim offset As Integer = 0 'offset
            Dim i As Integer = 1

            For i = 1 To 35
                Dim abschnitt_nummer As Integer = 0 'Abschnitte nummerieren
                ' labeli counts rows within one section. Resetting it at each section's first item
                ' starts that panel's rows at the top, whatever count the previous section
                ' reached.
                If i = 7 Then
                    labeli = 1
                End If
                If i = 17 Then
                    labeli = 1
                End If
                If i = 24 Then
                    labeli = 1
                End If

                feld(i) = New Label()
                feld(i).Name = "bew_" & i
                feld(i).Width = 10
                feld(i).Height = 10
                ' Squares sit at x 405, just right of the text labels (x 20 to 395). With y = 6 +
                ' labeli*20, a section's first square lands at 26, and item 35, the 12th umgebung
                ' row, lands at 246.
                feld(i).Location = New Point(405, 6 + labeli * 20 + abschnitt_nummer)
                feld(i).BorderStyle = BorderStyle.None

                labeli = labeli + 1

                ' Uses the same index ranges as the resets above: 1–6, 7–16, 17–23 and 24 upward.
                If i > 0 And i < 7 Then
                    körperliche_panel.Controls.Add(feld(i))
                ElseIf i > 6 And i < 17 Then
                    emotionale_panel.Controls.Add(feld(i))
                ElseIf i > 16 And i < 24 Then
                    mentale_panel.Controls.Add(feld(i))
                ElseIf i > 23 Then
                    umgebung_panel.Controls.Add(feld(i))
                End If

                ' Stores the same Label reference, not a copy, so a property changed through
                ' bew_felder shows on the control in feld.
                bew_felder(i) = feld(i)
                bew_felder(i).BringToFront()

                ' Squares 32 to 35 are created and placed like the others but hidden, so only rows
                ' 1 to 31 show a square.
                If i > 31 Then feld(i).Hide() 'füller

            Next

            'Labeli sorgt für Aufteilung der Label pro Zeile, i geht alle Abschnitte duch
            'Offset sorgt dafür, dass alle Elemente ins Panel passen, auch die Haupt-Label
            labeli = 1

            ' The reset to 1 just before this loop is needed because the loop only resets at 7, 17
            ' and 24. Without it, item 1 would continue from 13, the value the first loop left
            ' behind after item 35.
            For i = 1 To 35
                offset = 0
                If i = 7 Then
                    labeli = 1
                End If
                If i = 17 Then
                    labeli = 1
                End If
                If i = 24 Then
                    labeli = 1
                End If

                item_label(i) = New Label()
                item_label(i).Name = "item_" & i
                item_label(i).TextAlign = System.Drawing.ContentAlignment.TopRight
                item_label(i).Font = New System.Drawing.Font("Microsoft Sans Serif", 10, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                item_label(i).Text = item_name(i)
                item_label(i).Width = 375
                item_label(i).Height = 25
                item_label(i).BackColor = Color.Transparent
                ' With y = 22 + (labeli-1)*20, a section's first text row sits at 22, four pixels
                ' above its square at 26. At height 25, each label reaches five pixels into the
                ' next row.
                item_label(i).Location = New Point(20, offset + 22 + ((labeli - 1) * 20))
                labeli = labeli + 1

                If i > 0 And i < 7 Then
                    körperliche_panel.Controls.Add(item_label(i))
                ElseIf i > 6 And i < 17 Then
                    emotionale_panel.Controls.Add(item_label(i))
                ElseIf i > 16 And i < 24 Then
                    mentale_panel.Controls.Add(item_label(i))
                ElseIf i > 23 Then
                    umgebung_panel.Controls.Add(item_label(i))
                End If

                item_label(i).BringToFront()

                ' Hides text labels 34 and 35.
                If i > 33 Then
                    item_label(i).Hide()
                End If

            Next

            ' Added to the form itself, not to a panel, as a one-pixel-high label at y 770, placed
            ' at the back of the form's z-order.
            Dim füller As New Label()
            füller.Height = 1
            füller.Location = New Point(150, 770)
            füller.BorderStyle = BorderStyle.None
            Me.Controls.Add(füller)
            füller.SendToBack()

            'körperliche, emotionale, mentale, umgebung Label (Überschriften)
            körperliche.Height = 20
            ' The heading spans x 212 to 563. TopRight alignment with 25 pixels of right padding
            ' ends its text at x 538.
            körperliche.Width = 351
            körperliche.Padding = New Padding(0, 1, 25, 0)
            körperliche.Location = New Point(212, 3)
            körperliche.AutoSize = False
            körperliche.Text = "Körperliche Belastung"
            körperliche.BorderStyle = BorderStyle.None
            körperliche.TextAlign = System.Drawing.ContentAlignment.TopRight
            körperliche.BackColor = Color.Transparent
            körperliche_panel.Controls.Add(körperliche)
            ' At y 3 and 20 high, the heading reaches y 23 and overlaps the first item label,
            ' which starts at 22. Sending it to the back lets the item label draw over that strip.
            körperliche.SendToBack()


            ' Same geometry as the körperliche heading, repeated for the other two headings too;
            ' only the text and the target panel differ.
            emotionale.Height = 20
            emotionale.Width = 351
            emotionale.Padding = New Padding(0, 1, 25, 0)
            emotionale.Location = New Point(212, 3)
            emotionale.AutoSize = False
            emotionale.Text = "Emotionale Belastung"
            emotionale.BorderStyle = BorderStyle.None
            emotionale.TextAlign = System.Drawing.ContentAlignment.TopRight
            emotionale.BackColor = Color.Transparent
            emotionale_panel.Controls.Add(emotionale)
            emotionale.SendToBack()

            mentale.Height = 20
            mentale.Width = 351
            mentale.Padding = New Padding(0, 1, 25, 0)
            mentale.Location = New Point(212, 3)
            mentale.AutoSize = False
            mentale.Text = "Mentale Belastung"
            mentale.BorderStyle = BorderStyle.None
            mentale.TextAlign = System.Drawing.ContentAlignment.TopRight
            mentale.BackColor = Color.Transparent
            mentale_panel.Controls.Add(mentale)
            mentale.SendToBack()

            umgebung.Height = 20
            umgebung.Width = 351
            umgebung.Padding = New Padding(0, 1, 25, 0)
            umgebung.Location = New Point(212, 3)
            umgebung.AutoSize = False
            umgebung.Text = "Belastende Umgebungsbedingungen"
            umgebung.BorderStyle = BorderStyle.None
            umgebung.TextAlign = System.Drawing.ContentAlignment.TopRight
            umgebung.BackColor = Color.Transparent
            umgebung_panel.Controls.Add(umgebung)
            umgebung.SendToBack()


        Else 'Kleine Version
            ' InitializeComponent has already run, so these fixed sizes replace the designer
            ' values. The panels are restacked with emotionale at 168, mentale at 345 and umgebung
            ' at 477.
            Me.Height = 667
            körperliche_panel.Height = 117
            emotionale_panel.Top = 168
            emotionale_panel.Height = 178
            mentale_panel.Top = 345
            mentale_panel.Height = 133
            umgebung_panel.Top = 477
            ' Holds the compact umgebung rows: item 31, its 8th row, has its square at y 132 and
            ' its text at 127.
            umgebung_panel.Height = 148

            Dim labeli As Integer = 1
            Dim offset As Integer = 0 'offset
            Dim i As Integer = 1

            For i = 1 To 35
                Dim abschnitt_nummer As Integer = 0 'Abschnitte nummerieren
                If i = 7 Then
                    labeli = 1
                End If
                If i = 17 Then
                    labeli = 1
                End If
                If i = 24 Then
                    labeli = 1
                End If

                feld(i) = New Label()
                feld(i).Name = "bew_" & i
                feld(i).Width = 8
                feld(i).Height = 8
                ' With y = 12 + labeli*15, a section's first square sits at 27, five pixels below
                ' its text row at 22.
                feld(i).Location = New Point(405, 12 + labeli * 15 + abschnitt_nummer)
                feld(i).BorderStyle = BorderStyle.None

                labeli = labeli + 1

                If i > 0 And i < 7 Then
                    körperliche_panel.Controls.Add(feld(i))
                ElseIf i > 6 And i < 17 Then
                    emotionale_panel.Controls.Add(feld(i))
                ElseIf i > 16 And i < 24 Then
                    mentale_panel.Controls.Add(feld(i))
                ElseIf i > 23 Then
                    umgebung_panel.Controls.Add(feld(i))
                End If

                bew_felder(i) = feld(i)
                bew_felder(i).BringToFront()

                If i > 31 Then feld(i).Hide() 'füller

            Next

            'Labeli sorgt für Aufteilung der Label pro Zeile, i geht alle Abschnitte duch
            'Offset sorgt dafür, dass alle Elemente ins Panel passen, auch die Haupt-Label
            labeli = 1

            For i = 1 To 35
                offset = 0
                If i = 7 Then
                    labeli = 1
                End If
                If i = 17 Then
                    labeli = 1
                End If
                If i = 24 Then
                    labeli = 1
                End If

                item_label(i) = New Label()
                item_label(i).Name = "item_" & i
                item_label(i).TextAlign = System.Drawing.ContentAlignment.TopRight
                ' 9 points instead of 10, paired with 15-pixel rows. Labels stay 25 high, so each
                ' one spans ten pixels into the next row's band.
                item_label(i).Font = New System.Drawing.Font("Microsoft Sans Serif", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                item_label(i).Text = item_name(i)
                item_label(i).Width = 375
                item_label(i).Height = 25
                item_label(i).BackColor = Color.Transparent
                ' Same row counting as the large layout, scaled to 15 pixels: item 16, the 10th
                ' emotionale row, gets y 22 + 9*15 = 157.
                item_label(i).Location = New Point(20, offset + 22 + ((labeli - 1) * 15))
                labeli = labeli + 1

                If i > 0 And i < 7 Then
                    körperliche_panel.Controls.Add(item_label(i))
                ElseIf i > 6 And i < 17 Then
                    emotionale_panel.Controls.Add(item_label(i))
                ElseIf i > 16 And i < 24 Then
                    mentale_panel.Controls.Add(item_label(i))
                ElseIf i > 23 Then
                    umgebung_panel.Controls.Add(item_label(i))
                End If

                item_label(i).BringToFront()

                If i > 33 Then
                    item_label(i).Hide()
                End If

            Next
            Dim füller As New Label()
            füller.Height = 1
            ' Placed at y 628, inside the compact form height of 667, where the large layout uses
            ' 770.
            füller.Location = New Point(150, 628)
            füller.BorderStyle = BorderStyle.None
            Me.Controls.Add(füller)

            füller.SendToBack()

            'körperliche, emotionale, mentale, umgebung Label (Überschriften)
            körperliche.Height = 20
            ' The headings match the large layout exactly; only the panels under them have been
            ' resized.
            körperliche.Width = 351
            körperliche.Padding = New Padding(0, 1, 25, 0)
            körperliche.Location = New Point(212, 3)
            körperliche.AutoSize = False
            körperliche.Text = "Körperliche Belastung"
            körperliche.BorderStyle = BorderStyle.None
            körperliche.TextAlign = System.Drawing.ContentAlignment.TopRight
            körperliche.BackColor = Color.Transparent
            körperliche_panel.Controls.Add(körperliche)
            körperliche.SendToBack()


            emotionale.Height = 20
            emotionale.Width = 351
            emotionale.Padding = New Padding(0, 1, 25, 0)
            emotionale.Location = New Point(212, 3)
            emotionale.AutoSize = False
            emotionale.Text = "Emotionale Belastung"
            emotionale.BorderStyle = BorderStyle.None
            emotionale.TextAlign = System.Drawing.ContentAlignment.TopRight
            emotionale.BackColor = Color.Transparent
            emotionale_panel.Controls.Add(emotionale)
            emotionale.SendToBack()

            mentale.Height = 20
            mentale.Width = 351
            mentale.Padding = New Padding(0, 1, 25, 0)
            mentale.Location = New Point(212, 3)
            mentale.AutoSize = False
            mentale.Text = "Mentale Belastung"
            mentale.BorderStyle = BorderStyle.None
            mentale.TextAlign = System.Drawing.ContentAlignment.TopRight
            mentale.BackColor = Color.Transparent
            mentale_panel.Controls.Add(mentale)
            mentale.SendToBack()

            ' The umgebung heading ends at y 23, above the compact panel's first square at 27.
            umgebung.Height = 20
            umgebung.Width = 351
            umgebung.Padding = New Padding(0, 1, 25, 0)
            umgebung.Location = New Point(212, 3)
            umgebung.AutoSize = False
            umgebung.Text = "Belastende Umgebungsbedingungen"
            umgebung.BorderStyle = BorderStyle.None
            umgebung.TextAlign = System.Drawing.ContentAlignment.TopRight
            umgebung.BackColor = Color.Transparent
            umgebung_panel.Controls.Add(umgebung)
            umgebung.SendToBack()


        End If

    End Sub
End Class
