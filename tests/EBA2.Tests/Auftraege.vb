Imports Microsoft.VisualBasic.FileIO

''' <summary>
''' One short test for each job of the program, each started as the user starts it: behind the
''' activation dialog, in demo mode.
''' </summary>
Public Class Auftraege

    ''' <summary>
    ''' Deleting this file at the start of a test makes that start look like a first run. Answering
    ''' the activation dialog with the demo choice then leaves "0" in the file, as the next test
    ''' shows.
    ''' </summary>
    Private ReadOnly freischaltdatei As String = IO.Path.Combine(SpecialDirectories.MyDocuments, "ebafreischaltung")

    <Test>
    Public Sub Start_MyApplicationErzeugtForm1MitFreischaltungDarueber()
        Dim haupt = Starte()
        Assert.That(haupt, [Is].SameAs(Formulare.Form1))
        Assert.That(haupt.Visible, [Is].True)
        ' Each recorded entry is a dialog's title, a colon and its text, so a form dialog with no
        ' message ends in ": ". The order is the activation dialog, the demo notice, then the
        ' startup choice that was_tun_start shows modally on the form's first call.
        Assert.That(StartDialoge, [Is].EqualTo({"Freischaltung von EBA 2: ", DemoStart, "Willkommen bei EBA 2 - Beta-Version: "}))
    End Sub

    <Test>
    Public Sub Freischaltung_DemoSchreibtDateiUndNaechsterStartFragtWieder()
        IO.File.Delete(freischaltdatei)
        Starte()
        Assert.That(IO.File.ReadAllText(freischaltdatei).Trim(), [Is].EqualTo("0"))
        ' The next start reads the file: no valid code, so the dialog opens again in demo mode.
        Dim f = Starte()
        Assert.That(StartDialoge, Has.Member(DemoStart))
        Assert.That(f.version.Text, [Is].EqualTo("EBA 2 - beta - demo"))
        ' The menu "Freischaltung" opens it once more.
        Antworte("Demo-Version", "OK")
        ' The two queued answers are used up here, one by the reopened activation dialog and one
        ' by its demo notice, which is why Dialoge() lists exactly those two.
        f.HilfeToolStripMenuItem.PerformClick()
        Assert.That(Dialoge(), [Is].EqualTo({"Freischaltung von EBA 2: ", DemoStart}))
        Assert.That(Formulare.freischaltung.demo, [Is].True)
    End Sub

    <Test>
    Public Sub Startauswahl_NeuOeffnenSchliessen()
        Dim f = Starte()
        Assert.That(f.Button2.Text, [Is].EqualTo("Start"))
        Assert.That(f.eingabe_firma.Visible, [Is].True)
        ' These answers pick demo, confirm it, choose opening a file in the startup dialog and
        ' confirm. was_tun.oeffnen is then 1, so was_tun_start calls open(), and in demo mode that
        ' ends with the demo notice.
        Starte("Demo-Version", "OK", "Eine bestehende EBA 2 Datei öffnen", "OK")
        Assert.That(StartDialoge.Last(), [Is].EqualTo(DemoHinweis))
        ' Choosing to close leaves was_tun.schliessen at 1, so was_tun_start skips start_ansicht
        ' and the grey screen from schirm_grau stays.
        f = Starte("Demo-Version", "OK", "Dieses Fenster schließen")
        Assert.That(f.BackColor, [Is].EqualTo(Color.Gray))
        Assert.That(f.eingabe_firma.Visible, [Is].False)
    End Sub

    <Test>
    Public Sub Projektdaten_InTabelleUndAuswertungskopf()
        Dim f = Starte()
        f.eingabe_firma.Text = "Muster GmbH"
        f.eingabe_abteilung.Text = "Lager"
        f.eingabe_arbeitsplatz.Text = "Kommissionierung"
        f.eingabe_beutreiler.Text = "A. Muster"
        f.eingabe_datum.Text = "01.12.2026"
        ' Entries 33 to 37 follow the five header fields in this order: company, department,
        ' workplace, rater, date. Entry 37 is the same slot that the reset in r_kreuz_Click fills
        ' with the date text.
        Assert.That(Enumerable.Range(33, 5).Select(Function(i) Eintrag(i)), [Is].EqualTo({"Muster GmbH", "Lager", "Kommissionierung", "A. Muster", "01.12.2026"}))
        f.AuswertungToolStripMenuItem.PerformClick()
        Dim a = Formulare.Auswertung
        Assert.That({a.ausw_firma.Text, a.ausw_abteilung.Text, a.ausw_arbeitsplatz.Text, a.ausw_beurteiler.Text, a.ausw_datum.Text}, [Is].EqualTo({"Muster GmbH", "Lager", "Kommissionierung", "A. Muster", "01.12.2026"}))
    End Sub

    <Test>
    Public Sub Navigation_WeiterZurueckRadMenueUndStartseite()
        Dim f = Starte()
        f.Button2.PerformClick()
        Assert.That(f.seite, [Is].EqualTo(1))
        Assert.That(f.überschrift.Text, [Is].EqualTo("Schwere Muskelarbeit"))
        Assert.That(f.Kategorie.Text, [Is].EqualTo("Körperliche Belastung"))
        Assert.That(f.anker_links.Text, [Is].EqualTo("Man muss selten eine geringe Kraft einsetzen."))
        Assert.That(f.Button2.Text, [Is].EqualTo("weiter"))
        f.Button1.PerformClick()
        Assert.That(f.seite, [Is].EqualTo(0))
        Assert.That(f.Button2.Text, [Is].EqualTo("Start"))
        ' -120 is one wheel notch towards the user, and it moves one page forward, from 0 to 1.
        Rad(f, -120)
        Assert.That(f.seite, [Is].EqualTo(1))
        ' The menu "Merkmale" leads to the start page, the 23 items and the environmental factors, in order.
        Dim einträge As New List(Of ToolStripMenuItem)
        For Each m As ToolStripItem In f.KategorienToolStripMenuItem.DropDownItems
            Dim gruppe = TryCast(m, ToolStripMenuItem)
            If gruppe Is Nothing OrElse gruppe Is f.AuswertungToolStripMenuItem Then Continue For
            ' Separators and the evaluation item are skipped. A group without sub-items counts as
            ' one entry, and otherwise each of its sub-items counts.
            If gruppe.DropDownItems.Count = 0 Then einträge.Add(gruppe) Else einträge.AddRange(gruppe.DropDownItems.OfType(Of ToolStripMenuItem)())
        Next
        Assert.That(einträge.Count, [Is].EqualTo(25))
        For i = 0 To 24
            einträge(i).PerformClick()
            ' The i-th collected entry must lead to page i, so the menu order has to match the
            ' page numbering 0 to 24.
            Assert.That(f.seite, [Is].EqualTo(i), einträge(i).Text)
        Next
        Assert.That(f.Kategorie.Text, [Is].EqualTo("Belastende Umgebungsbedingungen"))
        f.ToolStripButtonStartseite.PerformClick()
        Assert.That(f.seite, [Is].EqualTo(0))
        Assert.That(f.eingabe_firma.Visible, [Is].True)
    End Sub

    <Test>
    Public Sub Bewertung_SchiebereglerSpeichertWertUndBalken()
        Dim f = Starte()
        f.Button2.PerformClick()
        f.MacTrackBar1.Value = 60
        Assert.That(Eintrag(1), [Is].EqualTo(60D))
        ' The widths asserted in this class fit 1.6 × value − 3. For example, 60 gives 96 − 3 =
        ' 93, and 80 gives 128 − 3 = 125.
        Assert.That(Balken(1).Width, [Is].EqualTo(93))
        Assert.That(Balken(1).BackColor, [Is].EqualTo(Color.Gold))
    End Sub

    <Test>
    Public Sub Umgebungsbedingungen_AntwortGespeichertUndGefaerbt()
        Dim f = Starte()
        f.WeitereBelastungsfaktorenToolStripMenuItem1.PerformClick()
        f.RadioButton11.Checked = True
        f.RadioButton12.Checked = True
        ' The two radio buttons store different answer codes, 2 and 1, and each code picks the
        ' colour of its own bar.
        Assert.That(Eintrag(24), [Is].EqualTo(2))
        Assert.That(Eintrag(25), [Is].EqualTo(1))
        Assert.That(Balken(24).BackColor, [Is].EqualTo(Color.Red))
        Assert.That(Balken(25).BackColor, [Is].EqualTo(Color.Green))
    End Sub

    <Test>
    Public Sub Auswertung_ZeigtKopfUndBalkenWieBewertet()
        Dim f = Starte()
        f.Button2.PerformClick()
        f.MacTrackBar1.Value = 80
        f.Button2.PerformClick()
        f.ToolStripButtonAuswertung.PerformClick()
        Assert.That(Formulare.Auswertung.Visible, [Is].True)
        Assert.That(Formulare.Auswertung.ausw_datum.Text, [Is].EqualTo(f.eingabe_datum.Text))
        Assert.That(Balken(1).Width, [Is].EqualTo(125))
        Assert.That(Balken(1).BackColor, [Is].EqualTo(Color.Red))
        Assert.That(Eintrag(1), [Is].EqualTo(80D))
        ' Two forward clicks reach page 2, and opening the evaluation leaves seite unchanged.
        Assert.That(f.seite, [Is].EqualTo(2))
    End Sub

    <Test>
    Public Sub Neu_LoeschtBewertungAntwortenUndKopf()
        Dim f = Starte()
        f.eingabe_firma.Text = "Muster GmbH"
        f.Button2.PerformClick()
        f.MacTrackBar1.Value = 80
        f.AnforderungenToolStripMenuItem.PerformClick()
        f.MacTrackBar1.Value = 20
        f.WeitereBelastungsfaktorenToolStripMenuItem1.PerformClick()
        f.RadioButton11.Checked = True
        Antworte("OK")
        f.NeuToolStripMenuItem.PerformClick()
        Assert.That(Dialoge(), [Is].EqualTo({"Neu: Achtung! Ihre vorherigen Einträge werden glöscht. Wollen Sie trotzdem fortfahren?"}))
        Assert.That(f.eingabe_firma.Text, [Is].Empty)
        Assert.That(f.RadioButton11.Checked, [Is].False)
        Assert.That(Balken(24).BackColor, [Is].EqualTo(Color.Transparent))
        ' These are the same defaults that the No branch of r_kreuz_Click writes after zeroing: 90
        ' for entry 5 and 50 for entry 17.
        Assert.That({Eintrag(1), Eintrag(5), Eintrag(17), Eintrag(24)}, [Is].EqualTo({0, 90, 50, 0}))
        ' The evaluation shows the reversed item 8, back at its start, without its earlier red.
        f.AuswertungToolStripMenuItem.PerformClick()
        ' Under the width fit above, 13 belongs to a shown value of 10. That is 100 minus the
        ' default 90 in entry 8.
        Assert.That(Balken(8).Width, [Is].EqualTo(13))
        Assert.That(Balken(8).BackColor, [Is].EqualTo(Color.Transparent))
    End Sub

    <Test>
    Public Sub Speichern_ZeigtImDemoNurDenHinweis()
        Dim f = Starte()
        Antworte("OK", "OK")
        ' The menu item and the toolbar button each give one demo notice, so two queued OK answers
        ' cover both.
        f.SpeichernToolStripMenuItem.PerformClick()
        f.ToolStripButtonsave.PerformClick()
        Assert.That(Dialoge(), [Is].EqualTo({DemoHinweis, DemoHinweis}))
    End Sub

    <Test>
    Public Sub Oeffnen_ZeigtImDemoNurDenHinweis()
        Dim f = Starte()
        f.eingabe_firma.Text = "Muster GmbH"
        Antworte("OK", "OK")
        f.ÖffnenToolStripMenuItem.PerformClick()
        f.ToolStripButtonopen.PerformClick()
        Assert.That(Dialoge(), [Is].EqualTo({DemoHinweis, DemoHinweis}))
        ' The open attempt in demo mode leaves entry 33 as the user typed it.
        Assert.That(Eintrag(33), [Is].EqualTo("Muster GmbH"))
    End Sub

    <Test>
    Public Sub Drucken_ZeigtImDemoNurDenHinweis()
        Dim f = Starte()
        Antworte("OK", "OK")
        f.Drucken.PerformClick()
        f.ToolStripButtondrucken.PerformClick()
        Assert.That(Dialoge(), [Is].EqualTo({DemoHinweis, DemoHinweis}))
        ' In demo mode, printing stops at the notice without showing the evaluation form.
        Assert.That(Formulare.Auswertung.Visible, [Is].False)
    End Sub

    <Test>
    Public Sub Beenden_JaOeffnetSpeicherdialogDannDemoHinweis()
        Dim f = Starte()
        Dim datei = IO.Path.Combine(SpecialDirectories.MyDocuments, "bewertung.eba")
        ' The answers are used in the order the dialogs appear. "Yes" goes to the prompt. The
        ' lambda then types the path into the save dialog's first empty ComboBox before "Save" is
        ' pressed, and "OK" closes the demo notice.
        Antworte("Yes", CType(Sub(d As Form) d.Controls.OfType(Of ComboBox)().First(Function(c) c.Text = "").Text = datei, Action(Of Form)), "Save", "OK")
        f.BeendenToolStripMenuItem.PerformClick()
        Assert.That(Dialoge(), [Is].EqualTo({"Beenden: Achtung! Nicht gespeicherte Daten gehen verloren. Wollen Sie Ihre Daten vor dem Beenden speichern??", "Datei speichern unter: ", DemoHinweis}))
        Assert.That(f.IsDisposed, [Is].True)
        ' As in the save branch of r_kreuz_Click, demo mode runs the notice instead of writing, so
        ' the chosen file never appears.
        Assert.That(IO.File.Exists(datei), [Is].False)
    End Sub

    <Test>
    Public Sub Schliessen_GrautNeinUndMerkmaleStartetNeueBewertung()
        Dim f = Starte()
        f.eingabe_firma.Text = "Muster GmbH"
        f.Button2.PerformClick()
        f.MacTrackBar1.Value = 70
        Antworte("No")
        f.r_kreuz.PerformClick()
        Assert.That(f.BackColor, [Is].EqualTo(Color.Gray))
        Assert.That(f.MacTrackBar1.Visible, [Is].False)
        ' Entry 33 reads "" rather than the 0 the reset loop wrote. The reset clears eingabe_firma
        ' after that loop, and that field's text lands in entry 33.
        Assert.That({Eintrag(1), Eintrag(5), Eintrag(33)}, [Is].EqualTo({0, 90, ""}))
        Antworte("OK")
        ' Opening the drop-down raises DropDownOpened, and in the closed state that starts a new
        ' rating and sets schliessen back to 0. Closing the drop-down again keeps later tests free
        ' of an open menu.
        f.KategorienToolStripMenuItem.ShowDropDown()
        f.KategorienToolStripMenuItem.HideDropDown()
        Assert.That(Dialoge(), Has.Member("Neue Bewertung starten.: Sie starten eine neue Bewertung."))
        Assert.That(f.BackColor, [Is].Not.EqualTo(Color.Gray))
        Assert.That(f.eingabe_firma.Visible, [Is].True)
    End Sub

    <Test>
    Public Sub Handanweisung_OeffnetAuchNachSchliessen()
        Dim f = Starte()
        f.HandanweisungToolStripMenuItem.PerformClick()
        Assert.That(Formulare.Handanweisung.Visible, [Is].True)
        ' After Close, the next access to the default form instance gives a new one, so the menu
        ' must still be able to show it.
        Formulare.Handanweisung.Close()
        f.HandanweisungToolStripMenuItem.PerformClick()
        Assert.That(Formulare.Handanweisung.Visible, [Is].True)
    End Sub

    <Test>
    Public Sub Info_ZeigtTitelVersionCopyrightAuchNachSchliessen()
        Dim f = Starte()
        f.InfoToolStripMenuItem.PerformClick()
        Formulare.Info.Close()
        f.InfoToolStripMenuItem.PerformClick()
        Dim info = Formulare.Info
        Assert.That(info.Visible, [Is].True)
        Assert.That({info.titel.Text, info.version.Text, info.copyright.Text}, [Is].EqualTo({f.Text, f.version.Text, f.copyright.Text}))
    End Sub
End Class
