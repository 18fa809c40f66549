''' <summary>
''' The rules that the jobs rest on: bar widths and colours, page 24's answers, paging limits,
''' the mouse wheel, demo-locked pages, the activation dialog, the quit question and the closed
''' state.
''' </summary>
Public Class Regeln

    <Test>
    Public Sub Regel_Balkenbreite_SchlichtUmgekehrtUndUFoermig()
        ' Starte with no steps answers Demo-Version, its notice and a new file, and it resets the
        ' cached forms first, so each test starts from the same state. Balken reads the bars of
        ' the Auswertung form, not of Form1.
        Dim f = Starte()
        f.SchwereMuskelarbeitToolStripMenuItem.PerformClick()
        ' The slider is set directly, without paging, and the test then reads bar 1, the bar of
        ' the page this menu item just opened.
        f.MacTrackBar1.Value = 50
        Assert.That(Balken(1).Width, [Is].EqualTo(77), "schlicht: 50")
        ' Item 8 is reversed: slider 20 rates 80.
        f.AnforderungenToolStripMenuItem.PerformClick()
        f.MacTrackBar1.Value = 20
        Assert.That(Balken(8).Width, [Is].EqualTo(125), "umgekehrt: 100 - 20")
        Assert.That(Balken(8).BackColor, [Is].EqualTo(Color.Red))
        ' Item 17 is U-shaped: both ends rate high, just past the middle rates lowest.
        f.InformationsaufnahmeMengeToolStripMenuItem.PerformClick()
        f.MacTrackBar1.Value = 20
        ' The U-shape is expected to rate both ends the same: 110 - 2 * 20 = 70 and (80 - 45) * 2
        ' = 70 give the same width, 109, while (50 - 45) * 2 = 10 gives only 13.
        Assert.That(Balken(17).Width, [Is].EqualTo(109), "U: 110 - 2 * 20")
        f.MacTrackBar1.Value = 80
        Assert.That(Balken(17).Width, [Is].EqualTo(109), "U: (80 - 45) * 2")
        f.MacTrackBar1.Value = 50
        Assert.That(Balken(17).Width, [Is].EqualTo(13), "U: (50 - 45) * 2")
    End Sub

    <Test>
    Public Sub Regel_Farbschwellen_GruenGelbRotUndBis10GruenNachBesuch()
        Dim f = Starte()
        ' The form starts on page 0, so Button2 opens page 1, whose slider drives bar 1.
        f.Button2.PerformClick()
        Dim farben As New List(Of Color)
        ' The values sit in pairs at each limit: 11 and 35 are expected green, 36 and 65 gold, and
        ' 66 red. So the limits lie between 35 and 36 and between 65 and 66.
        For Each wert In {11, 35, 36, 65, 66, 10}
            f.MacTrackBar1.Value = wert
            farben.Add(Balken(1).BackColor)
        Next
        ' Back down to 10 on a page that has been seen, the bar is green again, not the red of 66.
        Assert.That(farben, [Is].EqualTo({Color.Green, Color.Green, Color.Gold, Color.Gold, Color.Red, Color.Green}))
    End Sub

    <Test>
    Public Sub Regel_Seite24_ZweierZeilenSechserZeileUndBesuchBehaeltAntworten()
        Dim f = Starte()
        f.WeitereBelastungsfaktorenToolStripMenuItem1.PerformClick()
        ' These two answers are expected in Tabelle slots 25 and 28, as 2 and 4, with red bars.
        f.RadioButton13.Checked = True
        f.RadioButton21.Checked = True
        Assert.That({Eintrag(25), Eintrag(28)}, [Is].EqualTo({2, 4}))
        Assert.That({Balken(25).BackColor, Balken(28).BackColor}, [Is].EqualTo({Color.Red, Color.Red}))
        ' feld is a separate array from bew_felder, so its width is checked on its own.
        Assert.That(Formulare.Auswertung.feld(28).Width, [Is].EqualTo(140))
        ' In the row of six every second answer is red, the others green.
        f.RadioButton20.Checked = True
        Assert.That(Eintrag(28), [Is].EqualTo(3))
        Assert.That(Balken(28).BackColor, [Is].EqualTo(Color.Green))
        Assert.That(Formulare.Auswertung.feld(28).Width, [Is].EqualTo(12))
        ' This third answer is expected as 2 in slot 31 and must also survive the paging below.
        f.RadioButton29.Checked = True
        ' Leaving page 24 and coming back, by button and by wheel, keeps every answer.
        f.Button1.PerformClick()
        f.Button2.PerformClick()
        ' From page 24, a positive wheel turn goes back to 23 and a negative one forward to 24
        ' again.
        Rad(f, 120)
        Rad(f, -120)
        Assert.That(f.seite, [Is].EqualTo(24))
        ' Range(24, 8) covers slots 24 to 31. Slot 28 now holds 3, because RadioButton20 replaced
        ' the earlier 4.
        Assert.That(Enumerable.Range(24, 8).Select(Function(i) Eintrag(i)), [Is].EqualTo({0, 2, 0, 0, 3, 0, 0, 2}))
        Assert.That(f.RadioButton20.Checked AndAlso f.RadioButton13.Checked AndAlso f.RadioButton29.Checked, [Is].True)
    End Sub

    <Test>
    Public Sub Regel_Blaettern_HaeltBei0Und24()
        Dim f = Starte()
        ' Button1 on page 0 must leave seite at 0.
        f.Button1.PerformClick()
        Assert.That(f.seite, [Is].EqualTo(0))
        ' Twenty-six clicks from page 0 overshoot page 24 by two. Button2 has to stop there and
        ' hide itself.
        For i = 1 To 26
            f.Button2.PerformClick()
        Next
        Assert.That(f.seite, [Is].EqualTo(24))
        Assert.That(f.Button2.Visible, [Is].False)
        Rad(f, -120)
        Assert.That(f.seite, [Is].EqualTo(24))
        f.Button1.PerformClick()
        Assert.That(f.seite, [Is].EqualTo(23))
        Assert.That(f.Button2.Visible, [Is].True)
    End Sub

    <Test>
    Public Sub Regel_Mausrad_ZumNutzerVorVomNutzerZurueck()
        Dim f = Starte()
        ' Each negative turn moves one page forward and each positive turn one page back. The
        ' third positive turn, on page 0, is ignored.
        Rad(f, -120)
        Rad(f, -120)
        Assert.That(f.seite, [Is].EqualTo(2))
        Rad(f, 120)
        Assert.That(f.seite, [Is].EqualTo(1))
        Rad(f, 120)
        Rad(f, 120)
        Assert.That(f.seite, [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub Regel_Demo_GesperrteSeiteZeigtDemotextStattBewertung()
        Dim f = Starte()
        f.HaltungsarbeitToolStripMenuItem.PerformClick()
        Assert.That(f.beschreibung.Text, [Is].EqualTo("Dieses Merkmal steht in der Demoversion nicht zur Verfügung!"))
        Assert.That(f.MacTrackBar1.Visible, [Is].False)
        Assert.That(f.anker_links.Visible, [Is].False)
        ' An unlocked page shows the slider and left anchor again, so the demo lock does not hide
        ' them for good.
        f.HaltearbeitToolStripMenuItem.PerformClick()
        Assert.That(f.MacTrackBar1.Visible, [Is].True)
        Assert.That(f.anker_links.Visible, [Is].True)
    End Sub

    <Test>
    Public Sub Regel_Freischaltung_FalscherUndLeererCodeLassenDialogOffen()
        Dim falsch = "Freischaltung von EBA 2: "
        Dim meldung = "EBA 2 - Freischaltung: Der Freischaltcode ist nicht korrekt, bitte versuchen Sie es erneut"
        Dim datei = IO.Path.Combine(FileIO.SpecialDirectories.MyDocuments, "ebafreischaltung")
        Dim inhalt As String = Nothing
        ' The steps are used in order. The first Action types a wrong code before Freischaltung is
        ' pressed. The second Action runs while the dialog is open again and reads the file that
        ' the first attempt wrote.
        Starte(CType(Sub(d As Form) d.Controls("eingabe").Text = "12345", Action(Of Form)), "Freischaltung", "OK",
               CType(Sub(d As Form) inhalt = IO.File.ReadAllText(datei), Action(Of Form)), "Freischaltung", "OK",
               "Demo-Version", "OK", "Eine neue EBA 2 Datei anlegen")
        ' Dialogs without a msgbox_text field are recorded as caption plus ": " only, so the
        ' activation dialog appears three times, before each of its answers.
        Assert.That(StartDialoge, [Is].EqualTo({falsch, meldung, falsch, meldung, falsch, DemoStart, "Willkommen bei EBA 2 - Beta-Version: "}))
        Assert.That(inhalt.Trim(), [Is].EqualTo("12345"))
        Assert.That(Formulare.freischaltung.demo, [Is].True)
    End Sub

    <Test>
    Public Sub Regel_Beenden_AbbrechenBehaeltNeinSchliesst()
        Dim f = Starte()
        ' The answer is queued before Close, because the quit question opens modally inside Close
        ' and only the timer can press its button.
        Antworte("Cancel")
        f.Close()
        Assert.That(f.IsDisposed, [Is].False)
        Assert.That(f.Visible, [Is].True)
        Antworte("No")
        f.ToolStripButtonclose.PerformClick()
        Assert.That(f.IsDisposed, [Is].True)
    End Sub

    <Test>
    Public Sub Regel_Geschlossen_MausradStartetNeueBewertung()
        ' Choosing "Dieses Fenster schließen" at startup leaves the form with no rating open.
        Dim f = Starte("Demo-Version", "OK", "Dieses Fenster schließen")
        Antworte("Yes")
        ' In that state, the first wheel turn asks whether to start a new rating instead of
        ' paging. Yes is expected to return to page 0, show the company field and put 0, 90 and 50
        ' into slots 1, 8 and 21.
        Rad(f, -120)
        Assert.That(Dialoge(), [Is].EqualTo({"Neue Bewertung starten?: Wollen Sie eine neue Bewertung starten?"}))
        Assert.That(f.seite, [Is].EqualTo(0))
        Assert.That(f.eingabe_firma.Visible, [Is].True)
        Assert.That({Eintrag(1), Eintrag(8), Eintrag(21)}, [Is].EqualTo({0, 90, 50}))
        ' A new rating is open again: the next turn of the wheel pages.
        Rad(f, -120)
        Assert.That(f.seite, [Is].EqualTo(1))
    End Sub
End Class
